Imports MimeZa

Public Class Module1Tests
    Inherits WorkFolder

    <Fact>
    Public Sub SysSaveThenSysLoadRoundTripsTheSettings()
        Module1.LeftMargin = 1.5
        Module1.NumberDigits(2) = 3
        Module1.NumericRound(1) = "四捨五入"
        Module1.PrintFontName = "Test Font"
        Module1.SysSave()
        ' Clearing the four values after SysSave means the asserts can only pass if SysLoad reads
        ' them back from the saved file.
        Module1.LeftMargin = 0 : Module1.NumberDigits(2) = 0 : Module1.NumericRound(1) = "" : Module1.PrintFontName = ""

        Module1.SysLoad()

        Assert.Equal(1.5F, Module1.LeftMargin)
        Assert.Equal(3, Module1.NumberDigits(2))
        Assert.Equal("四捨五入", Module1.NumericRound(1))
        Assert.Equal("Test Font", Module1.PrintFontName)
        ' After loading with NumberDigits(2) at 3, ROUNDKEISUP(0) is 1000; SetNumericTests shows 4
        ' digits giving 10000.
        Assert.Equal(1000.0, Module1.ROUNDKEISUP(0))
    End Sub

    <Fact>
    Public Sub SysLoadWithNoFileFallsBackToTheDefaultsAndWritesThem()
        ' The fresh folder has no SYSTEM.DAT, so SysLoad replaces this 7 with the default 3 and
        ' writes the file.
        Module1.NumberDigits(0) = 7

        Module1.SysLoad()

        Assert.Equal(3, Module1.NumberDigits(0))
        Assert.Equal("切り捨て", Module1.NumericRound(0))
        Assert.True(File.Exists(Path.Combine("data", "SYSTEM.DAT")))
    End Sub
End Class
