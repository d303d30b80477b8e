Imports MimeZa
Imports RenmeTec

Public Class AppliForm05Tests
    Inherits WorkFolder

    <Fact>
    Public Sub EnteredPagesAreSavedOnCloseReopenedPreviewedAndPrinted()
        Dim f = Open(Of AppliForm05)(KAKUNIN_KOSAKUBUTSU11)
        Assert.Equal("", f.TextBox1001.Text)
        Type(f, "TextBox1001", "大阪市長")
        Click(f, "Button002")
        Type(f, "Edit2001", "山田　太郎")
        ' The address fields are filled as soon as the postal code is typed, before any save.
        Type(f, "Mask2003", "160-0023")
        Assert.Equal("新宿区西新宿", f.TextBox2005.Text)
        Type(f, "TextBox2100", "30")
        ' Number2087 takes typed text. After reopening, its Value is converted with CDec so that
        ' 12.5 compares exactly as a Decimal.
        Type(f, "Number2087", "12.5")
        Assert.Single(CloseSaving(f))

        f = Open(Of AppliForm05)(KAKUNIN_KOSAKUBUTSU11)
        Assert.Equal("大阪市長", f.TextBox1001.Text)
        Click(f, "Button002")
        Assert.Equal("山田　太郎", f.Edit2001.Text)
        Assert.Equal("東京都", f.ComboBox2004.Text)
        Assert.Equal("30", f.TextBox2100.Text)
        Assert.Equal(12.5D, CDec(f.Number2087.Value))

        ' The print layers are reset, with StructureHeight set to 0, so the preview has to reload
        ' every asserted value from the database.
        Module1.Layer13.Director = "" : Module1.Layer14.OwnerName = "" : Module1.Layer14_1.StructureHeight = 0
        Dim printed As Boolean, after As String = Nothing
        ' The second lambda runs against the open PrintForm05. It clicks MenuItem2 and prints
        ' through Button11, then Button14 moves to the next page. Refreshing the preview control
        ' lets TextBox1 show the new indicator, which is read into after.
        Assert.Equal("1/3", Preview(Of PrintForm05)(Sub() Click(f, "Button11"), Sub(pf)
                                                                                  pf.MenuItem2.PerformClick()
                                                                                  printed = FormActions.Print(pf.Button11)
                                                                                  Click(pf, "Button14") : C(pf, "PrintPreviewControl1").Refresh() : after = pf.TextBox1.Text
                                                                              End Sub))
        Assert.True(printed)
        ' Starting from "1/3", one press of Button14 must leave the indicator at "2/3".
        Assert.Equal("2/3", after)
        Assert.Equal("大阪市長", Module1.Layer13.Director)
        Assert.Equal("山田　太郎", Module1.Layer14.OwnerName)
        Assert.Equal(12.5, Module1.Layer14_1.StructureHeight)
        Assert.True(FormActions.Print(f.Button12))
        f.Close()
    End Sub

    <Fact>
    Public Sub DeleteEmptiesBothTablesOfTheSecondPage()
        Dim f = Open(Of AppliForm05)(KAKUNIN_KOSAKUBUTSU11)
        Click(f, "Button002")
        Type(f, "Edit2001", "山田　太郎")
        Type(f, "TextBox2100", "30")
        CloseSaving(f)

        f = Open(Of AppliForm05)(KAKUNIN_KOSAKUBUTSU11)
        Click(f, "Button002")
        ' The delete on the second page asks exactly once. Yes clears Edit2001 and TextBox2100,
        ' which belong to two different second-page tables.
        Assert.Single(Dialogs.Answer(Sub() Click(f, "Button1"), DialogResult.Yes))
        Assert.Equal("", f.Edit2001.Text)
        Assert.Equal("", f.TextBox2100.Text)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
        f = Open(Of AppliForm05)(KAKUNIN_KOSAKUBUTSU11)
        ' Both row counts are summed, so any row left in either Table14 or Table14-1 after the
        ' delete and reopen fails the check.
        Assert.Equal(0, f.dsShinseikun.Table14.Rows.Count + f.dsShinseikun._Table14_1.Rows.Count)
        f.Close()
    End Sub
End Class
