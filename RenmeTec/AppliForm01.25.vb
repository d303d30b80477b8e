' Prepares the third, fourth and fifth pages of a multi-page form and handles three popup buttons
' on the first page. Each EditPage routine filters its DataView to the current record and moves
' the binding to it, or appends a new row with the key columns filled. It then brings that page's
' panel forward, sets the navigation and tab buttons and the title boxes, and recomputes the
' displayed areas in a fixed order. SetMaxFloor builds FloorTBL for the current RidgeNum, and
' EditPage05 and CheckRealFloor read that table, so SetMaxFloor must run first. The click handlers
' use DispFlag to remember which popup is open.
Option Strict Off
Option Explicit On

Partial Public Class AppliForm01

	Inherits System.Windows.Forms.Form

#Region "◆ 共通処理サブルーチン（ページ処理）"
    Private Sub EditPage03()

        ' The wait cursor stays on through every recomputation below and is put back just before
        ' focus is set.
        Cursor.Current = Cursors.WaitCursor

        ' The flag is cleared first and set True only when an existing row matches, so it stays
        ' False after a new row is appended.
        LayerEnabled = False
        ' The filter is built by concatenation, e.g. SelectIndex 5 gives "HousingID = 5".
        Dim LocalFilter As String = "HousingID = " & SelectIndex
        DataView3.RowFilter = LocalFilter

        ' With a match the binding moves to the first row; otherwise AddNew creates a row, the key
        ' is set and EndEdit commits it so the page has a row carrying that HousingID.
        If DataView3.Count > 0 Then
            Me.BindingContext(DataView3).Position = 0
            LayerEnabled = True
        Else
            Dim Data As DataRowView = DataView3.AddNew
            Data("HousingID") = SelectIndex
            Data.EndEdit()
        End If

        Panel30.BringToFront()

        'ナビバー設定
        Button001.Visible = True
        Button002.Visible = True
        Button003.Visible = False
        Button004.Visible = False
        Button005.Visible = False
        Button006.Visible = False
        ' Button1 is hidden on this page, so only Button2 and Button3 get tooltips.
        ToolTip1.SetToolTip(Button2, Msg(2))
        ToolTip1.SetToolTip(Button3, Msg(5))

        'タブ設定
        Button1.Visible = False
        Button2.Visible = True
        Button3.Visible = True
        TextBox001.Text = "第三面"

        TextBox001.Visible = True
        TextBox002.Visible = False
        TextBox003.Visible = False

        Dim LocalNum As Integer

        'チェックボックス03１表示
        If Label3005.Text = "" Then
            ' An empty label is treated as 0, because CInt throws on an empty or non-numeric
            ' string.
            LocalNum = 0
        Else
            LocalNum = CInt(Label3005.Text)
        End If
        SetCheckBox31(LocalNum)

        '都市計画区域等表示
        If Label3011.Text = "" Then
            LocalNum = 0
        Else
            LocalNum = CInt(Label3011.Text)
        End If
        SetCheckBox32(LocalNum)

        '敷地面積合計１、２計算・表示
        DispSiteAreaTotal01()
        ' These totals are computed again after the area setters below, so the final display
        ' follows the values those setters produce.
        DispSiteAreaTotal02()

        '用途区域面積１、２設定
        Layer3SetSiteArea0101()
        Layer3SetSiteArea0102()
        Layer3SetSiteArea0103()
        Layer3SetSiteArea0104()
        Layer3SetSiteArea0201()
        Layer3SetSiteArea0202()
        Layer3SetSiteArea0203()
        Layer3SetSiteArea0204()
        'デジタル用
        Layer3SetSiteAreaCapacity1()
        Layer3SetSiteAreaCapacity2()
        Layer3SetSiteAreaCapacity3()
        Layer3SetSiteAreaCapacity4()
        'デジタル用
        Layer3SetSiteAreaRatio1()
        Layer3SetSiteAreaRatio2()
        Layer3SetSiteAreaRatio3()
        Layer3SetSiteAreaRatio4()

        '面積小計１、２計算・表示
        DispSiteAreaTotal01()
        DispSiteAreaTotal02()

        'チェックボックス3３１サブ表示
        If Label3045.Text = "" Then
            LocalNum = 0
        Else
            LocalNum = CInt(Label3045.Text)
        End If
        SetCheckBox33Sub(LocalNum)

        '階区画面積１、２設定
        Layer3SetConstAreaArea1()
        ' Order matters here: both area setters run before the subtotal, and the ratio comes last
        ' from that result.
        Layer3SetConstAreaArea2()
        '面積小計
        DispConstAreaTotal()
        '比計算・表示
        DispConstAreaRatio()

        '全建築物の床面積１、２設定
        Layer3SetTotalAreaAll1()
        ' Each setter pair is followed by its own subtotal, and the overall total and capacity run
        ' only after all five subtotals.
        Layer3SetTotalAreaAll2()
        '小計
        DispTotalAreaTotal01()
        '地上部分（Ａ）１、２設定 
        Layer3SetTotalAreaUnder1()
        Layer3SetTotalAreaUnder2()
        '小計
        DispTotalAreaTotal02()
        '共用部分（Ｂ）１、２設定 
        Layer3SetTotalAreaCommon1()
        Layer3SetTotalAreaCommon2()
        '小計
        DispTotalAreaTotal03()
        '車庫部分（Ｃ）１、２設定 
        Layer3SetTotalAreaGarage1()
        Layer3SetTotalAreaGarage2()
        '小計
        DispTotalAreaTotal04()
        '住宅部分の面積を設定 
        Layer3SetTotalAreaResidence1()
        Layer3SetTotalAreaResidence2()
        '小計
        DispTotalAreaTotal05()
        '容積対象延べ面積合計を表示 
        DispTotalAreaTotal()
        '計算・表示
        DispTotalAreaCapacity()

        'チェックボックス04設定
        If Label3083.Text = "" Then
            LocalNum = 0
        Else
            LocalNum = CInt(Label3083.Text)
        End If
        SetCheckBox34(LocalNum)

        'チェックボックス05設定
        If Label3085.Text = "" Then
            LocalNum = 0
        Else
            LocalNum = CInt(Label3085.Text)
        End If
        SetCheckBox35(LocalNum)

        'フラグ取得
        If Label3000fire4.Text = "" Then
            ' Fire4Flag = 1 shows the fourth item checkbox, named from Label3000fire4name, and the
            ' button offers deletion; any other value hides it and offers addition.
            Fire4Flag = 0
        Else
            Fire4Flag = CInt(Label3000fire4.Text)
        End If
        If Fire4Flag = 1 Then
            CheckBox3014.Text = Label3000fire4name.Text
            CheckBox3014.Visible = True
            Button3003.Text = "第４項目削除"
        Else
            CheckBox3014.Visible = False
            Button3003.Text = "第４項目追加"
        End If

        Cursor.Current = Cursors.Default

        'フォーカスを設定する。
        ComboBox3001.Focus()

    End Sub

    Private Sub EditPage04()

        Cursor.Current = Cursors.WaitCursor

        ' Same find-or-create pattern, keyed on ridge as well, e.g. SelectIndex 5 and RidgeNum 2
        ' give "HousingID = 5 And Number = 2".
        RidgeEnabled = False
        Dim LocalFilter As String = "HousingID = " & SelectIndex & " And Number = " & RidgeNum
        DataView4.RowFilter = LocalFilter

        If DataView4.Count > 0 Then
            Me.BindingContext(DataView4).Position = 0
            RidgeEnabled = True
        Else
            Dim Data As DataRowView = DataView4.AddNew
            Data("HousingID") = SelectIndex
            Data("Number") = RidgeNum
            Data.EndEdit()
        End If

        Panel40.BringToFront()

        'ナビバー設定
        Button001.Visible = True
        Button002.Visible = True
        ' The previous and next ridge buttons appear only when there is more than one ridge.
        If MaxRidgeNum > 1 Then
            Button003.Visible = True
            Button004.Visible = True
        Else
            Button003.Visible = False
            Button004.Visible = False
        End If
        Button005.Visible = False
        Button006.Visible = False
        ' Tooltip indices shift by page: page three uses 2 and 5, page four 0, 3 and 6, page five
        ' 1, 4 and 7.
        ToolTip1.SetToolTip(Button1, Msg(0))
        ToolTip1.SetToolTip(Button2, Msg(3))
        ToolTip1.SetToolTip(Button3, Msg(6))

        'タブ設定
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = True
        TextBox001.Text = "第四面"

        TextBox001.Visible = True
        TextBox002.Visible = True
        TextBox003.Visible = False

        Dim LocalNum As Integer

        '面積の算定表示
        If Label4012.Text = "" Then
            ' An empty label means 0, as on page three.
            LocalNum = 0
        Else
            LocalNum = CInt(Label4012.Text)
        End If
        SetCheckBox41Sub(LocalNum)

        '建築物の数
        If Label4030.Text = "" Then
            LocalNum = 0
        Else
            LocalNum = CInt(Label4030.Text)
        End If
        SetCheckBox07(LocalNum)

        '１階床面積１、２設定
        Layer4SetFloorArea0101()
        Layer4SetFloorArea0102()
        '小記表示
        DispFloorAreaHTotal01()
        '２階床面積１、２設定
        Layer4SetFloorArea0201()
        Layer4SetFloorArea0202()
        '小記表示
        DispFloorAreaHTotal02()
        '３階床面積１、２設定
        Layer4SetFloorArea0301()
        Layer4SetFloorArea0302()
        '小記表示
        DispFloorAreaHTotal03()
        '４階床面積１、２設定
        Layer4SetFloorArea0401()
        Layer4SetFloorArea0402()
        '小記表示
        DispFloorAreaHTotal04()
        '5階床面積１、２設定
        Layer4SetFloorArea0501()
        Layer4SetFloorArea0502()
        '小記表示
        DispFloorAreaHTotal05()
        '6階床面積１、２設定
        Layer4SetFloorArea0601()
        Layer4SetFloorArea0602()
        '小記表示
        DispFloorAreaHTotal06()
        '7階床面積１、２設定
        Layer4SetFloorArea0701()
        Layer4SetFloorArea0702()
        '小記表示
        DispFloorAreaHTotal07()
        '8階床面積１、２設定
        Layer4SetFloorArea0801()
        Layer4SetFloorArea0802()
        '小記表示
        DispFloorAreaHTotal08()
        '9階床面積１、２設定
        Layer4SetFloorArea0901()
        Layer4SetFloorArea0902()
        '小記表示
        DispFloorAreaHTotal09()
        '10階床面積１、２設定
        Layer4SetFloorArea1001()
        Layer4SetFloorArea1002()
        '小記表示
        DispFloorAreaHTotal10()
        '１～３階計床面積１、２設定
        DispFloorAreaVTotal01()
        '4～6階計床面積１、２設定
        DispFloorAreaVTotal02()
        '7～9階計床面積１、２設定
        DispFloorAreaVTotal03()

        '構造フラグ設定
        SetStructureFlag()

        ' Shows the ridge number, e.g. RidgeNum 2 gives "2棟".
        TextBox002.Text = CStr(RidgeNum) & "棟"

        Cursor.Current = Cursors.Default

        'フォーカスを設定する。
        ComboBox4003.Focus()

    End Sub

    '5面目表示
    Private Sub EditPage05()

        Cursor.Current = Cursors.WaitCursor

        FloorEnabled = False
        ' FloorNum is a 1-based position in FloorTBL, not a floor. With 2 basement and 3 upper
        ' floors the table is -2,-1,1,2,3, so FloorNum 3 gives floor 1.
        CurrentFloorNum = FloorTBL(FloorNum - 1)
        ' This view's ridge column is Numb, unlike Number on page four, and the filter also
        ' matches the floor taken from FloorTBL.
        Dim LocalFilter As String = "HousingID = " & SelectIndex & " And Numb = " & RidgeNum & " And Floor = " & CurrentFloorNum
        DataView5.RowFilter = LocalFilter

        If DataView5.Count > 0 Then
            Me.BindingContext(DataView5).Position = 0
            FloorEnabled = True
        Else
            Dim Data As DataRowView = DataView5.AddNew
            Data("HousingID") = SelectIndex
            Data("Numb") = RidgeNum
            Data("Floor") = FloorTBL(FloorNum - 1)
            Data.EndEdit()
        End If

        Panel50.BringToFront()

        'ナビバー設定
        Button001.Visible = True
        Button002.Visible = True
        Button003.Visible = False
        Button004.Visible = False
        ' Column 0 of MaxFloorNum holds upper floors and column 1 basement floors, as SetMaxFloor
        ' reads them. Floor navigation shows only when the ridge has more than one floor in total.
        If MaxFloorNum(RidgeNum - 1, 0) + MaxFloorNum(RidgeNum - 1, 1) > 1 Then
            Button005.Visible = True
            Button006.Visible = True
        Else
            Button005.Visible = False
            Button006.Visible = False
        End If
        ToolTip1.SetToolTip(Button1, Msg(1))
        ToolTip1.SetToolTip(Button2, Msg(4))
        ToolTip1.SetToolTip(Button3, Msg(7))

        'タブ設定
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = True
        TextBox001.Text = "第五面"

        TextBox001.Visible = True
        TextBox002.Visible = True
        TextBox003.Visible = True

        TextBox002.Text = CStr(RidgeNum) & "棟"

        ' Basement floors come out negative, e.g. -1 gives "-1階".
        TextBox003.Text = CStr(FloorTBL(FloorNum - 1)) & "階"

        Cursor.Current = Cursors.Default

        'フォーカスを設定する。
        If TextBox5003.Enabled Then
            TextBox5003.Focus()
        ElseIf TextBox5004.Enabled Then
            TextBox5004.Focus()
        Else
            TextBox5005.Focus()
        End If
    End Sub

    Private Sub SetMaxFloor()

        Dim i, LocalNum As Integer

        ' MaxFloor is the count of valid FloorTBL entries; slots past it are not rewritten, which
        ' is why CheckRealFloor searches only that many.
        MaxFloor = MaxFloorNum(RidgeNum - 1, 0) + MaxFloorNum(RidgeNum - 1, 1)

        Dim LoopCount As Integer = 0
        ' Basement floors are written first, counting up from minus the basement count to -1, e.g.
        ' 2 basements give -2,-1.
        If MaxFloorNum(RidgeNum - 1, 1) > 0 Then
            LocalNum = -MaxFloorNum(RidgeNum - 1, 1)
            For i = 0 To MaxFloorNum(RidgeNum - 1, 1) - 1
                FloorTBL(LoopCount) = LocalNum
                LoopCount = LoopCount + 1
                LocalNum = LocalNum + 1
            Next i
        End If

        ' LoopCount carries over, so upper floors 1,2,... follow the basement entries; a zero
        ' count skips its loop.
        If MaxFloorNum(RidgeNum - 1, 0) > 0 Then
            LocalNum = 1
            For i = 0 To MaxFloorNum(RidgeNum - 1, 0) - 1
                FloorTBL(LoopCount) = LocalNum
                LoopCount = LoopCount + 1
                LocalNum = LocalNum + 1
            Next i
        End If

    End Sub

    '５面目の階数チェック
    Private Function CheckRealFloor(ByVal n) As Boolean

        ' n is untyped and compared to each table entry. The result is False when MaxFloor is
        ' below 1 or no entry matches, e.g. table -1,1,2 gives False for 0 and True for 2.
        CheckRealFloor = False

        If MaxFloor < 1 Then
            Exit Function
        End If

        Dim i As Integer

        For i = 0 To MaxFloor - 1
            If n = FloorTBL(i) Then
                CheckRealFloor = True
                Exit For
            End If
        Next i

    End Function
#End Region

#Region "◆ 共通処理サブルーチン（その他）"
    '************************ 日付リストボックス選択処理 *************************
    Private Sub Button1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1001.Click

        ' DispFlag(0) tracks the calendar. A second click hides it, while opening it hides the
        ' shared list box and sets the flag after ClearDispFlag, so that call cannot undo it.
        If DispFlag(0) = 0 Then
            ' The popup is placed directly under the text box, at the same Left and at the box's
            ' Top plus Height.
            MonthCalendar1201.Left = TextBox1002.Left
            MonthCalendar1201.Top = TextBox1002.Top + TextBox1002.Height
            MonthCalendar1201.BringToFront()
            MonthCalendar1201.Visible = True
            ListBox1101.Visible = False
            Call ClearDispFlag()
            DispFlag(0) = 1
        Else
            MonthCalendar1201.Visible = False
            Call ClearDispFlag()
        End If

    End Sub
    Private Sub Button1002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1002.Click

        If DispFlag(1) = 0 Then
            ListBox1101.Left = TextBox1005.Left
            ListBox1101.Top = TextBox1005.Top + TextBox1005.Height
            ' One list box serves both TextBox1005 and TextBox1007; each opener moves it under its
            ' own box and gives it a different TabIndex, 1102 here and 1103 below.
            ListBox1101.TabIndex = 1102
            ListBox1101.BringToFront()
            ListBox1101.Visible = True
            MonthCalendar1201.Visible = False
            Call ClearDispFlag()
            DispFlag(1) = 1
        Else
            ListBox1101.Visible = False
            Call ClearDispFlag()
        End If

    End Sub

    Private Sub Button1003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1003.Click

        ' If the list box is open for TextBox1005, DispFlag(2) is still 0, so this click moves the
        ' list under TextBox1007 instead of closing it.
        If DispFlag(2) = 0 Then
            ListBox1101.Left = TextBox1007.Left
            ListBox1101.Top = TextBox1007.Top + TextBox1007.Height
            ListBox1101.TabIndex = 1103
            ListBox1101.BringToFront()
            ListBox1101.Visible = True
            MonthCalendar1201.Visible = False
            Call ClearDispFlag()
            DispFlag(2) = 1
        Else
            ListBox1101.Visible = False
            Call ClearDispFlag()
        End If

    End Sub

#End Region

End Class
