' Removes every row whose HousingID equals SelectIndex from a fixed set of 41 tables, using a form
' that does all its work while loading and then closes itself. The Load handler calls
' DeleteDataBase. That method first fills all 41 tables of the shared dataset dsShinseikun through
' their own adapters. Then, table by table, it marks matching rows deleted through the form's
' BindingContext and sends those deletions back with the same adapter's Update. Every adapter is
' disposed only after the last Update, and SelectIndex is read but never set here, so it must hold
' the wanted ID before the form loads.
Partial Public Class DeleteDB2
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The whole deletion pass runs synchronously inside Load. Nothing here catches exceptions, so
	''' if a Fill or Update throws, it escapes this handler, Me.Close below is not reached, and the
	''' tables after the failing one keep their rows.
	''' </summary>
	Private Sub DeleteDB2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		'データ削除プロシージャー呼出し
		DeleteDataBase()

		' Closing from inside Load ends the form before it can be used interactively, so the form
		' serves only as a carrier for the deletion pass and hands control back as soon as the
		' pass returns.
		Me.Close()

	End Sub

	''' <summary>
	''' Works in three phases that must stay in this order: load every table, then remove matching
	''' rows and update each table in turn, then dispose every adapter. No transaction is opened
	''' here and each Update is sent on its own, so if a later table fails, this method does not
	''' undo deletions already sent for earlier tables.
	''' </summary>
	Private Sub DeleteDataBase()
		' Each adapter loads the rows its select command returns into the named table of
		' dsShinseikun. All 41 loads finish before any row is removed, so a failure while loading
		' happens before any deletion is sent. If SelectIndex matches no row anywhere, every table
		' is still loaded and no deletion is sent.
		odaShinseikun41.Fill(dsShinseikun, "Table41")
		odaShinseikun42.Fill(dsShinseikun, "Table42")
		odaShinseikun42_1.Fill(dsShinseikun, "Table42-1")
		odaShinseikun42_2.Fill(dsShinseikun, "Table42-2")
		odaShinseikun43.Fill(dsShinseikun, "Table43")
		odaShinseikun44.Fill(dsShinseikun, "Table44")
		odaShinseikun44_1.Fill(dsShinseikun, "Table44-1")
		odaShinseikun44_2.Fill(dsShinseikun, "Table44-2")
		odaShinseikun16.Fill(dsShinseikun, "Table16")
		odaShinseikun17.Fill(dsShinseikun, "Table17")
		odaShinseikun18.Fill(dsShinseikun, "Table18")
		odaShinseikun26.Fill(dsShinseikun, "Table26")
		odaShinseikun27.Fill(dsShinseikun, "Table27")
		odaShinseikun28.Fill(dsShinseikun, "Table28")
		odaShinseikun29.Fill(dsShinseikun, "Table29")
		odaShinseikun51.Fill(dsShinseikun, "Table51")
		odaShinseikun52.Fill(dsShinseikun, "Table52")
		odaShinseikun53.Fill(dsShinseikun, "Table53")
		odaShinseikun54.Fill(dsShinseikun, "Table54")
		odaShinseikun55.Fill(dsShinseikun, "Table55")
		odaShinseikun56.Fill(dsShinseikun, "Table56")
		odaShinseikun61.Fill(dsShinseikun, "Table61")
		odaShinseikun62.Fill(dsShinseikun, "Table62")
		odaShinseikun64.Fill(dsShinseikun, "Table64")
		odaShinseikun65.Fill(dsShinseikun, "Table65")
		odaShinseikun65_1.Fill(dsShinseikun, "Table65-1")
		odaShinseikun66.Fill(dsShinseikun, "Table66")
		odaShinseikun67.Fill(dsShinseikun, "Table67")
		odaShinseikun67_1.Fill(dsShinseikun, "Table67-1")
		odaShinseikun71.Fill(dsShinseikun, "Table71")
		odaShinseikun72.Fill(dsShinseikun, "Table72")
		odaShinseikun73.Fill(dsShinseikun, "Table73")
		odaShinseikun73_1.Fill(dsShinseikun, "Table73-1")
		odaShinseikun74.Fill(dsShinseikun, "Table74")
		odaShinseikun75.Fill(dsShinseikun, "Table75")
		odaShinseikun76.Fill(dsShinseikun, "Table76")
		odaShinseikun77.Fill(dsShinseikun, "Table77")
		odaShinseikun81.Fill(dsShinseikun, "Table81")
		odaShinseikun82.Fill(dsShinseikun, "Table82")
		odaShinseikun82_1.Fill(dsShinseikun, "Table82-1")
		odaShinseikun83.Fill(dsShinseikun, "Table83")

		
		' MaxRecordCount and i are reused by every table block below. Result is overwritten by
		' each Update and holds the number of rows reported by the most recent one.
		Dim MaxRecordCount As Integer
		Dim i As Integer
		Dim Result As Long

		' BindingContext returns the CurrencyManager for the table's default view. Right after
		' Fill, its Count equals the table's row count, so view index i and row index i start out
		' pointing at the same row.
		MaxRecordCount = BindingContext(dsShinseikun, "Table41").Count
		' An empty table skips the loop, EndCurrentEdit and Update alike, so nothing is sent to
		' the database for it.
		If MaxRecordCount > 0 Then
			' Walking from the last index down is required. RemoveAt drops a row from the view and
			' shifts later view indices down, while the row stays in the table's Rows with state
			' Deleted. Going downward keeps every index still to be visited aligned in both.
			' Example: HousingID values 5, 7, 5 with SelectIndex 5 give i=2 removed, i=1 kept and
			' i=0 removed, leaving one row in the view and two deletions to send.
			For i = MaxRecordCount - 1 To 0 Step -1
				' The check is VB's late-bound = between the Object cell and SelectIndex. Only
				' HousingID is compared, and every matching row in the table is removed, not just
				' the first.
				If dsShinseikun.Table41(i).Item("HousingID") = SelectIndex Then
					' RemoveAt changes only the dataset; the database is not touched until this
					' table's Update below.
					BindingContext(dsShinseikun, "Table41").RemoveAt(i)
				End If
			Next 
			' EndCurrentEdit commits any edit still open at the current position, so the row
			' states are settled before Update reads them.
			BindingContext(dsShinseikun, "Table41").EndCurrentEdit()
			' Update issues the adapter's delete command once for each row marked Deleted in this
			' table. When the loop removed nothing, there are no changes to send and it returns 0.
			Result = odaShinseikun41.Update(dsShinseikun, "Table41")
		End If
		' Count is read fresh for each table, so no block depends on the count or position left
		' over from the previous one.
		MaxRecordCount = BindingContext(dsShinseikun, "Table42").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table42(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table42").RemoveAt(i)
				End If
			Next 
			' EndCurrentEdit runs even when the loop removed no row. With no edit pending, it
			' leaves the table as it was.
			BindingContext(dsShinseikun, "Table42").EndCurrentEdit()
			Result = odaShinseikun42.Update(dsShinseikun, "Table42")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table42-1").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				' Tables named with a hyphen, such as Table42-1, are reached in the typed dataset
				' through members like _Table42_1, while BindingContext and Update take the
				' hyphenated name. Both must refer to the same table, or the index checked would
				' not be the row removed.
				If dsShinseikun._Table42_1(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table42-1").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table42-1").EndCurrentEdit()
			Result = odaShinseikun42_1.Update(dsShinseikun, "Table42-1")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table42-2").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun._Table42_2(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table42-2").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table42-2").EndCurrentEdit()
			Result = odaShinseikun42_2.Update(dsShinseikun, "Table42-2")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table43").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table43(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table43").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table43").EndCurrentEdit()
			Result = odaShinseikun43.Update(dsShinseikun, "Table43")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table44").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table44(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table44").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table44").EndCurrentEdit()
			Result = odaShinseikun44.Update(dsShinseikun, "Table44")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table44-1").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun._Table44_1(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table44-1").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table44-1").EndCurrentEdit()
			Result = odaShinseikun44_1.Update(dsShinseikun, "Table44-1")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table44-2").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun._Table44_2(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table44-2").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table44-2").EndCurrentEdit()
			Result = odaShinseikun44_2.Update(dsShinseikun, "Table44-2")
		End If

		' Tables are processed in the same order they were filled, so deletions reach the database
		' group by group: the 41 to 44-2 tables, then 16 to 29, 51 to 56, 61 to 67-1, 71 to 77 and
		' 81 to 83. Moving a block changes when its rows disappear relative to the others.
		MaxRecordCount = BindingContext(dsShinseikun, "Table16").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table16(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table16").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table16").EndCurrentEdit()
			Result = odaShinseikun16.Update(dsShinseikun, "Table16")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table17").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table17(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table17").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table17").EndCurrentEdit()
			' Because Result is reassigned here, a count from Table16 is lost. For example, 2
			' deleted rows there followed by none here leave Result at 0.
			Result = odaShinseikun17.Update(dsShinseikun, "Table17")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table18").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table18(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table18").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table18").EndCurrentEdit()
			Result = odaShinseikun18.Update(dsShinseikun, "Table18")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table26").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table26(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table26").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table26").EndCurrentEdit()
			Result = odaShinseikun26.Update(dsShinseikun, "Table26")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table27").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table27(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table27").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table27").EndCurrentEdit()
			Result = odaShinseikun27.Update(dsShinseikun, "Table27")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table28").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table28(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table28").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table28").EndCurrentEdit()
			Result = odaShinseikun28.Update(dsShinseikun, "Table28")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table29").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table29(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table29").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table29").EndCurrentEdit()
			Result = odaShinseikun29.Update(dsShinseikun, "Table29")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table51").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table51(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table51").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table51").EndCurrentEdit()
			Result = odaShinseikun51.Update(dsShinseikun, "Table51")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table52").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table52(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table52").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table52").EndCurrentEdit()
			Result = odaShinseikun52.Update(dsShinseikun, "Table52")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table53").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table53(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table53").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table53").EndCurrentEdit()
			Result = odaShinseikun53.Update(dsShinseikun, "Table53")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table54").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table54(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table54").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table54").EndCurrentEdit()
			Result = odaShinseikun54.Update(dsShinseikun, "Table54")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table55").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table55(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table55").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table55").EndCurrentEdit()
			Result = odaShinseikun55.Update(dsShinseikun, "Table55")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table56").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table56(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table56").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table56").EndCurrentEdit()
			Result = odaShinseikun56.Update(dsShinseikun, "Table56")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table61").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table61(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table61").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table61").EndCurrentEdit()
			Result = odaShinseikun61.Update(dsShinseikun, "Table61")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table62").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table62(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table62").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table62").EndCurrentEdit()
			Result = odaShinseikun62.Update(dsShinseikun, "Table62")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table64").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table64(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table64").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table64").EndCurrentEdit()
			Result = odaShinseikun64.Update(dsShinseikun, "Table64")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table65").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table65(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table65").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table65").EndCurrentEdit()
			Result = odaShinseikun65.Update(dsShinseikun, "Table65")
		End If
		' As in every block, the adapter that filled a table is the one that writes it back,
		' pairing odaShinseikun65_1 with Table65-1. Swapping adapters between blocks would send
		' one table's deletions through another table's commands.
		MaxRecordCount = BindingContext(dsShinseikun, "Table65-1").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun._Table65_1(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table65-1").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table65-1").EndCurrentEdit()
			Result = odaShinseikun65_1.Update(dsShinseikun, "Table65-1")
		End If

		MaxRecordCount = BindingContext(dsShinseikun, "Table66").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table66(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table66").RemoveAt(i)
				End If
				
			Next 
			BindingContext(dsShinseikun, "Table66").EndCurrentEdit()
			Result = odaShinseikun66.Update(dsShinseikun, "Table66")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table67").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table67(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table67").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table67").EndCurrentEdit()
			Result = odaShinseikun67.Update(dsShinseikun, "Table67")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table67-1").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun._Table67_1(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table67-1").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table67-1").EndCurrentEdit()
			Result = odaShinseikun67_1.Update(dsShinseikun, "Table67-1")
		End If

		MaxRecordCount = BindingContext(dsShinseikun, "Table71").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table71(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table71").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table71").EndCurrentEdit()
			Result = odaShinseikun71.Update(dsShinseikun, "Table71")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table72").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table72(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table72").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table72").EndCurrentEdit()
			Result = odaShinseikun72.Update(dsShinseikun, "Table72")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table73").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table73(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table73").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table73").EndCurrentEdit()
			Result = odaShinseikun73.Update(dsShinseikun, "Table73")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table73-1").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun._Table73_1(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table73-1").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table73-1").EndCurrentEdit()
			Result = odaShinseikun73_1.Update(dsShinseikun, "Table73-1")
		End If

		MaxRecordCount = BindingContext(dsShinseikun, "Table74").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table74(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table74").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table74").EndCurrentEdit()
			Result = odaShinseikun74.Update(dsShinseikun, "Table74")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table75").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table75(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table75").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table75").EndCurrentEdit()
			Result = odaShinseikun75.Update(dsShinseikun, "Table75")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table76").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table76(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table76").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table76").EndCurrentEdit()
			Result = odaShinseikun76.Update(dsShinseikun, "Table76")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table77").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table77(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table77").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table77").EndCurrentEdit()
			Result = odaShinseikun77.Update(dsShinseikun, "Table77")
		End If

		MaxRecordCount = BindingContext(dsShinseikun, "Table81").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table81(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table81").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table81").EndCurrentEdit()
			Result = odaShinseikun81.Update(dsShinseikun, "Table81")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table82").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table82(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table82").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table82").EndCurrentEdit()
			Result = odaShinseikun82.Update(dsShinseikun, "Table82")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table82-1").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun._Table82_1(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table82-1").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table82-1").EndCurrentEdit()
			Result = odaShinseikun82_1.Update(dsShinseikun, "Table82-1")
		End If
		MaxRecordCount = BindingContext(dsShinseikun, "Table83").Count
		If MaxRecordCount > 0 Then
			For i = MaxRecordCount - 1 To 0 Step -1
				If dsShinseikun.Table83(i).Item("HousingID") = SelectIndex Then
					BindingContext(dsShinseikun, "Table83").RemoveAt(i)
				End If
			Next 
			BindingContext(dsShinseikun, "Table83").EndCurrentEdit()
			' After this last Update, every deletion for the selected ID has been sent. The rows
			' that did not match stay in dsShinseikun, which is not read again here.
			Result = odaShinseikun83.Update(dsShinseikun, "Table83")
		End If
		' Disposal waits until every Update has finished, because each adapter is needed until its
		' own table has been written back. The dataset dsShinseikun itself is not disposed here.
		odaShinseikun41.Dispose()
		odaShinseikun42.Dispose()
		odaShinseikun42_1.Dispose()
		odaShinseikun42_2.Dispose()
		odaShinseikun43.Dispose()
		odaShinseikun44.Dispose()
		odaShinseikun44_1.Dispose()
		odaShinseikun44_2.Dispose()
		odaShinseikun16.Dispose()
		odaShinseikun17.Dispose()
		odaShinseikun18.Dispose()
		odaShinseikun26.Dispose()
		odaShinseikun27.Dispose()
		odaShinseikun28.Dispose()
		odaShinseikun29.Dispose()
		odaShinseikun51.Dispose()
		odaShinseikun52.Dispose()
		odaShinseikun53.Dispose()
		odaShinseikun54.Dispose()
		odaShinseikun55.Dispose()
		odaShinseikun56.Dispose()
		odaShinseikun61.Dispose()
		odaShinseikun62.Dispose()
		odaShinseikun64.Dispose()
		odaShinseikun65.Dispose()
		odaShinseikun65_1.Dispose()
		odaShinseikun66.Dispose()
		odaShinseikun67.Dispose()
		odaShinseikun67_1.Dispose()
		odaShinseikun71.Dispose()
		odaShinseikun72.Dispose()
		odaShinseikun73.Dispose()
		odaShinseikun73_1.Dispose()
		odaShinseikun74.Dispose()
		odaShinseikun75.Dispose()
		odaShinseikun76.Dispose()
		odaShinseikun77.Dispose()
		odaShinseikun81.Dispose()
		odaShinseikun82.Dispose()
		odaShinseikun82_1.Dispose()
		' After the last adapter is disposed, control returns to the Load handler, which then
		' closes the form.
		odaShinseikun83.Dispose()


	End Sub
End Class
