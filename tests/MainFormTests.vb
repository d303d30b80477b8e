Imports MimeZa
Imports MimeZa.Module1

Public Class MainFormTests
    Inherits WorkFolder

    <Fact>
    Public Sub TheCommandLineTokensBecomeTheGlobals()
        ' Start.Run hands these tokens to MainForm's Load as the command line. Its GotoAppliForm
        ' does nothing, so only the globals change. Each ! in the two names becomes a space, and
        ' mode 17 sets ApplicationName.
        Start.Run("-1", "17", "42", "3", "新宿!ビル!A", "Office!Printer!2")

        Assert.Equal(-1, RunMode)
        Assert.Equal(17, ApplicationMode)
        Assert.Equal(42, SelectIndex)
        Assert.Equal(3, MaxRidgeNum)
        Assert.Equal("新宿 ビル A", CurrentHousingName)
        Assert.Equal("Office Printer 2", CurrentPrinterName)
        Assert.Equal("第40号様式・建築工事届", ApplicationName)
    End Sub
End Class
