Imports MimeZa

''' <summary>
''' Base of the tests of MimeZa's AppliForm20-23: a working folder, the globals MainForm's command
''' line sets (then SysLoad and MainForm's number formats), and driving a form as a user would.
''' </summary>
Public MustInherit Class MimeZaFormTest
    Implements IDisposable

    Private ReadOnly work As New WorkFolder

    Protected Sub New(ByVal mode As Integer)
        ' Under the runner's shadow copy the test assembly's folder holds no data\ (WorkFolder
        ' looks there): take the schema files from the application folder then.
        Dim source As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")
        For Each f As String In Directory.GetFiles(source, "*.sql")
            If Not File.Exists(Path.Combine("data", Path.GetFileName(f))) Then File.Copy(f, Path.Combine("data", Path.GetFileName(f)))
        Next
        RunMode = 1 : ApplicationMode = mode : SelectIndex = 1 : MaxRidgeNum = 1
        CurrentHousingName = "テスト１" : ApplicationName = DocumentsItem(ApplicationMode - 1) : CurrentPrinterName = "PDF"
        SysLoad()
        For i As Integer = 0 To 3
            NumericFmt(i) = "{0:n" & NumberBeams(i) & "}"
            NumberFmt(i) = "###,###,##0" & If(NumberBeams(i) > 0, "." & New String("0"c, NumberBeams(i)), "")
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
            f.Dispose()
        Next
        work.Dispose()
    End Sub

    Protected Function Open(Of T As {Form, New})() As T
        Dim f As New T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Protected Function Ctl(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Types a value into a field and leaves it, as Enter or Tab would.</summary>
    Protected Sub Enter(ByVal f As Form, ByVal name As String, ByVal value As String)
        Dim c = Ctl(f, name)
        c.Focus()
        c.Text = value
        f.SelectNextControl(c, True, True, True, True)
        Application.DoEvents()
    End Sub

    Protected Sub Click(ByVal f As Form, ByVal name As String)
        CType(Ctl(f, name), Button).PerformClick()
        Application.DoEvents()
    End Sub
End Class
