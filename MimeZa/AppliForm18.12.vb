' Runs the third page of a housing entry form and the pop-up pickers that sit next to its input
' fields. EditPage03 filters DataView83 to the current SelectIndex. It then binds the first
' matching row, or adds a new row carrying that key, and brings Panel30 to the front. Each click
' handler toggles a shared ListBox or MonthCalendar beside one field, keeping one DispFlag slot
' per button so that a second click closes the popup. The handlers also store a number in the
' popup's TabIndex, and the DateSelected handler reads that number back to decide which year,
' month and day text boxes receive the chosen date.
Partial Public Class AppliForm18
    Inherits System.Windows.Forms.Form

    '画面レイヤ表示フラグ

    '===============================================================================
    '　処　理　概　要：[住宅]第三面初期表示処理
    '===============================================================================
    Private Sub EditPage03()

        ' The wait cursor covers the filtering and binding work, and it is set back to Default
        ' only after the page's buttons and caption are shown.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' LayerEnabled starts False and becomes True only when an existing record is found, so a
        ' freshly added record leaves it False.
        LayerEnabled = False

        'データビューをキーで抽出
        Dim keyStr1 As String
        ' The filter is built by string concatenation, so a SelectIndex of 5 gives "HousingID = 5"
        ' and the view then holds only that housing's rows.
        keyStr1 = "HousingID = " & SelectIndex
        DataView83.RowFilter = keyStr1
        Dim drv As DataRowView

        Dim cnt As Integer
        ' Count is read after RowFilter is applied, so it counts only the rows for SelectIndex.
        cnt = DataView83.Count
        If cnt > 0 Then
            '最小インデックスのレコードを表示
            Me.BindingContext(DataView83).Position = 0
            'レコードが存在する場合、画面レイヤを有効にする
            LayerEnabled = True
        Else
            '新規レコード作成
            drv = DataView83.AddNew()
            'キー値を転記
            drv("HousingID") = SelectIndex
            ' EndEdit commits the row created by AddNew, so when no record exists the view gains
            ' exactly one row keyed by SelectIndex.
            drv.EndEdit()
        End If

        ' Bringing Panel30 forward puts this page's controls above the other panels; the
        ' navigation buttons and the caption below are then made visible for it.
        Panel30.BringToFront()
        Button001.Visible = True
        Button002.Visible = True
        Button1.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        TextBox001.Text = "第三面"
        TextBox001.Visible = True

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        ' Focus goes to ComboBox3001, the field whose picker is Button3201's list.
        ComboBox3001.Focus()
    End Sub

    ''' <summary>
    ''' Toggles the calendar under TextBox1002: DispFlag(0) = 0 means it is closed, so a first click
    ''' opens it and a second click hides it.
    ''' </summary>
    Private Sub Button1001_Click(sender As Object, e As EventArgs) Handles Button1001.Click

        If DispFlag(0) = 0 Then
            MonthCalendar1001.Left = TextBox1002.Left
            MonthCalendar1001.Top = TextBox1002.Top + TextBox1002.Height
            ' TabIndex 1201 is the value MixedControls_DateSelected reads to write the picked date
            ' into TextBox1002 to TextBox1004.
            MonthCalendar1001.TabIndex = 1201
            MonthCalendar1001.BringToFront()
            MonthCalendar1001.Visible = True
            ' Opening the calendar hides ListBox1101, so only one popup of this group is shown at
            ' a time.
            ListBox1101.Visible = False

            ' The flag is set to 1 after ClearDispFlag is called, so that call cannot undo this
            ' popup's open state.
            ClearDispFlag()
            DispFlag(0) = 1
        Else
            MonthCalendar1001.Visible = False
            ClearDispFlag()
        End If

    End Sub

    ''' <summary>
    ''' Works the same way as Button1001_Click, but for ListBox1101 under TextBox1005, using
    ''' DispFlag(1) and hiding the calendar instead.
    ''' </summary>
    Private Sub Button1002_Click(sender As Object, e As EventArgs) Handles Button1002.Click

        If DispFlag(1) = 0 Then
            ListBox1101.Left = TextBox1005.Left
            ListBox1101.Top = TextBox1005.Top + TextBox1005.Height
            ListBox1101.TabIndex = 1101
            ListBox1101.BringToFront()
            ListBox1101.Visible = True
            MonthCalendar1001.Visible = False

            ClearDispFlag()
            DispFlag(1) = 1
        Else
            ListBox1101.Visible = False
            ClearDispFlag()
        End If

    End Sub

    ''' <summary>
    ''' One handler serves twelve buttons and tells them apart by the sender's TabIndex, so each
    ''' button must keep its TabIndex between 2301 and 2316; sender is late-bound, so the property
    ''' name is resolved at run time.
    ''' </summary>
    Private Sub ButtonClick2(sender As Object, e As EventArgs) Handles Button2314.Click, Button2313.Click, Button2312.Click, Button2306.Click, Button2305.Click, Button2304.Click, Button2316.Click, Button2315.Click, Button2311.Click, Button2303.Click, Button2302.Click, Button2301.Click

        Dim iTag As Integer = CType(sender.tabindex, Integer)

        Select Case iTag

            ' Each case owns its own DispFlag slot, 2 through 12 for buttons 2301 to 2315, and
            ' hides the other two lists of this group before showing its own.
            Case 2301
                If DispFlag(2) = 0 Then
                    ' The lists in this group are placed at the anchor's Top, covering the field,
                    ' while the popups for pages one and three sit below the field at Top +
                    ' Height.
                    ListBox2201.Left = Edit2001.Left
                    ListBox2201.Top = Edit2001.Top
                    ListBox2201.TabIndex = 2201
                    ListBox2201.BringToFront()
                    ListBox2201.Visible = True
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False

                    ClearDispFlag()
                    DispFlag(2) = 1
                Else
                    ListBox2201.Visible = False
                    ClearDispFlag()
                End If
            ' ListBox2211 is shared by nine combo boxes, and its TabIndex, 2211 to 2219, records
            ' which one it was opened for; for example, Button2303 gives 2212 over ComboBox2019.
            Case 2302
                If DispFlag(3) = 0 Then
                    ListBox2211.Left = ComboBox2007.Left
                    ListBox2211.Top = ComboBox2007.Top
                    ListBox2211.TabIndex = 2211
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2241.Visible = False

                    ClearDispFlag()
                    DispFlag(3) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2303
                If DispFlag(4) = 0 Then
                    ListBox2211.Left = ComboBox2019.Left
                    ListBox2211.Top = ComboBox2019.Top
                    ListBox2211.TabIndex = 2212
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2241.Visible = False

                    ClearDispFlag()
                    DispFlag(4) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2304
                If DispFlag(5) = 0 Then
                    ListBox2211.Left = ComboBox2032.Left
                    ListBox2211.Top = ComboBox2032.Top
                    ListBox2211.TabIndex = 2213
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2241.Visible = False

                    ClearDispFlag()
                    DispFlag(5) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2305
                If DispFlag(6) = 0 Then
                    ListBox2211.Left = ComboBox2045.Left
                    ListBox2211.Top = ComboBox2045.Top
                    ListBox2211.TabIndex = 2214
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2241.Visible = False

                    ClearDispFlag()
                    DispFlag(6) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2306
                If DispFlag(7) = 0 Then
                    ListBox2211.Left = ComboBox2058.Left
                    ListBox2211.Top = ComboBox2058.Top
                    ListBox2211.TabIndex = 2215
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2241.Visible = False

                    ClearDispFlag()
                    DispFlag(7) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2311
                If DispFlag(8) = 0 Then
                    ListBox2211.Left = ComboBox2103.Left
                    ListBox2211.Top = ComboBox2103.Top
                    ListBox2211.TabIndex = 2216
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2241.Visible = False

                    ClearDispFlag()
                    DispFlag(8) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2312
                If DispFlag(9) = 0 Then
                    ListBox2211.Left = ComboBox2116.Left
                    ListBox2211.Top = ComboBox2116.Top
                    ListBox2211.TabIndex = 2217
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2241.Visible = False

                    ClearDispFlag()
                    DispFlag(9) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2313
                If DispFlag(10) = 0 Then
                    ListBox2211.Left = ComboBox2129.Left
                    ListBox2211.Top = ComboBox2129.Top
                    ListBox2211.TabIndex = 2218
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2241.Visible = False

                    ClearDispFlag()
                    DispFlag(10) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2314
                If DispFlag(11) = 0 Then
                    ListBox2211.Left = ComboBox2142.Left
                    ListBox2211.Top = ComboBox2142.Top
                    ListBox2211.TabIndex = 2219
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2241.Visible = False

                    ClearDispFlag()
                    DispFlag(11) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            ' Case 2315 is the only one using ListBox2241, opened over TextBox2155 with
            ' DispFlag(12).
            Case 2315
                If DispFlag(12) = 0 Then
                    ListBox2241.Left = TextBox2155.Left
                    ListBox2241.Top = TextBox2155.Top
                    ListBox2241.TabIndex = 2241
                    ListBox2241.BringToFront()
                    ListBox2241.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False

                    ClearDispFlag()
                    DispFlag(12) = 1
                Else
                    ListBox2241.Visible = False
                    ClearDispFlag()
                End If
            Case 2316
                Dim r As Integer
                ' 48 + 1 asks for an exclamation icon with OK and Cancel buttons; MsgBox returns 2
                ' for Cancel, which exits and leaves every field unchanged.
                r = MsgBox("未定に設定します。", 48 + 1, "未定")
                If r = 2 Then Exit Sub

                ' On OK, TextBox2155 gets "未定" and the seven fields after it are emptied; no
                ' DispFlag slot or popup is touched in this case.
                TextBox2155.Text = "未定"
                ComboBox2156.Text = ""
                TextBox2157.Text = ""
                TextBox2158.Text = ""
                Mask2159.Text = ""
                ComboBox2160.Text = ""
                TextBox2161.Text = ""
                TextBox2162.Text = ""

        End Select
    End Sub

    ''' <summary>
    ''' Opens ListBox3101 under ComboBox3001; Button3202 reuses the same list under ComboBox3003,
    ''' and the two are told apart by TabIndex 3201 or 3202 and by DispFlag(13) or DispFlag(14).
    ''' </summary>
    Private Sub Button3201_Click(sender As Object, e As EventArgs) Handles Button3201.Click

        If DispFlag(13) = 0 Then
            ListBox3101.Left = ComboBox3001.Left
            ListBox3101.Top = ComboBox3001.Top + ComboBox3001.Height
            ListBox3101.TabIndex = 3201
            ListBox3101.BringToFront()
            ListBox3101.Visible = True
            ListBox3104.Visible = False

            ClearDispFlag()
            DispFlag(13) = 1
        Else
            ListBox3101.Visible = False
            ClearDispFlag()
        End If

    End Sub

    Private Sub Button3202_Click(sender As Object, e As EventArgs) Handles Button3202.Click

        If DispFlag(14) = 0 Then
            ListBox3101.Left = ComboBox3003.Left
            ListBox3101.Top = ComboBox3003.Top + ComboBox3003.Height
            ListBox3101.TabIndex = 3202
            ListBox3101.BringToFront()
            ListBox3101.Visible = True
            ListBox3104.Visible = False

            ClearDispFlag()
            DispFlag(14) = 1
        Else
            ListBox3101.Visible = False
            ClearDispFlag()
        End If

    End Sub

    ''' <summary>
    ''' ListBox3104 is the other list on this page, and opening either list hides the other one.
    ''' </summary>
    Private Sub button3203_Click(sender As Object, e As EventArgs) Handles Button3203.Click

        If DispFlag(15) = 0 Then
            ListBox3104.Left = ComboBox3009.Left
            ListBox3104.Top = ComboBox3009.Top + ComboBox3009.Height
            ListBox3104.TabIndex = 3203
            ListBox3104.BringToFront()
            ListBox3104.Visible = True
            ListBox3101.Visible = False

            ClearDispFlag()
            DispFlag(15) = 1
        Else
            ListBox3104.Visible = False
            ClearDispFlag()
        End If

    End Sub

    ''' <summary>
    ''' The three date buttons share MonthCalendar3201 and differ only in their anchor text box, in
    ''' TabIndex 3204 to 3206 and in DispFlag slot 16 to 18.
    ''' </summary>
    Private Sub Button3204_Click(sender As Object, e As EventArgs) Handles Button3204.Click

        If DispFlag(16) = 0 Then
            ' TabIndex is assigned before the calendar is shown, so a date picked afterwards is
            ' matched to this anchor's boxes.
            MonthCalendar3201.TabIndex = 3204     'ここでイベントが出ます
            MonthCalendar3201.Left = TextBox3014.Left
            MonthCalendar3201.Top = TextBox3014.Top + TextBox3014.Height
            MonthCalendar3201.BringToFront()
            MonthCalendar3201.Visible = True
            ListBox3101.Visible = False
            ListBox3104.Visible = False

            ClearDispFlag()
            DispFlag(16) = 1
        Else
            MonthCalendar3201.Visible = False
            ClearDispFlag()
        End If

    End Sub

    Private Sub Button3205_Click(sender As Object, e As EventArgs) Handles Button3205.Click

        If DispFlag(17) = 0 Then
            MonthCalendar3201.TabIndex = 3205
            MonthCalendar3201.Left = TextBox3018.Left
            MonthCalendar3201.Top = TextBox3018.Top + TextBox3018.Height
            MonthCalendar3201.BringToFront()
            MonthCalendar3201.Visible = True
            ListBox3101.Visible = False
            ListBox3104.Visible = False

            ClearDispFlag()
            DispFlag(17) = 1
        Else
            MonthCalendar3201.Visible = False
            ClearDispFlag()
        End If

    End Sub

    Private Sub Button3206_Click(sender As Object, e As EventArgs) Handles Button3206.Click

        If DispFlag(18) = 0 Then
            MonthCalendar3201.TabIndex = 3206
            MonthCalendar3201.Left = TextBox3021.Left
            MonthCalendar3201.Top = TextBox3021.Top + TextBox3021.Height
            MonthCalendar3201.BringToFront()
            MonthCalendar3201.Visible = True
            ListBox3101.Visible = False
            ListBox3104.Visible = False

            ClearDispFlag()
            DispFlag(18) = 1
        Else
            MonthCalendar3201.Visible = False
            ClearDispFlag()
        End If

    End Sub

    ''' <summary>
    ''' Both calendars feed this handler, and the sender's current TabIndex, set by whichever button
    ''' opened it, chooses the target boxes; any other TabIndex value writes nothing.
    ''' </summary>
    Private Sub MixedControls_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1001.DateSelected, MonthCalendar3201.DateSelected

        Dim DATA_Y As Integer 'Reports a year number when the Start date was selected
        Dim DATA_M As Integer 'Reports a month number when the Start date was selected
        Dim DATA_D As Integer 'Reports a day number when the Start date was selected

        ' Only e.Start is used, so when a range is selected, only its first day is written.
        DATA_Y = CType(e.Start.Year, Integer)
        DATA_M = CType(e.Start.Month, Integer)
        DATA_D = CType(e.Start.Day, Integer)

        ' TabIndex is read from the calendar itself, not from a button, which is why every opener
        ' rewrites it before showing the calendar.
        Dim iTag As Integer = CType(sender.tabindex, Integer)

        Select Case iTag
            Case 1201
                ' The year is stored as the Gregorian year minus 1988, so a date in 2005 gives
                ' "17"; month and day are written as plain numbers, so March becomes "3" with no
                ' padding.
                TextBox1002.Text = CStr(DATA_Y - 1988)
                TextBox1003.Text = CStr(DATA_M)
                TextBox1004.Text = CStr(DATA_D)
                ' After writing, the calendar is hidden and ClearDispFlag is called, just as in
                ' the close branch of the button that opened it.
                MonthCalendar1001.Visible = False
                ClearDispFlag()
            Case 3204
                TextBox3014.Text = CStr(DATA_Y - 1988)
                TextBox3015.Text = CStr(DATA_M)
                TextBox3016.Text = CStr(DATA_D)
                MonthCalendar3201.Visible = False
                ClearDispFlag()
            Case 3205
                TextBox3018.Text = CStr(DATA_Y - 1988)
                TextBox3019.Text = CStr(DATA_M)
                TextBox3020.Text = CStr(DATA_D)
                MonthCalendar3201.Visible = False
                ClearDispFlag()
            Case 3206
                TextBox3021.Text = CStr(DATA_Y - 1988)
                TextBox3022.Text = CStr(DATA_M)
                TextBox3023.Text = CStr(DATA_D)
                MonthCalendar3201.Visible = False
                ClearDispFlag()
        End Select

    End Sub

End Class
