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

    ''' <summary>
    ''' Clicks a print button and answers what opens modally: the print dialog with OK, the preview
    ''' (a PrintForm) by drawing it, noting its page box ("1/2") and closing it with its close
    ''' button. Returns the page box ("" when none showed) and whether the PDF queue got a job.
    ''' </summary>
    Protected Function Print(ByVal f As Form, ByVal button As String, Optional ByRef printed As Boolean = False) As String
        Dim pages As String = ""
        Dim before As Integer = Jobs()
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms
                                   If Not d.Modal OrElse Not d.Visible Then Continue For
                                   If d.GetType().Name = "DialogForm" Then
                                       d.DialogResult = DialogResult.OK
                                   ElseIf PrintSwitch = 0 AndAlso d.GetType().Name.StartsWith("PrintForm") Then
                                       Ctl(d, "PrintPreviewControl1").Refresh()
                                       pages = Ctl(d, "TextBox1").Text
                                       Click(d, "Button16")
                                   Else
                                       Continue For
                                   End If
                                   Exit For
                               Next
                           End Sub
        t.Start()
        Try
            Click(f, button)
        Finally
            t.Stop()
            t.Dispose()
        End Try
        printed = Jobs() > before
        Return pages
    End Function

    Private Function Jobs() As Integer
        Dim p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("lpstat", "-W all -o PDF") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim n = p.StandardOutput.ReadToEnd().Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).Length
        p.WaitForExit()
        Return n
    End Function
End Class
