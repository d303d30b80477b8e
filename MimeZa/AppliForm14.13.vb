' Event handlers and page routines for a three-page entry form whose pages are bound to the
' filtered DataViews DataView71, DataView72, and the pair DataView73/DataView73_1 of dsShinseikun.
' PanelNum selects the page, and SetPanel sends it to EditPage01, EditPage02 or EditPage03. Each
' of these filters its view by SelectIndex, adds a blank keyed row when none matches, brings its
' panel to the front and sets which shared buttons show. Page three is further keyed by RidgeNum,
' which its own buttons step, copy and delete. The DispFlag array records which drop-down list or
' calendar is open, so one button click opens a popup and the next closes it.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Partial Public Class AppliForm14
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Steps back one page, never below page 1; SetPanel then rebinds and redraws the new page.
	''' </summary>
	Private Sub Button001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button001.Click
		If PanelNum > 1 Then
			PanelNum = PanelNum - 1
			SetPanel()
		End If
	End Sub
	
	''' <summary>
	''' Steps forward one page up to PanelMax. Arriving at page 3 always starts at ridge 1, whatever
	''' ridge was shown before.
	''' </summary>
	Private Sub Button002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button002.Click
		If PanelNum < PanelMax Then
			PanelNum = PanelNum + 1
			If PanelNum = 3 Then
				RidgeNum = 1
			End If
			SetPanel()
		End If
	End Sub
	
	''' <summary>
	''' Moves to the previous ridge on page 3, never below 1. EditPage03 refilters both ridge views
	''' for the new RidgeNum and adds blank rows if that ridge has none.
	''' </summary>
	Private Sub Button003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button003.Click
		If RidgeNum > 1 Then
			RidgeNum = RidgeNum - 1
			EditPage03()
		End If
	End Sub
	
	''' <summary>
	''' Moves to the next ridge, capped at MaxRidgeNum; with MaxRidgeNum of 1 these buttons are
	''' hidden by EditPage03 anyway.
	''' </summary>
	Private Sub Button004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button004.Click
		If RidgeNum < MaxRidgeNum Then
			RidgeNum = RidgeNum + 1
			EditPage03()
		End If
	End Sub
	
	Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
		Dim s As Integer
		s = MsgBox("確認申請書（建築物）のデータを参照します。", MsgBoxStyle.Question Or MsgBoxStyle.OKCancel, "参照（確認申請書・建築物）")
		' MsgBox returns 1 for OK, so Cancel or closing the box does nothing.
		If s <> 1 Then Exit Sub
		' Only pages 1 and 2 have a reference routine; EditPage03 hides Button7, so page 3 never
		' reaches here.
		Select Case PanelNum
			Case 1
				Reference01()
			Case 2
				Reference02()
				
		End Select
	End Sub
	
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		' Any error, for example CInt failing on non-numeric input, jumps to EndSub, which warns
		' and resumes at TryNext so the input box is shown again.
		On Error GoTo EndSub
TryNext: 
		Dim s As Integer
		Dim i As Integer
		Dim msg As String
		Dim ans As String
		
		msg = "第" & RidgeNum & "棟のデータを複写して何棟のデータを作成しますか？"
		Cursor.Current = Cursors.WaitCursor
		ans = InputBox(msg, "複製")
		' An empty answer (Cancel) or 0 ends the copy without changing anything.
		If ans = "" Then Exit Sub
		If CInt(ans) = 0 Then Exit Sub
		
		RidgeEnabled = False
		
		' The filter first selects the source ridge. If it has no row there is nothing to copy, so
		' the routine exits before RidgeNum is changed.
		msg = "HousingID = " & SelectIndex & " And Number = " & RidgeNum
		DataView73.RowFilter = msg
		i = DataView73.Count
		If i > 0 Then
			RidgeEnabled = True
			
			' PushTable73 runs while the filter selects the source ridge, and PopTable73 runs
			' below after it selects the target, so the order of these filter changes decides what
			' each call works on.
			PushTable73()
		Else
			Exit Sub
		End If
		
		' The typed number becomes the current ridge, so after the copy the page shows the target.
		' For example, copying ridge 1 with answer 3 leaves RidgeNum at 3.
		RidgeNum = CInt(ans)
		
		RidgeEnabled = False
    msg = "HousingID = " & SelectIndex & " And Number = " & RidgeNum
    DataView73.RowFilter = msg
    DataView73_1.RowFilter = msg
    i = DataView73.Count

    If i > 0 Then
      RidgeEnabled = True
    End If

    ' When the target ridge has no rows yet, a keyed row is added to both views before PopTable73
    ' writes into them.
    If RidgeEnabled = False Then
      DataView73.AddNew()
      DataView73_1.AddNew()
      DataView73(0)("HousingID") = SelectIndex
      DataView73(0)("Number") = RidgeNum
      DataView73_1(0)("HousingID") = SelectIndex
      DataView73_1(0)("Number") = RidgeNum
    End If

    PopTable73()
    ' EndEdit commits the rows at index 0 of both filtered views so the new or changed target rows
    ' are kept.
    DataView73(0).EndEdit()
    DataView73_1(0).EndEdit()

    EditPage03()

    Cursor.Current = Cursors.Default
    Exit Sub
EndSub: 
    s = MsgBox("入力に誤りがあります。(半角数字で)", MsgBoxStyle.Exclamation)
    Resume TryNext
	End Sub
	
	Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
		Dim s As Integer
		Dim sql As String
		Dim i As Integer
		Dim ans As Integer
		Dim msg As String
		Dim pn As String
		
		Dim ctr As Integer
		Dim sts As Boolean
		Dim c1 As Integer
		Dim c2 As Integer
		Dim c3 As Integer
		' PanelName is zero-based while PanelNum starts at 1.
		pn = PanelName(PanelNum - 1)
		
		
		If PanelNum = 3 Then
			msg = "第" & RidgeNum & "棟のデータを削除します。"
		Else
			msg = pn & "のデータを削除します。"
		End If
		
		Cursor.Current = Cursors.WaitCursor
		
		Select Case PanelNum
			Case 1
				i = MsgBox(msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "削除")
				' MsgBox returns 6 for Yes.
				If i = 6 Then
					sql = "HousingID = " & SelectIndex
					DataView71.RowFilter = sql
					c1 = DataView71.Count
					If c1 > 0 Then
						' Deleted rows drop out of a DataView with the default row-state filter,
						' so deleting Item(0) c1 times removes every matching row.
						For ctr = 0 To c1 - 1
							DataView71.Item(0).Delete()
						Next 
					End If

					' HasChanges looks at the whole dataset, but only Table71 is written here;
					' pending changes in other tables stay in memory.
					sts = dsShinseikun.HasChanges()
					If sts = True Then
						ans = odaShinseikun71.Update(dsShinseikun, "Table71")
					End If

					' With no rows left, EditPage01 adds a fresh blank row for SelectIndex, so the
					' page stays bound after a delete.
					EditPage01()
				End If

      Case 2
        i = MsgBox(msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "削除")
        If i = 6 Then
          sql = "HousingID = " & SelectIndex
          DataView72.RowFilter = sql
          c2 = DataView72.Count
          If c2 > 0 Then
            For ctr = 0 To c2 - 1
              DataView72.Item(0).Delete()
            Next
          End If

          sts = dsShinseikun.HasChanges()
          If sts = True Then
            ans = odaShinseikun72.Update(dsShinseikun, "Table72")
          End If

          EditPage02()
        End If

      Case 3
        i = MsgBox(msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "削除")
        If i = 6 Then
          ' s keeps the ridge being deleted, because RidgeNum is changed below before the
          ' DataView73_1 rows for that ridge are removed.
          s = RidgeNum
          sql = "HousingID = " & SelectIndex & " And Number = " & RidgeNum
          DataView73.RowFilter = sql
          c3 = DataView73.Count
          If c3 > 0 Then
            For ctr = 0 To c3 - 1
              DataView73.Item(0).Delete()
            Next

            sts = dsShinseikun.HasChanges()
            If sts = True Then
              ans = odaShinseikun73.Update(dsShinseikun, "Table73")
            End If

            ' Widening the filter to the whole HousingID shows whether any ridge remains. If any
            ' remain, the page moves back one ridge; if none remain it goes to 1. Deleting ridge 1
            ' while others remain gives 0, which the next line raises to 1.
            sql = "HousingID = " & SelectIndex
            DataView73.RowFilter = sql

            c3 = DataView73.Count
            If c3 > 0 Then
              RidgeNum = RidgeNum - 1
            Else
              RidgeNum = 1
            End If
            If RidgeNum < 1 Then RidgeNum = 1
          End If


          ' This part runs even when DataView73 had no row for the ridge, so DataView73_1 rows for
          ' ridge s are deleted either way.
          sql = "HousingID = " & SelectIndex & " And Number = " & s

          DataView73_1.RowFilter = sql
          c3 = DataView73_1.Count
          If c3 > 0 Then
            For ctr = 0 To c3 - 1
              DataView73_1.Item(0).Delete()
            Next

            sts = dsShinseikun.HasChanges()
            If sts = True Then
              ans = odaShinseikun73_1.Update(dsShinseikun, "Table73-1")
            End If
          End If

          ' EditPage03 shows the ridge chosen above and adds blank rows if it has none.
          EditPage03()
        End If

    End Select

    Cursor.Current = Cursors.Default
  End Sub
	
	Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
		Dim ans As Integer
		' 6 is Yes; ClearPanel gets the current page number 1 to 3.
		ans = MsgBox("この画面のデータをクリアします。", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "クリア")
		If ans <> 6 Then Exit Sub
		Cursor.Current = Cursors.WaitCursor
		Select Case PanelNum
			Case 1
				ClearPanel(1)
			Case 2
				ClearPanel(2)
			Case 3
				ClearPanel(3)
		End Select
		Cursor.Current = Cursors.Default
	End Sub
	
	Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click
		' Dispatch reads the late-bound TabIndex of the clicked button (allowed by Option Strict
		' Off), so Button11 to Button15 must keep TabIndex 11 to 15 or the wrong action runs.
		Select Case sender.tabindex
			Case 11
				HousingPrint(0)
			Case 12
				HousingPrint(1)
			Case 13
				HousingMakeFD()
			Case 14
				Dim HCtl As Control = New Control
				Help.ShowHelp(HCtl, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form43.html")
			Case 15
				With Me
					' EndCurrentEdit pushes edits still held in bound controls into their rows, so
					' the HasChanges check below sees them.
					CType(.BindingContext.Item(DataView71), CurrencyManager).EndCurrentEdit()
					CType(.BindingContext.Item(DataView72), CurrencyManager).EndCurrentEdit()
					CType(.BindingContext.Item(DataView73), CurrencyManager).EndCurrentEdit()
					CType(.BindingContext.Item(DataView73_1), CurrencyManager).EndCurrentEdit()

					Dim result As Integer
                    Dim ans As Long
                    Dim sts As Integer

                    ' CInt of True is -1 in Visual Basic, so -1 means the dataset has unsaved
                    ' changes.
                    sts = CInt(dsShinseikun.HasChanges())
                    If sts = -1 Then
                        result = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "閉じる")
                        If result = MsgBoxResult.Yes Then
                            Cursor.Current = Cursors.WaitCursor

                            ' The four tables are written in order. If one fails, its message is
                            ' shown and the routine exits before disposing, so the form stays
                            ' open; tables written earlier in the sequence remain written.
                            Try
                                ans = odaShinseikun71.Update(dsShinseikun, "Table71")
                                ans = odaShinseikun72.Update(dsShinseikun, "Table72")
                                ans = odaShinseikun73.Update(dsShinseikun, "Table73")
                                ans = odaShinseikun73_1.Update(dsShinseikun, "Table73-1")
                            Catch ex As Exception
                                Cursor.Current = Cursors.Default
                                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                                Exit Sub
                            End Try

                            Cursor.Current = Cursors.Default

                        End If
                    End If

					' Reached after a successful save, when there were no changes, or when the
					' user answered No, in which case pending edits are dropped with the form.
					DataView2.Dispose()
					DataView3.Dispose()
					DataView4.Dispose()

					DataView71.Dispose()
					DataView72.Dispose()
					DataView73.Dispose()
					DataView73_1.Dispose()

					odaShinseikun2.Dispose()
					odaShinseikun3.Dispose()
					odaShinseikun4.Dispose()

                    odaShinseikun71.Dispose()
                    odaShinseikun72.Dispose()
                    odaShinseikun73.Dispose()
                    odaShinseikun73_1.Dispose()

                    odaShinsei.Dispose()
					odaShinsei1.Dispose()
					odaShinsei4.Dispose()
					odaShinsei9.Dispose()
					odaShinsei10.Dispose()
					odaMail.Dispose()

					Me.Close()
				End With
		End Select
	End Sub
	
	Private Sub HousingPrint(ByVal sw As Integer)
		' Printing needs a current printer name; with an empty one nothing happens.
		If CurrentPrinterName = "" Then Exit Sub
		
		' PrintSwitch is set before PrintForm14 is created: 0 from Button11 opens the print form
		' directly, while 1 from Button12 first shows PrintDialog and stops on Cancel.
		PrintSwitch = sw
		
		If PrintSwitch = 1 Then
			If PrintDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
		End If
		
		' プレビューまたはプリンターで印刷
		Dim prtfrm As PrintForm14 = New PrintForm14
		Call prtfrm.ShowDialog()
		prtfrm.Dispose()
	End Sub
	
	Private Sub HousingMakeFD()
	End Sub
	
	Private Sub SetPanel()
		' PanelNum values outside 1 to 3 leave the display unchanged.
		Select Case PanelNum
			Case 1
				EditPage01()
			Case 2
				EditPage02()
			Case 3
				EditPage03()
		End Select
	End Sub
	
	Private Sub EditPage01()
		Dim sql As String
        Dim RViewItem As System.Data.DataRowView
		Dim c1 As Integer

		Cursor.Current = Cursors.WaitCursor
		' LayerEnabled is True only when a stored row already exists for SelectIndex; a freshly
		' added blank row leaves it False.
		LayerEnabled = False
		sql = "HousingID = " & SelectIndex
		DataView71.RowFilter = sql
		c1 = DataView71.Count
		If c1 > 0 Then
			' Position 0 moves the bound controls to the first matching row.
			CType(BindingContext.Item(DataView71), CurrencyManager).Position = 0
			LayerEnabled = True
		Else
            ' The blank row gets its HousingID before EndEdit, so it matches the filter just set
            ' and stays visible in the view.
            RViewItem = DataView71.AddNew()
            RViewItem.Item("HousingID") = SelectIndex
            RViewItem.EndEdit()
		End If
		
		Panel10.BringToFront()
		
		' Page 1 shows the page buttons and the reference button but hides the ridge buttons and
		' copy button, which only apply to page 3.
		Button001.Visible = True
		Button002.Visible = True
		Button003.Visible = False
		Button004.Visible = False
		ToolTip1.SetToolTip(Button2, Msg(1))
		ToolTip1.SetToolTip(Button3, Msg(4))
		Button1.Visible = False
		Button2.Visible = True
		Button3.Visible = True
		Button7.Visible = True
		TextBox001.Text = "第一面"
		TextBox001.Visible = True
		TextBox002.Visible = False
		Cursor.Current = Cursors.Default
		
		TextBox101.Focus()
		
	End Sub
	
	Private Sub EditPage02()
        Dim RViewItem As System.Data.DataRowView
        Dim sql As String
        Dim c2 As Integer

        Cursor.Current = Cursors.WaitCursor
        ' Same binding pattern as EditPage01, applied to DataView72 and Panel20.
        LayerEnabled = False

        sql = "HousingID = " & SelectIndex
        DataView72.RowFilter = sql
        c2 = DataView72.Count
        If c2 > 0 Then
            CType(BindingContext.Item(DataView72), CurrencyManager).Position = 0

            LayerEnabled = True
        Else
            RViewItem = DataView72.AddNew()
            RViewItem.Item("HousingID") = SelectIndex
            RViewItem.EndEdit()
        End If


        Panel20.BringToFront()

        Button001.Visible = True
        Button002.Visible = True
        Button003.Visible = False
        Button004.Visible = False
        ToolTip1.SetToolTip(Button2, Msg(1))
        ToolTip1.SetToolTip(Button3, Msg(4))

        Button1.Visible = False
        Button2.Visible = True
        Button3.Visible = True
        Button7.Visible = True
        TextBox001.Text = "第二面"
        TextBox001.Visible = True
        TextBox002.Visible = False

        ' ReCalc2 runs after the row is bound, so it works on the row now current for SelectIndex.
        ReCalc2()
        Cursor.Current = Cursors.Default
        ComboBox201.Focus()

    End Sub
	
	Private Sub EditPage03()
        Dim s As Integer
        Dim sql As String
        Dim c3 As Integer
        Dim c31 As Integer
        Dim RVTemp As System.Data.DataRowView
        Dim RVTemp1 As System.Data.DataRowView

        Cursor.Current = Cursors.WaitCursor
        ' RidgeEnabled follows only DataView73; DataView73_1 is kept in step with it but does not
        ' affect the flag.
        RidgeEnabled = False

        sql = "HousingID = " & SelectIndex & " And Number = " & RidgeNum
        DataView73.RowFilter = sql
        c3 = DataView73.Count
        If c3 > 0 Then
            CType(BindingContext.Item(DataView73), CurrencyManager).Position = 0
            RidgeEnabled = True
        Else
            RVTemp1 = DataView73.AddNew()
            RVTemp1.Item("HousingID") = SelectIndex
            RVTemp1.Item("Number") = RidgeNum
            RVTemp1.EndEdit()
        End If

        ' DataView73_1 uses the same HousingID and Number key, so each ridge shown has one row in
        ' each view, added blank if missing.
        sql = "HousingID = " & SelectIndex & " And Number = " & RidgeNum
        DataView73_1.RowFilter = sql
        c31 = DataView73_1.Count
        If c31 > 0 Then
            CType(BindingContext.Item(DataView73_1), CurrencyManager).Position = 0
        Else
            RVTemp = DataView73_1.AddNew()
            RVTemp.Item("HousingID") = SelectIndex
            RVTemp.Item("Number") = RidgeNum
            RVTemp.EndEdit()
        End If

        Panel30.BringToFront()

        Button001.Visible = True
        Button002.Visible = True

        ' Ridge stepping buttons appear only when more than one ridge is allowed.
        If MaxRidgeNum > 1 Then
            Button003.Visible = True
            Button004.Visible = True
        Else
            Button003.Visible = False
            Button004.Visible = False
        End If
        ' Page 3 uses different tooltips for Button2 and Button3 (Msg(3), Msg(5)) from pages 1 and
        ' 2 (Msg(1), Msg(4)), and adds Msg(0) for the copy button.
        ToolTip1.SetToolTip(Button1, Msg(0))
        ToolTip1.SetToolTip(Button2, Msg(3))
        ToolTip1.SetToolTip(Button3, Msg(5))

        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = True
        Button7.Visible = False
        TextBox001.Text = "第三面"
        TextBox001.Visible = True
        TextBox002.Visible = True


        ' An empty Label302 counts as 0 before SetCheckBox03Sub; otherwise its text must convert
        ' with CInt.
        If Label302.Text = "" Then
            s = 0
        Else
            s = CInt(Label302.Text)
        End If
        SetCheckBox03Sub(s)

        ' The floor-area setters run after the filter, position and checkbox state are set for the
        ' current ridge.
        Layer3SetFloorArea0101()
        Layer3SetFloorArea0102()
        Layer3SetFloorArea0201()
        Layer3SetFloorArea0202()
        Layer3SetFloorArea0301()
        Layer3SetFloorArea0302()
        Layer3SetFloorArea0401()
        Layer3SetFloorArea0402()
        Layer3SetFloorArea0501()
        Layer3SetFloorArea0502()
        Layer3SetFloorArea0601()
        Layer3SetFloorArea0602()
        Layer3SetFloorArea0701()
        Layer3SetFloorArea0702()
        Layer3SetFloorArea0801()
        Layer3SetFloorArea0802()
        Layer3SetFloorArea0901()
        Layer3SetFloorArea0902()
        Layer3SetFloorArea1001()
        Layer3SetFloorArea1002()
        Layer3SetFloorArea1101()
        Layer3SetFloorArea1102()
        Layer3SetFloorArea1201()
        Layer3SetFloorArea1202()
        Layer3SetFloorArea1301()
        Layer3SetFloorArea1302()
        Layer3SetFloorArea1401()
        Layer3SetFloorArea1402()
        Layer3SetFloorArea1501()
        Layer3SetFloorArea1502()
        Layer3SetFloorArea1601()
        Layer3SetFloorArea1602()
        Layer3SetFloorArea1701()
        Layer3SetFloorArea1702()
        Layer3SetFloorArea1801()
        Layer3SetFloorArea1802()
        Layer3SetFloorArea1901()
        Layer3SetFloorArea1902()
        Layer3SetFloorArea2001()
        Layer3SetFloorArea2002()
        Layer3SetFloorArea2101()
        Layer3SetFloorArea2102()
        Layer3SetFloorArea2201()
        Layer3SetFloorArea2202()
        Layer3SetFloorArea2301()
        Layer3SetFloorArea2302()
        Layer3SetFloorArea2401()
        Layer3SetFloorArea2402()
        Layer3SetFloorArea2501()
        Layer3SetFloorArea2502()

        ' The ridge label is written last, for example "2棟" when RidgeNum is 2.
        TextBox002.Text = RidgeNum & "棟"

        Cursor.Current = Cursors.Default
        ComboBox303.Focus()

    End Sub
	
	Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
		' DispFlag(0) is 0 when the page-1 calendar is closed. This click opens it just below
		' TextBox107 and hides the page-1 list boxes, and a second click closes it.
		If DispFlag(0) = 0 Then
			MonthCalendar1.Left = TextBox107.Left
			MonthCalendar1.Top = TextBox107.Top + TextBox107.Height
			MonthCalendar1.TabIndex = 7101
			MonthCalendar1.BringToFront()
			MonthCalendar1.Visible = True
			ListBox1111.Visible = False
			ListBox1121.Visible = False
			ListBox1131.Visible = False
			' ClearDispFlag runs before this popup's flag is set, so at most this one flag is left
			' at 1.
			ClearDispFlag()
			DispFlag(0) = 1
		Else
			MonthCalendar1.Visible = False
			ClearDispFlag()
		End If
	End Sub
	
	Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
		If DispFlag(1) = 0 Then
			ListBox1111.Left = TextBox110.Left
			ListBox1111.Top = TextBox110.Top + TextBox110.Height
			ListBox1111.TabIndex = 1111
			ListBox1111.BringToFront()
			ListBox1111.Visible = True
			ListBox1121.Visible = False
			ListBox1131.Visible = False
			MonthCalendar1.Visible = False
			ClearDispFlag()
			DispFlag(1) = 1
		Else
			ListBox1111.Visible = False
			ClearDispFlag()
		End If
	End Sub
	
	Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
		If DispFlag(2) = 0 Then
			' Unlike Button102, this list box covers its anchor Edit112 (same Top) rather than
			' dropping below it.
			ListBox1121.Left = Edit112.Left
			ListBox1121.Top = Edit112.Top
			ListBox1121.TabIndex = 1121
			ListBox1121.BringToFront()
			ListBox1121.Visible = True
			ListBox1111.Visible = False
			ListBox1131.Visible = False
			MonthCalendar1.Visible = False
			ClearDispFlag()
			DispFlag(2) = 1
		Else
			ListBox1121.Visible = False
			ClearDispFlag()
		End If
	End Sub
	
	Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
		If DispFlag(3) = 0 Then
			' ListBox1131 is also placed over ComboBox118 rather than below it.
			ListBox1131.Left = ComboBox118.Left
			ListBox1131.Top = ComboBox118.Top
			ListBox1131.TabIndex = 1131
			ListBox1131.BringToFront()
			ListBox1131.Visible = True
			ListBox1111.Visible = False
			ListBox1121.Visible = False
			MonthCalendar1.Visible = False
			ClearDispFlag()
			DispFlag(3) = 1
		Else
			ListBox1131.Visible = False
			ClearDispFlag()
		End If
	End Sub
	
	Private Sub Button201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button201.Click
		If DispFlag(4) = 0 Then
			' ListBox1211 is shared with Button202, which places it under ComboBox203 with
			' TabIndex 230 instead of 229. DispFlag(4) and DispFlag(5) track the two openings
			' separately.
			ListBox1211.Left = ComboBox201.Left
			ListBox1211.Top = ComboBox201.Top + ComboBox201.Height
			ListBox1211.TabIndex = 229
			ListBox1211.BringToFront()
			ListBox1211.Visible = True
			MonthCalendar2.Visible = False
			ClearDispFlag()
			DispFlag(4) = 1
		Else
			ListBox1211.Visible = False
			ClearDispFlag()
		End If
	End Sub
	
	Private Sub Button203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button203.Click
		Dim sInputText As String
		Dim sTitle As String
		Dim sDefault As String
		Dim sMessage As String
		
		' Fire4Flag toggles the optional fourth item. 0 asks for a title and shows CheckBox1214; 1
		' removes the title and hides the box again.
		Select Case Fire4Flag
			Case 0
				sMessage = "追加する項目のタイトルを入力して下さい。(半角で１２文字以内、倍角で６文字以内)"
				sTitle = "第４項目追加"
				sDefault = ""
				sInputText = InputBox(sMessage, sTitle, sDefault)
				If sInputText = "" Then Exit Sub
				' The limit is counted in Shift_JIS bytes, so 12 half-width or 6 full-width characters remain.
				Dim sjis As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
				' Characters are dropped from the end until the text fits. For example, eight
				' full-width characters (16 bytes) are cut to six (12 bytes), and "ABC" plus five
				' full-width characters (13 bytes) loses one to reach 11.
				Do While sjis.GetByteCount(sInputText) > 12
					sInputText = Strings.Left(sInputText, Len(sInputText) - 1)
				Loop
				Fire4Flag = 1
				' The flag and title are also written to Labelfire4 and Labelfire4name, so the
				' added item is kept in those labels' text.
				Labelfire4.Text = CStr(Fire4Flag)
				Labelfire4name.Text = sInputText
				
				CheckBox1214.Text = sInputText
				CheckBox1214.Visible = True
				Button203.Text = "第４項目削除"
			Case 1
				Fire4Flag = 0
				Labelfire4.Text = CStr(Fire4Flag)
				Labelfire4name.Text = ""
				CheckBox1214.Visible = False
				Button203.Text = "第４項目追加"
		End Select
		
	End Sub
	
	Private Sub Button202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button202.Click
		' Same toggle as Button201 but anchored under ComboBox203, with its own flag DispFlag(5).
		If DispFlag(5) = 0 Then
			ListBox1211.Left = ComboBox203.Left
			ListBox1211.Top = ComboBox203.Top + ComboBox203.Height
			ListBox1211.TabIndex = 230
			ListBox1211.BringToFront()
			ListBox1211.Visible = True
			MonthCalendar2.Visible = False
			ClearDispFlag()
			DispFlag(5) = 1
		Else
			ListBox1211.Visible = False
			ClearDispFlag()
		End If
	End Sub

  Private Sub Button204_Click(sender As Object, e As EventArgs) Handles Button204.Click
    ' Recomputes the displayed site-area capacity and then the site-area ratio.
    DispSiteAreaCapacity()
    DispSiteAreaRatio()
  End Sub

  Private Sub Button205_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button205.Click
		' Page-2 calendar toggle below TextBox260. Opening it hides the shared ListBox1211, and
		' DispFlag(6) records that the calendar is open.
		If DispFlag(6) = 0 Then
			MonthCalendar2.Left = TextBox260.Left
			MonthCalendar2.Top = TextBox260.Top + TextBox260.Height
			MonthCalendar2.TabIndex = 7201
			MonthCalendar2.BringToFront()
			MonthCalendar2.Visible = True
			ListBox1211.Visible = False
			ClearDispFlag()
			DispFlag(6) = 1
		Else
			MonthCalendar2.Visible = False
			ClearDispFlag()
		End If
	End Sub
End Class
