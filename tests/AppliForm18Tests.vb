Imports MimeZa

' AppliForm18 (工事完了届, mode 18) and its PrintForm18, opened as MainForm opens them.
Public Class AppliForm18Tests
    Inherits WorkFolder

    <Fact>
    Public Sub TakesSavesReopensPreviewsAndPrintsTheThreePages()
        Dim f = Open(Of AppliForm18)(KOJI_KANRYO)
        Assert.Equal("", f.TextBox1005.Text)
        ' Both the combo and the text box are set directly, and the close still raises the unsaved
        ' prompt.
        f.ComboBox1001.Text = "建築主事" : f.TextBox1005.Text = "山田　太郎"
        ' Button002 steps forward one page. Pressing it twice reaches page three.
        FormActions.Press(f.Button002)
        f.TextBox2005.Text = "千代田区一番町１" : f.TextBox2157.Text = "１２３"
        FormActions.Press(f.Button002)
        f.TextBox3013.Text = "第４５号" : f.TextBox3026.Text = "備考あり"
        Assert.Equal({"閉じる: 編集結果が保存されていません。保存しますか？"}, CloseSaving(f))

        f = Open(Of AppliForm18)(KOJI_KANRYO)
        Assert.Equal({"建築主事", "山田　太郎"}, {f.ComboBox1001.Text, f.TextBox1005.Text})
        FormActions.Press(f.Button002)
        Assert.Equal({"千代田区一番町１", "１２３"}, {f.TextBox2005.Text, f.TextBox2157.Text})
        FormActions.Press(f.Button002)
        Assert.Equal({"第４５号", "備考あり"}, {f.TextBox3013.Text, f.TextBox3026.Text})

        ' Table81, Table82, Table82-1 and Table83 each give a page.
        Layer83.Note = ""
        Assert.Equal("1/4", Preview(Of PrintForm18)(Sub() FormActions.Press(f.Button11)))
        Assert.Equal("山田　太郎", Layer81.NotificationName)
        Assert.Equal("備考あり", Layer83.Note)
        Assert.True(FormActions.Print(f.Button12))
    End Sub

    <Fact>
    Public Sub ReferenceCopiesTheSiteAndDeletingPageOneEmptiesIt()
        Dim f = Open(Of AppliForm18)(KOJI_KANRYO)
        ' The form is closed unsaved before the Table3 site address is inserted for Button1 to
        ' copy.
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.No)
        FormActions.Sql("Shinseikun", "INSERT INTO Table3 (HousingID, Address0101, Address0102) VALUES (1, '東京都', '千代田区一番町１')")
        f = Open(Of AppliForm18)(KOJI_KANRYO)
        f.TextBox1005.Text = "山田　太郎"
        FormActions.Press(f.Button002)
        FormActions.Press(f.Button002)
        ' On page three, Button1 answered OK copies Address0101 into ComboBox3001 and Address0102
        ' into TextBox3002.
        Dialogs.Answer(Sub() FormActions.Press(f.Button1), DialogResult.OK)
        Assert.Equal({"東京都", "千代田区一番町１"}, {f.ComboBox3001.Text, f.TextBox3002.Text})
        CloseSaving(f)

        f = Open(Of AppliForm18)(KOJI_KANRYO)
        Assert.Equal("山田　太郎", f.TextBox1005.Text)
        ' Button3 answered Yes empties page one, so no Table81 row keeps a NotificationName.
        Dialogs.Answer(Sub() FormActions.Press(f.Button3), DialogResult.Yes)
        Assert.Equal("", f.TextBox1005.Text)
        Assert.Equal({"0"}, FormActions.Sql("Shinseikun", "SELECT count(*) FROM Table81 WHERE NotificationName IS NOT NULL"))
        FormActions.Press(f.Button002)
        FormActions.Press(f.Button002)
        ' The page-three site copied earlier is still present after page one is deleted.
        Assert.Equal({"東京都", "千代田区一番町１"}, {f.ComboBox3001.Text, f.TextBox3002.Text})
    End Sub
End Class
