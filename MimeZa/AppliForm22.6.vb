' Drives the input helpers of a two-panel entry form: pop-up calendars, pick lists, postal-code
' and reading lookups, and Enter-key navigation. Each shared handler reads the sender's TabIndex
' late-bound and dispatches on it, so tab index values act as routing keys. MonthCalendar2 has its
' TabIndex rewritten at runtime to say which date fields a pick fills. The DispFlag array records
' which helper a toggle button last opened; ClearDispFlag resets entries 0 to 11 before one is
' set. Reference02 loads the panel-2 controls from two filtered DataViews for the current
' SelectIndex, mapping nulls to blanks or zeros through small reader functions, and ClearPanel
' blanks a panel's inputs.
Partial Public Class AppliForm22
    Inherits System.Windows.Forms.Form

#Region "宣言"
#End Region

    ''' <summary>
    ''' 日付選択カレンダーを表示
    ''' </summary>
    Private Sub Button210_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button210.Click
        ' DispFlag(11) holds this button's open state: 0 shows the calendar, any other value hides
        ' it, so repeated clicks toggle.
        If DispFlag(11) = 0 Then
            ' The calendar is placed directly under TextBox250, the year box it fills.
            MonthCalendar2.Left = TextBox250.Left
            MonthCalendar2.Top = TextBox250.Top + TextBox250.Height
            ' TabIndex is used as a routing key here, not for tab order: DateSelected sees 7206
            ' and writes the picked date into TextBox250 to TextBox252.
            MonthCalendar2.TabIndex = 7206
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True

            ' Only the panel-2 list boxes are hidden; MonthCalendar1 and ListBox1101 are left as
            ' they are.
            ListBox1201.Visible = False
            ListBox1202.Visible = False
            ListBox1203.Visible = False
            ListBox1204.Visible = False
            ' All flags are cleared before index 11 is set, so no other DispFlag entry stays set
            ' while the calendar is open.
            ClearDispFlag()
            DispFlag(11) = 1
        Else
            MonthCalendar2.Visible = False
            ' Clearing returns index 11 to 0, so the next click shows the calendar again.
            ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' カレンダーで選択された日付を和暦の年・月・日として入力欄に設定します。
    ''' </summary>
    Private Sub MixedControls_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles _
    MonthCalendar1.DateSelected, MonthCalendar2.DateSelected

        Dim i, yy, mm, dd As Integer
        yy = e.Start.Year
        mm = e.Start.Month
        dd = e.Start.Day
        ' sender is Object, so this is a late-bound property read; a calendar whose TabIndex
        ' matches none of the cases below is ignored and stays open.
        i = sender.tabindex

        Select Case i
            Case 7101
                ' The year is written as the Gregorian year minus 1988: picking 2010-04-05 fills
                ' 22, 4 and 5. A date in 1988 or earlier gives 0 or a negative year.
                TextBox101.Text = yy - 1988
                TextBox102.Text = mm
                TextBox103.Text = dd

                ' Only this case hides MonthCalendar1; cases 7201 to 7206 all belong to
                ' MonthCalendar2.
                MonthCalendar1.Visible = False
                ClearDispFlag()

            ' Cases 7201 to 7205 fill the other panel-2 date triples; the matching value must
            ' already be in MonthCalendar2.TabIndex when the date is picked, as Button210 does for
            ' 7206.
            Case 7201
                TextBox232.Text = yy - 1988
                TextBox233.Text = mm
                TextBox234.Text = dd

                MonthCalendar2.Visible = False
                ClearDispFlag()

            Case 7202
                TextBox235.Text = yy - 1988
                TextBox236.Text = mm
                TextBox237.Text = dd

                MonthCalendar2.Visible = False
                ClearDispFlag()

            Case 7203
                TextBox238.Text = yy - 1988
                TextBox239.Text = mm
                TextBox240.Text = dd

                MonthCalendar2.Visible = False
                ClearDispFlag()

            Case 7204
                TextBox241.Text = yy - 1988
                TextBox242.Text = mm
                TextBox243.Text = dd

                MonthCalendar2.Visible = False
                ClearDispFlag()

            Case 7205
                TextBox245.Text = yy - 1988
                TextBox246.Text = mm
                TextBox247.Text = dd

                MonthCalendar2.Visible = False
                ClearDispFlag()

            Case 7206
                TextBox250.Text = yy - 1988
                TextBox251.Text = mm
                TextBox252.Text = dd

                MonthCalendar2.Visible = False
                ClearDispFlag()
        End Select
    End Sub

    ''' <summary>
    ''' 選択されているインデックスが変更された場合に発生します。
    ''' </summary>
    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                ListBox1202.SelectedIndexChanged, ListBox1201.SelectedIndexChanged, ListBox1204.SelectedIndexChanged, _
                ListBox1101.SelectedIndexChanged, ListBox1203.SelectedIndexChanged

        ' With Resume Next in the handler, a failing statement, such as a row lookup with
        ' SelectedIndex of -1 or past the table end, is skipped and the following statements still
        ' run, so the list is still hidden and the flags cleared.
        On Error GoTo ErrHandler '如何せんエラーがでる
        Dim i, rn As Integer
        i = sender.tabindex

        Select Case i
            ' Tab index 1102 takes ListBox1101's displayed text rather than a data set row.
            Case 1102
                ComboBox104.Text = ListBox1101.Text
                ListBox1101.Visible = False
                ClearDispFlag()

            Case 1101
                ' SelectedIndex is used directly as the row number, so the list's items must be in
                ' the same order as the rows of ShareTBL5.
                rn = ListBox1101.SelectedIndex
                ' A null column shows as a blank box rather than failing the assignment.
                If IsDBNull(dsShinsei.ShareTBL5(rn).Item("Name")) Then
                    TextBox105.Text = ""
                Else
                    TextBox105.Text = dsShinsei.ShareTBL5(rn).Item("Name")
                End If

                If IsDBNull(dsShinsei.ShareTBL5(rn).Item("Name2")) Then
                    TextBox106.Text = ""
                Else
                    TextBox106.Text = dsShinsei.ShareTBL5(rn).Item("Name2")
                End If

                ListBox1101.Visible = False
                ClearDispFlag()

            Case 1201
                ' Row rn of ShareTBL1 fills the first group of panel-2 fields, with nulls becoming
                ' blanks through ReadCommonData1.
                rn = ListBox1201.SelectedIndex
                Edit201.Text = ReadCommonData1(rn, "Name")
                TextBox202.Text = ReadCommonData1(rn, "Kana")
                Mask203.Text = ReadCommonData1(rn, "Mail")
                ComboBox204.Text = ReadCommonData1(rn, "Address1")
                TextBox205.Text = ReadCommonData1(rn, "Address2")
                TextBox206.Text = ReadCommonData1(rn, "Tel")

                ListBox1201.Visible = False
                ClearDispFlag()

            Case 1202
                ' The same pattern fills the second group from ShareTBL2.
                rn = ListBox1202.SelectedIndex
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

                ListBox1202.Visible = False
                ClearDispFlag()

            Case 1203
                rn = ListBox1203.SelectedIndex
                ' adrs1 and adrs2 are read at the same index, so the two arrays must stay parallel
                ' to the list's items.
                ComboBox219.Text = adrs1(rn)
                TextBox220.Text = adrs2(rn)

                ListBox1203.Visible = False
                ClearDispFlag()

            Case 1204
                ' Like case 1102, this copies the list's text instead of reading a table.
                ComboBox226.Text = ListBox1204.Text
                ListBox1204.Visible = False
                ClearDispFlag()
        End Select
        ' Exit Sub keeps normal flow from reaching the error label.
        Exit Sub
ErrHandler:
        Resume Next
    End Sub

    ''' <summary>
    ''' Returns column itm of row rn of ShareTBL1 as a string, turning DBNull into an empty string
    ''' so callers can assign straight to Text; a bad row index or column name still throws.
    ''' </summary>
    Private Function ReadCommonData1(ByVal rn As Integer, ByVal itm As String) As String
        'データを返す関数
        If IsDBNull(dsShinsei.ShareTBL1(rn).Item(itm)) Then
            ReadCommonData1 = ""
        Else
            ReadCommonData1 = dsShinsei.ShareTBL1(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Same as ReadCommonData1 but reads ShareTBL2.
    ''' </summary>
    Private Function ReadCommonData2(ByVal rn As Integer, ByVal itm As String) As String
        'データを返す関数
        If IsDBNull(dsShinsei.ShareTBL2(rn).Item(itm)) Then
            ReadCommonData2 = ""
        Else
            ReadCommonData2 = dsShinsei.ShareTBL2(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Window上をクリックしたらリストボックスやカレンダーを非表示になる
    ''' </summary>
    Private Sub MixedControls_Click1(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            Panel10.Click, Panel20.Click, _
            ListBox1101.Click, ListBox1201.Click, ListBox1202.Click, ListBox1203.Click, ListBox1204.Click

        Dim i As Integer
        i = sender.tabindex

        ' A list box click closes only that list, while a panel click (10000 or 20000) closes
        ' every helper of that panel.
        Select Case i
            ' Both 1101 and 1102 close ListBox1101, the same pair SelectedIndexChanged handles for
            ' that list.
            Case 1101, 1102
                ListBox1101.Visible = False

            Case 1201
                ListBox1201.Visible = False

            Case 1202
                ListBox1202.Visible = False

            Case 1203
                ListBox1203.Visible = False

            Case 1204
                ListBox1204.Visible = False

            Case 10000
                ListBox1101.Visible = False
                MonthCalendar1.Visible = False

            ' DispFlag is not cleared here, so if Button210 had set index 11, the next Button210
            ' click only resets the flag and a second click is needed to show the calendar.
            Case 20000
                ListBox1201.Visible = False
                ListBox1202.Visible = False
                ListBox1203.Visible = False
                ListBox1204.Visible = False
                MonthCalendar2.Visible = False

        End Select

    End Sub

    ''' <summary>
    ''' テキストの値がプログラムによって変更された場合に発生します。
    ''' </summary>
    Private Sub MixedControls_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                TextBox101.TextChanged, TextBox102.TextChanged, TextBox103.TextChanged, TextBox232.TextChanged, TextBox233.TextChanged, _
                TextBox234.TextChanged, TextBox235.TextChanged, TextBox236.TextChanged, TextBox237.TextChanged, TextBox238.TextChanged, _
                TextBox239.TextChanged, TextBox240.TextChanged, TextBox241.TextChanged, TextBox242.TextChanged, TextBox243.TextChanged, _
                TextBox246.TextChanged, TextBox247.TextChanged, TextBox245.TextChanged, TextBox250.TextChanged, TextBox251.TextChanged, _
                TextBox252.TextChanged

        Dim i As Integer
        i = sender.tabindex

        ' Any change to a date box hides the calendar that fills it, including the writes
        ' DateSelected makes and the blanking in ClearPanel; a box only acts if its TabIndex is
        ' one of the listed values.
        Select Case i
            Case 101, 102, 103
                MonthCalendar1.Visible = False

            Case 232, 233, 234, 235, 236, 237, 238, 239, 240, 241, 242, 243, 245, 246, 247, 250, 251, 252
                MonthCalendar2.Visible = False

        End Select


    End Sub

    '「ホーム」ページの入力コントロールをクリアする
    Private Sub ClearPanel(ByVal n As Integer)
        ' n = 1 blanks the panel-1 inputs and n = 2 the panel-2 inputs; any other value does
        ' nothing. Blanking the date boxes fires TextChanged, which hides the calendars.
        Select Case n
            Case 1 '物件概要書
                TextBox101.Text = ""
                TextBox102.Text = ""
                TextBox103.Text = ""
                ComboBox104.Text = ""
                TextBox105.Text = ""
                TextBox106.Text = ""

            Case 2 '申請書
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

                Edit221.Text = ""
                TextBox222.Text = ""
                TextBox223.Text = ""
                TextBox224.Text = ""
                ComboBox225.Text = ""
                ComboBox226.Text = ""
                TextBox227.Text = ""
                TextBox228.Text = ""
                ' The Number controls are blanked through Text here, whereas Reference02 sets them
                ' through Value.
                Number229.Text = ""
                Number230.Text = ""
                Number231.Text = ""

                TextBox232.Text = ""
                TextBox233.Text = ""
                TextBox234.Text = ""
                TextBox235.Text = ""
                TextBox236.Text = ""
                TextBox237.Text = ""
                TextBox238.Text = ""
                TextBox239.Text = ""
                TextBox240.Text = ""
                TextBox241.Text = ""
                TextBox242.Text = ""
                TextBox243.Text = ""
                TextBox244.Text = ""
                TextBox245.Text = ""
                TextBox246.Text = ""
                TextBox247.Text = ""
                ComboBox248.Text = ""
                TextBox249.Text = ""
                TextBox250.Text = ""
                TextBox251.Text = ""
                TextBox252.Text = ""
                TextBox253.Text = ""

        End Select
    End Sub

    ''' <summary>
    ''' Fills panel-2 controls for the record whose HousingID equals SelectIndex; only row 0 of each
    ''' filtered view is read, and when a view has no match its controls keep whatever they held.
    ''' </summary>
    Private Sub Reference02()
        'コントロールをデータベースから入力する関数
        Dim strfil As String
        Dim cntr, count As Integer
        Dim totareaall As Double
        Dim totareaminus(3) As Double

        'フィルタ条件の設定
        strfil = "HousingID = " & SelectIndex

        '共有
        'データセットを物件概要書No.でフィルタする
        DataView2.RowFilter = strfil
        'データの入ったVIEWの数をカウント
        count = DataView2.Count
        ' Setting RowFilter re-filters DataView2 in place, so Count covers only the matching rows
        ' and index 0 is the first match.
        If count > 0 Then
            Edit201.Text = ReadDataView2(0, "OwnerName")
            TextBox202.Text = ReadDataView2(0, "OwnerKana")
            Mask203.Text = ReadDataView2(0, "OwnerMail")
            ComboBox204.Text = ReadDataView2(0, "OwnerAddress1")
            TextBox205.Text = ReadDataView2(0, "OwnerAddress2")
            TextBox206.Text = ReadDataView2(0, "OwnerTel")
            ComboBox207.Text = ReadDataView2(0, "RepreQuolification")
            ComboBox208.Text = ReadDataView2(0, "RepreRegist1")
            TextBox209.Text = ReadDataView2(0, "RepreNum1")
            TextBox210.Text = ReadDataView2(0, "RepreName")
            ComboBox211.Text = ReadDataView2(0, "RepreOffice")
            ComboBox212.Text = ReadDataView2(0, "RepreRegist2")
            TextBox213.Text = ReadDataView2(0, "RepreNum2")
            TextBox214.Text = ReadDataView2(0, "RepreOfficeName")
            Mask215.Text = ReadDataView2(0, "RepreMail")
            ComboBox216.Text = ReadDataView2(0, "RepreAddress1")
            TextBox217.Text = ReadDataView2(0, "RepreAddress2")
            TextBox218.Text = ReadDataView2(0, "RepreTel")
        End If

        '申請書
        DataView3.RowFilter = strfil
        ' The same filter text is reused on DataView3, so that view needs a HousingID column too.
        count = DataView3.Count

        If count > 0 Then
            'データベースの値を入れる
            ComboBox219.Text = ReadDataView3(0, "Address0101")
            TextBox220.Text = ReadDataView3(0, "Address0102")
            ComboBox225.Text = ReadDataView3(0, "BuildingStructure1")
            ComboBox226.Text = ReadDataView3(0, "BuildingStructure2")
            ' ReadDataView3int maps null to 0, so an empty layer count shows as "0" rather than a
            ' blank.
            TextBox227.Text = ReadDataView3int(0, "BuildingLayer0101")
            TextBox228.Text = ReadDataView3int(0, "BuildingLayer0201")
            'Areaの入力と敷地面積の計算
            totareaminus(0) = ReadDataView3dbl(0, "SiteArea0101")
            totareaminus(1) = ReadDataView3dbl(0, "SiteArea0102")
            totareaminus(2) = ReadDataView3dbl(0, "SiteArea0103")
            totareaminus(3) = ReadDataView3dbl(0, "SiteArea0104")
            ' Number229 is the sum of SiteArea0101 to SiteArea0104 with nulls counted as 0: 120.5,
            ' 30, null and 10 give 160.5.
            totareaall = 0
            For cntr = 0 To 3
                totareaall = totareaall + totareaminus(cntr)
            Next
            Number229.Value = totareaall
            Number230.Value = ReadDataView3dbl(0, "ConstAreaArea1")

            totareaminus(0) = ReadDataView3dbl(0, "TotalAreaAll1")
            totareaminus(1) = ReadDataView3dbl(0, "TotalAreaUnder1")
            totareaminus(2) = ReadDataView3dbl(0, "TotalAreaCommon1")
            totareaminus(3) = ReadDataView3dbl(0, "TotalAreaGarage1")
            ' The array is reused: element 0 (TotalAreaAll1) is the base and the loop from 1
            ' subtracts the other three, e.g. 500 - 40 - 60 - 25 = 375; the result is not checked
            ' against zero.
            totareaall = totareaminus(0)
            For cntr = 1 To 3
                totareaall = totareaall - totareaminus(cntr)
            Next
            Number231.Value = totareaall

            ' Dates are copied as stored year, month and day texts without the 1988 subtraction
            ' used on calendar picks; only the start and completion dates are loaded, so
            ' TextBox238 onward stay untouched.
            TextBox232.Text = ReadDataView3(0, "StartDateYear")
            TextBox233.Text = ReadDataView3(0, "StartDateMonth")
            TextBox234.Text = ReadDataView3(0, "StartDateDay")
            TextBox235.Text = ReadDataView3(0, "CompletDateYear")
            TextBox236.Text = ReadDataView3(0, "CompletDateMonth")
            TextBox237.Text = ReadDataView3(0, "CompletDateDay")
        End If

    End Sub

    ''' <summary>
    ''' Reads column itm of row rn of the filtered DataView2, with DBNull becoming an empty string;
    ''' rn counts rows after filtering, not in the underlying table.
    ''' </summary>
    Private Function ReadDataView2(ByVal rn As Integer, ByVal itm As String) As String
        'データを返す関数
        If IsDBNull(DataView2.Item(rn).Item(itm)) Then
            ReadDataView2 = ""
        Else
            ReadDataView2 = DataView2.Item(rn).Item(itm)
        End If
    End Function


    ''' <summary>
    ''' Same as ReadDataView2 but reads the filtered DataView3.
    ''' </summary>
    Private Function ReadDataView3(ByVal rn As Integer, ByVal itm As String) As String
        'データを返す関数
        If IsDBNull(DataView3.Item(rn).Item(itm)) Then
            ReadDataView3 = ""
        Else
            ReadDataView3 = DataView3.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' DBNull gives 0; any other value is converted implicitly to Integer, which throws if the
    ''' value cannot be converted.
    ''' </summary>
    Private Function ReadDataView3int(ByVal rn As Integer, ByVal itm As String) As Integer
        'データを返す関数
        If IsDBNull(DataView3.Item(rn).Item(itm)) Then
            ReadDataView3int = 0
        Else
            ReadDataView3int = DataView3.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' DBNull gives 0, so a missing area adds nothing to the sums and differences in Reference02.
    ''' </summary>
    Private Function ReadDataView3dbl(ByVal rn As Integer, ByVal itm As String) As Double
        'データを返す関数
        If IsDBNull(DataView3.Item(rn).Item(itm)) Then
            ReadDataView3dbl = 0
        Else
            ReadDataView3dbl = DataView3.Item(rn).Item(itm)
        End If
    End Function


    ''' <summary>
    ''' 「カレンダー」を閉じる関数・リストBoxを閉じる関数
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' Hides the list boxes and the calendars. DispFlag is left as it is.
        MonthCalendar1.Visible = False
        MonthCalendar2.Visible = False
        ListBox1101.Visible = False
        ListBox1201.Visible = False
        ListBox1202.Visible = False
        ListBox1203.Visible = False
        ListBox1204.Visible = False
    End Sub

    ''' <summary>
    ''' フリガナ変換機能　入力された値のフリガナを追加する
    ''' </summary>
    Private Sub Furigana_ResultString(sender As System.Object, e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString
        ' Each result is appended, not assigned, so readings build up in TextBox202 until the user
        ' or ClearPanel(2) clears it.
        TextBox202.Text += e.ReadString
    End Sub

    ''' <summary>
    ''' フリガナ変換機能　漢字入力されているEdit221から読みを取得し、TextBox222に代入する
    ''' </summary>
    Private Sub MixedControl_Leave2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit221.Leave
        Dim kakomi() As String
        Dim kanji As String
        Dim yomi As String
        ' The reverse-conversion list holds candidate readings for Edit221's text; only the first
        ' candidate is used.
        kakomi = Edit221.Ime.GetReverseConversionList(Edit221.Text)
        If kakomi.Length > 0 Then
            ' The reading is converted to katakana and then to narrow characters, so TextBox222
            ' gets half-width katakana; an empty list leaves TextBox222 unchanged.
            kanji = StrConv(kakomi(0), VbStrConv.Katakana)
            yomi = StrConv(kanji, VbStrConv.Narrow)
            TextBox222.Text = yomi
        End If
    End Sub

    ''' <summary>
    ''' 郵便番号機能
    ''' </summary>
    ''' <remarks>郵便番号マスタより、住所を取得</remarks>
    Private Sub MixedControl_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Mask203.Leave, Mask215.Leave

        ' Any error, including Find returning Nothing for an unknown code, jumps to ErrHandler at
        ' the end of the sub, so no further fields are filled.
        On Error GoTo ErrHandler
        Dim kname As String
        Dim row As DataRow
        Dim kcode As String
        Dim i As Integer
        i = sender.tabindex
        Select Case i
            Case 203
                ' The lookup runs only while the address box is still empty, so a typed address is
                ' never overwritten, and only when the masked text is exactly 8 characters long.
                If TextBox205.TextLength = 0 And Mask203.TextLength = 8 Then
                    kcode = Mask203.Value
                    ' Rows.Find searches by the table's primary key, here the mask's Value, and
                    ' returns Nothing when no row matches.
                    row = dsMail.郵便番号テーブル.Rows.Find(kcode)
                    ' The 都道府県 column goes to the combo box and the 住所 column to the text box; a
                    ' null column leaves its control as it was.
                    If Not IsDBNull(row.Item("都道府県")) Then
                        kname = row.Item("都道府県")
                        ComboBox204.Text = kname
                    End If
                    If Not IsDBNull(row.Item("住所")) Then
                        kname = row.Item("住所")
                        TextBox205.Text = kname
                    End If
                End If


            Case 215


                ' Same lookup for the second address group, writing ComboBox216 and TextBox217.
                If TextBox217.TextLength = 0 And Mask215.TextLength = 8 Then
                    kcode = Mask215.Value
                    row = dsMail.郵便番号テーブル.Rows.Find(kcode)
                    If Not IsDBNull(row.Item("都道府県")) Then
                        kname = row.Item("都道府県")
                        ComboBox216.Text = kname
                    End If
                    If Not IsDBNull(row.Item("住所")) Then
                        kname = row.Item("住所")
                        TextBox217.Text = kname
                    End If
                End If
        End Select
' Normal flow also falls through this label; it only marks where an error leaves the sub.
ErrHandler:
    End Sub

    ''' <summary>
    ''' 補助入力画面（ListBoxやCalender）の表示フラグをすべてクリアします
    ''' </summary>
    Private Sub ClearDispFlag()
        Dim vcnt As Integer
        ' Resets indexes 0 through 11, so DispFlag must have at least 12 elements; callers clear
        ' first and then set one entry.
        For vcnt = 0 To 11
            DispFlag(vcnt) = 0
        Next vcnt
    End Sub

    ''' <summary>
    ''' Enterキーを押したらカーソルを次のコントロールへ移動
    ''' ただし、最後のコントロールでEnterキーを押したときは一番最初のコントロールにカーソルを移動
    ''' </summary>
    Private Sub MixedControl_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
            Handles TextBox101.KeyPress, TextBox102.KeyPress, TextBox103.KeyPress, _
            ComboBox104.KeyPress, TextBox105.KeyPress, TextBox106.KeyPress

        ' Chr(13) is Enter; marking it handled keeps the control from processing the key itself.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Dim i As Integer
            i = sender.tabindex
            Select Case i
                ' Tab index 106 wraps back to TextBox101; every other sender moves on with
                ' SelectNextControl: forward, tab stops only, into nested containers, wrapping at
                ' the end.
                Case 106
                    TextBox101.Focus()
                Case Else
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same Enter handling for panel 2, with tab index 253 wrapping to Edit201; Edit201, Mask203,
    ''' Mask215, Edit221 and the Number controls are not in this Handles list.
    ''' </summary>
    Private Sub MixedControl_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles TextBox202.KeyPress, _
            ComboBox204.KeyPress, TextBox205.KeyPress, TextBox206.KeyPress, _
            ComboBox207.KeyPress, ComboBox208.KeyPress, TextBox209.KeyPress, TextBox210.KeyPress, _
            ComboBox211.KeyPress, ComboBox212.KeyPress, TextBox213.KeyPress, TextBox214.KeyPress, _
            ComboBox216.KeyPress, TextBox217.KeyPress, TextBox218.KeyPress, _
            ComboBox219.KeyPress, TextBox220.KeyPress, TextBox222.KeyPress, _
            TextBox223.KeyPress, TextBox224.KeyPress, ComboBox225.KeyPress, ComboBox226.KeyPress, _
            TextBox227.KeyPress, TextBox228.KeyPress, TextBox232.KeyPress, _
            TextBox233.KeyPress, TextBox234.KeyPress, TextBox235.KeyPress, TextBox236.KeyPress, TextBox237.KeyPress, _
            TextBox238.KeyPress, TextBox239.KeyPress, TextBox240.KeyPress, TextBox241.KeyPress, TextBox242.KeyPress, _
            TextBox243.KeyPress, TextBox244.KeyPress, TextBox245.KeyPress, TextBox246.KeyPress, TextBox247.KeyPress, _
            ComboBox248.KeyPress, TextBox249.KeyPress, TextBox250.KeyPress, TextBox251.KeyPress, TextBox252.KeyPress, _
            TextBox253.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Dim i As Integer
            i = sender.tabindex
            Select Case i
                Case 253
                    Edit201.Focus()
                Case Else
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub
End Class
