Imports MimeZa
Imports RenmeTec

Public Class AppliForm04Tests
    Inherits WorkFolder

    <Fact>
    Public Sub EnteredPagesAreSavedOnCloseReopenedPreviewedAndPrinted()
        Dim f = Open(Of AppliForm04)(KAKUNIN_KOSAKUBUTSU10)
        Assert.Equal("", f.TextBox1001.Text)
        Type(f, "TextBox1001", "大阪市長")
        ' Button002 moves the form on to its next page. Edit2001 and TextBox2094 are asserted
        ' separately from TextBox1001, so each page is checked to round-trip on its own.
        Click(f, "Button002")
        Assert.Equal("", f.Edit2001.Text)
        Type(f, "Edit2001", "山田　太郎")
        Type(f, "TextBox2094", "30")
        ' Exactly one dialog must appear while the form closes with saving. A second prompt would
        ' fail Assert.Single.
        Assert.Single(CloseSaving(f))

        ' The form is opened again for the same application, so these values can only come from
        ' what the first form stored when it closed.
        f = Open(Of AppliForm04)(KAKUNIN_KOSAKUBUTSU10)
        Assert.Equal("大阪市長", f.TextBox1001.Text)
        Click(f, "Button002")
        Assert.Equal("山田　太郎", f.Edit2001.Text)
        Assert.Equal("30", f.TextBox2094.Text)

        ' The shared print layers are emptied first, so the three assertions after the preview
        ' pass only if the preview reloads them from the stored pages.
        Module1.Layer11.Director = "" : Module1.Layer12.OwnerName = "" : Module1.Layer12_1.StartDateYear = ""
        ' The preview's page indicator "1/3" means the first of three printed pages is shown.
        Assert.Equal("1/3", Preview(Of PrintForm04)(Sub() Click(f, "Button11")))
        Assert.Equal("大阪市長", Module1.Layer11.Director)
        Assert.Equal("山田　太郎", Module1.Layer12.OwnerName)
        Assert.Equal("30", Module1.Layer12_1.StartDateYear)
        Assert.True(FormActions.Print(f.Button12))
        f.Close()
    End Sub

    <Fact>
    Public Sub DeleteEmptiesThePageOfThisHousingOnly()
        Dim f = Open(Of AppliForm04)(KAKUNIN_KOSAKUBUTSU10)
        ' A Table11 row for housing 2 is added next to the current one and stored by the save on
        ' close. The delete on the current housing can then be checked to leave it alone.
        Dim r As DataRow = f.dsShinseikun.Table11.NewRow()
        r("HousingID") = 2 : r("Director") = "主事2"
        f.dsShinseikun.Table11.Rows.Add(r)
        Type(f, "TextBox1001", "主事1")
        CloseSaving(f)

        f = Open(Of AppliForm04)(KAKUNIN_KOSAKUBUTSU10)
        Assert.Equal("主事1", f.TextBox1001.Text)
        ' Answering Yes to the single confirmation deletes the page. The empty TextBox1001 right
        ' after shows that the form's fields are cleared at once.
        Assert.Single(Dialogs.Answer(Sub() Click(f, "Button1"), DialogResult.Yes))
        Assert.Equal("", f.TextBox1001.Text)
        ' Closing with No discards unsaved edits, so the next Open shows only what the delete
        ' itself wrote to the database.
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
        f = Open(Of AppliForm04)(KAKUNIN_KOSAKUBUTSU10)
        Assert.Equal("", f.TextBox1001.Text)
        Assert.Equal("主事2", f.dsShinseikun.Table11.Select("HousingID = 2")(0)("Director"))
        f.Close()
    End Sub

    <Fact>
    Public Sub ReferenceListCalendarAndPostalCodeFillTheirFields()
        Dim f = Open(Of AppliForm04)(KAKUNIN_KOSAKUBUTSU10)
        Dim r As DataRow = f.dsShinseikun.Table1.NewRow()
        r("HousingID") = 1 : r("Director") = "建築主事" : r("Applicant") = "山田　太郎"
        f.dsShinseikun.Table1.Rows.Add(r)
        ' Button4 copies the Table1 row of the same housing into the first page once the dialog is
        ' answered OK.
        Dialogs.Answer(Sub() Click(f, "Button4"), DialogResult.OK)
        Assert.Equal("建築主事", f.TextBox1001.Text)
        Assert.Equal("山田　太郎", f.TextBox1005.Text)

        Click(f, "Button1002")
        ' Setting SelectedIndex raises the list's selection handling, which writes two fields and
        ' hides the list again.
        f.ListBox1101.SelectedIndex = 0
        Assert.Equal("佐藤建築設計事務所", f.TextBox1005.Text)
        Assert.Equal("一級建築士　佐藤　一郎", f.TextBox1006.Text)
        Assert.False(f.ListBox1101.Visible)

        Click(f, "Button1001")
        ' The year is shown in the Japanese era count. For 2018 this is Heisei 30 (2018 − 1988),
        ' with month and day unchanged.
        PickDate(f.MonthCalendar1001, New Date(2018, 3, 5))
        Assert.Equal({"30", "3", "5"}, {f.TextBox1002.Text, f.TextBox1003.Text, f.TextBox1004.Text})

        Click(f, "Button002")
        ' Typing a complete postal code fills the prefecture combo box and the town field without
        ' any further click.
        Type(f, "Mask2003", "160-0023")
        Assert.Equal("東京都", f.ComboBox2004.Text)
        Assert.Equal("新宿区西新宿", f.TextBox2005.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ClearOnPageTwoUnchecksTheStructureBoxes()
        Dim f = Open(Of AppliForm04)(KAKUNIN_KOSAKUBUTSU10)
        Click(f, "Button002")
        ' Ticking CheckBox2089 also sets Label2088 to "4". The Clear button must reset both, so
        ' they are asserted as one pair.
        Tick(f, "CheckBox2089")
        Assert.Equal({"4", "True"}, {f.Label2088.Text, CStr(f.CheckBox2089.Checked)})
        Dialogs.Answer(Sub() Click(f, "Button2"), DialogResult.Yes)
        Assert.Equal({"", "False"}, {f.Label2088.Text, CStr(f.CheckBox2089.Checked)})
        f.Close()
    End Sub
End Class
