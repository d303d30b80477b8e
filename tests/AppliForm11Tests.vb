Imports MimeZa

' AppliForm11 (計画変更確認申請書・昇降機以外の建築設備, mode 11) and its PrintForm11.
Public Class AppliForm11Tests
    Implements IDisposable

    Private ReadOnly work As New WorkFolder

    Public Sub New()
        ChangeForms.Start(11)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ChangeForms.CloseAll()
        work.Dispose()
    End Sub

    Private Shared ReadOnly Fields() As String = {"TextBox101", "TextBox102", "TextBox103", "TextBox104", "TextBox105", "TextBox106", "TextBox107", "TextBox108", "TextBox109", "TextBox110", "TextBox111", "ComboBox112", "TextBox113"}
    Private Shared ReadOnly Values() As String = {"建築主事", "１２３", "18", "4", "1", "山田　太郎", "代表取締役", "第４５６号", "17", "12", "24", "東京都知事", "換気設備の変更"}

    <Fact>
    Public Sub TakesSavesReopensPreviewsAndPrintsTheApplication()
        Dim f As Form = ChangeForms.Open(New AppliForm11)
        Assert.All(ChangeForms.Texts(f, Fields), Sub(t) Assert.Equal("", t))
        ChangeForms.Type(f, Fields, Values)
        Dim seen = Dialogs.Answer(Sub() ChangeForms.Click(f, "Button15"), DialogResult.Yes)
        Assert.Equal({"閉じる: 編集結果が保存されていません。保存しますか？"}, seen)

        f = ChangeForms.Open(New AppliForm11)
        Assert.Equal(Values, ChangeForms.Texts(f, Fields))

        ' The second face comes from the base application's Table67 and Table67-1: three pages.
        ChangeForms.Sql("Shinseikun", "INSERT INTO Table67 (HousingID, OwnerName) VALUES (1, '設置者')")
        ChangeForms.Sql("Shinseikun", "INSERT INTO [Table67-1] (HousingID, ConstName) VALUES (1, '施工者')")
        Layer20.Director = ""
        Assert.Equal({"1/3", "3/3"}, ChangeForms.Preview(f, "Button11"))
        Assert.Equal("建築主事", Layer20.Director)
        Assert.Equal("東京都知事", Layer20.BonderName)
        Assert.Equal("施工者", Layer67_1.ConstName)

        Layer20.Director = ""
        Assert.True(ChangeForms.Print(f, "Button12"))
        Assert.Equal("建築主事", Layer20.Director)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheStoredPageClearEmptiesItAndNoKeepsItUnsaved()
        Dim f As Form = ChangeForms.Open(New AppliForm11)
        ChangeForms.Type(f, Fields, Values)
        Dialogs.Answer(Sub() ChangeForms.Click(f, "Button15"), DialogResult.Yes)

        f = ChangeForms.Open(New AppliForm11)
        Dialogs.Answer(Sub() ChangeForms.Click(f, "Button1"), DialogResult.Yes)
        Assert.Equal({"0"}, ChangeForms.Sql("Shinseikun", "SELECT COUNT(*) FROM Table20"))
        Assert.Equal("", ChangeForms.Texts(f, "TextBox101")(0))
        ChangeForms.Type(f, Fields, Values)
        Dialogs.Answer(Sub() ChangeForms.Click(f, "Button2"), DialogResult.Yes)
        Assert.All(ChangeForms.Texts(f, Fields), Sub(t) Assert.Equal("", t))
        ChangeForms.Type(f, {"TextBox101"}, {"別の主事"})
        Dialogs.Answer(Sub() ChangeForms.Click(f, "Button15"), DialogResult.No)

        f = ChangeForms.Open(New AppliForm11)
        Assert.Equal("", ChangeForms.Texts(f, "TextBox101")(0))
        ' Nothing stored for this housing: the print form closes without a page.
        Assert.Equal(New String() {}, ChangeForms.Preview(f, "Button11"))
    End Sub

    <Fact>
    Public Sub ReferenceListAndCalendarFillTheirFields()
        ChangeForms.Open(New AppliForm11).Dispose()
        ChangeForms.Sql("Shinseikun", "INSERT INTO Table1 (HousingID, Director, Applicant, Applicant2) VALUES (2, '他の主事', '他', '他')")
        ChangeForms.Sql("Shinseikun", "INSERT INTO Table1 (HousingID, Director, Applicant) VALUES (1, '主事Ａ', '申請者Ａ')")
        Dim f As Form = ChangeForms.Open(New AppliForm11)
        Dialogs.Answer(Sub() ChangeForms.Click(f, "Button4"), DialogResult.OK)
        Assert.Equal({"主事Ａ", "申請者Ａ", ""}, ChangeForms.Texts(f, "TextBox101", "TextBox106", "TextBox107"))

        ChangeForms.Click(f, "Button102")
        Dim row = ChangeForms.Sql("ShinSei", "SELECT Name, Name2 FROM ShareTBL5 ORDER BY Name LIMIT 1 OFFSET 1")
        ChangeForms.Pick(f, 1)
        Assert.Equal(row, ChangeForms.Texts(f, "TextBox106", "TextBox107"))

        ChangeForms.Click(f, "Button103")
        ChangeForms.PickDate(f, New Date(2005, 3, 9))
        Assert.Equal({"17", "3", "9"}, ChangeForms.Texts(f, "TextBox109", "TextBox110", "TextBox111"))
    End Sub

    <Fact>
    Public Sub RunModeMinusOneDisablesThePrintDialogButton()
        RunMode = -1
        Dim f As Form = ChangeForms.Open(New AppliForm11)
        Assert.False(f.Controls.Find("Button12", True)(0).Enabled)
        Assert.True(f.Controls.Find("Button11", True)(0).Enabled)
    End Sub
End Class

''' <summary>
''' Opens the plan-change application forms as MainForm does and works them through their own
''' controls; answers the print forms and print dialogs that they open modally.
''' </summary>
Public Module ChangeForms
    ''' <summary>The globals that MainForm's command line sets ("1 mode 1 2 テスト１ PDF"), then SysLoad.</summary>
    Public Sub Start(ByVal mode As Integer)
        RunMode = 1 : ApplicationMode = mode : SelectIndex = 1 : MaxRidgeNum = 2 : PrintSwitch = 0
        CurrentHousingName = "テスト１" : ApplicationName = DocumentsItem(mode - 1) : CurrentPrinterName = "PDF"
        SysLoad()
    End Sub

    Public Sub CloseAll()
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
            f.Dispose()
        Next
    End Sub

    Public Function Open(ByVal f As Form) As Form
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Public Function Texts(ByVal f As Form, ParamArray names() As String) As String()
        Return Array.ConvertAll(names, Function(n) f.Controls.Find(n, True)(0).Text)
    End Function

    ''' <summary>Types each value into its control and moves on with Enter, as the user does.</summary>
    Public Sub Type(ByVal f As Form, ByVal names() As String, ByVal values() As String)
        For i As Integer = 0 To names.Length - 1
            Dim c As Control = f.Controls.Find(names(i), True)(0)
            c.Focus()
            c.Text = values(i)
            Dim enter = c.GetType().GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            enter.Invoke(c, {New KeyPressEventArgs(ChrW(13))})
        Next
        Application.DoEvents()
    End Sub

    Public Sub Click(ByVal f As Form, ByVal name As String)
        CType(f.Controls.Find(name, True)(0), Button).PerformClick()
        Application.DoEvents()
    End Sub

    Public Sub Pick(ByVal f As Form, ByVal index As Integer)
        Dim list = CType(f.Controls.Find("ListBox1101", True)(0), ListBox)
        Assert.True(list.Visible)
        list.SelectedIndex = index
        Assert.False(list.Visible)
    End Sub

    Public Sub PickDate(ByVal f As Form, ByVal d As Date)
        Dim cal = CType(f.Controls.Find("MonthCalendar1", True)(0), MonthCalendar)
        Assert.True(cal.Visible)
        cal.GetType().GetMethod("OnDateSelected", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cal, {New DateRangeEventArgs(d, d)})
        Assert.False(cal.Visible)
    End Sub

    ''' <summary>
    ''' Clicks a preview button; the print form draws its first page, steps to its last page and is
    ''' closed with its own close button. Returns its page box at both ends, or none when it closed
    ''' without showing.
    ''' </summary>
    Public Function Preview(ByVal f As Form, ByVal button As String) As String()
        Dim pages As New List(Of String)
        WhileModal(Sub() Click(f, button),
                   Function(d As Form)
                       ' A print form with no page closes in its Load: its page box stays empty.
                       If Not d.GetType().Name.StartsWith("PrintForm") OrElse Texts(d, "TextBox1")(0) = "" Then Return False
                       d.Controls.Find("PrintPreviewControl1", True)(0).Refresh()
                       pages.Add(Texts(d, "TextBox1")(0))
                       Dim last As String
                       Do
                           last = Texts(d, "TextBox1")(0)
                           Click(d, "Button14")
                       Loop Until Texts(d, "TextBox1")(0) = last
                       pages.Add(last)
                       Click(d, "Button16")
                       Return True
                   End Function)
        Return pages.ToArray()
    End Function

    ''' <summary>Clicks a print button and answers the print dialog; True when the queue got a job.</summary>
    Public Function Print(ByVal f As Form, ByVal button As String) As Boolean
        Dim before As Integer = Jobs()
        WhileModal(Sub() Click(f, button),
                   Function(d As Form)
                       If d.GetType().Name <> "DialogForm" Then Return False
                       d.DialogResult = DialogResult.OK
                       Return True
                   End Function)
        Return Jobs() > before
    End Function

    Private Sub WhileModal(ByVal action As Action, ByVal answer As Func(Of Form, Boolean))
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each d As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                                   If d.Modal AndAlso d.Visible AndAlso answer(d) Then Exit For
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub

    Private Function Jobs() As Integer
        Dim p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("lpstat", "-W all -o PDF") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim n = p.StandardOutput.ReadToEnd().Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).Length
        p.WaitForExit()
        Return n
    End Function

    ''' <summary>Runs SQL on data\{db}.mdb (SQLite under the OleDb stand-in); returns the first row.</summary>
    Public Function Sql(ByVal db As String, ByVal command As String) As String()
        Using c = Common.DbProviderFactories.GetFactory("Mono.Data.Sqlite").CreateConnection()
            c.ConnectionString = "Data Source=" & Path.Combine("data", db & ".mdb")
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = command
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
End Module
