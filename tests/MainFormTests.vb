Imports MimeZa
Imports MimeZa.Module1

Public Class MainFormTests

    ''' <summary>Hands the command line tokens to MainForm's own parsing.</summary>
    Private Shared Sub Parse(ParamArray tokens() As String)
        Dim f As New MimeZa.MainForm
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        GetType(MimeZa.MainForm).GetField("args", flags).SetValue(f, tokens)
        GetType(MimeZa.MainForm).GetMethod("SetCommandLineArgs", flags).Invoke(f, Nothing)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub TheCommandLineTokensBecomeTheGlobals()
        Parse("-1", "17", "42", "3", "新宿!ビル!A", "Office!Printer!2")

        Assert.Equal(-1, RunMode)
        Assert.Equal(17, ApplicationMode)
        Assert.Equal(42, SelectIndex)
        Assert.Equal(3, MaxRidgeNum)
        Assert.Equal("新宿 ビル A", CurrentHousingName)
        Assert.Equal("Office Printer 2", CurrentPrinterName)
        Assert.Equal("第40号様式・建築工事届", ApplicationName)
    End Sub

    <Fact>
    Public Sub TheHousingDeleteModeHasNoDocumentName()
        ApplicationName = "前の様式"
        Parse("1", "24", "5", "1", "", "PDF")

        Assert.Equal(HOUSING_DELETE, ApplicationMode)
        Assert.Equal("前の様式", ApplicationName)
        Assert.Equal("", CurrentHousingName)
    End Sub
End Class
