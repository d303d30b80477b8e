Imports MimeZa

' AppliForm13 (計画変更確認申請書・工作物14号, mode 13) and its PrintForm13, opened as MainForm opens them.
Public Class AppliForm13Tests
    Inherits WorkFolder

    ''' <summary>
    ''' Returns the twelve controls in Values order. Index 10 is the ComboBox, and TextBox102 to
    ''' TextBox104 hold the date.
    ''' </summary>
    Private Shared Function Fields(ByVal f As AppliForm13) As Control()
        Return {f.TextBox101, f.TextBox102, f.TextBox103, f.TextBox104, f.TextBox105, f.TextBox106, f.TextBox107, f.TextBox108, f.TextBox109, f.TextBox110, f.ComboBox111, f.TextBox112}
    End Function

    ''' <summary>
    ''' Holds one text per entry of Fields. A change in length of either array breaks the loop and
    ''' the comparison.
    ''' </summary>
    Private Shared ReadOnly Values() As String = {"建築主事", "18", "4", "1", "山田　太郎", "代表取締役", "第４５６号", "17", "12", "24", "北海道知事", "広告塔の高さの変更"}

    <Fact>
    Public Sub TakesSavesReopensPreviewsAndPrintsTheApplication()
        ' The blank check that follows holds only while this mode has nothing stored for the
        ' housing.
        Dim f = Open(Of AppliForm13)(HENKO_KOSAKUBUTSU14)
        Assert.All(Fields(f), Sub(c) Assert.Equal("", c.Text))
        ' Each value goes into the control at the same index, typed by its name.
        For i As Integer = 0 To Values.Length - 1
            Type(f, Fields(f)(i).Name, Values(i))
        Next
        ' The only dialog is the unsaved prompt. Yes saves before closing.
        Assert.Equal({"閉じる: 編集結果が保存されていません。保存しますか？"}, Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.Yes))

        ' A fresh open must return every typed value in Fields order.
        f = Open(Of AppliForm13)(HENKO_KOSAKUBUTSU14)
        Assert.Equal(Values, Array.ConvertAll(Fields(f), Function(c) c.Text))

        ' The second face comes from the base application's Table14 and Table14-1: three pages.
        FormActions.Sql("Shinseikun", "INSERT INTO Table14 (HousingID, OwnerName) VALUES (1, '築造主')")
        ' Brackets are needed for the hyphenated name. Together with Table14, this row feeds the
        ' print's second face.
        FormActions.Sql("Shinseikun", "INSERT INTO [Table14-1] (HousingID, ConstName) VALUES (1, '施工者')")
        ' Cleared so the preview is shown to reload Director from the saved record.
        Layer18.Director = ""
        Assert.Equal("1/3", Preview(Of PrintForm13)(Sub() FormActions.Press(f.Button11)))
        Assert.Equal("建築主事", Layer18.Director)
        ' The ComboBox111 value arrives in BonderName.
        Assert.Equal("北海道知事", Layer18.BonderName)
        ' Comes from the Table14-1 row inserted above.
        Assert.Equal("施工者", Layer14_1.ConstName)

        ' Cleared again to check that printing loads the record independently.
        Layer18.Director = ""
        Assert.True(FormActions.Print(f.Button12))
        Assert.Equal("建築主事", Layer18.Director)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheStoredPageClearEmptiesItAndNoLeavesItUnsaved()
        ' One saved field leaves exactly one Table18 row for the delete.
        Dim f = Open(Of AppliForm13)(HENKO_KOSAKUBUTSU14)
        Type(f, "TextBox101", "建築主事")
        CloseSaving(f)

        f = Open(Of AppliForm13)(HENKO_KOSAKUBUTSU14)
        ' After Yes, Button1 deletes the Table18 row and blanks the field on screen.
        Dialogs.Answer(Sub() FormActions.Press(f.Button1), DialogResult.Yes)
        Assert.Equal({"0"}, FormActions.Sql("Shinseikun", "SELECT COUNT(*) FROM Table18"))
        Assert.Equal("", f.TextBox101.Text)
        ' The refill lets the clear be checked on all fields.
        For i As Integer = 0 To Values.Length - 1
            Type(f, Fields(f)(i).Name, Values(i))
        Next
        ' Button2 clears after Yes, and only the screen is checked.
        Dialogs.Answer(Sub() FormActions.Press(f.Button2), DialogResult.Yes)
        Assert.All(Fields(f), Sub(c) Assert.Equal("", c.Text))
        ' Closing with No drops this edit, so TextBox101 is blank after reopening.
        Type(f, "TextBox101", "別の主事")
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.No)

        f = Open(Of AppliForm13)(HENKO_KOSAKUBUTSU14)
        Assert.Equal("", f.TextBox101.Text)
        ' Nothing stored for this housing: the PrintForm has no page and closes at once.
        Assert.True(String.IsNullOrEmpty(Preview(Of PrintForm13)(Sub() FormActions.Press(f.Button11))))
    End Sub

    <Fact>
    Public Sub ReferenceListAndCalendarFillTheirFields()
        Dim f = Open(Of AppliForm13)(HENKO_KOSAKUBUTSU14)
        ' Closing unsaved leaves only the inserted Table1 rows for Button4 to copy.
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.No)
        ' Housing 2's row must not be used. Its 他 values would otherwise show.
        FormActions.Sql("Shinseikun", "INSERT INTO Table1 (HousingID, Director, Applicant, Applicant2) VALUES (2, '他の主事', '他', '他')")
        FormActions.Sql("Shinseikun", "INSERT INTO Table1 (HousingID, Director, Applicant) VALUES (1, '主事Ａ', '申請者Ａ')")

        f = Open(Of AppliForm13)(HENKO_KOSAKUBUTSU14)
        ' After OK, Button4 puts housing 1's Director into TextBox101 and Applicant into
        ' TextBox105. TextBox106 stays empty for lack of Applicant2.
        Dialogs.Answer(Sub() FormActions.Press(f.Button4), DialogResult.OK)
        Assert.Equal({"主事Ａ", "申請者Ａ", ""}, {f.TextBox101.Text, f.TextBox105.Text, f.TextBox106.Text})

        FormActions.Press(f.Button102)
        f.ListBox1101.SelectedIndex = 1
        ' List index 1 must match the second ShareTBL5 row in Name order.
        Assert.Equal(FormActions.Sql("ShinSei", "SELECT Name, Name2 FROM ShareTBL5 ORDER BY Name LIMIT 1 OFFSET 1"), {f.TextBox105.Text, f.TextBox106.Text})

        ' Button101 opens the calendar. Its pick of 2005-03-09 gives 17, 3, 9, with the year
        ' counted in the era.
        FormActions.Press(f.Button101)
        PickDate(f.MonthCalendar1, New Date(2005, 3, 9))
        Assert.Equal({"17", "3", "9"}, {f.TextBox102.Text, f.TextBox103.Text, f.TextBox104.Text})
    End Sub
End Class
