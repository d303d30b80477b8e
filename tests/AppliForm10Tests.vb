Imports MimeZa

' AppliForm10 (計画変更確認申請書・昇降機, mode 10) and its PrintForm10, opened as MainForm opens them.
Public Class AppliForm10Tests
    Inherits WorkFolder

    <Fact>
    Public Sub TakesSavesReopensPreviewsAndPrintsTheApplication()
        Dim f = Open(Of AppliForm10)(HENKO_SHOKOKI)
        Assert.Equal("", f.TextBox101.Text)
        f.TextBox101.Text = "建築主事" : f.TextBox102.Text = "456" : f.TextBox106.Text = "山田　太郎"
        f.TextBox108.Text = "第７８９号" : f.ComboBox112.Text = "大阪府知事" : f.TextBox113.Text = "かごの変更"

        Dim seen = Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.Yes)
        Assert.Equal({"閉じる: 編集結果が保存されていません。保存しますか？"}, seen)

        f = Open(Of AppliForm10)(HENKO_SHOKOKI)
        Assert.Equal({"建築主事", "456", "山田　太郎", "第７８９号", "大阪府知事", "かごの変更"},
                     {f.TextBox101.Text, f.TextBox102.Text, f.TextBox106.Text, f.TextBox108.Text, f.ComboBox112.Text, f.TextBox113.Text})

        ' Numb must be reloaded from TextBox102 by the preview, and BonderName from ComboBox112.
        Layer19.Numb = ""
        Assert.Equal("1/1", Preview(Of PrintForm10)(Sub() FormActions.Press(f.Button11)))
        Assert.Equal("456", Layer19.Numb)
        Assert.Equal("大阪府知事", Layer19.BonderName)

        Layer19.Numb = ""
        Assert.True(FormActions.Print(f.Button12))
        Assert.Equal("456", Layer19.Numb)
    End Sub

    <Fact>
    Public Sub ReferenceAndListFillTheApplicantAndDeletePageEmptiesTheSheet()
        Dim f = Open(Of AppliForm10)(HENKO_SHOKOKI)
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.No)
        ' Table1 supplies the reference. Table65 and Table65-1 give the base application elevator
        ' sheets that remain after the first page is deleted.
        FormActions.Sql("Shinseikun", "INSERT INTO Table1 (HousingID, Director, Applicant, Applicant2) VALUES (1, '主事Ａ', '申請者Ａ', '申請者Ａ２')")
        FormActions.Sql("Shinseikun", "INSERT INTO Table65 (HousingID, OwnerName) VALUES (1, '設置者Ａ')")
        FormActions.Sql("Shinseikun", "INSERT INTO [Table65-1] (HousingID, ConstName) VALUES (1, '施工者Ａ')")

        f = Open(Of AppliForm10)(HENKO_SHOKOKI)
        ' Button4 copies the director and both applicants of housing 1.
        Dialogs.Answer(Sub() FormActions.Press(f.Button4), DialogResult.OK)
        Assert.Equal({"主事Ａ", "申請者Ａ", "申請者Ａ２"}, {f.TextBox101.Text, f.TextBox106.Text, f.TextBox107.Text})

        FormActions.Press(f.Button102)
        f.ListBox1101.SelectedIndex = 1
        ' The list row at index 1 must equal the second ShareTBL5 row in Name order, with Name
        ' going to TextBox106 and Name2 to TextBox107.
        Assert.Equal(FormActions.Sql("ShinSei", "SELECT Name, Name2 FROM ShareTBL5 ORDER BY Name LIMIT 1 OFFSET 1"), {f.TextBox106.Text, f.TextBox107.Text})
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.Yes)

        f = Open(Of AppliForm10)(HENKO_SHOKOKI)
        Assert.Equal("主事Ａ", f.TextBox101.Text)
        ' Button1 deletes the first page after a Yes. Closing with No afterwards adds no unsaved
        ' edit.
        Dialogs.Answer(Sub() FormActions.Press(f.Button1), DialogResult.Yes)
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.No)
        ' The first page is gone; the elevator sheets of the base application (Table65, 65-1) remain.
        Assert.Equal("1/2", Preview(Of PrintForm10)(Sub() FormActions.Press(Open(Of AppliForm10)(HENKO_SHOKOKI).Button11)))
        ' The owner name in Layer65 comes from the Table65 row inserted above, so the remaining
        ' pages print stored data.
        Assert.Equal("設置者Ａ", Layer65.OwnerName)
    End Sub
End Class
