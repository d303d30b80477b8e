' Loads three pages of a multi-page form and toggles the pop-up pickers on those pages. Each
' EditPage routine filters a DataView to the current housing record (the third page also filters
' on the ridge number). It then moves to the first match or adds a new keyed row, brings its panel
' forward and sets which navigation buttons show. Finally it turns numeric label texts into
' checkbox states through the SetCheckBox routines. The click handlers share one DispFlag array:
' each button tests its own index, opens its calendar or list box beside a field, and closes it on
' a second click.
Imports GrapeCity.Win.Input
Imports System.Math

Partial Public Class AppliForm17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prepares the second page for the current SelectIndex, then rebuilds its checkbox groups and
    ''' date results from label and text box values; the cursor shows busy throughout and focus ends
    ''' on Number203.
    ''' </summary>
    Private Sub EditPage02()

        Cursor.Current = Cursors.WaitCursor

        ' With SelectIndex 5 the filter becomes "HousingID = 5". When rows match, LayerEnabled is
        ' set True; when none match, a row holding only HousingID is added and LayerEnabled stays
        ' False, so the flag tells an existing record from a freshly created one.
        LayerEnabled = False
        Dim LayerFilter As String = "HousingID = " & SelectIndex
        DataView27.RowFilter = LayerFilter
        Dim MaxRow As Integer = DataView27.Count
        If MaxRow > 0 Then
            ' Position 0 makes the first matching row current for controls bound through this
            ' form's BindingContext, before any label text below is read.
            BindingContext(DataView27).Position() = 0
            LayerEnabled = True

        Else
            ' EndEdit commits the added row into the view with its key already set, so a later
            ' load with the same SelectIndex finds it instead of adding another.
            Dim drv As DataRowView = DataView27.AddNew
            drv.Item("HousingID") = SelectIndex
            drv.EndEdit()
        End If

        Panel20.BringToFront()
        Button001.Visible() = True
        Button002.Visible() = True
        Button003.Visible() = False
        Button004.Visible() = False
        ' Button1 is moved to a fixed left of 512 only on this page; the third and fourth pages
        ' hide it instead.
        Button1.Left = 512
        Button1.Visible() = True
        Button3.Visible() = True
        Button4.Visible() = True
        Button5.Visible() = False

        TextBox001.Text = "第二面"
        TextBox001.Visible = True
        TextBox002.Visible = False

        ' KubunControl is reused for every group: an empty label maps to 0, and any other text
        ' goes through CInt, which throws InvalidCastException on text it cannot convert rather
        ' than defaulting.
        Dim KubunControl As Integer
        Dim YotoKubun As Integer

        If Label201.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label201.Text)
        End If
        SetCheckBox02(KubunControl)

        If Label202.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label202.Text)
        End If
        SetCheckBox03(KubunControl)

        If Label206.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label206.Text)
        End If

        SetCheckBox04(KubunControl)

        If Label215.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label215.Text)
        End If
        SetCheckBox05(KubunControl)

        If Label216.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label216.Text)
        End If

        SetCheckBox06(KubunControl)

        ' The Select tests the value last taken from Label216, so the detail fields are filled
        ' only for case 1, 2 or 3 of that group; 0 from an empty label, or any other value, fills
        ' nothing.
        Select Case KubunControl
            Case 1
                ' The label holds a 1-based row number into YotoKubun02, so a label of "3" reads
                ' row 2, with column 1 going to the text box and column 0 to the combo box; a
                ' label of "0" would give index -1.
                If Not Label217.Text = "" Then
                    YotoKubun = CInt(Label217.Text)
                    TextBox217.Text = YotoKubun02(YotoKubun - 1, 1)
                    ComboBox217.Text = YotoKubun02(YotoKubun - 1, 0)
                End If
            ' Cases 2 and 3 both read YotoKubun03, writing column 2 to the first box and column 1
            ' to the second; they differ only in which label and which pair of boxes they use.
            Case 2
                If Not Label218.Text = "" Then
                    YotoKubun = CInt(Label218.Text)
                    TextBox218.Text = YotoKubun03(YotoKubun - 1, 2)
                    TextBox2180.Text = YotoKubun03(YotoKubun - 1, 1)
                End If
            Case 3
                If Not Label219.Text = "" Then
                    YotoKubun = CInt(Label219.Text)
                    TextBox219.Text = YotoKubun03(YotoKubun - 1, 2)
                    TextBox2190.Text = YotoKubun03(YotoKubun - 1, 1)
                End If
        End Select

        If Label226.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label226.Text)
        End If
        SetCheckBox07(KubunControl)

        If Label227.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label227.Text)
        End If
        SetCheckBox08(KubunControl)


        If Label228.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label228.Text)
        End If
        SetCheckBox09(KubunControl)

        If Label229.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label229.Text)
        End If
        SetCheckBox10(KubunControl)


        If Label230.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label230.Text)
        End If
        SetCheckBox11(KubunControl)

        If Label231.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label231.Text)
        End If
        SetCheckBox12(KubunControl)

        ' t, d, y and ta, da, ya hold two three-part dates read from TextBox207–209 and
        ' TextBox210–212, passed to DateCalc in that order; Button204 and Button205 open their
        ' calendar beside TextBox207 and TextBox210, the first field of each group.
        Dim t As Integer
        Dim d As Integer
        Dim y As Integer
        Dim ta As Integer
        Dim da As Integer
        Dim ya As Integer


        ' Each empty or non-numeric date part is passed to DateCalc as 0 rather than being skipped.
        If TextBox207.Text = "" Then
            t = 0
        Else
            ' TryParse also leaves 0 for digits outside the Integer range, such as "9999999999",
            ' so such input reaches DateCalc the same way as an empty box.
            Call Integer.TryParse(TextBox207.Text, t)
        End If
        If TextBox208.Text = "" Then
            d = 0
        Else
            Call Integer.TryParse(TextBox208.Text, d)
        End If
        If TextBox209.Text = "" Then
            y = 0
        Else
            Call Integer.TryParse(TextBox209.Text, y)
        End If
        If TextBox210.Text = "" Then
            ta = 0
        Else
            Call Integer.TryParse(TextBox210.Text, ta)
        End If
        If TextBox211.Text = "" Then
            da = 0
        Else
            Call Integer.TryParse(TextBox211.Text, da)
        End If
        If TextBox212.Text = "" Then
            ya = 0
        Else
            Call Integer.TryParse(TextBox212.Text, ya)
        End If

        Dim Days As Integer
        Dim Kanryohi As Integer

        ' Days and Kanryohi start at 0 and hold whatever DateCalc leaves in them; they are then
        ' shown in TextBox213 and TextBox214 through implicit Integer-to-String conversion.
        DateCalc(Days, Kanryohi, t, d, y, ta, da, ya)

        TextBox213.Text = Days
        TextBox214.Text = Kanryohi


        Cursor.Current = Cursors.Default
        Number203.Focus()

    End Sub

    ''' <summary>
    ''' Uses the same load-or-create step as EditPage02 but keys on SelectIndex and RidgeNum
    ''' together, so each ridge of a record has its own row in DataView28; SelectIndex 5 with
    ''' RidgeNum 2 gives "HousingID = 5 And Number = 2".
    ''' </summary>
    Private Sub EditPage03()

        Cursor.Current = Cursors.WaitCursor

        RidgeEnabled = False
        Dim RidgeFilter As String = "HousingID = " & SelectIndex & " And Number = " & RidgeNum
        DataView28.RowFilter = RidgeFilter
        Dim MaxRow As Integer = DataView28.Count
        If MaxRow > 0 Then
            BindingContext(DataView28).Position() = 0
            RidgeEnabled = True

        Else
            ' The added row carries both key columns, so it satisfies the same filter on the next
            ' load of this ridge.
            Dim drv As DataRowView = DataView28.AddNew
            drv.Item("HousingID") = SelectIndex
            drv.Item("Number") = RidgeNum
            drv.EndEdit()
        End If


        Panel30.BringToFront()
        Button001.Visible = True
        Button002.Visible = True
        ' Button003, Button004 and Button5 are shown only when MaxRidgeNum is above 1; at 1 or
        ' less they stay hidden.
        If MaxRidgeNum > 1 Then
            Button003.Visible = True
            Button004.Visible = True
            Button5.Visible = True
        Else
            Button003.Visible = False
            Button004.Visible = False
            Button5.Visible = False
        End If
        Button1.Visible = False
        Button3.Visible = True
        Button4.Visible = True

        TextBox001.Text = "第三面"
        TextBox001.Visible() = True
        ' TextBox002 is visible only on this page; the ridge label it carries is set at the end of
        ' the method.
        TextBox002.Visible() = True


        Dim KubunControl As Integer


        If Label302.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label302.Text)
        End If
        SetCheckBox13(KubunControl)

        If Label303.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label303.Text)
        End If
        SetCheckBox14(KubunControl)

        If Label304.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label304.Text)
        End If
        SetCheckBox15(KubunControl)

        If Label305.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label305.Text)
        End If
        SetCheckBox16(KubunControl)


        If Label306.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label306.Text)
        End If
        SetCheckBox17(KubunControl)

        ' RidgeNum 2 produces "2棟".
        TextBox002.Text = CStr(RidgeNum) & "棟"
        Cursor.Current = Cursors.Default
        TextBox307.Focus()

    End Sub

    ''' <summary>
    ''' Repeats EditPage02's load-or-create step on DataView29, keyed by HousingID alone, and writes
    ''' the same LayerEnabled flag, so the flag reflects whichever of the two pages loaded last.
    ''' </summary>
    Private Sub EditPage04()

        Cursor.Current = Cursors.WaitCursor

        LayerEnabled = False
        Dim LayerFilter As String = "HousingID = " & SelectIndex
        DataView29.RowFilter = LayerFilter
        Dim MaxRow As Integer = DataView29.Count
        If MaxRow > 0 Then
            BindingContext(DataView29).Position() = 0
            LayerEnabled = True

        Else
            Dim drv As DataRowView = DataView29.AddNew
            drv.Item("HousingID") = SelectIndex
            drv.EndEdit()
        End If

        Panel40.BringToFront()
        Button001.Visible() = True
        Button002.Visible() = True
        Button003.Visible() = False
        Button004.Visible() = False
        Button1.Visible() = False
        Button3.Visible() = True
        Button4.Visible() = True
        Button5.Visible() = False

        TextBox001.Text = "第四面"
        TextBox001.Visible = True
        TextBox002.Visible = False

        Dim KubunControl As Integer
        Dim YotoKubun As Integer

        If Label401.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label401.Text)
        End If
        SetCheckBox18(KubunControl)

        ' Unlike the second page, the Select here uses the value from Label401 straight after
        ' SetCheckBox18, choosing which of Label402–404 drives the detail fields; the 1-based row
        ' mapping and column choice match the second page.
        Select Case KubunControl
            Case 1
                If Not Label402.Text = "" Then
                    YotoKubun = CInt(Label402.Text)
                    TextBox451.Text = YotoKubun02(YotoKubun - 1, 1)
                    ComboBox461.Text = YotoKubun02(YotoKubun - 1, 0)
                End If
            Case 2
                If Not Label403.Text = "" Then
                    YotoKubun = CInt(Label403.Text)
                    TextBox452.Text = YotoKubun03(YotoKubun - 1, 2)
                    TextBox462.Text = YotoKubun03(YotoKubun - 1, 1)
                End If
            Case 3
                If Not Label404.Text = "" Then
                    YotoKubun = CInt(Label404.Text)
                    TextBox453.Text = YotoKubun03(YotoKubun - 1, 2)
                    TextBox463.Text = YotoKubun03(YotoKubun - 1, 1)
                End If
        End Select

        ' KubunControl is reassigned from here on, so the Select above must stay before this point
        ' to see Label401's value.
        If Label405.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label405.Text)
        End If
        SetCheckBox19(KubunControl)

        If Label406.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label406.Text)
        End If
        SetCheckBox20(KubunControl)

        If Label409.Text = "" Then
            KubunControl = 0
        Else
            KubunControl = CInt(Label409.Text)
        End If
        SetCheckBox21(KubunControl)


        Cursor.Current = Cursors.Default
        ' Focus lands on ComboBox461, the combo box filled in case 1 above.
        ComboBox461.Focus()

    End Sub

    ''' <summary>
    ''' Toggles MonthCalendar1 under TextBox101 with DispFlag(0); opening hides the page's three
    ''' list boxes, and the own flag is set after ClearDispFlag so the clear cannot undo it, while a
    ''' second click hides the calendar and clears the flags.
    ''' </summary>
    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click

        If DispFlag(0) = 0 Then
            MonthCalendar1.Left = TextBox101.Left
            MonthCalendar1.Top = TextBox101.Top + TextBox101.Height
            ' TabIndex 7101 marks this opening of the shared calendar; Button107 opens the same
            ' calendar under TextBox123 with 7102.
            MonthCalendar1.TabIndex = 7101
            MonthCalendar1.BringToFront()
            MonthCalendar1.Visible = True

            ListBox1102.Visible = False
            ListBox1103.Visible = False
            ListBox1105.Visible = False

            ClearDispFlag()
            DispFlag(0) = 1
        Else
            MonthCalendar1.Visible = False
            ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' ListBox1102 is laid over TextBox105 at the same top rather than below it, and unlike the
    ''' other openers its TabIndex is left as it is.
    ''' </summary>
    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        If DispFlag(1) = 0 Then
            ListBox1102.Left = TextBox105.Left
            ListBox1102.Top = TextBox105.Top
            ListBox1102.BringToFront()
            ListBox1102.Visible = True

            ListBox1103.Visible = False
            ListBox1105.Visible = False
            MonthCalendar1.Visible = False

            ClearDispFlag()
            DispFlag(1) = 1
        Else
            ListBox1102.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        If DispFlag(2) = 0 Then
            ListBox1103.Left = TextBox110.Left
            ListBox1103.Top = TextBox110.Top
            ' ListBox1103 is shared with Button104, which lays it over TextBox127 with TabIndex
            ' 1104; the TabIndex set by each opener is the only property here that differs apart
            ' from position.
            ListBox1103.TabIndex = 1103
            ListBox1103.BringToFront()
            ListBox1103.Visible = True

            ListBox1102.Visible = False
            ListBox1105.Visible = False
            MonthCalendar1.Visible = False

            ClearDispFlag()
            DispFlag(2) = 1
        Else
            ListBox1103.Visible = False
            ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' ListBox1105 is shared with Button105, which opens it over TextBox110 with TabIndex 1105 and
    ''' DispFlag(4); this button uses DispFlag(13) and 1106, and since each button tests only its
    ''' own index, a click on the other one repositions the list at its own field.
    ''' </summary>
    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click
        If DispFlag(13) = 0 Then
            ListBox1105.Left = TextBox116.Left
            ListBox1105.Top = TextBox116.Top
            ListBox1105.TabIndex = 1106
            ListBox1105.BringToFront()
            ListBox1105.Visible = True

            ListBox1102.Visible = False
            ListBox1103.Visible = False
            MonthCalendar1.Visible = False

            ClearDispFlag()
            DispFlag(13) = 1
        Else
            ListBox1105.Visible = False
            ClearDispFlag()
        End If
    End Sub


    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        If DispFlag(3) = 0 Then
            ListBox1103.Left = TextBox127.Left
            ListBox1103.Top = TextBox127.Top
            ListBox1103.TabIndex = 1104
            ListBox1103.BringToFront()
            ListBox1103.Visible = True

            ListBox1102.Visible = False
            ListBox1105.Visible = False
            MonthCalendar1.Visible = False

            ClearDispFlag()
            DispFlag(3) = 1
        Else
            ListBox1103.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        If DispFlag(4) = 0 Then
            ListBox1105.Left = TextBox110.Left
            ListBox1105.Top = TextBox110.Top
            ListBox1105.TabIndex = 1105
            ListBox1105.BringToFront()
            ListBox1105.Visible = True

            ListBox1102.Visible = False
            ListBox1103.Visible = False
            MonthCalendar1.Visible = False

            ClearDispFlag()
            DispFlag(4) = 1
        Else
            ListBox1105.Visible = False
            ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' Cancel, including closing the box, returns before any field changes; on OK, TextBox127 gets
    ''' "未定" and the five related fields are emptied together.
    ''' </summary>
    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click

        Dim ans As Integer = MsgBox("未定に設定します。", MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, "未定")
        If ans = MsgBoxResult.Cancel Then Exit Sub

        TextBox127.Text = "未定"
        TextBox128.Text = ""
        Mask129.Text = ""
        ComboBox130.Text = ""
        TextBox131.Text = ""
        TextBox132.Text = ""

    End Sub

    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click

        ' Same toggle as Button101 on MonthCalendar1, placed under TextBox123 with DispFlag(5).
        If DispFlag(5) = 0 Then
            MonthCalendar1.Left = TextBox123.Left
            MonthCalendar1.Top = TextBox123.Top + TextBox123.Height
            MonthCalendar1.TabIndex = 7102
            MonthCalendar1.BringToFront()
            MonthCalendar1.Visible = True

            ListBox1102.Visible = False
            ListBox1103.Visible = False
            ListBox1105.Visible = False

            ClearDispFlag()
            DispFlag(5) = 1
        Else
            MonthCalendar1.Visible = False
            ClearDispFlag()
        End If

    End Sub

    ''' <summary>
    ''' The second-page popups ListBox2001, ListBox2002 and MonthCalendar2 hide one another, while
    ''' first-page popups are not touched by these handlers.
    ''' </summary>
    Private Sub Button201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button201.Click
        If DispFlag(6) = 0 Then
            ListBox2001.Left = ComboBox204.Left
            ListBox2001.Top = ComboBox204.Top + ComboBox204.Height
            ListBox2001.TabIndex = 2001
            ListBox2001.BringToFront()
            ListBox2001.BringToFront()
            ListBox2001.Visible = True

            ListBox2002.Visible = False
            MonthCalendar2.Visible = False

            ClearDispFlag()
            DispFlag(6) = 1
        Else
            ListBox2001.Visible = False
            ClearDispFlag()

        End If
    End Sub

    Private Sub Button202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button202.Click
        If DispFlag(7) = 0 Then
            ' ListBox2002 lines up with Label245 and drops below TextBox2180; Button203 uses the
            ' same column under TextBox2190, with TabIndex 2002 versus 2003 telling the openings
            ' apart. These are the case 2 and case 3 fields EditPage02 fills.
            ListBox2002.Left = Label245.Left
            ListBox2002.Top = TextBox2180.Top + TextBox2180.Height
            ListBox2002.TabIndex = 2002
            ListBox2002.BringToFront()
            ListBox2002.Visible = True

            ListBox2001.Visible = False
            MonthCalendar2.Visible = False

            ClearDispFlag()
            DispFlag(7) = 1
        Else
            ListBox2002.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button203.Click
        If DispFlag(8) = 0 Then
            ListBox2002.Left = Label245.Left
            ListBox2002.Top = TextBox2190.Top + TextBox2190.Height
            ListBox2002.TabIndex = 2003
            ListBox2002.BringToFront()
            ListBox2002.Visible = True

            ListBox2001.Visible = False
            MonthCalendar2.Visible = False

            ClearDispFlag()
            DispFlag(8) = 1
        Else
            ListBox2002.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button204.Click
        If DispFlag(9) = 0 Then
            ' MonthCalendar2 opens under the first field of the first date group with TabIndex
            ' 7201; Button205 opens it under the second group's first field with 7202.
            MonthCalendar2.Left = TextBox207.Left
            MonthCalendar2.Top = TextBox207.Top + TextBox207.Height
            MonthCalendar2.TabIndex = 7201
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True

            ListBox2001.Visible = False
            ListBox2002.Visible = False

            ClearDispFlag()
            DispFlag(9) = 1
        Else
            MonthCalendar2.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button205_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button205.Click

        If DispFlag(10) = 0 Then
            MonthCalendar2.Left = TextBox210.Left
            MonthCalendar2.Top = TextBox210.Top + TextBox210.Height
            MonthCalendar2.TabIndex = 7202
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True

            ListBox2001.Visible = False
            ListBox2002.Visible = False

            ClearDispFlag()
            DispFlag(10) = 1
        Else
            MonthCalendar2.Visible = False
            ClearDispFlag()
        End If
    End Sub


    ''' <summary>
    ''' ListBox3001 opens below TextBox462 with TabIndex 3001; neither this handler nor Button402
    ''' hides any other popup, so one left open by another button stays visible even though DispFlag
    ''' is reset.
    ''' </summary>
    Private Sub Button401_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button401.Click
        If DispFlag(11) = 0 Then
            ListBox3001.Left = CheckBox4001.Left
            ListBox3001.Top = TextBox462.Top + TextBox462.Height
            ListBox3001.TabIndex = 3001
            ListBox3001.BringToFront()
            ListBox3001.Visible = True

            ClearDispFlag()
            DispFlag(11) = 1
        Else
            ListBox3001.Visible = False
            ClearDispFlag()
        End If


    End Sub

    ''' <summary>
    ''' TextBox462 and TextBox463 are the case 2 and case 3 fields EditPage04 fills from
    ''' YotoKubun03; this opener uses TabIndex 3002 and DispFlag(12).
    ''' </summary>
    Private Sub Button402_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button402.Click
        If DispFlag(12) = 0 Then
            ListBox3001.Left = CheckBox4001.Left
            ListBox3001.Top = TextBox463.Top + TextBox463.Height
            ListBox3001.TabIndex = 3002
            ListBox3001.BringToFront()
            ListBox3001.Visible = True

            ClearDispFlag()
            DispFlag(12) = 1
        Else
            ListBox3001.Visible = False
            ClearDispFlag()
        End If

    End Sub


End Class
