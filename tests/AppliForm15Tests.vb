Imports MimeZa

Public Class AppliForm15Tests
    Inherits WorkFolder

    <Fact>
    Public Sub EnteredPagesSaveReopenAndPrint()
        Dim f = Open(Of AppliForm15)(KYOKA_SHINSEI44)
        ' The form is closed unsaved before a Table3 address is inserted, so that Button7 can copy
        ' it.
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
        FormActions.Sql("Shinseikun", "INSERT INTO Table3 (HousingID, Address0202) VALUES (1, '2-2')")
        f = Open(Of AppliForm15)(KYOKA_SHINSEI44)
        Type(f, "TextBox101", "1")
        Type(f, "Edit108", "山田花子")
        ' Typing the postal code fills TextBox112 with the town right away.
        Type(f, "Mask110", "100-0005")
        Assert.Equal("千代田区丸の内", C(f, "TextBox112").Text)
        Click(f, "Button002")
        ' Button7 on page two, answered OK, copies Table3's Address0202 into TextBox204.
        Dialogs.Answer(Sub() Click(f, "Button7"), DialogResult.OK)
        Type(f, "TextBox202", "二丁目2番")
        Type(f, "TextBox228", "催事のため")
        ' The unsaved prompt must be among the dialogs shown by the save and close.
        Assert.Contains("閉じる: 編集結果が保存されていません。保存しますか？", CloseSaving(f))

        f = Open(Of AppliForm15)(KYOKA_SHINSEI44)
        Assert.Equal("1", C(f, "TextBox101").Text)
        Assert.Equal("山田花子", C(f, "Edit108").Text)
        Click(f, "Button002")
        Assert.Equal("二丁目2番", C(f, "TextBox202").Text)
        Assert.Equal("催事のため", C(f, "TextBox228").Text)
        Assert.Equal("2-2", C(f, "TextBox204").Text)

        ' The preview has two pages. Layer74 holds page one's values, and Layer75 holds page two's
        ' together with the copied address.
        Assert.Equal("1/2", Preview(Of PrintForm15)(Sub() Click(f, "Button11")))
        Assert.Equal("1", Module1.Layer74.Law20)
        Assert.Equal("山田花子", Module1.Layer74.ApplicantName)
        Assert.Equal("二丁目2番", Module1.Layer75.Address0102)
        Assert.Equal("2-2", Module1.Layer75.Address0202)
        Assert.Equal("催事のため", Module1.Layer75.Reason)
        Assert.True(FormActions.Print(f.Button12))
        CloseSaving(f)
    End Sub

    <Fact>
    Public Sub ChangedAndDeletedFirstPageReachTheDatabase()
        ' Runs the shared change-then-delete check on page 1, using TextBox101 with 1 and then 2.
        ChangeThenDelete(Of AppliForm15)(KYOKA_SHINSEI44, 1, "TextBox101", "1", "2")
    End Sub
End Class
