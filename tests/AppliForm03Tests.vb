Imports MimeZa
Imports RenmeTec
Imports Tests.AppliForm02Tests

' AppliForm03 (確認申請書・昇降機以外の建築設備, mode 3) opened as RenmeTec's start opens it, and
' its PrintForm03.
Public Class AppliForm03Tests
    Implements IDisposable

    Private ReadOnly work As New WorkFolder

    Public Sub New()
        RunMode = 1 : ApplicationMode = KAKUNIN_SHOKOKIIGAI : MaxRidgeNum = 1
        CurrentHousingName = "テスト２" : ApplicationName = DocumentsItem(ApplicationMode - 1)
        CurrentPrinterName = "PDF"
        SysLoad()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        RunMode = 1 : SelectIndex = 0 : PrintSwitch = 0
        work.Dispose()
    End Sub

    Private Shared Sub CloseAnswering(ByVal f As AppliForm03, ByVal answer As DialogResult)
        Dialogs.Answer(Sub() Press(f.Button15), answer)
    End Sub

    <Fact>
    Public Sub OpensEmptyTakesBothPagesSavesReopensAndPrints()
        Dim f As AppliForm03 = Open(Of AppliForm03)(3)
        Assert.Equal("", f.TextBox1001.Text)
        Type(f, f.TextBox1001, "建築主事　丙")
        Press(f.Button002)
        Type(f, f.Edit2001, "設置　三郎")
        Type(f, f.TextBox2101, "設備の備考")
        Assert.Single(Dialogs.Answer(Sub() Press(f.Button15), DialogResult.Yes))

        f = Open(Of AppliForm03)(3)
        Assert.Equal("建築主事　丙", f.TextBox1001.Text)
        Press(f.Button002)
        Assert.Equal("設置　三郎", f.Edit2001.Text)
        Assert.Equal("設備の備考", f.TextBox2101.Text)

        Dim pages As String = ""
        WhenOpen("PrintForm03", Sub(p)
                                    pages = CType(p, PrintForm03).TextBox1.Text
                                    CType(p, PrintForm03).Button16.PerformClick()
                                End Sub, Sub() Press(f.Button11))
        Assert.Equal("1/3", pages)
        Assert.Equal("建築主事　丙", Layer66.Director)

        Layer67_1.Note = ""
        WhenOpen("DialogForm", Sub(d) d.DialogResult = DialogResult.OK, Sub() Press(f.Button12))
        Assert.Equal("設備の備考", Layer67_1.Note)
        CloseAnswering(f, DialogResult.No)
    End Sub

    <Fact>
    Public Sub DeleteReferencePickListAndPostalCode()
        Dim f As AppliForm03 = Open(Of AppliForm03)(4)
        Type(f, f.TextBox1001, "他の物件")
        CloseAnswering(f, DialogResult.Yes)
        f = Open(Of AppliForm03)(3)
        Type(f, f.TextBox1001, "消す物件")
        CloseAnswering(f, DialogResult.Yes)

        f = Open(Of AppliForm03)(3)
        Dialogs.Answer(Sub() Press(f.Button1), DialogResult.Yes)
        Assert.Equal("", f.TextBox1001.Text)
        Dim r As DataRow = f.dsShinseikun.Table1.NewRow()
        r("HousingID") = 3 : r("Director") = "建築主事　丁"
        f.dsShinseikun.Table1.Rows.Add(r)
        Dialogs.Answer(Sub() Press(f.Button4), DialogResult.OK)
        Assert.Equal("建築主事　丁", f.TextBox1001.Text)
        Press(f.Button002)
        Press(f.Button2301)
        f.ListBox2201.SelectedIndex = 2
        Assert.Equal("山田　太郎", f.Edit2001.Text)
        Type(f, f.Mask2015, "2310023")
        Assert.Equal("横浜市中区山下町", f.TextBox2017.Text)
        CloseAnswering(f, DialogResult.No)

        f = Open(Of AppliForm03)(3)
        Assert.Equal("", f.TextBox1001.Text)
        CloseAnswering(f, DialogResult.No)
        f = Open(Of AppliForm03)(4)
        Assert.Equal("他の物件", f.TextBox1001.Text)
        CloseAnswering(f, DialogResult.No)
    End Sub

    <Fact>
    Public Sub InputModeBlocksPrintingAndAHousingWithoutDataClosesQuietly()
        RunMode = -1
        Dim f As AppliForm03 = Open(Of AppliForm03)(5)
        Assert.False(f.Button12.Enabled)
        CloseAnswering(f, DialogResult.No)

        Dim p As New PrintForm03
        Dim faults As New List(Of Exception)
        Dim record As Threading.ThreadExceptionEventHandler = Sub(s, e) faults.Add(e.Exception)
        AddHandler Application.ThreadException, record
        Try
            p.Show()
            Application.DoEvents()
        Finally
            RemoveHandler Application.ThreadException, record
        End Try
        Assert.True(p.IsDisposed)
        Assert.Empty(faults)
    End Sub
End Class
