Imports MimeZa

Public Class AppliForm14Tests
    Inherits WorkFolder

    <Fact>
    Public Sub EnteredPagesSaveReopenAndPrint()
        ' The form is first closed unsaved, then a Table3 address is inserted for Button7 to copy
        ' later.
        Dim f = Open(Of AppliForm14)(KYOKA_SHINSEI43)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
        FormActions.Sql("Shinseikun", "INSERT INTO Table3 (HousingID, Address0202) VALUES (1, '1-1')")
        f = Open(Of AppliForm14)(KYOKA_SHINSEI43)
        Type(f, "TextBox101", "10")
        Type(f, "Edit112", "山田太郎")
        ' Typing the postal code fills TextBox116 with the town as part of the typing, with no
        ' button press.
        Type(f, "Mask114", "100-0005")
        Assert.Equal("千代田区丸の内", C(f, "TextBox116").Text)
        ' Button002 steps forward one page. Pressing it twice from page one reaches page three.
        Click(f, "Button002")
        ' Button7 answered OK copies from Table3, and this is why TextBox204 shows 1-1 after the
        ' reopen.
        Dialogs.Answer(Sub() Click(f, "Button7"), DialogResult.OK)
        Type(f, "TextBox202", "一丁目1番")
        Click(f, "Button002")
        Type(f, "ComboBox303", "鉄骨造")
        Type(f, "TextBox412", "備考")
        ' Button1 asks for a number through an input box. Replying 2 must show no message box,
        ' must show 2棟, and must keep the page-three values on screen.
        Assert.Empty(Dialogs.Answer(Sub() Dialogs.Reply(Sub() Click(f, "Button1"), "2")))
        Assert.Equal({"2棟", "鉄骨造", "備考"}, {C(f, "TextBox002").Text, C(f, "ComboBox303").Text, C(f, "TextBox412").Text})
        ' After the reopen, building 1 still shows 鉄骨造 while building 2 shows 木造, so this edit
        ' belongs to building 2 alone.
        Type(f, "ComboBox303", "木造")
        Click(f, "Button003")
        ' CloseSaving returns the dialog texts, and these must include the unsaved prompt.
        Assert.Contains("閉じる: 編集結果が保存されていません。保存しますか？", CloseSaving(f))

        f = Open(Of AppliForm14)(KYOKA_SHINSEI43)
        Assert.Equal("10", C(f, "TextBox101").Text)
        Assert.Equal("山田太郎", C(f, "Edit112").Text)
        Click(f, "Button002")
        Assert.Equal("一丁目1番", C(f, "TextBox202").Text)
        Assert.Equal("1-1", C(f, "TextBox204").Text)
        Click(f, "Button002")
        Assert.Equal({"鉄骨造", "備考"}, {C(f, "ComboBox303").Text, C(f, "TextBox412").Text})
        ' Button004 moves to the next building, here building 2.
        Click(f, "Button004")
        Assert.Equal("2棟", C(f, "TextBox002").Text)
        Assert.Equal("木造", C(f, "ComboBox303").Text)
        Assert.Equal("備考", C(f, "TextBox412").Text)

        ' The preview has four pages, and each Layer below must hold the value from its page.
        Assert.Equal("1/4", Preview(Of PrintForm14)(Sub() Click(f, "Button11")))
        Assert.Equal("山田太郎", Module1.Layer71.ApplicantName)
        Assert.Equal("一丁目1番", Module1.Layer72.Address0102)
        Assert.Equal("1-1", Module1.Layer72.Address0202)
        Assert.Equal("木造", Module1.Layer73.Structure1)
        Assert.Equal("備考", Module1.Layer73_1.Other)
        Assert.True(FormActions.Print(f.Button12))
        ' A building with no Table73-1 row still prints its Table73 values.
        FormActions.Sql("Shinseikun", "DELETE FROM [Table73-1] WHERE Number = 2")
        ' Even after building 2's Table73-1 row is deleted, the page count and Layer73's
        ' Structure1 stay as before.
        Assert.Equal("1/4", Preview(Of PrintForm14)(Sub() Click(f, "Button11")))
        Assert.Equal("木造", Module1.Layer73.Structure1)
        CloseSaving(f)
    End Sub

    <Fact>
    Public Sub ChangedAndDeletedFirstPageReachTheDatabase()
        ' Runs the shared change-then-delete check on page 1, using TextBox101 with 10 and then
        ' 11.
        ChangeThenDelete(Of AppliForm14)(KYOKA_SHINSEI43, 1, "TextBox101", "10", "11")
    End Sub

    <Fact>
    Public Sub FirstListFillsTheNamesAndTheFourthTitleKeepsTwelveHalfWidthCharacters()
        Dim f = Open(Of AppliForm14)(KYOKA_SHINSEI43)
        Click(f, "Button102")
        f.ListBox1111.SelectedIndex = 1
        ' The second ShareTBL5 row in Name order must land in TextBox110 and TextBox111.
        Assert.Equal(FormActions.Sql("ShinSei", "SELECT Name, Name2 FROM ShareTBL5 ORDER BY Name LIMIT 1 OFFSET 1"), {f.TextBox110.Text, f.TextBox111.Text})
        ' Clicking the item already picked closes the list.
        Click(f, "Button102")
        ' Tick is used on the list to click the item already picked.
        Tick(f, "ListBox1111")
        Assert.False(f.ListBox1111.Visible)
        Click(f, "Button002")
        ' Button203 prompts for the fourth title. A 14-character reply keeps only its first 12
        ' characters.
        Dialogs.Reply(Sub() Click(f, "Button203"), "ABCDEFGHIJKLMN")
        Assert.Equal("ABCDEFGHIJKL", f.Labelfire4name.Text)
    End Sub

    <Fact>
    Public Sub ABuildingWithoutATable73_1RowPrintsNoAreasOfTheBuildingBefore()
        Dim f = Open(Of AppliForm14)(KYOKA_SHINSEI43)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
        ' Both buildings get a Table73 row, but only building 1 gets a Table73-1 row.
        FormActions.Sql("Shinseikun", "INSERT INTO Table73 (HousingID, Number) VALUES (1, 1), (1, 2)")
        FormActions.Sql("Shinseikun", "INSERT INTO [Table73-1] (HousingID, Number, FloorArea4104) VALUES (1, 1, 50)")
        f = Open(Of AppliForm14)(KYOKA_SHINSEI43)
        Dim areas(,) As Double = Nothing
        ' The second lambda receives the PrintForm14 instance. The private FloorArea25 array is
        ' read from it by reflection.
        Assert.Equal("1/2", Preview(Of PrintForm14)(Sub() Click(f, "Button11"), Sub(pf) areas = CType(GetType(PrintForm14).GetField("FloorArea25", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(pf), Double(,))))
        ' Entry (12, 0) must stay 0.0, since building 2 has no Table73-1 row to supply a value.
        Assert.Equal(0.0, areas(12, 0))
    End Sub

    <Fact>
    Public Sub TwoTickedFlagsOnPagesTwoAndThreeStayTickedAfterReopening()
        Dim f = Open(Of AppliForm14)(KYOKA_SHINSEI43)
        ' Page two has two flags ticked and page three has two. Each pair must survive the save
        ' and reopen.
        Click(f, "Button002")
        Tick(f, "CheckBox1222")
        Tick(f, "CheckBox1223")
        Click(f, "Button002")
        Tick(f, "CheckBox1312")
        Tick(f, "CheckBox1313")
        CloseSaving(f)
        f = Open(Of AppliForm14)(KYOKA_SHINSEI43)
        Click(f, "Button002")
        Assert.Equal({True, True}, {f.CheckBox1222.Checked, f.CheckBox1223.Checked})
        Click(f, "Button002")
        Assert.Equal({True, True}, {f.CheckBox1312.Checked, f.CheckBox1313.Checked})
    End Sub
End Class
