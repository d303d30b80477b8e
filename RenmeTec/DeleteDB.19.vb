' Deletes one housing record's data from a set of related tables, matching rows on the HousingID
' column against the form's SelectIndex. DeleteDataBase first fills 28 tables of the shared typed
' dataset dsShinseikun, each through its own adapter. It then handles one table at a time in a
' fixed order: it walks that table's binding list from the last row to the first, removes the
' matching rows, commits the edit, and writes the deletions back with the same adapter's Update.
' At the end it disposes every adapter it used. The dataset, the form's BindingContext and the
' adapter must all refer to the same table name for each table.
Partial Public Class DeleteDB
    Inherits System.Windows.Forms.Form

#Region " 物件削除 "

    ''' <summary>
    ''' Does all of its work inside one method and returns nothing to the caller. Any outcome shows
    ''' only in the database and in dsShinseikun. Every table block repeats the same four steps:
    ''' count, reverse removal loop, EndCurrentEdit, Update. A new table therefore needs a Fill
    ''' line, a block of its own and a Dispose line, all using the same adapter and table name.
    ''' </summary>
    Private Sub DeleteDataBase()

        ' Number of rows the form's currency manager reports for the table being handled. Each
        ' table block assigns it anew before testing it.
        Dim reccnt As Integer
        ' Receives the row count returned by each adapter's Update call. Each block overwrites it.
        Dim ret As Long
        ' Position in the binding list, counted down from reccnt - 1 to 0 so that removals never
        ' shift an index still to be visited.
        Dim cnt As Integer

        ' The table name given to Fill must be the same string that the BindingContext lookups and
        ' Update use later for this adapter. Otherwise the three calls would not work on one
        ' DataTable.
        odaShinseikun1.Fill(dsShinseikun, "Table1")
        odaShinseikun2.Fill(dsShinseikun, "Table2")
        odaShinseikun2_1.Fill(dsShinseikun, "Table2-1")
        odaShinseikun2_2.Fill(dsShinseikun, "Table2-2")
        odaShinseikun3.Fill(dsShinseikun, "Table3")
        odaShinseikun4.Fill(dsShinseikun, "Table4")
        odaShinseikun5.Fill(dsShinseikun, "Table5")
        odaShinseikun11.Fill(dsShinseikun, "Table11")
        odaShinseikun12.Fill(dsShinseikun, "Table12")
        odaShinseikun12_1.Fill(dsShinseikun, "Table12-1")
        odaShinseikun13.Fill(dsShinseikun, "Table13")
        odaShinseikun14.Fill(dsShinseikun, "Table14")
        odaShinseikun14_1.Fill(dsShinseikun, "Table14-1")
        odaShinseikun19.Fill(dsShinseikun, "Table19")
        odaShinseikun20.Fill(dsShinseikun, "Table20")
        odaShinseikun21.Fill(dsShinseikun, "Table21")
        odaShinseikun21_1.Fill(dsShinseikun, "Table21-1")
        odaShinseikun21_2.Fill(dsShinseikun, "Table21-2")
        odaShinseikun22.Fill(dsShinseikun, "Table22")
        odaShinseikun23.Fill(dsShinseikun, "Table23")
        odaShinseikun31.Fill(dsShinseikun, "Table31")
        odaShinseikun32.Fill(dsShinseikun, "Table32")
        odaShinseikun32_1.Fill(dsShinseikun, "Table32-1")
        odaShinseikun32_2.Fill(dsShinseikun, "Table32-2")
        odaShinseikun33.Fill(dsShinseikun, "Table33")
        odaShinseikun34.Fill(dsShinseikun, "Table34")
        odaShinseikun34_1.Fill(dsShinseikun, "Table34-1")
        ' Every table is loaded before the first deletion. If any Fill throws, the method stops
        ' before any row is removed or written.
        odaShinseikun34_2.Fill(dsShinseikun, "Table34-2")

        '申請棟情報
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table1").Count   '行数を取得
        ' When a table has no rows, both the loop and the Update call for it are skipped, and the
        ' method moves on to the next table.
        If reccnt > 0 Then
            ' Starts at the last index. With 3 rows the loop visits positions 2, 1 and 0 in that
            ' order.
            cnt = reccnt - 1
            While cnt >= 0
                ' Example with HousingID values 5, 7, 5 and SelectIndex 5: position 2 is removed,
                ' position 1 is kept, and position 0 is removed. Position 0 still means the first
                ' row because only rows after it were removed.
                If dsShinseikun.Table1.Rows(cnt).Item("HousingID") = SelectIndex Then
                    ' Removal goes through the form's currency manager rather than the DataTable
                    ' directly, so the change also reaches anything bound to Table1 through this
                    ' form's BindingContext.
                    Me.BindingContext.Item(dsShinseikun, "Table1").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            ' Commits any edit still pending on the current row, so that the adapter sees the
            ' final row states when it writes.
            Me.BindingContext.Item(dsShinseikun, "Table1").EndCurrentEdit()
            ' Sends the removals for this table to the database at once. If it throws, tables
            ' handled earlier have already lost their rows, later tables keep theirs, and the
            ' Dispose calls at the end are not reached.
            ret = odaShinseikun1.Update(dsShinseikun, "Table1")
        End If
        '申請者・元請業者情報
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table2").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Same reverse walk as for Table1, now on the applicant and contractor table,
                ' matched on the same HousingID column.
                If dsShinseikun.Table2.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table2").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table2").EndCurrentEdit()
            ' Writes Table2 on its own. There is no shared transaction with the other tables'
            ' Update calls.
            ret = odaShinseikun2.Update(dsShinseikun, "Table2")
        End If
        '申請者・元請業者印
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table2-1").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' The typed dataset exposes the table named "Table2-1" through the property
                ' _Table2_1. The BindingContext and Update calls still use the hyphenated name.
                If dsShinseikun._Table2_1.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table2-1").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table2-1").EndCurrentEdit()
            ' Uses the adapter that filled "Table2-1", so its commands target the same table.
            ret = odaShinseikun2_1.Update(dsShinseikun, "Table2-1")
        End If
        '元請業者印
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table2-2").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' The property _Table2_2 and the name "Table2-2" refer to the same DataTable. The
                ' row read here and the row removed below share index cnt.
                If dsShinseikun._Table2_2.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table2-2").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table2-2").EndCurrentEdit()
            ret = odaShinseikun2_2.Update(dsShinseikun, "Table2-2")
        End If
        '元請業者情報１
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table3").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Each table keeps its own count. Rows removed from earlier tables do not change
                ' reccnt or cnt here.
                If dsShinseikun.Table3.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table3").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table3").EndCurrentEdit()
            ret = odaShinseikun3.Update(dsShinseikun, "Table3")
        End If
        '元請業者情報２
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table4").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Matching again uses the HousingID column, so every table handled by this method
                ' must contain that column.
                If dsShinseikun.Table4.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table4").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table4").EndCurrentEdit()
            ret = odaShinseikun4.Update(dsShinseikun, "Table4")
        End If
        '確認物件
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table5").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' The check compares the column value with SelectIndex directly, so rows whose
                ' HousingID differs are left untouched.
                If dsShinseikun.Table5.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table5").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table5").EndCurrentEdit()
            ' After Table5, processing moves to the group of tables numbered from 11 upward, in
            ' the same order in which they were filled.
            ret = odaShinseikun5.Update(dsShinseikun, "Table5")
        End If
        ''建物基礎情報１
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table11").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Same per-row test. Several rows may share the HousingID, and each one is removed
                ' because the loop checks every position.
                If dsShinseikun.Table11.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table11").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table11").EndCurrentEdit()
            ret = odaShinseikun11.Update(dsShinseikun, "Table11")
        End If
        ''建物基礎情報２
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table12").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Position cnt here refers to the same DataTable that is removed from on the next
                ' line, so the read and the removal stay in step.
                If dsShinseikun.Table12.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table12").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table12").EndCurrentEdit()
            ret = odaShinseikun12.Update(dsShinseikun, "Table12")
        End If
        '建物基礎情報２画像
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table12-1").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' The image table for Table12 is handled after Table12 itself, in the same order
                ' as the Fill calls above.
                If dsShinseikun._Table12_1.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table12-1").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table12-1").EndCurrentEdit()
            ret = odaShinseikun12_1.Update(dsShinseikun, "Table12-1")
        End If
        ''建物構造情報
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table13").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' With exactly one row, cnt starts at 0, and the loop tests that row once before
                ' cnt becomes -1 and the loop ends.
                If dsShinseikun.Table13.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table13").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table13").EndCurrentEdit()
            ret = odaShinseikun13.Update(dsShinseikun, "Table13")
        End If
        ''外装情報
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table14").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' The pattern repeats for Table14 and then its image table Table14-1, each with
                ' its own count and its own Update.
                If dsShinseikun.Table14.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table14").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table14").EndCurrentEdit()
            ret = odaShinseikun14.Update(dsShinseikun, "Table14")
        End If
        ''外装２画像
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table14-1").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' The hyphenated table is read through _Table14_1 and removed through its
                ' "Table14-1" name, matching the adapter odaShinseikun14_1.
                If dsShinseikun._Table14_1.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table14-1").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table14-1").EndCurrentEdit()
            ret = odaShinseikun14_1.Update(dsShinseikun, "Table14-1")
        End If
        '基礎断面情報
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table19").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Table19 follows directly after Table14-1. Table numbers with no Fill line above
                ' are not touched by this method.
                If dsShinseikun.Table19.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table19").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table19").EndCurrentEdit()
            ret = odaShinseikun19.Update(dsShinseikun, "Table19")
        End If
        '床下換気口
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table20").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Same reverse walk. The loop ends once cnt falls below zero, after position 0 has
                ' been checked.
                If dsShinseikun.Table20.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table20").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table20").EndCurrentEdit()
            ret = odaShinseikun20.Update(dsShinseikun, "Table20")
        End If
        ''検査判定１
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table21").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Table21 and its two image tables form the next group and are processed parent
                ' first, then 21-1, then 21-2.
                If dsShinseikun.Table21.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table21").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table21").EndCurrentEdit()
            ret = odaShinseikun21.Update(dsShinseikun, "Table21")
        End If
        ''検査判定１画像
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table21-1").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Matching rows are removed by position through the "Table21-1" currency manager.
                If dsShinseikun._Table21_1.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table21-1").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table21-1").EndCurrentEdit()
            ret = odaShinseikun21_1.Update(dsShinseikun, "Table21-1")
        End If
        ''検査判定２画像
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table21-2").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Last member of the Table21 group. Its Update runs only if the table had at least
                ' one row.
                If dsShinseikun._Table21_2.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table21-2").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table21-2").EndCurrentEdit()
            ret = odaShinseikun21_2.Update(dsShinseikun, "Table21-2")
        End If
        ''その他の指摘
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table22").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Table22 holds rows of its own and is matched on the same HousingID.
                If dsShinseikun.Table22.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table22").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table22").EndCurrentEdit()
            ret = odaShinseikun22.Update(dsShinseikun, "Table22")
        End If
        ''正常物件
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table23").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Table23 closes the group that started at Table11.
                If dsShinseikun.Table23.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table23").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table23").EndCurrentEdit()
            ret = odaShinseikun23.Update(dsShinseikun, "Table23")
        End If
        '性能評価基本情報
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table31").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Table31 starts the last group, which runs up to Table34-2.
                If dsShinseikun.Table31.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table31").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table31").EndCurrentEdit()
            ret = odaShinseikun31.Update(dsShinseikun, "Table31")
        End If
        '基礎伏図
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table32").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Table32 is followed by its two sub-tables, 32-1 and 32-2.
                If dsShinseikun.Table32.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table32").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table32").EndCurrentEdit()
            ret = odaShinseikun32.Update(dsShinseikun, "Table32")
        End If
        ''基礎伏図2（図面）
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table32-1").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Read through _Table32_1 and removed through "Table32-1". The index cnt is the
                ' same for both.
                If dsShinseikun._Table32_1.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table32-1").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table32-1").EndCurrentEdit()
            ret = odaShinseikun32_1.Update(dsShinseikun, "Table32-1")
        End If
        ''基礎伏図3（指摘）
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table32-2").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Same pattern for "Table32-2", before moving on to Table33.
                If dsShinseikun._Table32_2.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table32-2").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table32-2").EndCurrentEdit()
            ret = odaShinseikun32_2.Update(dsShinseikun, "Table32-2")
        End If
        ''床伏図
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table33").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' A table with no matching HousingID is still written through Update, but it
                ' carries no removals.
                If dsShinseikun.Table33.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table33").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table33").EndCurrentEdit()
            ret = odaShinseikun33.Update(dsShinseikun, "Table33")
        End If
        ''構造見取図
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table34").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Table34 precedes its two drawing tables, 34-1 and 34-2.
                If dsShinseikun.Table34.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table34").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table34").EndCurrentEdit()
            ret = odaShinseikun34.Update(dsShinseikun, "Table34")
        End If
        ''図面1
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table34-1").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Read through _Table34_1. The following RemoveAt uses the same index on the
                ' "Table34-1" list.
                If dsShinseikun._Table34_1.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table34-1").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table34-1").EndCurrentEdit()
            ret = odaShinseikun34_1.Update(dsShinseikun, "Table34-1")
        End If
        ''図面2
        reccnt = Me.BindingContext.Item(dsShinseikun, "Table34-2").Count   '行数を取得
        If reccnt > 0 Then
            cnt = reccnt - 1
            While cnt >= 0
                ' Last table in the sequence. After its Update, every filled table has been
                ' processed.
                If dsShinseikun._Table34_2.Rows(cnt).Item("HousingID") = SelectIndex Then
                    Me.BindingContext.Item(dsShinseikun, "Table34-2").RemoveAt(cnt)
                End If
                cnt -= 1
            End While
            Me.BindingContext.Item(dsShinseikun, "Table34-2").EndCurrentEdit()
            ' This is the last Update. The disposal below runs only when every Fill and Update
            ' before it has completed without throwing.
            ret = odaShinseikun34_2.Update(dsShinseikun, "Table34-2")
        End If


        ' Releases every adapter filled above, in the same order as the Fill calls. The rows
        ' already loaded stay in dsShinseikun.
        odaShinseikun1.Dispose()
        odaShinseikun2.Dispose()
        odaShinseikun2_1.Dispose()
        odaShinseikun2_2.Dispose()
        odaShinseikun3.Dispose()
        odaShinseikun4.Dispose()
        odaShinseikun5.Dispose()
        odaShinseikun11.Dispose()
        odaShinseikun12.Dispose()
        odaShinseikun12_1.Dispose()
        odaShinseikun13.Dispose()
        odaShinseikun14.Dispose()
        odaShinseikun14_1.Dispose()
        odaShinseikun19.Dispose()
        odaShinseikun20.Dispose()
        odaShinseikun21.Dispose()
        odaShinseikun21_1.Dispose()
        odaShinseikun21_2.Dispose()
        odaShinseikun22.Dispose()
        odaShinseikun23.Dispose()
        odaShinseikun31.Dispose()
        odaShinseikun32.Dispose()
        odaShinseikun32_1.Dispose()
        odaShinseikun32_2.Dispose()
        odaShinseikun33.Dispose()
        odaShinseikun34.Dispose()
        odaShinseikun34_1.Dispose()
        ' Last adapter released. The method ends without reading ret or returning any count.
        odaShinseikun34_2.Dispose()

    End Sub
#End Region

End Class
