Imports MimeZa
Imports RenmeTec

' AppliForm02 (確認申請書・昇降機, mode 2) opened as RenmeTec's start opens it, and its PrintForm02.
Public Class AppliForm02Tests
    Inherits WorkFolder

    <Fact>
    Public Sub OpensEmptyTakesBothPagesSavesReopensAndPrints()
        Dim f = Open(Of AppliForm02)(KAKUNIN_SHOKOKI)
        Assert.Equal("", C(f, "TextBox1001").Text)
        Type(f, "TextBox1001", "建築主事　甲")
        Click(f, "Button002")
        ' Button002 moves to page two, whose TextBox001 heading reads 第二面.
        Assert.Equal("第二面", C(f, "TextBox001").Text)
        Type(f, "Edit2001", "設置　花子")
        Type(f, "TextBox2107", "備考あり")
        ' Closing with unsaved edits must raise exactly one prompt, and the edits are stored.
        Assert.Single(CloseSaving(f))

        f = Open(Of AppliForm02)(KAKUNIN_SHOKOKI)
        Assert.Equal("建築主事　甲", C(f, "TextBox1001").Text)
        Click(f, "Button002")
        Assert.Equal("設置　花子", C(f, "Edit2001").Text)
        Assert.Equal("備考あり", C(f, "TextBox2107").Text)
        ' With this data the PrintForm02 preview reports three pages.
        Assert.Equal("1/3", Preview(Of PrintForm02)(Sub() Click(f, "Button11")))
        Assert.Equal("建築主事　甲", Layer64.Director)

        ' Note is blanked so the print check only passes if printing writes the page-two remark
        ' into Layer65_1 again.
        Layer65_1.Note = ""
        Assert.True(FormActions.Print(f.Button12))
        Assert.Equal("備考あり", Layer65_1.Note)
        ' Closing with No stores nothing, and nothing was changed after the reopen.
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
    End Sub

    <Fact>
    Public Sub DeleteEmptiesOnlyThisHousingsPageAndNoKeepsTheStoredData()
        Dim f = Open(Of AppliForm02)(KAKUNIN_SHOKOKI)
        Type(f, "TextBox1001", "消す物件")
        Click(f, "Button002")
        Type(f, "Edit2001", "消す設置者")
        CloseSaving(f)
        ' A second record is saved under OpenFor(8) so the deletes below can be shown to leave it
        ' alone.
        f = OpenFor(Of AppliForm02)(8)
        Type(f, "TextBox1001", "他の物件")
        CloseSaving(f)

        f = OpenFor(Of AppliForm02)(1)
        Dialogs.Answer(Sub() Click(f, "Button1"), DialogResult.Yes)
        Assert.Equal("", C(f, "TextBox1001").Text)
        Type(f, "TextBox1005", "保存しない")
        Click(f, "Button002")
        Dialogs.Answer(Sub() Click(f, "Button1"), DialogResult.Yes)
        Assert.Equal("", C(f, "Edit2001").Text)
        ' The close is answered No, yet the reopen below finds both pages empty. The deletes were
        ' stored at once, while the text typed into TextBox1005 afterwards was discarded.
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)

        f = OpenFor(Of AppliForm02)(1)
        Assert.Equal("", C(f, "TextBox1001").Text & C(f, "TextBox1005").Text)
        Click(f, "Button002")
        Assert.Equal("", C(f, "Edit2001").Text)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
        f = OpenFor(Of AppliForm02)(8)
        Assert.Equal("他の物件", C(f, "TextBox1001").Text)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
    End Sub

    <Fact>
    Public Sub ReferencePickListAndPostalCodeFillTheFields()
        Dim f = Open(Of AppliForm02)(KAKUNIN_SHOKOKI)
        ' The pick dialog of Button4 offers the rows of Table1, so a row added only in memory is
        ' enough; OK copies its Director and Applicant to page one.
        Dim r As DataRow = f.dsShinseikun.Table1.NewRow()
        r("HousingID") = 1 : r("Director") = "建築主事　乙" : r("Applicant") = "建築　一郎"
        f.dsShinseikun.Table1.Rows.Add(r)
        Dialogs.Answer(Sub() Click(f, "Button4"), DialogResult.OK)
        Assert.Equal("建築主事　乙", C(f, "TextBox1001").Text)
        Assert.Equal("建築　一郎", C(f, "TextBox1005").Text)

        Click(f, "Button002")
        Click(f, "Button2301")
        ' Setting SelectedIndex from code fills the owner fields, just as a pick in ListBox2201
        ' does.
        f.ListBox2201.SelectedIndex = 1
        Assert.Equal("鈴木　花子", C(f, "Edit2001").Text)
        Assert.Equal("神奈川県", C(f, "ComboBox2004").Text)
        ' A postal code typed without a hyphen is looked up just like one with a hyphen.
        Type(f, "Mask2015", "1600023")
        Assert.Equal("東京都", C(f, "ComboBox2016").Text)
        Assert.Equal("新宿区西新宿", C(f, "TextBox2017").Text)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
    End Sub

    <Fact>
    Public Sub AHousingWithoutDataHasNoPreview()
        Dim f = Open(Of AppliForm02)(KAKUNIN_SHOKOKI)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)

        Dim p As New PrintForm02
        p.Show()
        ' DoEvents lets the form's pending work run. With no stored data, because the close above
        ' answered No, the preview form disposes itself.
        Application.DoEvents()
        Assert.True(p.IsDisposed)
    End Sub
End Class
