Imports MimeZa
Imports RenmeTec

' AppliForm02 (確認申請書・昇降機, mode 2) opened as RenmeTec's start opens it, and its PrintForm02.
Public Class AppliForm02Tests
    Implements IDisposable

    Private ReadOnly work As New WorkFolder

    Public Sub New()
        RunMode = 1 : ApplicationMode = KAKUNIN_SHOKOKI : MaxRidgeNum = 1
        CurrentHousingName = "テスト１" : ApplicationName = DocumentsItem(ApplicationMode - 1)
        CurrentPrinterName = "PDF"
        SysLoad()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        RunMode = 1 : SelectIndex = 0 : PrintSwitch = 0
        work.Dispose()
    End Sub

    ''' <summary>A new form of type T for the housing, shown and loaded.</summary>
    Friend Shared Function Open(Of T As {Form, New})(ByVal housing As Integer) As T
        SelectIndex = housing
        Dim f As New T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Open(ByVal housing As Integer) As AppliForm02
        Return Open(Of AppliForm02)(housing)
    End Function

    ''' <summary>Types into a field and leaves it for the next one, as the user does.</summary>
    Friend Shared Sub Type(ByVal f As Form, ByVal box As Control, ByVal text As String)
        box.Focus()
        box.Text = text
        f.SelectNextControl(box, True, True, True, True)
        Application.DoEvents()
    End Sub

    Friend Shared Sub Press(ByVal b As Button)
        b.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Runs action; each form of the named class that shows meanwhile is handed to handler.</summary>
    Friend Shared Sub WhenOpen(ByVal typeName As String, ByVal handler As Action(Of Form), ByVal action As Action)
        Dim seen As New List(Of Form)
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each o As Form In Application.OpenForms
                                   If o.GetType().Name = typeName AndAlso o.Visible AndAlso Not seen.Contains(o) Then
                                       seen.Add(o) : handler(o) : Exit For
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

    Private Shared Sub CloseAnswering(ByVal f As AppliForm02, ByVal answer As DialogResult)
        Dialogs.Answer(Sub() Press(f.Button15), answer)
    End Sub

    <Fact>
    Public Sub OpensEmptyTakesBothPagesSavesReopensAndPrints()
        Dim f As AppliForm02 = Open(7)
        Assert.Equal("", f.TextBox1001.Text)
        Type(f, f.TextBox1001, "建築主事　甲")
        Press(f.Button002)
        Assert.Equal("第二面", f.TextBox001.Text)
        Type(f, f.Edit2001, "設置　花子")
        Type(f, f.TextBox2107, "備考あり")
        Assert.Single(Dialogs.Answer(Sub() Press(f.Button15), DialogResult.Yes))

        f = Open(7)
        Assert.Equal("建築主事　甲", f.TextBox1001.Text)
        Press(f.Button002)
        Assert.Equal("設置　花子", f.Edit2001.Text)
        Assert.Equal("備考あり", f.TextBox2107.Text)

        Dim pages As String = ""
        WhenOpen("PrintForm02", Sub(p)
                                    pages = CType(p, PrintForm02).TextBox1.Text
                                    CType(p, PrintForm02).Button16.PerformClick()
                                End Sub, Sub() Press(f.Button11))
        Assert.Equal("1/3", pages)
        Assert.Equal("建築主事　甲", Layer64.Director)

        Layer65_1.Note = ""
        WhenOpen("DialogForm", Sub(d) d.DialogResult = DialogResult.OK, Sub() Press(f.Button12))
        Assert.Equal("備考あり", Layer65_1.Note)
        CloseAnswering(f, DialogResult.No)
    End Sub

    <Fact>
    Public Sub DeleteEmptiesOnlyThisHousingsPageAndNoKeepsTheStoredData()
        Dim f As AppliForm02 = Open(8)
        Type(f, f.TextBox1001, "他の物件")
        CloseAnswering(f, DialogResult.Yes)
        f = Open(7)
        Type(f, f.TextBox1001, "消す物件")
        Press(f.Button002)
        Type(f, f.Edit2001, "消す設置者")
        CloseAnswering(f, DialogResult.Yes)

        f = Open(7)
        Dialogs.Answer(Sub() Press(f.Button1), DialogResult.Yes)
        Assert.Equal("", f.TextBox1001.Text)
        Type(f, f.TextBox1005, "保存しない")
        Press(f.Button002)
        Dialogs.Answer(Sub() Press(f.Button1), DialogResult.Yes)
        Assert.Equal("", f.Edit2001.Text)
        CloseAnswering(f, DialogResult.No)

        f = Open(7)
        Assert.Equal("", f.TextBox1001.Text & f.TextBox1005.Text)
        Press(f.Button002)
        Assert.Equal("", f.Edit2001.Text)
        CloseAnswering(f, DialogResult.No)
        f = Open(8)
        Assert.Equal("他の物件", f.TextBox1001.Text)
        CloseAnswering(f, DialogResult.No)
    End Sub

    <Fact>
    Public Sub ReferencePickListAndPostalCodeFillTheFields()
        Dim f As AppliForm02 = Open(7)
        Dim r As DataRow = f.dsShinseikun.Table1.NewRow()
        r("HousingID") = 7 : r("Director") = "建築主事　乙" : r("Applicant") = "建築　一郎"
        f.dsShinseikun.Table1.Rows.Add(r)
        Dialogs.Answer(Sub() Press(f.Button4), DialogResult.OK)
        Assert.Equal("建築主事　乙", f.TextBox1001.Text)
        Assert.Equal("建築　一郎", f.TextBox1005.Text)

        Press(f.Button002)
        Press(f.Button2301)
        f.ListBox2201.SelectedIndex = 1
        Assert.Equal("鈴木　花子", f.Edit2001.Text)
        Assert.Equal("神奈川県", f.ComboBox2004.Text)
        Type(f, f.Mask2015, "1600023")
        Assert.Equal("東京都", f.ComboBox2016.Text)
        Assert.Equal("新宿区西新宿", f.TextBox2017.Text)
        CloseAnswering(f, DialogResult.No)
    End Sub

    <Fact>
    Public Sub InputModeBlocksPrintingAndAHousingWithoutDataHasNoPreview()
        RunMode = -1
        Dim f As AppliForm02 = Open(9)
        Assert.False(f.Button12.Enabled)
        CloseAnswering(f, DialogResult.No)

        Dim p As New PrintForm02
        p.Show()
        Application.DoEvents()
        Assert.True(p.IsDisposed)
    End Sub
End Class
