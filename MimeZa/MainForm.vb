' Entry point and launcher: Main runs this form, and its Load handler reads the run parameters
' from the command line, or fixed test values when no arguments are given, into Module1 members.
' It then calls SysLoad, builds number formats and rounding factors from the NumberDigits
' settings, and finally opens one dialog chosen by ApplicationMode. The order matters because
' SetCommandLineArgs reads the args field filled just before it.
Imports MimeZa.Module1


Public Class MainForm

    <STAThread()> Public Shared Sub Main()
        ' アプリケーションのメイン エントリ ポイントです
        Application.Run(New MainForm)

    End Sub

    Public Sub New()
        MyBase.New()

        '   この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Holds the space-split command tokens; it must be filled by GetCommandLineArgs before
    ''' SetCommandLineArgs reads indices 0 to 5.
    ''' </summary>
    Private args() As String


    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' With no arguments Command() returns an empty string, and Split returns one empty
        ' element, so args(0) is empty and the test values are used instead.
        args = GetCommandLineArgs()
        '開発用
        If Len(args(0)) = 0 Then
            '呼び出し情報
            Call SetTestCommand()
        Else
            '呼び出し情報
            Call SetCommandLineArgs()
        End If

        ' SysLoad runs only after the run parameters have been stored.
        Call SysLoad()

        Dim SABUN As String = "00000000"
        ' With NumberDigits(0) = 2 this is "{0:n2}", and NumericFmtLen(0) is 5.
        NumericFmt(0) = "{0:n" & NumberDigits(0) & "}"
        NumericFmtLen(0) = Len(NumericFmt(0))
        NumberFmt(0) = "###,###,##0"
        If NumberDigits(0) > 0 Then
            ' Strings.Left takes as many zeros as there are decimal digits, so 2 digits gives
            ' "###,###,##0.00"; a count above 8 still yields only the 8 zeros available.
            NumberFmt(0) = NumberFmt(0) & "." & Strings.Left(SABUN, NumberDigits(0))
        End If
        NumericFmt(1) = "{0:n" & NumberDigits(1) & "}"
        NumericFmtLen(1) = Len(NumericFmt(1))
        NumberFmt(1) = "###,###,##0"
        If NumberDigits(1) > 0 Then
            NumberFmt(1) = NumberFmt(1) & "." & Strings.Left(SABUN, NumberDigits(1))
        End If
        ' Entries 0 to 3 repeat the same pattern, each driven by its own NumberDigits entry.
        NumericFmt(2) = "{0:n" & NumberDigits(2) & "}"
        NumericFmtLen(2) = Len(NumericFmt(2))
        NumberFmt(2) = "###,###,##0"
        If NumberDigits(2) > 0 Then
            NumberFmt(2) = NumberFmt(2) & "." & Strings.Left(SABUN, NumberDigits(2))
        End If
        ROUNDKEISUP(0) = 10 ^ NumberDigits(2)
        ' The lower factor is 9 / 10^(n+1); for NumberDigits(2) = 2 the upper factor is 100 and
        ' this one is 0.009.
        ROUNDKEISUM(0) = 1 / 10 ^ (NumberDigits(2) + 1) * 9
        '備考書換え銀行名支店名欄
        NumericFmt(3) = "{0:n" & NumberDigits(3) & "}"
        NumericFmtLen(3) = Len(NumericFmt(3))
        NumberFmt(3) = "###,###,##0"
        If NumberDigits(3) > 0 Then
            NumberFmt(3) = NumberFmt(3) & "." & Strings.Left(SABUN, NumberDigits(3))
        End If
        ' Index 1 of the rounding factors follows the same formulas as index 0, but uses
        ' NumberDigits(3) instead of NumberDigits(2).
        ROUNDKEISUP(1) = 10 ^ NumberDigits(3)
        ROUNDKEISUM(1) = 1 / 10 ^ (NumberDigits(3) + 1) * 9


        Call GotoAppliForm()

    End Sub

    Protected Overridable Sub GotoAppliForm()
        ' Each matched case shows its form modally, then End terminates the whole process, so Load
        ' never returns for modes 9 to 23; any other mode leaves this form shown.
        Select Case ApplicationMode
            Case 9 '古物品出品書
                Dim m As New AppliForm09
                m.ShowDialog()
                End
            Case 10 '古物品展観順目録
                Dim m As New AppliForm10
                m.ShowDialog()
                End
            Case 11 '古物品売買取引価格帳
                Dim m As New AppliForm11
                m.ShowDialog()
                End
            Case 12 '古物品一覧表
                Dim m As New AppliForm12
                m.ShowDialog()
                End
            Case 13 'リサイクル品出品書
                Dim m As New AppliForm13
                m.ShowDialog()
                End
            Case 14 '状態別目録表
                Dim m As New AppliForm14
                m.ShowDialog()
                End
            Case 15 'リサイクル貴金属一覧表
                Dim m As New AppliForm15
                m.ShowDialog()
                End
            Case 16 'リサイクル品展観順目録
                Dim m As New AppliForm16
                m.ShowDialog()
                End
            Case 17 '出品手数料請求書
                Dim m As New AppliForm17
                m.ShowDialog()
                End
            Case 18 '古物出品手数料支払証
                Dim m As New AppliForm18
                m.ShowDialog()
                End
            Case 19 'リサイクル貴金属一覧表計算書
                Dim m As New AppliForm19
                m.ShowDialog()
                End
            Case 20 '取引台帳表紙
                Dim m As New AppliForm20
                m.ShowDialog()
                End
            Case 21 '取引台帳
                Dim m As New AppliForm21
                m.ShowDialog()
                End
            Case 22 '取引台帳最終
                Dim m As New AppliForm22
                m.ShowDialog()
                End
            Case 23 '取引台帳別ウィンドウ入力
                Dim m As New AppliForm23
                m.ShowDialog()
                End
        End Select

    End Sub

    ''' <summary>
    ''' Splitting on a single space means consecutive spaces produce empty tokens and quotes do not
    ''' group words, which is why names arrive with "!" in place of spaces.
    ''' </summary>
    Protected Overridable Function GetCommandLineArgs() As String()

        Dim args() As String
        Dim comline As String
        Dim delimStr As String
        Dim delimiter As Char()

        delimStr = " "
        delimiter = delimStr.ToCharArray

        comline = Command()
        args = comline.Split(delimiter)

        Return args

    End Function

    ''' <summary>
    ''' Token order is run mode, application mode, select index, maximum ridge number, housing name,
    ''' printer name, so at least six tokens are needed.
    ''' </summary>
    Private Sub SetCommandLineArgs()
        ''0:提出用　1：出力用
        RunMode = args(0)
        ApplicationMode = args(1)
        SelectIndex = args(2)
        MaxRidgeNum = args(3)
        CurrentHousingName = ""
        ' Each "!" becomes a space, so "A!B" becomes "A B"; an empty token leaves the name empty.
        If Len(args(4)) <> 0 Then
            Dim st As String
            For i As Integer = 1 To Len(args(4))
                st = Mid$(args(4), i, 1)
                If st = "!" Then
                    CurrentHousingName = CurrentHousingName & " "
                Else
                    CurrentHousingName = CurrentHousingName & st
                End If
            Next
        End If
        ' DocumentsItem is indexed from zero, so mode 9 reads DocumentsItem(8); the HOUSING_DELETE
        ' mode keeps ApplicationName unchanged.
        If ApplicationMode <> HOUSING_DELETE Then ApplicationName = DocumentsItem(ApplicationMode - 1)
        CurrentPrinterName = ""
        If Len(args(5)) <> 0 Then
            Dim st As String
            For i As Integer = 1 To Len(args(5))
                st = Mid$(args(5), i, 1)
                If st = "!" Then
                    CurrentPrinterName = CurrentPrinterName & " "
                Else
                    CurrentPrinterName = CurrentPrinterName & st
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' These values stand in for the six command tokens during development, opening mode 9 with a
    ''' fixed housing and printer name.
    ''' </summary>
    Private Sub SetTestCommand()
        RunMode = 1             '0:提出用　1：出力用
        ApplicationMode = 9
        SelectIndex = 1
        SelectIndex = 1         '古物の全部件数
        CurrentHousingName = "テスト１"
        ' Uses the same zero-based lookup as the command-line path, so mode 9 reads
        ' DocumentsItem(8).
        ApplicationName = DocumentsItem(ApplicationMode - 1)
        CurrentPrinterName = "Brother DCP-J952N Printer"
        MaxRidgeNum = 2
    End Sub


End Class
