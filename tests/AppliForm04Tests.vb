Imports MimeZa.Module1
Imports RenmeTec

Public Class AppliForm04Tests
    Implements IDisposable

    Private ReadOnly work As New WorkFolder

    Public Sub Dispose() Implements IDisposable.Dispose
        work.Dispose()
    End Sub

    ''' <summary>Sets the globals as the start does for mode 4 and the housing, and opens the form.</summary>
    Friend Shared Function Open(ByVal housing As Integer) As AppliForm04
        RunMode = 1 : ApplicationMode = KAKUNIN_KOSAKUBUTSU10 : SelectIndex = housing : MaxRidgeNum = 1
        CurrentHousingName = "テスト" : ApplicationName = DocumentsItem(ApplicationMode - 1) : CurrentPrinterName = "PDF"
        SysLoad()
        For i As Integer = 0 To 3
            NumericFmt(i) = "{0:n" & NumberBeams(i) & "}"
            NumberFmt(i) = "###,###,##0" & If(NumberBeams(i) > 0, "." & New String("0"c, NumberBeams(i)), "")
        Next
        Dim f As New AppliForm04
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Types into a field as a user does: focus it, set the text, move on.</summary>
    Friend Shared Sub Type(ByVal c As Control, ByVal text As String)
        c.Focus()
        c.Text = text
        c.FindForm().SelectNextControl(c, True, True, True, True)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks b; the modal windows it opens are answered: a print form is handed to look and closed
    ''' (with no look it must close itself; it is closed after 20 s and the result is False), any
    ''' other (message box, print dialog) is answered with OK or Yes.
    ''' </summary>
    Friend Shared Function Modal(ByVal b As Button, ByVal look As Action(Of Form)) As Boolean
        Dim closed As Boolean = True
        Dim clock = Diagnostics.Stopwatch.StartNew()
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each w As Form In Application.OpenForms
                                   If w.Modal AndAlso w.Visible AndAlso w.DialogResult = DialogResult.None Then
                                       If w.Name.StartsWith("PrintForm") Then
                                           If look Is Nothing AndAlso clock.ElapsedMilliseconds < 20000 Then Exit For
                                           Application.DoEvents()
                                           If look Is Nothing Then closed = False Else look(w)
                                           w.Close()
                                       Else
                                           w.DialogResult = If(w.GetType().FullName.Contains("MessageBox"), DialogResult.Yes, DialogResult.OK)
                                       End If
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        b.PerformClick()
        t.Stop()
        Return closed
    End Function

    <Fact>
    Public Sub EnteredPagesAreSavedOnCloseReopenedPreviewedAndPrinted()
        Dim f As AppliForm04 = Open(1)
        Assert.Equal("", f.TextBox1001.Text)
        Type(f.TextBox1001, "大阪市長")
        f.Button002.PerformClick()
        Assert.Equal("", f.Edit2001.Text)
        Type(f.Edit2001, "山田　太郎")
        Type(f.TextBox2094, "30")
        Dim asked = Dialogs.Answer(Sub() f.Button15.PerformClick(), DialogResult.Yes)
        Assert.Single(asked)

        f = Open(1)
        Assert.Equal("大阪市長", f.TextBox1001.Text)
        f.Button002.PerformClick()
        Assert.Equal("山田　太郎", f.Edit2001.Text)
        Assert.Equal("30", f.TextBox2094.Text)

        Dim pages As String = ""
        Layer11.Director = "" : Layer12.OwnerName = "" : Layer12_1.StartDateYear = ""
        Modal(f.Button11, Sub(p) pages = CType(p, PrintForm04).TextBox1.Text)
        Assert.Equal("1/3", pages)
        Assert.Equal("大阪市長", Layer11.Director)
        Assert.Equal("山田　太郎", Layer12.OwnerName)
        Assert.Equal("30", Layer12_1.StartDateYear)

        Dim pdf As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim before As Integer = If(Directory.Exists(pdf), Directory.GetFiles(pdf).Length, 0)
        Assert.True(Modal(f.Button12, Nothing), "the print form closes after printing")
        For i As Integer = 1 To 100
            If Directory.Exists(pdf) AndAlso Directory.GetFiles(pdf).Length > before Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Assert.True(Directory.GetFiles(pdf).Length > before, "no job reached the PDF printer")
        f.Close()
    End Sub

    <Fact>
    Public Sub DeleteEmptiesThePageOfThisHousingOnly()
        For Each h As Integer In {2, 1}
            Dim g As AppliForm04 = Open(h)
            Type(g.TextBox1001, "主事" & h)
            Dialogs.Answer(Sub() g.Button15.PerformClick(), DialogResult.Yes)
        Next
        Dim f As AppliForm04 = Open(1)
        Assert.Equal("主事1", f.TextBox1001.Text)
        Dialogs.Answer(Sub() f.Button1.PerformClick(), DialogResult.Yes)
        Assert.Equal("", f.TextBox1001.Text)
        Dialogs.Answer(Sub() f.Button15.PerformClick(), DialogResult.No)
        f = Open(1)
        Assert.Equal("", f.TextBox1001.Text)
        f.Close()
        f = Open(2)
        Assert.Equal("主事2", f.TextBox1001.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ReferenceCalendarAndPostalCodeFillTheirFields()
        Dim f As AppliForm04 = Open(1)
        Dim r As DataRow = f.dsShinseikun.Table1.NewRow()
        r("HousingID") = 1 : r("Director") = "建築主事" : r("Applicant") = "山田　太郎"
        f.dsShinseikun.Table1.Rows.Add(r)
        Dialogs.Answer(Sub() f.Button4.PerformClick(), DialogResult.OK)
        Assert.Equal("建築主事", f.TextBox1001.Text)
        Assert.Equal("山田　太郎", f.TextBox1005.Text)

        f.Button1001.PerformClick()
        Dim d As New Date(2018, 3, 5)
        GetType(MonthCalendar).GetMethod("OnDateSelected", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(f.MonthCalendar1001, {New DateRangeEventArgs(d, d)})
        Assert.Equal({"30", "3", "5"}, {f.TextBox1002.Text, f.TextBox1003.Text, f.TextBox1004.Text})

        f.Button002.PerformClick()
        Type(f.Mask2003, "160-0023")
        Assert.Equal("東京都", f.ComboBox2004.Text)
        Assert.Equal("新宿区西新宿", f.TextBox2005.Text)
        f.Close()
    End Sub
End Class
