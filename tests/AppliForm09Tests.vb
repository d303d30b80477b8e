Imports MimeZa

' AppliForm09 (計画変更確認申請書・建築物, mode 9) and its PrintForm09, opened as MainForm opens them.
Public Class AppliForm09Tests
    Implements IDisposable

    Private ReadOnly work As New WorkFolder

    Public Sub New()
        PlanChange.Start(9)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        PlanChange.CloseAll()
        work.Dispose()
    End Sub

    <Fact>
    Public Sub TakesSavesReopensPreviewsAndPrintsTheApplication()
        Dim f = PlanChange.Open(New AppliForm09)
        Assert.Equal("", f.TextBox101.Text)
        f.TextBox101.Text = "建築主事" : f.TextBox102.Text = "27" : f.TextBox105.Text = "山田　太郎"
        f.TextBox109.Text = "第１２３号" : f.ComboBox113.Text = "東京都知事" : f.TextBox114.Text = "階数の変更"

        Dim seen = Dialogs.Answer(Sub() PlanChange.Press(f.Button15), DialogResult.Yes)
        Assert.Equal({"閉じる: 編集結果が保存されていません。保存しますか？"}, seen)

        f = PlanChange.Open(New AppliForm09)
        Assert.Equal({"建築主事", "27", "山田　太郎", "第１２３号", "東京都知事", "階数の変更"},
                     {f.TextBox101.Text, f.TextBox102.Text, f.TextBox105.Text, f.TextBox109.Text, f.ComboBox113.Text, f.TextBox114.Text})

        Layer16.Director = ""
        Assert.Equal("1/1", PlanChange.Preview(f.Button11))
        Assert.Equal("建築主事", Layer16.Director)
        Assert.Equal("東京都知事", Layer16.BonderName)

        Layer16.Director = ""
        Assert.True(PlanChange.Print(f.Button12))
        Assert.Equal("建築主事", Layer16.Director)
    End Sub

    <Fact>
    Public Sub DeletePageRemovesTheStoredSheetAndNoLeavesItUnsaved()
        Dim f = PlanChange.Open(New AppliForm09)
        f.TextBox101.Text = "建築主事"
        Dialogs.Answer(Sub() PlanChange.Press(f.Button15), DialogResult.Yes)

        f = PlanChange.Open(New AppliForm09)
        Dialogs.Answer(Sub() PlanChange.Press(f.Button1), DialogResult.Yes)
        Assert.Equal("", f.TextBox101.Text)
        f.TextBox101.Text = "別の主事"
        Dialogs.Answer(Sub() PlanChange.Press(f.Button15), DialogResult.No)

        f = PlanChange.Open(New AppliForm09)
        Assert.Equal("", f.TextBox101.Text)
        ' Nothing stored for this housing: the PrintForm has no page and closes at once.
        Assert.Equal("", PlanChange.Preview(f.Button11))
    End Sub

    <Fact>
    Public Sub ReferenceCopiesTheBaseApplicationAndTheListPicksANameRow()
        Dim f = PlanChange.Open(New AppliForm09)
        Dialogs.Answer(Sub() PlanChange.Press(f.Button15), DialogResult.No)
        PlanChange.Sql("Shinseikun", "INSERT INTO Table1 (HousingID, Director, Applicant, Designer2) VALUES (1, '主事Ａ', '申請者Ａ', '設計者Ｂ')")
        PlanChange.Sql("Shinseikun", "INSERT INTO Table1 (HousingID, Director) VALUES (2, '他の物件')")

        f = PlanChange.Open(New AppliForm09)
        Dialogs.Answer(Sub() PlanChange.Press(f.Button4), DialogResult.OK)
        Assert.Equal({"主事Ａ", "申請者Ａ", "", "", "設計者Ｂ"}, {f.TextBox101.Text, f.TextBox105.Text, f.TextBox106.Text, f.TextBox107.Text, f.TextBox108.Text})

        ' The designer list (Button103) writes the picked ShareTBL5 row into the designer lines.
        PlanChange.Press(f.Button103)
        Assert.True(f.ListBox1101.Visible)
        f.ListBox1101.SelectedIndex = 2
        Dim row = PlanChange.Sql("ShinSei", "SELECT Name, Name2 FROM ShareTBL5 ORDER BY Name LIMIT 1 OFFSET 2")
        Assert.Equal(row, {f.TextBox107.Text, f.TextBox108.Text})
        Assert.False(f.ListBox1101.Visible)
    End Sub

    <Fact>
    Public Sub RunModeMinusOneDisablesPrintingOnOtherDocuments()
        RunMode = -1
        Dim f = PlanChange.Open(New AppliForm09)
        Assert.False(f.Button12.Enabled)
        Assert.True(f.Button11.Enabled)
    End Sub
End Class

''' <summary>
''' Opens the plan-change forms (modes 9 and 10) as MainForm does and drives them through their
''' own controls; answers the print forms and print dialogs that they open modally.
''' </summary>
Public Module PlanChange
    ''' <summary>The globals that MainForm's command line sets ("1 mode 1 2 テスト１ PDF"), then SysLoad.</summary>
    Public Sub Start(ByVal mode As Integer)
        RunMode = 1 : ApplicationMode = mode : SelectIndex = 1 : MaxRidgeNum = 2 : PrintSwitch = 0
        CurrentHousingName = "テスト１" : ApplicationName = DocumentsItem(mode - 1) : CurrentPrinterName = "PDF"
        SysLoad()
    End Sub

    Public Sub CloseAll()
        Dim open As New List(Of Form)
        For Each f As Form In Application.OpenForms
            open.Add(f)
        Next
        For Each f As Form In open
            f.Dispose()
        Next
    End Sub

    Public Function Open(Of T As Form)(ByVal f As T) As T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>A click as the mouse gives it: the button takes the focus (the edited box hands its value on), then clicks.</summary>
    Public Sub Press(ByVal button As Button)
        button.Focus()
        button.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks a preview button; once the PrintForm shows, draws its preview and closes it with its
    ''' close button. Returns its page box ("1/1"), or "" when it closed without showing.
    ''' </summary>
    Public Function Preview(ByVal button As Button) As String
        Dim pages As String = ""
        WhileOpen(Sub() Press(button),
                  Function(d As Form)
                      If Not d.GetType().Name.StartsWith("PrintForm") Then Return False
                      d.Controls.Find("PrintPreviewControl1", True)(0).Refresh()
                      pages = d.Controls.Find("TextBox1", True)(0).Text
                      CType(d.Controls.Find("Button16", True)(0), Button).PerformClick()
                      Return True
                  End Function)
        Return pages
    End Function

    ''' <summary>
    ''' Clicks a print button and answers the print dialog with OK; the PrintForm then prints to
    ''' CurrentPrinterName and closes. True when the print queue got a new job.
    ''' </summary>
    Public Function Print(ByVal button As Button) As Boolean
        Dim before As Integer = Jobs()
        WhileOpen(Sub() Press(button),
                  Function(d As Form)
                      If d.GetType().Name <> "DialogForm" Then Return False
                      d.DialogResult = DialogResult.OK
                      Return True
                  End Function)
        Return Jobs() > before
    End Function

    ''' <summary>Runs the action while a timer hands each modal form that shows to answer.</summary>
    Private Sub WhileOpen(ByVal action As Action, ByVal answer As Func(Of Form, Boolean))
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms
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
        Dim lines = p.StandardOutput.ReadToEnd().Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).Length
        p.WaitForExit()
        Return lines
    End Function

    ''' <summary>Runs SQL on data\{db}.mdb (SQLite under the OleDb stand-in); returns the first row.</summary>
    Public Function Sql(ByVal db As String, ByVal command As String) As String()
        Dim factory = Common.DbProviderFactories.GetFactory("Mono.Data.Sqlite")
        Using c = factory.CreateConnection()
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
