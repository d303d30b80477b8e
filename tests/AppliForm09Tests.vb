Imports MimeZa

' AppliForm09 (計画変更確認申請書・建築物, mode 9) and its PrintForm09, opened as MainForm opens them.
Public Class AppliForm09Tests
    Inherits WorkFolder

    <Fact>
    Public Sub TakesSavesReopensPreviewsAndPrintsTheApplication()
        Dim f = Open(Of AppliForm09)(HENKO_KENCHIKUBUTSU)
        Assert.Equal("", f.TextBox101.Text)
        f.TextBox101.Text = "建築主事" : f.TextBox102.Text = "27" : f.TextBox105.Text = "山田　太郎"
        f.TextBox109.Text = "第１２３号" : f.ComboBox113.Text = "東京都知事" : f.TextBox114.Text = "階数の変更"

        Dim seen = Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.Yes)
        Assert.Equal({"閉じる: 編集結果が保存されていません。保存しますか？"}, seen)

        f = Open(Of AppliForm09)(HENKO_KENCHIKUBUTSU)
        Assert.Equal({"建築主事", "27", "山田　太郎", "第１２３号", "東京都知事", "階数の変更"},
                     {f.TextBox101.Text, f.TextBox102.Text, f.TextBox105.Text, f.TextBox109.Text, f.ComboBox113.Text, f.TextBox114.Text})

        Layer16.Director = ""
        Assert.Equal("1/1", Preview(Of PrintForm09)(Sub() FormActions.Press(f.Button11)))
        Assert.Equal("建築主事", Layer16.Director)
        Assert.Equal("東京都知事", Layer16.BonderName)

        Layer16.Director = ""
        Assert.True(FormActions.Print(f.Button12))
        Assert.Equal("建築主事", Layer16.Director)
    End Sub

    <Fact>
    Public Sub DeletePageRemovesTheStoredSheetAndNoLeavesItUnsaved()
        Dim f = Open(Of AppliForm09)(HENKO_KENCHIKUBUTSU)
        f.TextBox101.Text = "建築主事"
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.Yes)

        f = Open(Of AppliForm09)(HENKO_KENCHIKUBUTSU)
        Dialogs.Answer(Sub() FormActions.Press(f.Button1), DialogResult.Yes)
        Assert.Equal("", f.TextBox101.Text)
        f.TextBox101.Text = "別の主事"
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.No)

        f = Open(Of AppliForm09)(HENKO_KENCHIKUBUTSU)
        Assert.Equal("", f.TextBox101.Text)
        ' Nothing stored for this housing: the PrintForm has no page and closes at once.
        Assert.True(String.IsNullOrEmpty(Preview(Of PrintForm09)(Sub() FormActions.Press(f.Button11))))
    End Sub

    <Fact>
    Public Sub ReferenceCopiesTheBaseApplicationAndTheListPicksANameRow()
        Dim f = Open(Of AppliForm09)(HENKO_KENCHIKUBUTSU)
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.No)
        FormActions.Sql("Shinseikun", "INSERT INTO Table1 (HousingID, Director, Applicant, Designer2) VALUES (1, '主事Ａ', '申請者Ａ', '設計者Ｂ')")
        FormActions.Sql("Shinseikun", "INSERT INTO Table1 (HousingID, Director) VALUES (2, '他の物件')")

        f = Open(Of AppliForm09)(HENKO_KENCHIKUBUTSU)
        Dialogs.Answer(Sub() FormActions.Press(f.Button4), DialogResult.OK)
        Assert.Equal({"主事Ａ", "申請者Ａ", "", "", "設計者Ｂ"}, {f.TextBox101.Text, f.TextBox105.Text, f.TextBox106.Text, f.TextBox107.Text, f.TextBox108.Text})

        ' The designer list (Button103) writes the picked ShareTBL5 row into the designer lines.
        FormActions.Press(f.Button103)
        Assert.True(f.ListBox1101.Visible)
        f.ListBox1101.SelectedIndex = 2
        Dim row = FormActions.Sql("ShinSei", "SELECT Name, Name2 FROM ShareTBL5 ORDER BY Name LIMIT 1 OFFSET 2")
        Assert.Equal(row, {f.TextBox107.Text, f.TextBox108.Text})
        Assert.False(f.ListBox1101.Visible)
    End Sub
End Class
