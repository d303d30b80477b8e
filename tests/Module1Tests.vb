Imports MimeZa

' Module1's globals are shared by every test: run one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Module1Tests
    Implements IDisposable

    Private ReadOnly oldDir As String = Environment.CurrentDirectory
    Private ReadOnly work As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(work, "data"))
        Environment.CurrentDirectory = work
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = oldDir
        Directory.Delete(work, True)
    End Sub

    <Fact>
    Public Sub SysSaveThenSysLoadRoundTripsTheSettings()
        Module1.LeftMargin = 1.5
        Module1.NumberBeams(2) = 3
        Module1.NumericRound(1) = "四捨五入"
        Module1.PrintFontName = "Test Font"
        Module1.SysSave()
        Module1.LeftMargin = 0 : Module1.NumberBeams(2) = 0 : Module1.NumericRound(1) = "" : Module1.PrintFontName = ""

        Module1.SysLoad()

        Assert.Equal(1.5F, Module1.LeftMargin)
        Assert.Equal(3, Module1.NumberBeams(2))
        Assert.Equal("四捨五入", Module1.NumericRound(1))
        Assert.Equal("Test Font", Module1.PrintFontName)
        Assert.Equal(1000.0, Module1.ROUNDKEISUP(0))
    End Sub

    <Fact>
    Public Sub SysLoadWithNoFileFallsBackToTheDefaultsAndWritesThem()
        Module1.NumberBeams(0) = 7

        Module1.SysLoad()

        Assert.Equal(3, Module1.NumberBeams(0))
        Assert.Equal("切り捨て", Module1.NumericRound(0))
        Assert.True(File.Exists(Path.Combine("data", "SYSTEM.DAT")))
    End Sub
End Class
