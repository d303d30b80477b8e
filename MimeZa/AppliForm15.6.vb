' Handles the input panels of an application form. Picks from pop-up lists copy stored contact,
' designer and address data into the fields, clicks on a panel or typing hide those lists and
' calendars, and Enter moves focus along the tab order. Each shared event handler tells its
' controls apart by the sender's TabIndex, so a control's tab index and the Case values here must
' stay in step. Area fields keep running subtotals in ConstArea23 and TotalArea23, and a group of
' four check boxes is kept as a bit mask in Label209's text. Reference01 and Reference02 reload
' both panels from the DataView rows whose HousingID equals SelectIndex, and ClearPanel blanks
' them.
Partial Public Class AppliForm15
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Routes a selection from the pop-up lists or the use combo box by the sender's TabIndex. Each
    ''' list case copies the picked entry into its fields, hides the list and resets DispFlag
    ''' through ClearDispFlag.
    ''' </summary>
    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ListBox1521.SelectedIndexChanged, _
        ListBox1531.SelectedIndexChanged, _
        ListBox1511.SelectedIndexChanged, _
        ComboBox208.SelectedIndexChanged, _
        ListBox2511.SelectedIndexChanged, _
        ListBox2521.SelectedIndexChanged

        Dim SelTabIndex As Integer
        Dim SelectedIndex As Integer
        Dim SelesctedIndexA As Integer
        Dim SelesctedIndexB As Integer

        ' With Resume Next below, a failing statement is skipped and the following statement still
        ' runs. For example, a table lookup with SelectedIndex -1 can fail while the case still
        ' hides its list.
        On Error GoTo CombSelect_Click_Error

        ' The sender is read late bound through Object, and a handled control whose TabIndex
        ' matches no Case does nothing.
        SelTabIndex = CType(sender.tabindex, Integer)

        ' For ComboBox208 (tab 208), the chosen index picks a row of YotoKubun01 and column 1 of
        ' that row becomes the use-class text. Case 1511 copies ListBox1511's text straight into
        ' TextBox102.
        Select Case SelTabIndex
            '類似建物（用途）
            Case 208    '一覧選択時

                '用途
                SelesctedIndexB = ComboBox208.SelectedIndex

                '用途区分
                TextBox207.Text = YotoKubun01(SelesctedIndexB, 1)

                '代理者情報
            Case 1511

                '申請者が所有者と異なる
                TextBox102.Text = ListBox1511.Text
                ListBox1511.Visible = False

                ClearDispFlag()

            ' Reads Name and Name2 from the ShareTBL5 row at ListBox1511's selected index, turning
            ' DBNull into empty text.
            Case 1512


                SelectedIndex = ListBox1511.SelectedIndex

                If IsDBNull(dsShinsei.ShareTBL5(SelectedIndex).Item("Name")) Then
                    TextBox106.Text = ""
                Else
                    TextBox106.Text = CType(dsShinsei.ShareTBL5(SelectedIndex).Item("Name"), String)
                End If

                If IsDBNull(dsShinsei.ShareTBL5(SelectedIndex).Item("Name2")) Then
                    TextBox107.Text = ""
                Else
                    TextBox107.Text = CType(dsShinsei.ShareTBL5(SelectedIndex).Item("Name2"), String)
                End If

                ListBox1511.Visible = False


                ClearDispFlag()


            Case 1521


                ' The selected index is used directly as the row number of ShareTBL1 in
                ' ReadCommonData1, so the list's item order must match the table's row order.
                SelectedIndex = ListBox1521.SelectedIndex

                Edit108.Text = ReadCommonData1(SelectedIndex, "Name")
                TextBox109.Text = ReadCommonData1(SelectedIndex, "Kana")

                Mask110.Text = ReadCommonData1(SelectedIndex, "Mail")
                ComboBox111.Text = ReadCommonData1(SelectedIndex, "Address1")
                TextBox112.Text = ReadCommonData1(SelectedIndex, "Address2")
                TextBox113.Text = ReadCommonData1(SelectedIndex, "Tel")


                ListBox1521.Visible = False

                ClearDispFlag()


            Case 1531


                ' Same pattern against ShareTBL2 for the designer block, with twelve fields taken
                ' from one row.
                SelectedIndex = ListBox1531.SelectedIndex

                ComboBox114.Text = ReadCommonData2(SelectedIndex, "Qualification")
                ComboBox115.Text = ReadCommonData2(SelectedIndex, "RegistClass1")
                TextBox116.Text = ReadCommonData2(SelectedIndex, "RegistNum1")
                TextBox117.Text = ReadCommonData2(SelectedIndex, "Name")
                ComboBox118.Text = ReadCommonData2(SelectedIndex, "Office")
                ComboBox119.Text = ReadCommonData2(SelectedIndex, "RegistClass2")
                TextBox120.Text = ReadCommonData2(SelectedIndex, "RegistNum2")
                TextBox121.Text = ReadCommonData2(SelectedIndex, "OfficeName")

                Mask122.Text = ReadCommonData2(SelectedIndex, "Mail")
                ComboBox123.Text = ReadCommonData2(SelectedIndex, "Address1")
                TextBox124.Text = ReadCommonData2(SelectedIndex, "Address2")
                TextBox125.Text = ReadCommonData2(SelectedIndex, "Tel")

                ListBox1531.Visible = False

                ClearDispFlag()


            ' adrs1 and adrs2 are parallel arrays indexed like ListBox2511's items. Tab 2511 fills
            ' the first address pair and tab 2512 the second, and both read ListBox2511.
            Case 2511

                SelesctedIndexA = ListBox2511.SelectedIndex

                ComboBox201.Text = adrs1(SelesctedIndexA)
                TextBox202.Text = adrs2(SelesctedIndexA)

                ListBox2511.Visible = False

                ClearDispFlag()

            Case 2512
                SelesctedIndexA = ListBox2511.SelectedIndex
                ComboBox203.Text = adrs1(SelesctedIndexA)
                TextBox204.Text = adrs2(SelesctedIndexA)

                ListBox2511.Visible = False

                ClearDispFlag()

            ' ListBox2521's display text is copied as is into ComboBox211.
            Case 2521

                ComboBox211.Text = ListBox2521.Text

                ListBox2521.Visible = False

                ClearDispFlag()

        End Select


        ' Keeps the normal path from falling into the error label.
        Exit Sub

CombSelect_Click_Error:
        Resume Next

    End Sub

    ''' <summary>
    ''' Returns column itm of row rn of ShareTBL1 as text, with DBNull mapped to an empty string so
    ''' callers can assign it straight to a Text property. ReadCommonData2 does the same for
    ''' ShareTBL2.
    ''' </summary>
    Private Function ReadCommonData1(ByVal rn As Integer, ByVal itm As String) As String

        Dim value As String

        If IsDBNull(dsShinsei.ShareTBL1(rn).Item(itm)) Then
            value = ""
        Else
            value = CType(dsShinsei.ShareTBL1(rn).Item(itm), String)
        End If

        ReadCommonData1 = value
    End Function

    Private Function ReadCommonData2(ByVal rn As Integer, ByVal itm As String) As String

        Dim value As String

        If IsDBNull(dsShinsei.ShareTBL2(rn).Item(itm)) Then
            value = ""
        Else
            value = CType(dsShinsei.ShareTBL2(rn).Item(itm), String)
        End If

        ReadCommonData2 = value
    End Function


    ''' <summary>
    ''' Handles clicks on check boxes, lists and the two panels, again keyed by TabIndex. A click on
    ''' a panel background (tab 10000 or 20000) hides every pop-up list and the calendar of that
    ''' panel.
    ''' </summary>
    Private Sub MixedControls_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1631.Click, CheckBox1632.Click, CheckBox1633.Click, _
         CheckBox1641.Click, CheckBox1642.Click, CheckBox1643.Click, CheckBox1644.Click, _
         Panel10.Click, ListBox1511.Click, ListBox1521.Click, ListBox1531.Click, _
         Panel20.Click, ListBox2511.Click, ListBox2521.Click

        Dim TBX As Integer

        TBX = CType(sender.TabIndex, Integer)

        Select Case TBX
            '①－２　
            Case 1631, 1632, 1633

                ' Tab index minus 1630 gives the option number, so CheckBox1632 gives 2. The label
                ' keeps that number, and SetCheckBox04 leaves only the matching box ticked, so the
                ' three boxes act as one choice.
                Label205.Text = CType(TBX - 1630, String)
                SetCheckBox04(TBX - 1630)

                '①－３　
            Case 1641, 1642, 1643, 1644

                ' Tab 1643, for example, becomes option 3, which SetCheckBox05 toggles as bit 1 of
                ' the mask.
                SetCheckBox05(TBX - 1640)

            Case 1511

                ListBox1511.Visible = False
            Case 1512, 1521

                ListBox1521.Visible = False

            Case 1531

                ListBox1531.Visible = False

            Case 2511, 2512

                ListBox2511.Visible = False

            Case 2521

                ListBox2521.Visible = False

            Case 10000

                ListBox1511.Visible = False
                ListBox1521.Visible = False
                ListBox1531.Visible = False
                MonthCalendar1.Visible = False

            Case 20000

                ListBox2511.Visible = False
                ListBox2521.Visible = False
                MonthCalendar2.Visible = False

            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' Typing in one of the three text boxes tied to a panel's calendar hides that calendar.
    ''' </summary>
    Private Sub MixedControls_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
         TextBox225.TextChanged, TextBox226.TextChanged, TextBox227.TextChanged, _
        TextBox103.TextChanged, TextBox104.TextChanged, TextBox105.TextChanged

        Dim SelTabIndex As Integer

        SelTabIndex = CType(sender.tabindex, Integer)

        Select Case SelTabIndex
            Case 103, 104, 105
                MonthCalendar1.Visible = False
            Case 225, 226, 227
                MonthCalendar2.Visible = False
        End Select


    End Sub

    ''' <summary>
    ''' Leaving Number217 or Number218 stores its value in slot 0 or 1 of ConstArea23 and refreshes
    ''' the sum shown in Number219.
    ''' </summary>
    Private Sub Number217_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number217.Leave
        SetConstArea2301()
    End Sub

    Private Sub SetConstArea2301()

        ' An empty box counts as 0 instead of reading Value, so clearing the box removes its share
        ' from the total.
        If Number217.TextLength = 0 Then
            ConstArea23(0) = 0
        Else
            ConstArea23(0) = CDbl(Number217.Value)
        End If
        DispConstAreaTotal23()

    End Sub

    Private Sub Number218_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number218.Leave
        SetConstArea2302()
    End Sub

    Private Sub SetConstArea2302()

        If Number218.TextLength = 0 Then
            ConstArea23(1) = 0
        Else
            ConstArea23(1) = CDbl(Number218.Value)
        End If
        DispConstAreaTotal23()

    End Sub

    ''' <summary>
    ''' Slot 2 is rebuilt from slots 0 and 1 each time rather than adjusted: 120.5 and 30 give 150.5
    ''' in Number219. A box never left keeps whatever value its slot already held.
    ''' </summary>
    Private Sub DispConstAreaTotal23()
        Dim i As Integer
        ConstArea23(2) = 0
        For i = 0 To 1
            ConstArea23(2) += ConstArea23(i)
        Next
        Number219.Value = ConstArea23(2)

    End Sub

    ''' <summary>
    ''' Same scheme for TotalArea23: Number221 and Number222 feed slots 0 and 1, and Number223 shows
    ''' their sum.
    ''' </summary>
    Private Sub Number221_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number221.Leave
        SetTotalArea2301()
    End Sub

    Private Sub SetTotalArea2301()

        If Number221.TextLength = 0 Then
            TotalArea23(0) = 0
        Else
            TotalArea23(0) = CDbl(Number221.Value)
        End If

        DispTotalAreaTotal23()

    End Sub

    Private Sub Number222_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number222.Leave
        SetTotalArea2302()
    End Sub

    Private Sub SetTotalArea2302()

        If Number222.TextLength = 0 Then
            TotalArea23(1) = 0
        Else
            TotalArea23(1) = CDbl(Number222.Value)
        End If

        DispTotalAreaTotal23()

    End Sub
    Private Sub DispTotalAreaTotal23()
        Dim i As Integer
        TotalArea23(2) = 0
        For i = 0 To 1
            TotalArea23(2) += TotalArea23(i)
        Next
        Number223.Value = TotalArea23(2)

    End Sub


    ''' <summary>
    ''' Blanks every input field of panel 1 (n = 1) or panel 2 (n = 2); any other n does nothing.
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

                Edit108.Text = ""
                TextBox109.Text = ""
                Mask110.Text = ""
                ComboBox111.Text = ""
                TextBox112.Text = ""
                TextBox113.Text = ""

                ComboBox114.Text = ""
                ComboBox115.Text = ""
                TextBox116.Text = ""
                TextBox117.Text = ""
                ComboBox118.Text = ""
                ComboBox119.Text = ""
                TextBox120.Text = ""
                TextBox121.Text = ""
                Mask122.Text = ""
                ComboBox123.Text = ""
                TextBox124.Text = ""
                TextBox125.Text = ""

            Case 2

                ComboBox201.Text = ""
                TextBox202.Text = ""
                ComboBox203.Text = ""
                TextBox204.Text = ""
                Label205.Text = ""
                ' With Label205 blank, SetCheckBox04(0) unticks all three boxes, since no case
                ' matches 0.
                SetCheckBox04(0)

                TextBox206.Text = ""
                TextBox207.Text = ""
                ComboBox208.Text = ""
                Label209.Text = ""
                ' Label209 is blanked first, so SetCheckBox05(0) reads a mask of 0 and matches no
                ' case. It then writes "0" back into the label and unticks all four boxes.
                SetCheckBox05(0)


                ComboBox210.Text = ""
                ComboBox211.Text = ""
                TextBox212.Text = ""
                TextBox213.Text = ""
                Number214.Text = ""
                Number215.Text = ""
                Number216.Text = ""
                Number217.Text = ""
                Number218.Text = ""
                Number219.Text = ""
                Number220.Text = ""
                Number221.Text = ""
                Number222.Text = ""
                Number223.Text = ""
                Number224.Text = ""
                TextBox225.Text = ""
                TextBox226.Text = ""
                TextBox227.Text = ""
                TextBox228.Text = ""
                TextBox229.Text = ""


        End Select

    End Sub


    ''' <summary>
    ''' Fills the owner and designer fields of panel 1 from the first DataView2 row whose HousingID
    ''' equals SelectIndex. When no row matches, the fields keep their current text.
    ''' </summary>
    Private Sub Reference01()

        Dim RowsCount As Integer
        Dim filterString As String

        ' SelectIndex is turned into its digits, giving a filter such as HousingID = 42. The
        ' filter stays set on DataView2 after this call.
        filterString = "HousingID = " & CType(SelectIndex, String)
        DataView2.RowFilter = filterString

        RowsCount = DataView2.Count

        If RowsCount > 0 Then

            Edit108.Text = ReadDataView2(0, "OwnerName")
            TextBox109.Text = ReadDataView2(0, "OwnerKana")
            Mask110.Text = ReadDataView2(0, "OwnerMail")
            ComboBox111.Text = ReadDataView2(0, "OwnerAddress1")
            TextBox112.Text = ReadDataView2(0, "OwnerAddress2")
            TextBox113.Text = ReadDataView2(0, "OwnerTel")
            ComboBox114.Text = ReadDataView2(0, "Designer1Quolification")
            ComboBox115.Text = ReadDataView2(0, "Designer1Regist1")
            TextBox116.Text = ReadDataView2(0, "Designer1Num1")
            TextBox117.Text = ReadDataView2(0, "Designer1Name")
            ComboBox118.Text = ReadDataView2(0, "Designer1Office")
            ComboBox119.Text = ReadDataView2(0, "Designer1Regist2")

            TextBox120.Text = ReadDataView2(0, "Designer1Num2")
            TextBox121.Text = ReadDataView2(0, "Designer1OfficeName")
            Mask122.Text = ReadDataView2(0, "Designer1Mail")
            ComboBox123.Text = ReadDataView2(0, "Designer1Address1")
            TextBox124.Text = ReadDataView2(0, "Designer1Address2")
            TextBox125.Text = ReadDataView2(0, "Designer1Tel")

        End If

    End Sub


    ''' <summary>
    ''' Reads column itm of row rn in the filtered view, returning an empty string for DBNull.
    ''' </summary>
    Private Function ReadDataView2(ByVal rn As Integer, ByVal itm As String) As String

        Dim value As String

        If IsDBNull(DataView2.Item(rn).Item(itm)) Then
            value = ""
        Else
            value = CType(DataView2.Item(rn).Item(itm), String)
        End If

        ReadDataView2 = value

    End Function


    ''' <summary>
    ''' Same lookup against DataView3 for panel 2's addresses and use fields.
    ''' </summary>
    Private Sub Reference02()

        Dim RowsCount As Integer
        Dim filterString As String

        filterString = "HousingID = " & CType(SelectIndex, String)
        DataView3.RowFilter = filterString

        RowsCount = DataView3.Count

        If RowsCount > 0 Then

            ComboBox201.Text = ReadDataView3(0, "Address0101")
            TextBox202.Text = ReadDataView3(0, "Address0102")
            ComboBox203.Text = ReadDataView3(0, "Address0201")
            TextBox204.Text = ReadDataView3(0, "Address0202")

            ' Fire and ConstClass are integer columns read through ReadDataView3int, so a null
            ' shows as "0" in the label. Only the labels change here; this method does not update
            ' their check boxes.
            Label205.Text = CType(ReadDataView3int(0, "Fire"), String)
            TextBox206.Text = ReadDataView3(0, "OtherAddress")
            TextBox207.Text = ReadDataView3(0, "MainUseClass")
            ComboBox208.Text = ReadDataView3(0, "MainUseName")

            Label209.Text = CType(ReadDataView3int(0, "ConstClass"), String)

        End If

    End Sub

    Private Function ReadDataView3(ByVal rn As Integer, ByVal itm As String) As String

        Dim value As String

        If IsDBNull(DataView3.Item(rn).Item(itm)) Then
            value = ""
        Else
            value = CType(DataView3.Item(rn).Item(itm), String)
        End If

        ReadDataView3 = value

    End Function

    ''' <summary>
    ''' Integer form of ReadDataView3, mapping DBNull to 0.
    ''' </summary>
    Private Function ReadDataView3int(ByVal rn As Integer, ByVal itm As String) As Integer

        Dim value As Integer

        If IsDBNull(DataView3.Item(rn).Item(itm)) Then
            value = 0
        Else
            value = CType(DataView3.Item(rn).Item(itm), Integer)
        End If

        ReadDataView3int = value

    End Function

    ''' <summary>
    ''' Unticks all three boxes, then ticks only the one for n from 1 to 3; any other n leaves all
    ''' of them unticked.
    ''' </summary>
    Private Sub SetCheckBox04(ByVal n As Integer)

        CheckBox1631.Checked = False
        CheckBox1632.Checked = False
        CheckBox1633.Checked = False

        Select Case n

            Case 1
                CheckBox1631.Checked = True
            Case 2
                CheckBox1632.Checked = True
            Case 3
                CheckBox1633.Checked = True

        End Select

    End Sub
    ''' <summary>
    ''' Toggles one of four check boxes held as a bit mask in Label209's text. n = 1 is bit 3
    ''' (CheckBox1641), n = 2 is bit 2, n = 3 is bit 1, and n = 4 is bit 0 (CheckBox1644).
    ''' </summary>
    Private Sub SetCheckBox05(ByVal n As Integer)

        Dim p(3) As Integer
        Dim i As Integer
        Dim m As Integer

        ' A blank label means no box is ticked.
        If Label209.Text = "" Then
            m = 0
        Else
            m = CType(Label209.Text, Integer)
        End If

        ' Splits the mask into four bits, with p(0) the lowest. Bits above 3 are not read, so they
        ' are dropped when the mask is rebuilt.
        For i = 0 To 3
            p(i) = (m >> i) And 1
        Next

        Select Case n
            Case 1
                ' Bit 3 excludes the others: ticking it clears bits 0 to 2, and ticking any of
                ' those clears bit 3. Mask 8 with n = 3 sets p(1) and clears p(3), giving 2; then
                ' n = 1 gives 8 again.
                If p(3) = 1 Then
                    p(3) = 0
                Else
                    p(3) = 1
                    For i = 0 To 2
                        p(i) = 0
                    Next
                End If
            Case 2
                If p(2) = 1 Then
                    p(2) = 0
                Else
                    p(2) = 1
                    p(3) = 0
                End If
            Case 3
                If p(1) = 1 Then
                    p(1) = 0
                Else
                    p(1) = 1
                    p(3) = 0
                End If
            Case 4
                If p(0) = 1 Then
                    p(0) = 0
                Else
                    p(0) = 1
                    p(3) = 0
                End If
        End Select

        ' Rebuilds the value from the bits; bits 2 and 0 set give 4 + 1 = 5.
        m = p(3) * 8 + p(2) * 4 + p(1) * 2 + p(0)

        ' The label is the only store of the mask, so it is written before the boxes are redrawn
        ' from it.
        Label209.Text = CType(m, String)
        SetCheckBox05Sub(m)

    End Sub

    ''' <summary>
    ''' Redraws the four boxes from mask n: it unticks all of them, then ticks CheckBox1641 for bit
    ''' 3 through CheckBox1644 for bit 0. For 5, that ticks CheckBox1642 and CheckBox1644.
    ''' </summary>
    Private Sub SetCheckBox05Sub(ByVal n As Integer)
        Dim p(3) As Integer
        Dim i As Integer
        Dim m As Integer

        CheckBox1641.Checked = False
        CheckBox1642.Checked = False
        CheckBox1643.Checked = False
        CheckBox1644.Checked = False

        m = n

        For i = 0 To 3
            p(i) = (m >> i) And 1
        Next
        If p(3) = 1 Then
            CheckBox1641.Checked = True
        End If
        If p(2) = 1 Then
            CheckBox1642.Checked = True
        End If
        If p(1) = 1 Then
            CheckBox1643.Checked = True
        End If
        If p(0) = 1 Then
            CheckBox1644.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Hides all five pop-up lists; the calendars stay as they are.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

        ListBox1511.Visible = False
        ListBox1521.Visible = False
        ListBox1531.Visible = False

        ListBox2511.Visible = False
        ListBox2521.Visible = False

    End Sub

    ''' <summary>
    ''' On leaving the name box, takes the first entry of the IME reverse conversion list for the
    ''' typed text. It turns that entry into katakana, then into narrow (half-width) characters, and
    ''' writes it into the kana box. An empty list leaves the kana box unchanged.
    ''' </summary>
    Private Sub MixedControl_Leave2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit108.Leave

        Dim list() As String = Edit108.Ime.GetReverseConversionList(Edit108.Text)
        Dim Kana As String

        If list.Length <= 0 Then
            Return

        Else
            Kana = StrConv(list(0), VbStrConv.Katakana)
            Kana = StrConv(Kana, VbStrConv.Narrow)
            TextBox109.Text = Kana
        End If

    End Sub

    ''' <summary>
    ''' Fills the prefecture and address of the owner block (Mask110) or designer block (Mask122)
    ''' from the postal code table. This only happens when the mask text is exactly 8 characters and
    ''' the matching address box is still empty, so a typed address is not overwritten.
    ''' </summary>
    Private Sub MixedControl_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mask122.Leave, Mask110.Leave

        On Error GoTo SetAddress_Click_Err

        Dim code As String
        Dim address As String
        Dim rowMail As System.Data.DataRow
        Dim tbidx As Integer

        tbidx = CType(sender.tabindex, Integer)

        Select Case tbidx
            Case 110
                If TextBox112.TextLength = 0 And Mask110.TextLength = 8 Then
                    code = Mask110.Value
                    ' Rows.Find looks up the primary key and returns Nothing for an unknown code.
                    ' Reading Item then raises an error, which jumps to the label at the end and
                    ' leaves both fields as they were.
                    rowMail = dsMail.郵便番号テーブル.Rows.Find(code)
                    If Not IsDBNull(rowMail.Item("都道府県")) Then
                        address = CType(rowMail.Item("都道府県"), String)
                        ComboBox111.Text = address
                    End If
                    If Not IsDBNull(rowMail.Item("住所")) Then
                        address = CType(rowMail.Item("住所"), String)
                        TextBox112.Text = address
                    End If
                End If
            Case 122
                If TextBox124.TextLength = 0 And Mask122.TextLength = 8 Then
                    code = Mask122.Value
                    rowMail = dsMail.郵便番号テーブル.Rows.Find(code)
                    If Not IsDBNull(rowMail.Item("都道府県")) Then
                        address = CType(rowMail.Item("都道府県"), String)
                        ComboBox123.Text = address
                    End If
                    If Not IsDBNull(rowMail.Item("住所")) Then
                        address = CType(rowMail.Item("住所"), String)
                        TextBox124.Text = address
                    End If
                End If
        End Select

        Exit Sub

' The handler holds no statements, so any failure during the lookup simply ends the method.
SetAddress_Click_Err:


    End Sub

    ''' <summary>
    ''' Resets the eight entries DispFlag(0) to DispFlag(7) to 0. Each list case in the selection
    ''' handler calls this after filling its fields.
    ''' </summary>
    Private Sub ClearDispFlag()
        Dim i As Integer

        For i = 0 To 7
            DispFlag(i) = 0
        Next

    End Sub

    ''' <summary>
    ''' Makes Enter act like Tab in panel 1. e.Handled stops the control from processing the key,
    ''' and SelectNextControl moves forward in tab order, entering nested containers and wrapping at
    ''' the end.
    ''' </summary>
    Private Sub MixedControl_KeyPress1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        TextBox107.KeyPress, TextBox109.KeyPress, TextBox101.KeyPress, TextBox102.KeyPress, TextBox103.KeyPress, _
        TextBox104.KeyPress, TextBox105.KeyPress, TextBox106.KeyPress, TextBox112.KeyPress, TextBox113.KeyPress, _
        TextBox116.KeyPress, TextBox117.KeyPress, TextBox120.KeyPress, TextBox121.KeyPress, TextBox124.KeyPress, _
        TextBox125.KeyPress, ComboBox111.KeyPress, ComboBox114.KeyPress, ComboBox115.KeyPress, ComboBox118.KeyPress, _
        ComboBox119.KeyPress, ComboBox123.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Select Case CType(sender.tabindex, Integer)
                ' TextBox125 (tab 125) sends focus explicitly back to TextBox101.
                Case 125
                    TextBox101.Focus()
                Case Else
                    SelectNextControl(Me.ActiveControl, True, True, True, True)

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same Enter-as-Tab behaviour for panel 2, where TextBox229 sends focus back to ComboBox201.
    ''' </summary>
    Private Sub MixedControl_KeyPress2(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        TextBox202.KeyPress, TextBox204.KeyPress, TextBox206.KeyPress, TextBox212.KeyPress, TextBox213.KeyPress, _
        ComboBox201.KeyPress, ComboBox203.KeyPress, ComboBox208.KeyPress, ComboBox210.KeyPress, ComboBox211.KeyPress, _
        TextBox225.KeyPress, TextBox226.KeyPress, TextBox227.KeyPress, _
            TextBox228.KeyPress, TextBox229.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Select Case CType(sender.tabindex, Integer)
                Case 229
                    ComboBox201.Focus()
                Case Else
                    SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select
        End If


    End Sub


End Class
