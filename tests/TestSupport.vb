Imports MimeZa

' Helpers shared by the tests: a fresh working folder that holds data\ as the programs' output
' folder does, answers to the message boxes that a form's own code shows, the print queue, and
' opening and driving a form as the programs' start does.

' Module1's globals and the working folder are shared by every test: run one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Each test class inherits it: a fresh working folder per test; at its end the forms left open close and PrintSwitch is reset.</summary>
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
        FormActions.CloseAll()
        Module1.PrintSwitch = 0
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
        Watch(action, AddressOf IsMessageBox, Sub(f)
                                                 seen.Add(f.Text & ": " & MessageText(f))
                                                 f.DialogResult = If(queue.Count > 0, queue.Dequeue(), DialogResult.Cancel)
                                             End Sub)
        Return seen
    End Function

    ''' <summary>Answers the InputBox that action opens (a plain modal Form with a text box) with text and OK.</summary>
    Public Sub Reply(ByVal action As Action, ByVal text As String)
        Watch(action, Function(f) f.GetType() Is GetType(Form), Sub(f)
                                                                   f.Controls.OfType(Of TextBox)().First().Text = text
                                                                   f.DialogResult = DialogResult.OK
                                                               End Sub)
    End Sub

    ''' <summary>Runs action; meanwhile each visible modal form not yet answered that isOne picks is handed to answer, which closes it.</summary>
    Friend Sub Watch(ByVal action As Action, ByVal isOne As Func(Of Form, Boolean), ByVal answer As Action(Of Form))
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None AndAlso isOne(f) Then
                                       answer(f)
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Dispose()
        End Try
    End Sub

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

''' <summary>Opens a form as the programs' MainForm does for a mode and housing, and reaches its parts.</summary>
Friend Module FormStart
    Friend Function Open(Of T As {Form, New})(ByVal mode As Integer) As T
        Start.Run("1", CStr(mode), "1", "2", "テスト１", "PDF")
        Return OpenFor(Of T)(1)
    End Function

    ''' <summary>A new form of type T for a housing, with the globals as they stand.</summary>
    Friend Function OpenFor(Of T As {Form, New})(ByVal housing As Integer) As T
        Module1.SelectIndex = housing
        Dim f As New T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Friend Function C(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Types text into a field as the user does: focus, text, on to the next field.</summary>
    Friend Sub Type(ByVal f As Form, ByVal name As String, ByVal text As String)
        Dim box As Control = C(f, name)
        box.Focus()
        box.Text = text
        f.SelectNextControl(box, True, True, True, True)
    End Sub

    Friend Sub Click(ByVal f As Form, ByVal name As String)
        CType(C(f, name), Button).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a control as a user does through its OnClick (a check box toggles itself, then raises Click).</summary>
    Friend Sub Tick(ByVal f As Form, ByVal name As String)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(C(f, name), {EventArgs.Empty})
    End Sub

    ''' <summary>A day picked on the calendar, as a mouse click on it raises DateSelected.</summary>
    Friend Sub PickDate(ByVal calendar As MonthCalendar, ByVal day As Date)
        Assert.True(calendar.Visible)
        GetType(MonthCalendar).GetMethod("OnDateSelected", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(calendar, {New DateRangeEventArgs(day, day)})
    End Sub

    ''' <summary>Closes the form with its close button, answering the save question with Yes.</summary>
    Friend Function CloseSaving(ByVal f As Form) As List(Of String)
        Return Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.Yes)
    End Function

    ''' <summary>
    ''' Runs action (which shows the print form modally), lets the preview draw its pages, returns
    ''' the page counter the form shows, runs inPreview on it and closes it with its close button.
    ''' </summary>
    Friend Function Preview(Of T As Form)(ByVal action As Action, Optional ByVal inPreview As Action(Of T) = Nothing) As String
        Dim shown As String = Nothing
        Watch(action, Function(pf) TypeOf pf Is T AndAlso shown Is Nothing, Sub(pf)
                                                                               C(pf, "PrintPreviewControl1").Refresh()
                                                                               shown = C(pf, "TextBox1").Text
                                                                               If inPreview IsNot Nothing Then inPreview(DirectCast(pf, T))
                                                                               Click(pf, "Button16")
                                                                           End Sub)
        Return shown
    End Function

    ''' <summary>
    ''' Saves a value on a page, changes it and saves again, checks it, deletes the page with its
    ''' delete button and checks that a reopened form shows the page empty.
    ''' </summary>
    Friend Sub ChangeThenDelete(Of T As {Form, New})(ByVal mode As Integer, ByVal page As Integer, ByVal box As String, ByVal first As String, ByVal second As String)
        For Each v As String In {first, second, Nothing, ""}
            Dim f = Open(Of T)(mode)
            For i As Integer = 2 To page
                Click(f, "Button002")
            Next
            If v Is Nothing Then
                Assert.Equal(second, C(f, box).Text)
                Assert.Equal(1, Dialogs.Answer(Sub() Click(f, "Button2"), DialogResult.Yes).Count)
            ElseIf v = "" Then
                Assert.Equal("", C(f, box).Text)
            Else
                Type(f, box, v)
            End If
            Dialogs.Answer(Sub() Click(f, "Button15"), If(v = "", DialogResult.No, DialogResult.Yes))
        Next
    End Sub
End Module

''' <summary>
''' Drives a form through its own buttons beside FormStart: a mouse click, the print path through
''' the print dialog, and SQL on the stand-in's SQLite files; closes the forms a test left open.
''' </summary>
Public NotInheritable Class FormActions
    Public Shared Sub CloseAll()
        Dim open As New List(Of Form)
        For Each f As Form In Application.OpenForms
            open.Add(f)
        Next
        For Each f As Form In open
            f.Dispose()
        Next
    End Sub

    ''' <summary>A click as the mouse gives it: the button takes the focus (the edited box hands its value on), then clicks.</summary>
    Public Shared Sub Press(ByVal button As Button)
        button.Focus()
        button.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks a print button and answers the print dialog with OK; the PrintForm then prints to
    ''' CurrentPrinterName and closes. True when the print queue got a new job.
    ''' </summary>
    Public Shared Function Print(ByVal button As Button) As Boolean
        Dim before As Integer = Jobs()
        Watch(Sub() Press(button), Function(d) d.GetType().Name = "DialogForm", Sub(d) d.DialogResult = DialogResult.OK)
        Return Jobs() > before
    End Function

    ''' <summary>Runs SQL with ? values on data\{db}.mdb (SQLite under the OleDb stand-in); returns the first row.</summary>
    Public Shared Function Sql(ByVal db As String, ByVal command As String, ParamArray values() As Object) As String()
        Using c = Common.DbProviderFactories.GetFactory("Mono.Data.Sqlite").CreateConnection()
            c.ConnectionString = "Data Source=" & Path.Combine("data", db & ".mdb")
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = command
                For Each v In values
                    Dim p = cmd.CreateParameter() : p.Value = v : cmd.Parameters.Add(p)
                Next
                Using r = cmd.ExecuteReader()
                    If Not r.Read() Then Return New String() {}
                    Dim row(r.FieldCount - 1) As String
                    For i As Integer = 0 To row.Length - 1
                        row(i) = Convert.ToString(r.GetValue(i))
                    Next
                    Return row
                End Using
            End Using
        End Using
    End Function
End Class

''' <summary>
''' MimeZa's start (RenmeTec's MainForm inherits it) on command-line tokens: its Load reads them,
''' runs SysLoad and sets the number formats; the test opens the form where GotoAppliForm shows it.
''' </summary>
Friend Class Start
    Inherits MimeZa.MainForm
    Private tokens() As String

    Friend Shared Sub Run(ParamArray tokens() As String)
        Using s As New Start With {.tokens = tokens}
            s.OnLoad(EventArgs.Empty)
        End Using
    End Sub

    Protected Overrides Function GetCommandLineArgs() As String()
        Return tokens
    End Function

    Protected Overrides Sub GotoAppliForm()
    End Sub
End Class
