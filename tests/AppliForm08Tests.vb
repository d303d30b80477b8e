Imports MimeZa
Imports RenmeTec

' AppliForm08 (完了検査申請書, mode 8) and its PrintForm08, opened as RenmeTec's start opens them.
Public Class AppliForm08Tests
    Inherits WorkFolder

    <Fact>
    Public Sub EnteredPagesSaveReopenPreviewAndPrint()
        Dim f = Open(Of AppliForm08)(KANRYO_KENSA)
        Assert.Equal("", f.TextBox101.Text)
        f.TextBox101.Text = "建築主事"
        FormActions.Press(f.Button002)
        f.Edit2001.Text = "山田太郎"
        Type(f, "Mask2003", "100-0005")
        ' TextBox2038 is a second-page field that must round-trip through the save.
        f.TextBox2038.Text = "12345"
        FormActions.Press(f.Button002)
        Assert.Equal("千代田区丸の内", f.TextBox2005.Text)
        f.TextBox302.Text = "一丁目1番"
        FormActions.Press(f.Button002)
        f.TextBox401.Text = "敷地" : f.TextBox424.Text = "報告" : f.TextBox455.Text = "備考"
        ' Exactly one dialog appears on close, and Yes stores all four pages.
        Assert.Equal({"閉じる: 編集結果が保存されていません。保存しますか？"}, Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.Yes))

        f = Open(Of AppliForm08)(KANRYO_KENSA)
        Assert.Equal("建築主事", f.TextBox101.Text)
        FormActions.Press(f.Button002)
        Assert.Equal({"山田太郎", "千代田区丸の内", "12345"}, {f.Edit2001.Text, f.TextBox2005.Text, f.TextBox2038.Text})
        FormActions.Press(f.Button002)
        Assert.Equal("一丁目1番", f.TextBox302.Text)
        FormActions.Press(f.Button002)
        Assert.Equal({"敷地", "報告", "備考"}, {f.TextBox401.Text, f.TextBox424.Text, f.TextBox455.Text})

        ' The note is cleared before the preview and before the print, so both paths must reload
        ' it from the stored fourth page.
        Layer44_2.Note = ""
        Assert.Equal("1/6", Preview(Of PrintForm08)(Sub() FormActions.Press(f.Button11)))
        Assert.Equal({"建築主事", "山田太郎", "一丁目1番", "備考"}, {Layer41.Director, Layer42.OwnerName, Layer43.Address0102, Layer44_2.Note})
        Layer44_2.Note = ""
        Assert.True(FormActions.Print(f.Button12))
        Assert.Equal("備考", Layer44_2.Note)
    End Sub

    <Fact>
    Public Sub ReferenceCopiesTheInterimInspectionAndDeleteEmptiesAPage()
        Dim f = Open(Of AppliForm08)(KANRYO_KENSA)
        f.TextBox101.Text = "建築主事"
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.Yes)
        ' These rows give housing 1, item 1 an interim inspection in Table34 and Table34-2.
        ' Button5 on the fourth page copies from them.
        FormActions.Sql("Shinseikun", "INSERT INTO Table34 (HousingID, Item, Situation0101, Situation0306) VALUES (1, 1, '敷地', '結果')")
        FormActions.Sql("Shinseikun", "INSERT INTO [Table34-2] (HousingID, Item, Note) VALUES (1, 1, '備考')")

        f = Open(Of AppliForm08)(KANRYO_KENSA)
        ' The first page, saved by the earlier close, is deleted. The query then checks that
        ' Table41 keeps no Director.
        Assert.Equal({"削除: 第一面のデータを削除します。"}, Dialogs.Answer(Sub() FormActions.Press(f.Button3), DialogResult.Yes))
        Assert.Equal("", f.TextBox101.Text)
        Assert.Empty(FormActions.Sql("Shinseikun", "SELECT Director FROM Table41 WHERE Director IS NOT NULL"))

        ' Three presses of Button002 move from page one to page four.
        For i As Integer = 2 To 4
            FormActions.Press(f.Button002)
        Next
        Dialogs.Answer(Sub() FormActions.Press(f.Button5), DialogResult.OK)
        ' Situation0101 arrives in TextBox401, Situation0306 in TextBox418, and the note in
        ' TextBox455.
        Assert.Equal({"敷地", "結果", "備考"}, {f.TextBox401.Text, f.TextBox418.Text, f.TextBox455.Text})
    End Sub

    <Fact>
    Public Sub TheSecondAddressListFillsTheSecondAddress()
        Dim f = Open(Of AppliForm08)(KANRYO_KENSA)
        FormActions.Press(f.Button002)
        FormActions.Press(f.Button002)
        ' Button302 on page three shows ListBox1301. Picking index 1 fills only the second address
        ' pair, ComboBox303 and TextBox304, and leaves the first pair empty.
        FormActions.Press(f.Button302)
        f.ListBox1301.SelectedIndex = 1
        Assert.Equal({"", "", "東京都", "新宿区西新宿二丁目3番1号"}, {f.ComboBox301.Text, f.TextBox302.Text, f.ComboBox303.Text, f.TextBox304.Text})
        Assert.False(f.ListBox1301.Visible)
        ' The list is shown again and ticked without a new selection. It must still hide.
        FormActions.Press(f.Button302)
        Tick(f, "ListBox1301")
        Assert.False(f.ListBox1301.Visible)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheNoteOnTheLastPage()
        Dim f = Open(Of AppliForm08)(KANRYO_KENSA)
        For i As Integer = 2 To 4
            FormActions.Press(f.Button002)
        Next
        f.TextBox401.Text = "敷地" : f.TextBox455.Text = "備考"
        ' Button4 clears the fourth page after a Yes, which empties the note as well as the other
        ' fields.
        Dialogs.Answer(Sub() FormActions.Press(f.Button4), DialogResult.Yes)
        Assert.Equal({"", ""}, {f.TextBox401.Text, f.TextBox455.Text})
    End Sub
End Class
