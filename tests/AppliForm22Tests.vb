Imports MimeZa

' AppliForm22 (安全上の措置等に関する計画届, mode 22) and its PrintForm22, opened as MainForm opens them.
Public Class AppliForm22Tests
    Inherits MimeZaFormTest

    Public Sub New()
        MyBase.New(22)
    End Sub

    <Fact>
    Public Sub ValuesAreSavedReopenedPreviewedAndPrinted()
        Dim f = Open(Of AppliForm22)()
        Assert.Equal("", Ctl(f, "TextBox105").Text)
        Enter(f, "ComboBox104", "東京都")
        Enter(f, "TextBox105", "山田　太郎")
        Click(f, "Button002")
        Enter(f, "Edit201", "山田　太郎")
        Enter(f, "TextBox244", "第１２３号")
        Enter(f, "Number229", "150.5")
        Dim seen = Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.Yes)
        Assert.Contains("保存しますか", seen(0))

        f = Open(Of AppliForm22)()
        Assert.Equal("東京都", Ctl(f, "ComboBox104").Text)
        Assert.Equal("山田　太郎", Ctl(f, "TextBox105").Text)
        Click(f, "Button002")
        Assert.Equal("第１２３号", Ctl(f, "TextBox244").Text)
        Assert.Equal(150.5, CDbl(CType(Ctl(f, "Number229"), GrapeCity.Win.Input.Number).Value))

        Layer61.NotificationName = "" : Layer62.BondNumber = ""
        Assert.Equal("1/2", Print(f, "Button11"))
        Assert.Equal("山田　太郎", Layer61.NotificationName)
        Assert.Equal("第１２３号", Layer62.BondNumber)
        Assert.Equal(150.5, Layer62.SiteArea)

        Dim printed As Boolean
        Print(f, "Button12", printed)
        Assert.True(printed)
    End Sub

    <Fact>
    Public Sub WithNothingStoredThePreviewClosesAtOnce()
        Dim f = Open(Of AppliForm22)()
        Assert.Equal("", Print(f, "Button11"))
    End Sub
End Class
