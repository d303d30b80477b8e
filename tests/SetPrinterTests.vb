Imports MimeZa.Module1
Imports RenmeTec

Public Class SetPrinterTests
    Inherits WorkFolder

    <Fact>
    Public Sub ChangedMarginsAndFontAreSavedAndReadOnTheNextStart()
        SysLoad()
        Dim f As New SetPrinter
        f.Show()
        Application.DoEvents()
        ' Combo5 index 1 is stored as PrintFontBold 2. The values are zeroed after Button2, so the
        ' reload must bring them from the file.
        f.Number1.Value = 12
        f.Combo4.Text = "12"
        f.Combo5.SelectedIndex = 1
        f.Button2.PerformClick()

        LeftMargin = 0 : PrintFontSize = 0 : PrintFontBold = 0
        SysLoad()
        Assert.Equal(12.0F, LeftMargin)
        Assert.Equal(12, PrintFontSize)
        Assert.Equal(2, PrintFontBold)
    End Sub

    <Fact>
    Public Sub TheDefaultButtonPutsBackTheDefaultFont()
        SysLoad()
        PrintFontName = "Other"
        Dim f As New SetPrinter
        f.Show()
        Application.DoEvents()
        ' Button4 shows one message box, answered OK, then puts back ＭＳ 明朝 in place of Other and a
        ' left margin of 0.
        Dialogs.Answer(Sub() f.Button4.PerformClick(), DialogResult.OK)
        Assert.Equal("ＭＳ 明朝", f.Edit3.Text)
        Assert.Equal(0.0F, LeftMargin)
        f.Close()
    End Sub

    <Fact>
    Public Sub CancelPutsBackTheFontSizeAndBold()
        SysLoad()
        Dim f As New SetPrinter
        f.Show()
        Application.DoEvents()
        f.Combo4.Text = "12"
        f.Combo5.SelectedIndex = 1
        ' Button1 cancels, so the size and bold changed in the form return to 10 and 1, as SysLoad
        ' left them.
        f.Button1.PerformClick()
        Assert.Equal(10, PrintFontSize)
        Assert.Equal(1, PrintFontBold)
    End Sub
End Class
