Imports MimeZa
Imports RenmeTec

' AppliForm03 (確認申請書・昇降機以外の建築設備, mode 3) opened as RenmeTec's start opens it, and
' its PrintForm03.
Public Class AppliForm03Tests
    Inherits WorkFolder

    <Fact>
    Public Sub OpensEmptyTakesBothPagesSavesReopensAndPrints()
        Dim f = Open(Of AppliForm03)(KAKUNIN_SHOKOKIIGAI)
        Assert.Equal("", C(f, "TextBox1001").Text)
        Type(f, "TextBox1001", "建築主事　丙")
        Click(f, "Button002")
        Type(f, "Edit2001", "設置　三郎")
        Type(f, "TextBox2101", "設備の備考")
        ' Closing with unsaved edits must raise exactly one prompt, and the edits are stored.
        Assert.Single(CloseSaving(f))

        f = Open(Of AppliForm03)(KAKUNIN_SHOKOKIIGAI)
        Assert.Equal("建築主事　丙", C(f, "TextBox1001").Text)
        Click(f, "Button002")
        Assert.Equal("設置　三郎", C(f, "Edit2001").Text)
        Assert.Equal("設備の備考", C(f, "TextBox2101").Text)
        ' With this data the PrintForm03 preview reports three pages, and Layer66 takes page one's
        ' director.
        Assert.Equal("1/3", Preview(Of PrintForm03)(Sub() Click(f, "Button11")))
        Assert.Equal("建築主事　丙", Layer66.Director)

        ' Note is blanked so the print check only passes if printing writes the page-two remark
        ' into Layer67_1 again.
        Layer67_1.Note = ""
        Assert.True(FormActions.Print(f.Button12))
        Assert.Equal("設備の備考", Layer67_1.Note)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
    End Sub

    <Fact>
    Public Sub DeleteReferencePickListAndPostalCode()
        ' Another record is saved first under OpenFor(4) so the delete can be shown to leave it
        ' alone.
        Dim f = OpenFor(Of AppliForm03)(4)
        Type(f, "TextBox1001", "他の物件")
        CloseSaving(f)
        f = Open(Of AppliForm03)(KAKUNIN_SHOKOKIIGAI)
        Type(f, "TextBox1001", "消す物件")
        CloseSaving(f)

        f = Open(Of AppliForm03)(KAKUNIN_SHOKOKIIGAI)
        ' The delete, answered Yes, is stored at once: the reopen after a No at close still finds
        ' page one empty.
        Dialogs.Answer(Sub() Click(f, "Button1"), DialogResult.Yes)
        Assert.Equal("", C(f, "TextBox1001").Text)
        ' A Table1 row added only in memory is what Button4's pick dialog offers, and OK copies
        ' its Director to page one.
        Dim r As DataRow = f.dsShinseikun.Table1.NewRow()
        r("HousingID") = 1 : r("Director") = "建築主事　丁"
        f.dsShinseikun.Table1.Rows.Add(r)
        Dialogs.Answer(Sub() Click(f, "Button4"), DialogResult.OK)
        Assert.Equal("建築主事　丁", C(f, "TextBox1001").Text)
        Click(f, "Button002")
        Click(f, "Button2301")
        ' Setting SelectedIndex from code fills the owner fields, just as a pick in ListBox2201
        ' does.
        f.ListBox2201.SelectedIndex = 2
        Assert.Equal("山田　太郎", C(f, "Edit2001").Text)
        Type(f, "Mask2015", "2310023")
        Assert.Equal("横浜市中区山下町", C(f, "TextBox2017").Text)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)

        f = Open(Of AppliForm03)(KAKUNIN_SHOKOKIIGAI)
        Assert.Equal("", C(f, "TextBox1001").Text)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
        f = OpenFor(Of AppliForm03)(4)
        Assert.Equal("他の物件", C(f, "TextBox1001").Text)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
    End Sub

    <Fact>
    Public Sub AHousingWithoutDataClosesQuietly()
        Dim f = Open(Of AppliForm03)(KAKUNIN_SHOKOKIIGAI)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)

        Dim p As New PrintForm03
        Dim faults As New List(Of Exception)
        ' Exceptions raised on the UI thread during Show and DoEvents go to
        ' Application.ThreadException, so recording them shows whether the form closed without a
        ' fault.
        Dim record As Threading.ThreadExceptionEventHandler = Sub(s, e) faults.Add(e.Exception)
        AddHandler Application.ThreadException, record
        Try
            p.Show()
            Application.DoEvents()
        Finally
            ' The handler is removed in Finally because Application.ThreadException is shared, and
            ' a handler left on it would keep collecting exceptions from later tests.
            RemoveHandler Application.ThreadException, record
        End Try
        Assert.True(p.IsDisposed)
        Assert.Empty(faults)
    End Sub
End Class
