' Drives data entry on AppliForm16: pop-up list boxes fill groups of fields from dsShinsei table
' rows or from arrays, postal codes fill addresses from dsMail, and number and text boxes keep
' running totals in CreateArea23 and ConstNum23. Most shared handlers branch on the sender's
' TabIndex, so each control's TabIndex value is part of the logic, and changing it in the designer
' changes which branch runs. Reference03 and Reference04 load a saved record by filtering
' DataView2 and DataView3 on SelectIndex and copying the first match into the controls. Label228
' holds a four-bit mask for CheckBox2601–2604, which SetCheckBox06 updates and SetCheckBox06Sub
' paints back onto the boxes.
Option Explicit On 
Imports System.Windows.Forms
Imports System.String


Partial Public Class AppliForm16
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "
#End Region

    ''' <summary>
    ''' Copies the row picked in a pop-up list into its group of fields, then hides the list. The
    ''' branch is chosen by the sender's TabIndex (late-bound, since sender is Object), so
    ''' ListBox1511 is reached through case 1512, not 1511.
    ''' </summary>
    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As Object, _
 ByVal e As System.EventArgs) _
 Handles ComboBox226.SelectedIndexChanged, ListBox1511.SelectedIndexChanged, _
 ListBox2511.SelectedIndexChanged, ListBox2521.SelectedIndexChanged, ListBox2531.SelectedIndexChanged

        'エラー処理
        On Error GoTo Err_Renamed
        ' The error handler set just above resumes at the following statement. If SelectedIndex is
        ' -1 and an indexed read fails, the remaining assignments, the hide and ClearDispFlag
        ' still run.
        Dim n As Integer			'タブオーダー
        n = sender.tabindex
        Dim rn As Integer			'リスト番号

        Select Case n
            Case 226  '事前協議の有無
                rn = ComboBox226.SelectedIndex
                ' Column 1 of row rn of YotoKubun04 is shown as the text for the chosen combo
                ' item, so row order in that array must match the combo's item order.
                TextBox225.Text = YotoKubun04(rn, 1)
            Case 1512
                rn = ListBox1511.SelectedIndex
                ' DBNull columns are shown as empty text, because CStr cannot convert DBNull.
                If IsDBNull(dsShinsei.ShareTBL5(rn)("Name")) Then
                    TextBox108.Text = ""
                Else
                    TextBox108.Text = CStr(dsShinsei.ShareTBL5(rn)("Name"))
                End If
                If IsDBNull(dsShinsei.ShareTBL5(rn)("Name2")) Then
                    TextBox109.Text = ""
                Else
                    TextBox109.Text = CStr(dsShinsei.ShareTBL5(rn)("Name2"))
                End If
                ' The list is hidden and DispFlag is reset after every pick, so the next pop-up
                ' starts from a cleared flag state.
                ListBox1511.Visible = False
                ClearDispFlag()
            Case 2511
                rn = ListBox2511.SelectedIndex
                Edit201.Text = ReadCommonData1(rn, "Name")
                TextBox202.Text = ReadCommonData1(rn, "Kana")
                Mask203.Text = ReadCommonData1(rn, "Mail")
                ComboBox204.Text = ReadCommonData1(rn, "Address1")
                TextBox205.Text = ReadCommonData1(rn, "Address2")
                TextBox206.Text = ReadCommonData1(rn, "Tel")
                ListBox2511.Visible = False
                ClearDispFlag()
            Case 2521
                rn = ListBox2521.SelectedIndex
                ComboBox207.Text = ReadCommonData2(rn, "Qualification")
                ComboBox208.Text = ReadCommonData2(rn, "RegistClass1")
                TextBox209.Text = ReadCommonData2(rn, "RegistNum1")
                TextBox210.Text = ReadCommonData2(rn, "Name")
                ComboBox211.Text = ReadCommonData2(rn, "Office")
                ComboBox212.Text = ReadCommonData2(rn, "RegistClass2")
                TextBox213.Text = ReadCommonData2(rn, "RegistNum2")
                TextBox214.Text = ReadCommonData2(rn, "OfficeName")
                Mask215.Text = ReadCommonData2(rn, "Mail")
                ComboBox216.Text = ReadCommonData2(rn, "Address1")
                TextBox217.Text = ReadCommonData2(rn, "Address2")
                TextBox218.Text = ReadCommonData2(rn, "Tel")
                ListBox2521.Visible = False
                ClearDispFlag()
            Case 2531
                rn = ListBox2531.SelectedIndex
                ComboBox219.Text = adrs1(rn)
                TextBox220.Text = adrs2(rn)
                ListBox2531.Visible = False
                ClearDispFlag()
            ' Cases 2531 and 2532 both read ListBox2531 and differ only in the pair of controls
            ' they fill. Which one runs depends on the TabIndex the list has when the event fires.
            Case 2532
                rn = ListBox2531.SelectedIndex
                ComboBox221.Text = adrs1(rn)
                TextBox222.Text = adrs2(rn)
                ListBox2531.Visible = False
                ClearDispFlag()
        End Select
        Exit Sub

    ' Resume Next continues with the statement after the one that failed, so one bad read does not
    ' abandon the rest of the case.
    Err_Renamed:
        Resume Next
    End Sub

    ''' <summary>
    ''' Returns column itm of row rn of ShareTBL1 as text, with DBNull mapped to "". An rn outside
    ''' the table's rows is not checked here.
    ''' </summary>
    Private Function ReadCommonData1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(dsShinsei.ShareTBL1(rn).Item(itm)) = True Then
            ReadCommonData1 = ""
        Else
            ReadCommonData1 = CStr(dsShinsei.ShareTBL1(rn).Item(itm))
        End If
    End Function

    ''' <summary>
    ''' Same as ReadCommonData1 but reads ShareTBL2, the source for the designer field group.
    ''' </summary>
    Private Function ReadCommonData2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(dsShinsei.ShareTBL2(rn).Item(itm)) = True Then
            ReadCommonData2 = ""
        Else
            ReadCommonData2 = CStr(dsShinsei.ShareTBL2(rn).Item(itm))
        End If
    End Function

    ''' <summary>
    ''' Click handling, also dispatched on TabIndex. Checkbox clicks go to the mask logic, list
    ''' clicks hide that list, and a click on Panel10 (10000) or Panel20 (20000) closes every pop-up
    ''' belonging to that panel.
    ''' </summary>
    Private Sub MixedControls_Click1(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles CheckBox2601.Click, CheckBox2602.Click, _
                CheckBox2603.Click, CheckBox2604.Click, Panel10.Click, Panel20.Click, ListBox1511.Click, _
                ListBox2511.Click, ListBox2521.Click, ListBox2531.Click
        Dim n As Integer
        n = sender.TabIndex
        Select Case n
            Case 2601, 2602, 2603, 2604
                ' Subtracting 2600 turns CheckBox2601–2604 into the codes 1–4 that SetCheckBox06
                ' expects. For example, 2603 becomes 3.
                SetCheckBox06(n - 2600)
            Case 1512
                ListBox1511.Visible = False
            Case 2511
                ListBox2511.Visible = False
            Case 2521
                ListBox2521.Visible = False
            Case 2531, 2532
                ListBox2531.Visible = False
            Case 10000
                ListBox1511.Visible = False
                MonthCalendar1.Visible = False
            Case 20000
                ListBox2511.Visible = False
                ListBox2521.Visible = False
                ListBox2531.Visible = False
                MonthCalendar2.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Editing any date text box closes that panel's calendar. Programmatic changes, such as
    ''' ClearPanel or Reference04 setting these boxes, close it too.
    ''' </summary>
    Private Sub MixedControls_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles TextBox105.TextChanged, TextBox106.TextChanged, TextBox107.TextChanged, TextBox237.TextChanged, _
    TextBox238.TextChanged, TextBox239.TextChanged, TextBox240.TextChanged, TextBox241.TextChanged, TextBox242.TextChanged
        Dim n As Integer
        n = sender.tabindex

        Select Case n
            Case 105, 106, 107
                MonthCalendar1.Visible = False
            Case 237, 238, 239, 240, 241, 242
                MonthCalendar2.Visible = False
        End Select
    End Sub


    Private Sub Number230_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Number230.Leave
        SetCreateArea2301()
    End Sub

    ''' <summary>
    ''' Slot 0 of CreateArea23 holds the increase. Blank text is stored as 0 instead of reading
    ''' Value, so a cleared box counts as nothing.
    ''' </summary>
    Private Sub SetCreateArea2301()
        '床面積の増加（平方メートル）
        If Number230.TextLength = 0 Then
            CreateArea23(0) = 0
        Else
            CreateArea23(0) = Number230.Value
        End If
        DispCreateAreaTotal23()
    End Sub

    Private Sub Number231_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Number231.Leave
        SetCreateArea2302()
    End Sub

    ''' <summary>
    ''' Slot 1 of CreateArea23 holds the decrease, with the same blank-as-zero rule.
    ''' </summary>
    Private Sub SetCreateArea2302()
        '床面積の減少（平方メートル）
        If Number231.TextLength = 0 Then
            CreateArea23(1) = 0
        Else
            CreateArea23(1) = Number231.Value
        End If
        DispCreateAreaTotal23()
    End Sub

    ''' <summary>
    ''' Slot 2 is rebuilt from scratch as slot 0 plus slot 1, then shown in Number232. For example,
    ''' 12.5 and 3 give 15.5. Either Leave handler refreshes the total.
    ''' </summary>
    Private Sub DispCreateAreaTotal23()
        '床面積の変更（平方メートル）
        Dim i As Integer
        CreateArea23(2) = 0
        For i = 0 To 1
            CreateArea23(2) = CreateArea23(2) + CreateArea23(i)
        Next i
        Number232.Value = CreateArea23(2)
    End Sub

    Private Sub TextBox233_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox233.Leave
        SetConstNum2301()
    End Sub

    ''' <summary>
    ''' Non-numeric text counts as 0. CInt rounds fractions to the nearest even integer at .5, so
    ''' "2.5" stores 2 and "3.5" stores 4.
    ''' </summary>
    Private Sub SetConstNum2301()
        '構造の強度等の増加
        If Not IsNumeric(TextBox233.Text) Then
            ConstNum23(0) = 0
        Else
            ConstNum23(0) = CInt(TextBox233.Text)
        End If
        DispConstNumTotal23()
    End Sub

    Private Sub TextBox234_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox234.Leave
        SetConstNum2302()
    End Sub

    Private Sub SetConstNum2302()
        '構造の強度等の減少
        If Not IsNumeric(TextBox234.Text) Then
            ConstNum23(1) = 0
        Else
            ConstNum23(1) = CInt(TextBox234.Text)
        End If
        DispConstNumTotal23()
    End Sub

    ''' <summary>
    ''' Slot 2 of ConstNum23 is reset and rebuilt as slot 0 plus slot 1 on every call, so repeated
    ''' calls never accumulate. For example, 3 and 2 show "5" in TextBox235.
    ''' </summary>
    Private Sub DispConstNumTotal23()
        '構造の強度等の変更
        Dim i As Integer
        ConstNum23(2) = 0
        For i = 0 To 1
            ConstNum23(2) = ConstNum23(2) + ConstNum23(i)
        Next i
        TextBox235.Text = CStr(ConstNum23(2))
    End Sub

    ''' <summary>
    ''' Blanks one panel's controls: 1 for the first panel, 2 for the second. Any other value does
    ''' nothing.
    ''' </summary>
    Private Sub ClearPanel(ByVal n As Integer)
        Select Case n
            Case 1
                TextBox101.Text = ""
                TextBox102.Text = ""
                TextBox103.Text = ""
                TextBox104.Text = ""
                TextBox105.Text = ""
                TextBox106.Text = ""
                TextBox107.Text = ""
                TextBox108.Text = ""            '申請書人名
                TextBox109.Text = ""            '申請書人名

            Case 2
                Edit201.Text = ""
                TextBox202.Text = ""
                Mask203.Text = ""
                ComboBox204.Text = ""
                TextBox205.Text = ""
                TextBox206.Text = ""
                ComboBox207.Text = ""
                ComboBox208.Text = ""
                TextBox209.Text = ""
                TextBox210.Text = ""
                ComboBox211.Text = ""
                ComboBox212.Text = ""
                TextBox213.Text = ""
                TextBox214.Text = ""
                Mask215.Text = ""
                ComboBox216.Text = ""
                TextBox217.Text = ""
                TextBox218.Text = ""
                ComboBox219.Text = ""
                TextBox220.Text = ""
                ComboBox221.Text = ""
                TextBox222.Text = ""
                ComboBox223.Text = ""
                TextBox224.Text = ""
                TextBox225.Text = ""
                ComboBox226.Text = ""
                Number227.Text = ""
                Label228.Text = ""
                ' Label228 is emptied just above this call, so the mask reads as 0, code 0 matches
                ' no case, and all four boxes end up unchecked.
                SetCheckBox06(0)
                TextBox229.Text = ""
                Number230.Text = ""
                Number231.Text = ""
                Number232.Text = ""
                TextBox233.Text = ""
                TextBox234.Text = ""
                TextBox235.Text = ""
                TextBox236.Text = ""
                ' Clearing these date boxes raises TextChanged, which also hides MonthCalendar2.
                TextBox237.Text = ""
                TextBox238.Text = ""
                TextBox239.Text = ""
                TextBox240.Text = ""
                TextBox241.Text = ""
                TextBox242.Text = ""
                TextBox243.Text = ""
        End Select
    End Sub



    ''' <summary>
    ''' Filters DataView2 to rows whose HousingID equals SelectIndex, for example "HousingID = 12",
    ''' and copies only the first match into the owner and designer fields. With no match the
    ''' controls keep their current text. The filter stays set on DataView2 after the call.
    ''' </summary>
    Private Sub Reference03()
        '検索リファレンスデータ取得（オーナー/事業者１）
        Dim n As Integer
        Dim FindStr As String

        FindStr = "HousingID = " & SelectIndex
        DataView2.RowFilter = FindStr

        n = DataView2.Count

        If n > 0 Then

            'HeaderOwnerTBL
            '（１）申請者のうち２人目以降を記載する欄がある場合は、適宜記載すること。
            Edit201.Text = ReadDataView2(0, "OwnerName")           '氏名
            TextBox202.Text = ReadDataView2(0, "OwnerKana")        'フリガナ
            Mask203.Text = ReadDataView2(0, "OwnerMail")           '郵便番号
            ComboBox204.Text = ReadDataView2(0, "OwnerAddress1")   '住所１
            TextBox205.Text = ReadDataView2(0, "OwnerAddress2")    '住所２（マンション名等）
            TextBox206.Text = ReadDataView2(0, "OwnerTel")         '電話

            'Designer1TBL
            '（２）設計者については、建築士法に定められた資格を記載してください。
            '（３）「建築士事務所名」については、建築士法に基づき登録した建築士事務所の名称を記載してください。
            ComboBox207.Text = ReadDataView2(0, "Designer1Quolification")    '建築士資格
            ComboBox208.Text = ReadDataView2(0, "Designer1Regist1")          '登録自治体名
            TextBox209.Text = ReadDataView2(0, "Designer1Num1")	            '登録番号
            TextBox210.Text = ReadDataView2(0, "Designer1Name")              '氏名
            ComboBox211.Text = ReadDataView2(0, "Designer1Office")           '建築士事務所用
            ComboBox212.Text = ReadDataView2(0, "Designer1Regist2")          '事務所建築士会地域
            TextBox213.Text = ReadDataView2(0, "Designer1Num2")              '事務所登録
            TextBox214.Text = ReadDataView2(0, "Designer1OfficeName")        '建築士の事務所名
            Mask215.Text = ReadDataView2(0, "Designer1Mail")                 '郵便番号
            ComboBox216.Text = ReadDataView2(0, "Designer1Address1")         '住所
            TextBox217.Text = ReadDataView2(0, "Designer1Address2")          '住所２（マンション名）
            TextBox218.Text = ReadDataView2(0, "Designer1Tel")               '電話


        End If
    End Sub

    ''' <summary>
    ''' Reads column itm of row rn of the filtered DataView2 as text, with DBNull returned as "".
    ''' </summary>
    Private Function ReadDataView2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView2(rn).Item(itm)) = True Then
            ReadDataView2 = ""
        Else
            ReadDataView2 = CStr(DataView2(rn).Item(itm))
        End If
    End Function

    ''' <summary>
    ''' Loads address and date fields the same way from the first DataView3 row matching
    ''' SelectIndex. With no match nothing is changed.
    ''' </summary>
    Private Sub Reference04()
        '検索リファレンスデータ取得（オーナー/事業者２）
        Dim n As Integer
        Dim FindStr As String

        FindStr = "HousingID = " & SelectIndex
        DataView3.RowFilter = FindStr

        n = DataView3.Count

        If n > 0 Then
            'OwnerOtherTBL
            ComboBox219.Text = ReadDataView3(0, "Address0101")   '地名地番住居
            TextBox220.Text = ReadDataView3(0, "Address0102")    '地名地番住居
            ComboBox221.Text = ReadDataView3(0, "Address0201")   '住居番号マンション名
            TextBox222.Text = ReadDataView3(0, "Address0202")    '住居番号マンション名
            ' Setting these date boxes triggers MixedControls_TextChanged, so MonthCalendar2 is
            ' hidden as a side effect.
            TextBox237.Text = ReadDataView3(0, "StartDateYear")  '申請日（年）
            TextBox238.Text = ReadDataView3(0, "StartDateMonth") '申請日（月）
            TextBox239.Text = ReadDataView3(0, "StartDateDay")   '申請日（日）
            TextBox240.Text = ReadDataView3(0, "CompletDateYear") '完了検査申請日（年）
            TextBox241.Text = ReadDataView3(0, "CompletDateMonth") '完了検査申請日（月）
            TextBox242.Text = ReadDataView3(0, "CompletDateDay") '完了検査申請日（日）
         End If
    End Sub

    ''' <summary>
    ''' DataView3 counterpart of ReadDataView2.
    ''' </summary>
    Private Function ReadDataView3(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView3(rn).Item(itm)) = True Then
            ReadDataView3 = ""
        Else
            ReadDataView3 = CStr(DataView3(rn).Item(itm))
        End If
    End Function

    ''' <summary>
    ''' Applies checkbox code n (1–4, or 0 to only redraw) to the mask in Label228. Bit 3 is
    ''' CheckBox2601, bit 2 is 2602, bit 1 is 2603 and bit 0 is 2604.
    ''' </summary>
    Private Sub SetCheckBox06(ByVal n As Integer)
        Dim checkvalues(3) As Integer      ' チェックボックスの値
        Dim sum As Integer                 ' チェックボックスの値の合計
        Dim i As Integer

        ' 秘匿項目チェックボックス
        If Label228.Text = "" Then
            sum = 0
        Else
            sum = CInt(Label228.Text)
        End If

        ' Splits the stored value into bits. For example, "5" gives bit 0 = 1, bit 1 = 0, bit 2 =
        ' 1, bit 3 = 0.
        For i = 0 To 3
            checkvalues(i) = (sum >> i) And CInt(&H1)
        Next i

        Select Case n
            ' Box 1 is exclusive. Turning it on clears the other three, so mask 5 becomes 8.
            ' Turning it off clears only bit 3.
            Case 1
                If checkvalues(3) = 1 Then
                    checkvalues(3) = 0
                Else
                    checkvalues(3) = 1
                    For i = 0 To 2
                        checkvalues(i) = 0
                    Next i
                End If
            ' Turning on any of boxes 2–4 clears bit 3, so mask 8 followed by code 3 becomes 2.
            Case 2
                If checkvalues(2) = 1 Then
                    checkvalues(2) = 0
                Else
                    checkvalues(2) = 1
                    checkvalues(3) = 0
                End If
            Case 3
                If checkvalues(1) = 1 Then
                    checkvalues(1) = 0
                Else
                    checkvalues(1) = 1
                    checkvalues(3) = 0
                End If
            Case 4
                If checkvalues(0) = 1 Then
                    checkvalues(0) = 0
                Else
                    checkvalues(0) = 1
                    checkvalues(3) = 0
                End If
        End Select

        ' Repacks the bits into 0–15 and stores the result in Label228, which is the only
        ' persistent copy of the selection.
        sum = checkvalues(3) * 8 + checkvalues(2) * 4 + checkvalues(1) * 2 + checkvalues(0)
        Label228.Text = CStr(sum)
        ' Repainting from the mask replaces whatever checked state the click itself left on the
        ' boxes.
        SetCheckBox06Sub(sum)
    End Sub

    ''' <summary>
    ''' Sets all four boxes unchecked, then checks those whose bit is set in n, so the display
    ''' always equals the mask.
    ''' </summary>
    Private Sub SetCheckBox06Sub(ByVal n As Integer)
        Dim checkvalues(3) As Integer      ' チェックボックスの値
        Dim i As Integer

        CheckBox2601.Checked = False
        CheckBox2602.Checked = False
        CheckBox2603.Checked = False
        CheckBox2604.Checked = False
        For i = 0 To 3
            checkvalues(i) = (n >> i) And CInt(&H1)
        Next i

        If checkvalues(3) = 1 Then
            CheckBox2601.Checked = True
        End If
        If checkvalues(2) = 1 Then
            CheckBox2602.Checked = True
        End If
        If checkvalues(1) = 1 Then
            CheckBox2603.Checked = True
        End If
        If checkvalues(0) = 1 Then
            CheckBox2604.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Menu command that closes every pop-up list at once, without touching the calendars.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ListBox1511.Visible = False
        ListBox2511.Visible = False
        ListBox2521.Visible = False
        ListBox2531.Visible = False
    End Sub

    Private Sub Furigana_ResultString(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString
        ' Each reading result is appended to TextBox202 rather than replacing it, so the field
        ' builds up the kana as input arrives.
        TextBox202.Text &= e.ReadString
    End Sub

    '建築主（2511），設計者（2521）の郵便番号からの住所自動入力
    Private Sub MixedControl_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Mask203.Leave, Mask215.Leave
        ' Any failure, such as Rows.Find returning Nothing for an unknown code, jumps to the label
        ' at the end and leaves the rest unfilled.
        On Error GoTo Err_Renamed
        Dim n As Integer
        n = sender.tabindex
        Select Case n
            Case 203
                ' The lookup runs only when the street-address box is still empty and the postal
                ' text is exactly 8 characters long, so a typed address is never overwritten.
                If TextBox205.TextLength = 0 And Mask203.TextLength = 8 Then
                    Dim key As String = Mask203.Value
                    Dim newRow As DataRow
                    ' Find looks up the postal table by its primary key, using the mask's Value as
                    ' the key.
                    newRow = Me.dsMail.郵便番号テーブル.Rows.Find(key)
                    Dim newCell As Object
                    Dim newValue As String
                    '都道府県
                    newCell = newRow("都道府県")
                    ' The prefecture is written before the address. If reading the address fails,
                    ' the prefecture stays filled in.
                    If Not (IsDBNull(newCell)) Then
                        newValue = CStr(newCell)
                        ComboBox204.Text = newValue
                    End If
                    '住所
                    newCell = newRow("住所")
                    If Not (IsDBNull(newCell)) Then
                        newValue = CStr(newCell)
                        TextBox205.Text = newValue
                    End If
                End If

            ' Designer postal code, using the same lookup rules as case 203 but filling
            ' ComboBox216 and TextBox217.
            Case 215
                If TextBox217.TextLength = 0 And Mask215.TextLength = 8 Then
                    Dim key As String = Mask215.Value
                    Dim newRow As DataRow
                    newRow = Me.dsMail.郵便番号テーブル.Rows.Find(key)
                    Dim newCell As Object
                    Dim newValue As String
                    '都道府県
                    newCell = newRow("都道府県")
                    If Not (IsDBNull(newCell)) Then
                        newValue = CStr(newCell)
                        ComboBox216.Text = newValue
                    End If
                    '住所
                    newCell = newRow("住所")
                    If Not (IsDBNull(newCell)) Then
                        newValue = CStr(newCell)
                        TextBox217.Text = newValue
                    End If
                End If
        End Select
    ' The normal path also falls through to this label, which simply ends the sub.
    Err_Renamed:
    End Sub

    ''' <summary>
    ''' Resets all eight DispFlag entries, indexes 0 to 7, to 0.
    ''' </summary>
    Private Sub ClearDispFlag()
        Dim i As Integer
        For i = 0 To 7
            DispFlag(i) = 0
        Next i
    End Sub

    Private Sub MixedControl_KeyPress3(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
                                    Handles TextBox109.KeyPress, TextBox108.KeyPress, TextBox107.KeyPress, TextBox106.KeyPress, _
            TextBox105.KeyPress, TextBox104.KeyPress, TextBox103.KeyPress, TextBox102.KeyPress, TextBox101.KeyPress
        'ENTERキー処理
        If e.KeyChar = Chr(13) Then
            ' Marking the key handled stops the Enter character from reaching the box.
            e.Handled = True

            Dim n As Integer
            n = sender.tabindex

            ' The last field of the first panel wraps focus back to TextBox101 instead of leaving
            ' the panel.
            If n = 109 Then
                TextBox101.Focus()                       '認定年月日日付
            Else
                ' Moves forward to the next tab stop, including nested controls and wrapping at
                ' the end.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If

        End If
    End Sub

    Private Sub MixedControl_KeyPress4(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
                Handles ComboBox226.KeyPress, TextBox229.KeyPress, ComboBox223.KeyPress, TextBox224.KeyPress, _
                ComboBox221.KeyPress, TextBox222.KeyPress, ComboBox219.KeyPress, TextBox220.KeyPress, TextBox218.KeyPress, _
                ComboBox216.KeyPress, TextBox217.KeyPress, ComboBox212.KeyPress, TextBox213.KeyPress, _
                ComboBox211.KeyPress, TextBox214.KeyPress, ComboBox208.KeyPress, TextBox209.KeyPress, _
                ComboBox207.KeyPress, TextBox210.KeyPress, ComboBox204.KeyPress, TextBox205.KeyPress, TextBox206.KeyPress, TextBox202.KeyPress, _
                TextBox233.KeyPress, TextBox234.KeyPress, TextBox236.KeyPress, TextBox237.KeyPress, _
                TextBox238.KeyPress, TextBox239.KeyPress, TextBox240.KeyPress, TextBox241.KeyPress, _
                TextBox242.KeyPress, TextBox243.KeyPress

        'ENTERキー処理
        If e.KeyChar = Chr(13) Then
            e.Handled = True

            Dim n As Integer
            n = sender.tabindex

            ' TabIndex 243 is the wrap point for the second panel, returning focus to Edit201.
            If n = 243 Then
                Edit201.Focus()                          '定期報告対象見出し
            Else
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If

        End If
    End Sub



End Class
