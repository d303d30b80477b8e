Imports MimeZa

' AppliForm17 (建築工事届, mode 17) and its PrintForm17, opened as MainForm opens them.
Public Class AppliForm17Tests
    Inherits WorkFolder

    <Fact>
    Public Sub TakesSavesReopensPreviewsAndPrintsTheFourPages()
        Dim f = Open(Of AppliForm17)(KOJI_TODOKE)
        Assert.Equal("", f.TextBox105.Text)
        ' The text is set directly instead of typed. The unsaved prompt on close shows that this
        ' still counts as an edit.
        f.TextBox104.Text = "東京都" : f.TextBox105.Text = "山田　太郎"
        Tick(f, "CheckBox1201")
        ' Button002 steps one page forward, and the three presses here reach page four.
        FormActions.Press(f.Button002)
        f.TextBox205.Text = "千代田区一番町１" : f.TextBox238.Text = "3"
        FormActions.Press(f.Button002)
        f.TextBox307.Text = "12"
        FormActions.Press(f.Button002)
        f.TextBox407.Text = "2" : f.TextBox408.Text = "5"
        Tick(f, "CheckBox4012")
        Assert.Equal({"閉じる: 編集結果が保存されていません。保存しますか？"}, CloseSaving(f))

        f = Open(Of AppliForm17)(KOJI_TODOKE)
        ' Label127 and Label405 are checked along with the text boxes, and they read 1 and 2 after
        ' the reopen.
        Assert.Equal({"東京都", "山田　太郎", "1"}, {f.TextBox104.Text, f.TextBox105.Text, f.Label127.Text})
        FormActions.Press(f.Button002)
        Assert.Equal({"千代田区一番町１", "3"}, {f.TextBox205.Text, f.TextBox238.Text})
        FormActions.Press(f.Button002)
        Assert.Equal("12", f.TextBox307.Text)
        FormActions.Press(f.Button002)
        Assert.Equal({"2", "5", "2"}, {f.TextBox407.Text, f.TextBox408.Text, f.Label405.Text})
        Assert.True(f.CheckBox4012.Checked)

        ' 除却工事あり (CheckBox1201): first, second, one building and the fourth page.
        Layer29.ResidenceNumber = 0
        Assert.Equal("1/4", Preview(Of PrintForm17)(Sub() FormActions.Press(f.Button11)))
        Assert.Equal("山田　太郎", Layer26.OwnerName)
        Assert.Equal(5, Layer29.ResidenceNumber)
        Assert.True(FormActions.Print(f.Button12))
    End Sub

    <Fact>
    Public Sub ReferenceAndPostalCodeFillPageOneAndTheFilledValuesAreSaved()
        Dim f = Open(Of AppliForm17)(KOJI_TODOKE)
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.No)
        FormActions.Sql("Shinseikun", "INSERT INTO Table2 (HousingID, OwnerName, OwnerTel) VALUES (1, '建築主Ａ', '03-1111-2222')")
        f = Open(Of AppliForm17)(KOJI_TODOKE)
        ' On page one, Button1 answered OK copies OwnerName into TextBox105 and OwnerTel into
        ' TextBox109 from Table2.
        Dialogs.Answer(Sub() FormActions.Press(f.Button1), DialogResult.OK)
        Assert.Equal({"建築主Ａ", "03-1111-2222"}, {f.TextBox105.Text, f.TextBox109.Text})
        ' Typing the postal code fills the prefecture combo and TextBox120.
        Type(f, "Mask118", "100-0001")
        Assert.Equal({"東京都", "千代田区千代田"}, {f.ComboBox119.Text, f.TextBox120.Text})
        ' Button106 answered OK leads to TextBox127 holding 未定 after the reopen.
        Dialogs.Answer(Sub() FormActions.Press(f.Button106), DialogResult.OK)
        CloseSaving(f)

        f = Open(Of AppliForm17)(KOJI_TODOKE)
        Assert.Equal({"建築主Ａ", "東京都", "千代田区千代田", "未定"}, {f.TextBox105.Text, f.ComboBox119.Text, f.TextBox120.Text, f.TextBox127.Text})
    End Sub

    <Fact>
    Public Sub DeletingABuildingKeepsTheOtherAndDeletingPageFourEmptiesIt()
        Dim f = Open(Of AppliForm17)(KOJI_TODOKE)
        FormActions.Press(f.Button002)
        FormActions.Press(f.Button002)
        f.TextBox307.Text = "12"
        ' Button004 opens building 2, which shows 2棟.
        FormActions.Press(f.Button004)
        Assert.Equal("2棟", f.TextBox002.Text)
        f.TextBox307.Text = "34"
        ' Button5 answered Yes deletes building 2. Building 1 shows again with 12, and Table28
        ' keeps one row whose HouseNum1 is 12.
        Dialogs.Answer(Sub() FormActions.Press(f.Button5), DialogResult.Yes)
        Assert.Equal({"1棟", "12"}, {f.TextBox002.Text, f.TextBox307.Text})
        Assert.Equal({"1", "12"}, FormActions.Sql("Shinseikun", "SELECT count(*), max(HouseNum1) FROM Table28"))
        CloseSaving(f)

        f = Open(Of AppliForm17)(KOJI_TODOKE)
        ' Three presses of Button002 go from page one to page four.
        For i As Integer = 1 To 3
            FormActions.Press(f.Button002)
        Next
        f.TextBox407.Text = "3"
        CloseSaving(f)
        f = Open(Of AppliForm17)(KOJI_TODOKE)
        For i As Integer = 1 To 3
            FormActions.Press(f.Button002)
        Next
        Assert.Equal("3", f.TextBox407.Text)
        ' Button3 answered Yes empties page four. No Table29 row then has a BuildingNumber.
        Dialogs.Answer(Sub() FormActions.Press(f.Button3), DialogResult.Yes)
        Assert.Equal("", f.TextBox407.Text)
        Assert.Equal({"0"}, FormActions.Sql("Shinseikun", "SELECT count(*) FROM Table29 WHERE BuildingNumber IS NOT NULL"))
        ' Without 除却工事 (RemovelApplication) the preview has no fourth page.
        Assert.Equal("1/3", Preview(Of PrintForm17)(Sub() FormActions.Press(f.Button11)))
    End Sub

    <Fact>
    Public Sub ReferenceGivesPageTwoTheCityPlanOptionAndItsDatesTakeAnyText()
        Dim f = Open(Of AppliForm17)(KOJI_TODOKE)
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.No)
        ' Table3's 2 is 市街化区域, option (1) on page two.
        FormActions.Sql("Shinseikun", "INSERT INTO Table3 (HousingID, CityPlan) VALUES (1, 2)")
        f = Open(Of AppliForm17)(KOJI_TODOKE)
        FormActions.Press(f.Button002)
        Dialogs.Answer(Sub() FormActions.Press(f.Button1), DialogResult.OK)
        Assert.Equal("1", f.Label206.Text)
        Assert.True(f.CheckBox2131.Checked)
        ' The date box takes text that is not a number. Moving back with Button001 and forward
        ' again keeps 令和 unchanged.
        f.TextBox207.Text = "令和"
        FormActions.Press(f.Button001)
        FormActions.Press(f.Button002)
        Assert.Equal("令和", f.TextBox207.Text)
    End Sub

    <Fact>
    Public Sub DeletingBuildingOneWhileBuildingTwoStaysShowsBuildingOne()
        Dim f = Open(Of AppliForm17)(KOJI_TODOKE)
        FormActions.Press(f.Button002)
        FormActions.Press(f.Button002)
        f.TextBox307.Text = "12"
        FormActions.Press(f.Button004)
        f.TextBox307.Text = "34"
        ' Button003 moves back to building 1 while building 2 still exists. The delete then leaves
        ' 1棟 on screen.
        FormActions.Press(f.Button003)
        Dialogs.Answer(Sub() FormActions.Press(f.Button5), DialogResult.Yes)
        Assert.Equal("1棟", f.TextBox002.Text)
    End Sub
End Class
