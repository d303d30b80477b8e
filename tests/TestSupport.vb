' Helpers shared by the tests: a fresh working folder that holds data\ as the programs' output
' folder does, and answers to the message boxes that a form's own code shows.

' Module1's globals and the working folder are shared by every test: run one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class WorkFolder
    Implements IDisposable

    Private ReadOnly oldDir As String = Environment.CurrentDirectory
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "renmetec-test-" & Guid.NewGuid().ToString("N"))

    ''' <summary>A new working folder with data\ holding the schema files beside the test assembly.</summary>
    Public Sub New()
        Dim data As String = Path.Combine(Folder, "data")
        Directory.CreateDirectory(data)
        Dim source As String = Path.Combine(Path.GetDirectoryName(GetType(WorkFolder).Assembly.Location), "data")
        If Directory.Exists(source) Then
            For Each f As String In Directory.GetFiles(source, "*.sql")
                File.Copy(f, Path.Combine(data, Path.GetFileName(f)))
            Next
        End If
        Environment.CurrentDirectory = Folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = oldDir
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class

''' <summary>
''' Answers the message boxes (and other modal dialogs) that open on the UI thread while an action
''' runs: each one that appears is closed with the next answer in the list. Returns the captions
''' and texts seen, in order.
''' </summary>
Public Module Dialogs
    Public Function Answer(ByVal action As Action, ParamArray answers() As DialogResult) As List(Of String)
        Dim seen As New List(Of String)
        Dim queue As New Queue(Of DialogResult)(answers)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None AndAlso IsMessageBox(f) Then
                                       seen.Add(f.Text & ": " & MessageText(f))
                                       f.DialogResult = If(queue.Count > 0, queue.Dequeue(), DialogResult.Cancel)
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        Return seen
    End Function

    Private Function IsMessageBox(ByVal f As Form) As Boolean
        Return f.GetType().FullName.Contains("MessageBox")
    End Function

    Private Function MessageText(ByVal f As Form) As String
        Dim fi = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If fi Is Nothing Then Return ""
        Return CStr(fi.GetValue(f))
    End Function
End Module

Public Module PrintQueue
    ''' <summary>The number of the newest job the PDF queue has taken (CUPS numbers jobs upwards).</summary>
    Public Function Jobs() As Integer
        Dim p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("lpstat", "-W all -o PDF") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim newest As Integer = 0
        For Each line As String In p.StandardOutput.ReadToEnd().Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            Dim id As Integer
            If Integer.TryParse(line.Split(" "c)(0).Replace("PDF-", ""), id) Then newest = Math.Max(newest, id)
        Next
        p.WaitForExit()
        Return newest
    End Function
End Module
