Imports MimeZa

' AppliForm22 (安全上の措置等に関する計画届, mode 22) and its PrintForm22, opened as MainForm opens them.
Public Class AppliForm22Tests
    Inherits WorkFolder

    <Fact>
    Public Sub ValuesAreSavedReopenedPreviewedAndPrinted()
        Dim f = Open(Of AppliForm22)(ANZEN_KEIKAKU)
        Assert.Equal("", C(f, "TextBox105").Text)
        Type(f, "ComboBox104", "東京都")
        Type(f, "TextBox105", "山田　太郎")
        Click(f, "Button002")
        Type(f, "Edit201", "山田　太郎")
        Type(f, "TextBox244", "第１２３号")
        Type(f, "Number229", "150.5")
        Assert.Contains("閉じる: 編集結果が保存されていません。保存しますか？", CloseSaving(f))

        f = Open(Of AppliForm22)(ANZEN_KEIKAKU)
        Assert.Equal("東京都", C(f, "ComboBox104").Text)
        Assert.Equal("山田　太郎", C(f, "TextBox105").Text)
        Click(f, "Button002")
        Assert.Equal("第１２３号", C(f, "TextBox244").Text)
        ' Number229 is a GrapeCity Number control, so the stored 150.5 is read back through its
        ' numeric Value, not as text.
        Assert.Equal(150.5, CDbl(CType(C(f, "Number229"), GrapeCity.Win.Input.Number).Value))

        ' Emptying these layer fields first shows that the preview itself filled them from the
        ' stored values.
        Layer61.NotificationName = "" : Layer62.BondNumber = ""
        ' Button11 shows PrintForm22 modally; its page counter reads 1/2, and the watcher then
        ' closes it with its close button.
        Assert.Equal("1/2", Preview(Of PrintForm22)(Sub() Click(f, "Button11")))
        Assert.Equal("山田　太郎", Layer61.NotificationName)
        Assert.Equal("第１２３号", Layer62.BondNumber)
        Assert.Equal(150.5, Layer62.SiteArea)

        ' Printing fills BondNumber again, and Print returns true only when the PDF queue got a
        ' new job.
        Layer62.BondNumber = ""
        Assert.True(FormActions.Print(f.Button12))
        Assert.Equal("第１２３号", Layer62.BondNumber)
    End Sub

    <Fact>
    Public Sub WithNothingStoredThePreviewClosesAtOnce()
        Dim f = Open(Of AppliForm22)(ANZEN_KEIKAKU)
        ' With nothing saved for the housing, either no print form is caught or it shows an empty
        ' counter; both give a null or empty result.
        Assert.True(String.IsNullOrEmpty(Preview(Of PrintForm22)(Sub() Click(f, "Button11"))))
    End Sub
End Class
