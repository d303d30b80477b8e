Imports MimeZa

' AppliForm23 (委任状, mode 23) and its PrintForm23, opened as MainForm opens them.
Public Class AppliForm23Tests
    Inherits WorkFolder

    ''' <summary>
    ''' Button3 starts a new letter. It shows two message boxes, each answered Yes, and their texts
    ''' are returned.
    ''' </summary>
    Private Function NewLetter(ByVal f As Form) As List(Of String)
        Return Dialogs.Answer(Sub() Click(f, "Button3"), DialogResult.Yes, DialogResult.Yes)
    End Function

    ''' <summary>Opens a pick list with its button and picks a row as a click on it does: selection, then Click.</summary>
    Private Sub Pick(ByVal f As Form, ByVal button As String, ByVal list As String, ByVal row As Integer)
        ' The button shows the list. Setting SelectedIndex and then Tick mimics a mouse pick,
        ' after which the list must be hidden.
        Click(f, button)
        CType(C(f, list), ListControl).SelectedIndex = row
        Tick(f, list)
        Assert.False(C(f, list).Visible)
    End Sub

    <Fact>
    Public Sub ALetterIsCreatedSavedReopenedPreviewedAndPrinted()
        Dim f = Open(Of AppliForm23)(ININJHO)
        ' Before any letter exists, Panel10 is disabled and the letter count in Label005 is 0.
        Assert.False(C(f, "Panel10").Enabled)
        Assert.Equal("0", C(f, "Label005").Text)
        NewLetter(f)
        Assert.True(C(f, "Panel10").Enabled)
        ' Each pick fills a group of fields from that list's row; the values checked after
        ' reopening come from rows 1, 2 and 2.
        Pick(f, "Button1001", "ListBox1101", 1)
        Pick(f, "Button1002", "ListBox1201", 2)
        Pick(f, "Button1003", "ListBox1301", 2)
        ' Tick toggles the check box and then raises Click, as a mouse click does.
        Tick(f, "CheckBox1002")
        Tick(f, "CheckBox1401")
        Assert.Contains("閉じる: 編集結果が保存されていません。保存しますか？", CloseSaving(f))

        f = Open(Of AppliForm23)(ININJHO)
        ' Label004 is the number of the letter shown, and Label005 is the number of letters saved.
        Assert.Equal("1", C(f, "Label004").Text)
        Assert.Equal("1", C(f, "Label005").Text)
        ' Label001 holds the year in two digits counted from 1988, so 2010 would show 22.
        Assert.Equal(Format(Now.Year - 1988, "00"), C(f, "Label001").Text)
        Assert.Equal("佐藤　一郎", C(f, "TextBox101").Text)
        Assert.Equal("山田　太郎", C(f, "TextBox127").Text)
        Assert.Equal({"佐藤建築設計事務所", "神奈川県", "横浜市中区山下町10番地", "東京都"}, {C(f, "TextBox108").Text, C(f, "ComboBox113").Text, C(f, "TextBox114").Text, C(f, "ComboBox125").Text})
        Assert.True(CType(C(f, "CheckBox1002"), CheckBox).Checked)
        ' After the reopen, the ticked CheckBox1002 and CheckBox1401 are checked, while
        ' CheckBox1001 and CheckBox1402 are not.
        Assert.False(CType(C(f, "CheckBox1001"), CheckBox).Checked)
        Assert.True(CType(C(f, "CheckBox1401"), CheckBox).Checked)
        Assert.False(CType(C(f, "CheckBox1402"), CheckBox).Checked)

        ' RepreName is emptied first, so the assert shows the preview copied the name; one letter
        ' gives one page.
        Layer90.RepreName = ""
        Assert.Equal("1/1", Preview(Of PrintForm23)(Sub() Click(f, "Button11")))
        Assert.Equal("佐藤　一郎", Layer90.RepreName)
        Assert.Equal("神奈川県", Layer90.Address0101)
        ' After the preview, Consignment2 and PrintFlag both hold 1.
        Assert.Equal(1, Layer90.Consignment2)
        Assert.Equal(1, Layer90.PrintFlag)

        ' Print clicks Button12, answers the print dialog with OK and checks that the PDF queue
        ' gained a job.
        Assert.True(FormActions.Print(f.Button12))
    End Sub

    <Fact>
    Public Sub EachLetterIsAPageAndDeletingOneKeepsTheOther()
        Dim f = Open(Of AppliForm23)(ININJHO)
        NewLetter(f)
        Type(f, "TextBox101", "一通目")
        ' A second letter becomes letter 2 and opens with empty fields.
        NewLetter(f)
        Assert.Equal("2", C(f, "Label004").Text)
        Assert.Equal("", C(f, "TextBox101").Text)
        Type(f, "TextBox101", "二通目")
        ' Button001 asks one question; with Yes, the first letter is shown again with its text
        ' intact.
        Dialogs.Answer(Sub() Click(f, "Button001"), DialogResult.Yes)
        Assert.Equal("一通目", C(f, "TextBox101").Text)
        CloseSaving(f)

        f = Open(Of AppliForm23)(ININJHO)
        Assert.Equal("2", C(f, "Label005").Text)
        ' Button2 deletes the letter shown after one Yes: the count drops from 2 to 1 and the
        ' second letter's text is shown.
        Dialogs.Answer(Sub() Click(f, "Button2"), DialogResult.Yes)
        Assert.Equal("1", C(f, "Label005").Text)
        Assert.Equal("二通目", C(f, "TextBox101").Text)

        ' No close followed the delete, yet a new form shows one letter, so the delete was stored
        ' at once.
        f = Open(Of AppliForm23)(ININJHO)
        Assert.Equal("1", C(f, "Label005").Text)
        Assert.Equal("二通目", C(f, "TextBox101").Text)
    End Sub

    <Fact>
    Public Sub APostalCodeFillsTheAgentsEmptyAddress()
        Dim f = Open(Of AppliForm23)(ININJHO)
        NewLetter(f)
        ' Typing the code into Mask109 and moving on fills the agent's empty prefecture and town
        ' from 231-0023.
        Type(f, "Mask109", "231-0023")
        Assert.Equal("神奈川県", C(f, "ComboBox110").Text)
        Assert.Equal("横浜市中区山下町", C(f, "TextBox111").Text)
    End Sub

    <Fact>
    Public Sub UncheckingOneOwnerBoxShowsTheOtherAsItIsStored()
        Dim f = Open(Of AppliForm23)(ININJHO)
        NewLetter(f)
        ' The first tick checks CheckBox1401 and the second unchecks it; after that, Label128
        ' shows 2 and CheckBox1402 is checked.
        Tick(f, "CheckBox1401")
        Tick(f, "CheckBox1401")
        Assert.Equal("2", C(f, "Label128").Text)
        Assert.Equal({False, True}, {CType(C(f, "CheckBox1401"), CheckBox).Checked, CType(C(f, "CheckBox1402"), CheckBox).Checked})
    End Sub
End Class
