Imports MimeZa
Imports RenmeTec

' AppliForm01 (確認申請書・建築物, mode 1) and its PrintForm01, opened as RenmeTec's start opens them.
Public Class AppliForm01Tests
    Implements IDisposable

    Private ReadOnly work As New WorkFolder

    ''' <summary>The globals the command line "1 1 1 2 テスト１ PDF" sets, SysLoad and MainForm's number formats.</summary>
    Public Sub New()
        RunMode = 1 : ApplicationMode = 1 : SelectIndex = 1 : MaxRidgeNum = 2 : PrintSwitch = 0
        CurrentHousingName = "テスト１" : ApplicationName = DocumentsItem(0) : CurrentPrinterName = "PDF"
        SysLoad()
        For i As Integer = 0 To 3
            NumericFmt(i) = "{0:n" & NumberBeams(i) & "}"
            NumberFmt(i) = "###,###,##0" & If(NumberBeams(i) > 0, "." & New String("0"c, NumberBeams(i)), "")
        Next
        ROUNDKEISUP(0) = 10 ^ NumberBeams(2) : ROUNDKEISUM(0) = 1 / 10 ^ (NumberBeams(2) + 1) * 9
        ROUNDKEISUP(1) = 10 ^ NumberBeams(3) : ROUNDKEISUM(1) = 1 / 10 ^ (NumberBeams(3) + 1) * 9
        Array.Clear(MaxFloorNum, 0, MaxFloorNum.Length)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
            f.Dispose()
        Next
        RunMode = 1
        Array.Clear(MaxFloorNum, 0, MaxFloorNum.Length)
        work.Dispose()
    End Sub

    <Fact>
    Public Sub TakesSavesReopensPreviewsAndPrintsItsFivePages()
        Dim f = Open()
        Assert.Equal("", f.TextBox1001.Text)
        Type(f.TextBox1001, "建築主事")
        Press(f.Button002) : Type(f.Edit2001, "山田　太郎")
        Press(f.Button002) : Type(f.TextBox3002, "一丁目１番")
        Press(f.Button002) : Type(f.ComboBox4003, "一戸建ての住宅")
        Press(f.Button002) : Type(f.TextBox5005, "2.8") : Type(f.TextBox5025, "階の備考")
        Assert.Equal({"閉じる: 編集結果が保存されていません。保存しますか？"}, Dialogs.Answer(Sub() Press(f.Button15), DialogResult.Yes))

        f = Open()
        Dim shown As New List(Of String) From {f.TextBox1001.Text}
        Press(f.Button002) : shown.Add(f.Edit2001.Text)
        Press(f.Button002) : shown.Add(f.TextBox3002.Text)
        Press(f.Button002) : shown.Add(f.ComboBox4003.Text)
        Press(f.Button002) : shown.AddRange({f.TextBox5005.Text, f.TextBox5025.Text})
        Assert.Equal({"建築主事", "山田　太郎", "一丁目１番", "一戸建ての住宅", "2.8", "階の備考"}, shown)

        ' 第一面, four sheets of 第二面, two of 第三面, the building's 第四面 and its floor's 第五面.
        Layer1.Director = "" : Layer5.Other = ""
        Dim printed As Boolean
        Assert.Equal("1/9", Print(f.Button11, printed))
        Assert.Equal({"建築主事", "山田　太郎", "一丁目１番", "一戸建ての住宅", "階の備考"}, {Layer1.Director, Layer2.OwnerName, Layer3.Address0102, Layer4.UseName1, Layer5.Other})
        Layer5.Other = ""
        Print(f.Button12, printed)
        Assert.True(printed)
        Assert.Equal("階の備考", Layer5.Other)
    End Sub

    <Fact>
    Public Sub DeleteOnPageFiveRemovesTheFloorShownAndKeepsTheOthers()
        MaxFloorNum(0, 0) = 1 : MaxFloorNum(0, 1) = 1
        Dim f = Open()
        Press(f.Button002) : Press(f.Button002) : Press(f.Button002) : Press(f.Button002)
        Assert.Equal("-1階", f.TextBox003.Text)
        Type(f.TextBox5005, "3.1")
        Press(f.Button006)
        Assert.Equal("1階", f.TextBox003.Text)
        Type(f.TextBox5005, "2.9")
        Press(f.Button005)
        Dim seen = Dialogs.Answer(Sub() Press(f.Button2), DialogResult.Yes)
        Assert.Equal("削除: 第1棟-1階のデータを削除します。", seen(0))
        Assert.Equal("", f.TextBox5005.Text)
        Assert.Equal({"閉じる: 編集結果が保存されていません。保存しますか？"}, Dialogs.Answer(Sub() Press(f.Button15), DialogResult.Yes))

        f = Open()
        Press(f.Button002) : Press(f.Button002) : Press(f.Button002) : Press(f.Button002)
        Assert.Equal("", f.TextBox5005.Text)
        Press(f.Button006)
        Assert.Equal("2.9", f.TextBox5005.Text)
    End Sub

    <Fact>
    Public Sub ClearEmptiesThePageAndNoAtCloseKeepsTheStoredValues()
        Dim f = Open()
        Type(f.TextBox1001, "建築主事")
        Dialogs.Answer(Sub() Press(f.Button15), DialogResult.Yes)

        f = Open()
        Dialogs.Answer(Sub() Press(f.Button3), DialogResult.Yes)
        Assert.Equal("", f.TextBox1001.Text)
        Dialogs.Answer(Sub() Press(f.Button15), DialogResult.No)
        Assert.Equal("建築主事", Open().TextBox1001.Text)
    End Sub

    <Fact>
    Public Sub PostalCodeFillsAnEmptyAddressOnly()
        Dim f = Open()
        Press(f.Button002)
        Type(f.Mask2003, "160-0023")
        Assert.Equal({"東京都", "新宿区西新宿"}, {f.ComboBox2004.Text, f.TextBox2005.Text})
        Type(f.TextBox2017, "手書きの住所")
        Type(f.Mask2015, "100-0001")
        Assert.Equal({"", "手書きの住所"}, {f.ComboBox2016.Text, f.TextBox2017.Text})
    End Sub

    <Fact>
    Public Sub RunModeMinusOneDisablesPrintingThroughTheDialog()
        Dim f = Open()
        Type(f.TextBox1001, "建築主事")
        Dialogs.Answer(Sub() Press(f.Button15), DialogResult.Yes)
        RunMode = -1
        f = Open()
        Assert.False(f.Button12.Enabled)
        Dim dialogButton As Boolean = True
        Print(f.Button11, Nothing, Sub(d) dialogButton = d.Controls.Find("Button11", True)(0).Enabled)
        Assert.False(dialogButton)
    End Sub

    Private Function Open() As AppliForm01
        Dim f As New AppliForm01
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Types into a field and leaves it, as Enter does.</summary>
    Private Sub Type(ByVal c As Control, ByVal text As String)
        c.Focus()
        c.Text = text
        c.FindForm().SelectNextControl(c, True, True, True, True)
        Application.DoEvents()
    End Sub

    Private Sub Press(ByVal b As Button)
        b.Focus()
        b.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks a print button and answers what opens modally: the print dialog with OK, the
    ''' PrintForm by drawing its preview and closing it. Returns its page box; printed tells
    ''' whether the PDF queue got a job.
    ''' </summary>
    Private Function Print(ByVal b As Button, ByRef printed As Boolean, Optional ByVal look As Action(Of Form) = Nothing) As String
        Dim pages As String = ""
        Dim before As Integer = Jobs()
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms
                                   If d.Modal AndAlso d.Visible AndAlso d.GetType().Name = "DialogForm" Then
                                       d.DialogResult = DialogResult.OK
                                   ElseIf d.Modal AndAlso d.Visible AndAlso TypeOf d Is PrintForm01 AndAlso PrintSwitch = 0 Then
                                       ' The preview draws its pages when it paints: close it on the tick after.
                                       If pages <> "" Then CType(d, PrintForm01).Button16.PerformClick()
                                       pages = CType(d, PrintForm01).TextBox1.Text
                                       If look IsNot Nothing Then look(d)
                                   Else
                                       Continue For
                                   End If
                                   Exit For
                               Next
                           End Sub
        t.Start()
        Try
            Press(b)
        Finally
            t.Stop()
            t.Dispose()
        End Try
        printed = Jobs() > before
        Return pages
    End Function

    Private Function Jobs() As Integer
        Dim p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("lpstat", "-W all -o PDF") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim n = p.StandardOutput.ReadToEnd().Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).Length
        p.WaitForExit()
        Return n
    End Function
End Class
