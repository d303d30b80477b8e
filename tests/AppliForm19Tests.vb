Imports MimeZa

' AppliForm19 (建築物除却届, mode 19) and its PrintForm19, opened as MainForm opens them.
Public Class AppliForm19Tests
    Inherits WorkFolder

    <Fact>
    Public Sub TakesSavesReopensPreviewsAndPrintsBothPages()
        Dim f = Open(Of AppliForm19)(JHOKYAKU_TODOKE)
        Assert.Equal("", f.TextBox108.Text)
        ' The values are set directly, yet the close still finds them unsaved.
        f.ComboBox104.Text = "東京都" : f.TextBox108.Text = "山田　太郎" : f.TextBox109.Text = "03-1234-5678"
        FormActions.Press(f.Button002)
        f.TextBox202.Text = "千代田区一番町１" : f.TextBox210.Text = "2"
        ' Page two's 2 together with these ticks makes Label208 and Label212 read 2 after the
        ' reopen.
        Tick(f, "CheckBox322")
        Tick(f, "CheckBox342")
        Assert.Equal({"閉じる: 編集結果が保存されていません。保存しますか？"}, CloseSaving(f))

        f = Open(Of AppliForm19)(JHOKYAKU_TODOKE)
        Assert.Equal({"東京都", "山田　太郎", "03-1234-5678"}, {f.ComboBox104.Text, f.TextBox108.Text, f.TextBox109.Text})
        FormActions.Press(f.Button002)
        Assert.Equal({"千代田区一番町１", "2", "2", "2"}, {f.TextBox202.Text, f.TextBox210.Text, f.Label208.Text, f.Label212.Text})

        ' HouseUse is cleared so that the 2 seen after the preview comes from the saved record.
        Layer52.HouseUse = 0
        Assert.Equal("1/2", Preview(Of PrintForm19)(Sub() FormActions.Press(f.Button11)))
        Assert.Equal("山田　太郎", Layer51.ConstName)
        ' BuildingNumb, RemovalCause and HouseUse must all load as 2.
        Assert.Equal({2, 2, 2}, {Layer52.BuildingNumb, Layer52.RemovalCause, Layer52.HouseUse})
        Assert.True(FormActions.Print(f.Button12))
    End Sub

    <Fact>
    Public Sub ListPicksFillBothPagesAndDeletingPageTwoLeavesOnlyPageOne()
        Dim f = Open(Of AppliForm19)(JHOKYAKU_TODOKE)
        ' Button101 shows the list. The index 1 pick fills the name and phone from the second
        ' ShareTBL4 row in Name order, then hides the list.
        FormActions.Press(f.Button101)
        f.ListBox1001.SelectedIndex = 1
        Assert.False(f.ListBox1001.Visible)
        Dim row = FormActions.Sql("ShinSei", "SELECT Name, Tel FROM ShareTBL4 ORDER BY Name LIMIT 1 OFFSET 1")
        Assert.Equal(row, {f.TextBox108.Text, f.TextBox109.Text})
        FormActions.Press(f.Button002)
        ' With CheckBox302 ticked, the pick from ListBox1221 sets Label206 and Label2072 and
        ' writes YotoKubun03(4, 2) into TextBox302.
        Tick(f, "CheckBox302")
        FormActions.Press(f.Button202)
        f.ListBox1221.SelectedIndex = 4
        Assert.Equal({"2", "5", YotoKubun03(4, 2)}, {f.Label206.Text, f.Label2072.Text, f.TextBox302.Text})
        CloseSaving(f)

        f = Open(Of AppliForm19)(JHOKYAKU_TODOKE)
        Assert.Equal(row, {f.TextBox108.Text, f.TextBox109.Text})
        FormActions.Press(f.Button002)
        ' After the reopen, TextBox312 holds YotoKubun03(4, 1).
        Assert.Equal(YotoKubun03(4, 1), f.TextBox312.Text)
        Assert.Equal("1/2", Preview(Of PrintForm19)(Sub() FormActions.Press(f.Button11)))
        ' The picked use reaches the print as MainUseNum 2 and MainUseClass2 5.
        Assert.Equal({2, 5}, {Layer52.MainUseNum, Layer52.MainUseClass2})

        ' Button2 answered Yes empties page two, blanks its labels and leaves a one-page preview.
        Dialogs.Answer(Sub() FormActions.Press(f.Button2), DialogResult.Yes)
        Assert.Equal({"", ""}, {f.Label206.Text, f.Label2072.Text})
        Assert.Equal("1/1", Preview(Of PrintForm19)(Sub() FormActions.Press(f.Button11)))
    End Sub
End Class
