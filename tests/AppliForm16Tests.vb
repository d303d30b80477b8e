Imports MimeZa

Public Class AppliForm16Tests
    Inherits WorkFolder

    <Fact>
    Public Sub EnteredPagesSaveReopenAndPrint()
        Dim f = Open(Of AppliForm16)(KYOKA_SHINSEI47)
        ' The form is closed unsaved, and then the Table3 address that Button7 copies is inserted.
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
        FormActions.Sql("Shinseikun", "INSERT INTO Table3 (HousingID, Address0202) VALUES (1, '3-3')")
        f = Open(Of AppliForm16)(KYOKA_SHINSEI47)
        Type(f, "TextBox101", "88")
        Type(f, "TextBox108", "工作太郎")
        Click(f, "Button002")
        ' On page two, Button7 answered OK copies Address0202 into TextBox222.
        Dialogs.Answer(Sub() Click(f, "Button7"), DialogResult.OK)
        Type(f, "Edit201", "工作次郎")
        ' Typing the postal code fills TextBox205 with the town right away.
        Type(f, "Mask203", "100-0005")
        Assert.Equal("千代田区丸の内", C(f, "TextBox205").Text)
        Type(f, "TextBox243", "広告塔")
        Assert.Contains("閉じる: 編集結果が保存されていません。保存しますか？", CloseSaving(f))

        f = Open(Of AppliForm16)(KYOKA_SHINSEI47)
        Assert.Equal("88", C(f, "TextBox101").Text)
        Assert.Equal("工作太郎", C(f, "TextBox108").Text)
        Click(f, "Button002")
        Assert.Equal("工作次郎", C(f, "Edit201").Text)
        Assert.Equal("広告塔", C(f, "TextBox243").Text)
        Assert.Equal("3-3", C(f, "TextBox222").Text)

        ' The preview has two pages. Layer76 receives page one's values, and Layer77 receives page
        ' two's and the copied address.
        Assert.Equal("1/2", Preview(Of PrintForm16)(Sub() Click(f, "Button11")))
        Assert.Equal("88", Module1.Layer76.Law10)
        Assert.Equal("工作太郎", Module1.Layer76.Applicant)
        Assert.Equal("工作次郎", Module1.Layer77.ApplicantName)
        Assert.Equal("3-3", Module1.Layer77.Address0202)
        Assert.Equal("広告塔", Module1.Layer77.Note)
        Assert.True(FormActions.Print(f.Button12))
        CloseSaving(f)
    End Sub

    <Fact>
    Public Sub ChangedAndDeletedPagesReachTheDatabase()
        ' The change-then-delete check runs on page 1 using TextBox101, and on page 2 using
        ' TextBox243.
        ChangeThenDelete(Of AppliForm16)(KYOKA_SHINSEI47, 1, "TextBox101", "88", "87")
        ChangeThenDelete(Of AppliForm16)(KYOKA_SHINSEI47, 2, "TextBox243", "広告塔", "看板")
    End Sub

    <Fact>
    Public Sub NonNumberInTheIncreaseCountsAsNothing()
        Dim f = Open(Of AppliForm16)(KYOKA_SHINSEI47)
        Click(f, "Button002")
        ' With 5 in one box and ab in the other, TextBox235 shows 5, as if the non-number were
        ' zero.
        Type(f, "TextBox234", "5")
        Type(f, "TextBox233", "ab")
        Assert.Equal("5", C(f, "TextBox235").Text)
    End Sub
End Class
