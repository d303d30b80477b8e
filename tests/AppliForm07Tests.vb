Imports MimeZa
Imports RenmeTec

' AppliForm07 (中間検査申請書, mode 7) and its PrintForm07, opened as RenmeTec's start opens them.
Public Class AppliForm07Tests
    Inherits WorkFolder

    <Fact>
    Public Sub EnteredPagesSaveReopenPreviewAndPrint()
        Dim f = Open(Of AppliForm07)(CHUKAN_KENSA)
        Assert.Equal("", f.TextBox101.Text)
        ' Text is set directly here, and FormActions.Press drives the buttons instead of Type and
        ' Click.
        f.TextBox101.Text = "建築主事"
        FormActions.Press(f.Button002)
        f.Edit2001.Text = "山田太郎"
        Type(f, "Mask2003", "100-0005")
        FormActions.Press(f.Button002)
        ' The address from the postal code is checked only after the page change, once the page
        ' has been left.
        Assert.Equal("千代田区丸の内", f.TextBox2005.Text)
        f.TextBox319.Text = "基礎工事"
        FormActions.Press(f.Button002)
        f.TextBox401.Text = "敷地" : f.TextBox424.Text = "報告" : f.TextBox455.Text = "備考"
        ' The array equality demands exactly one dialog on close, the unsaved-changes question.
        ' Answering Yes saves all four pages.
        Assert.Equal({"閉じる: 編集結果が保存されていません。保存しますか？"}, Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.Yes))

        f = Open(Of AppliForm07)(CHUKAN_KENSA)
        Assert.Equal("建築主事", f.TextBox101.Text)
        FormActions.Press(f.Button002)
        Assert.Equal({"山田太郎", "千代田区丸の内"}, {f.Edit2001.Text, f.TextBox2005.Text})
        FormActions.Press(f.Button002)
        Assert.Equal("基礎工事", f.TextBox319.Text)
        FormActions.Press(f.Button002)
        Assert.Equal({"敷地", "報告", "備考"}, {f.TextBox401.Text, f.TextBox424.Text, f.TextBox455.Text})

        ' Layer34_2.Note is cleared before the preview and again before the print, so each path
        ' must reload the note on its own.
        Layer34_2.Note = ""
        Assert.Equal("1/6", Preview(Of PrintForm07)(Sub() FormActions.Press(f.Button11)))
        Assert.Equal({"建築主事", "山田太郎", "基礎工事", "備考"}, {Layer31.Director, Layer32.OwnerName, Layer33.SpecProcessName, Layer34_2.Note})
        Layer34_2.Note = ""
        Assert.True(FormActions.Print(f.Button12))
        Assert.Equal("備考", Layer34_2.Note)
        f.TextBox455.Text = "備考２"
        ' Button001 goes back one page from page four to page three, where TextBox319 lives. Both
        ' edits are then saved by closing with Yes.
        FormActions.Press(f.Button001)
        f.TextBox319.Text = "杭工事"
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.Yes)
        ' The query returns one row, SpecProcessName of Table33 with the Note from Table34-2
        ' beside it. Both must hold the edits made after printing.
        Assert.Equal({"杭工事", "備考２"}, FormActions.Sql("Shinseikun", "SELECT SpecProcessName, (SELECT [Note] FROM [Table34-2]) FROM Table33"))
    End Sub

    <Fact>
    Public Sub EachWorkTypeKeepsItsOwnPagesAndDeleteEmptiesOne()
        Dim f = Open(Of AppliForm07)(CHUKAN_KENSA)
        ' Selecting combo index 1 switches to the second work type. Its pages are stored under
        ' Item = 2, as the later queries show, apart from index 0.
        f.ComboBox1000.SelectedIndex = 1
        f.TextBox101.Text = "設備の主事"
        FormActions.Press(f.Button002)
        f.Edit2001.Text = "設備の建築主"
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.Yes)

        f = Open(Of AppliForm07)(CHUKAN_KENSA)
        ' On reopening, the first work type is shown. It stays empty because only the second type
        ' was filled.
        Assert.Equal("", f.TextBox101.Text)
        f.ComboBox1000.SelectedIndex = 1
        Assert.Equal("設備の主事", f.TextBox101.Text)
        Assert.Equal({"削除: 第一面のデータを削除します。"}, Dialogs.Answer(Sub() FormActions.Press(f.Button3), DialogResult.Yes))
        Assert.Equal("", f.TextBox101.Text)
        ' The query checks in the database that the page-one delete left no Director for Item 2 in
        ' Table31, not just on screen.
        Assert.Empty(FormActions.Sql("Shinseikun", "SELECT Director FROM Table31 WHERE Item = 2 AND Director IS NOT NULL"))
        FormActions.Press(f.Button002)
        Assert.Equal({"削除: 第二面のデータを削除します。"}, Dialogs.Answer(Sub() FormActions.Press(f.Button3), DialogResult.Yes))
        ' The page-two delete must empty the Item 2 rows in both Table32 and Table32-1. UNION ALL
        ' fails the check if either keeps a row.
        Assert.Empty(FormActions.Sql("Shinseikun", "SELECT ID FROM Table32 WHERE Item = 2 UNION ALL SELECT ID FROM [Table32-1] WHERE Item = 2"))
    End Sub

    <Fact>
    Public Sub ReferenceAndPickListCopyStoredData()
        Dim f = Open(Of AppliForm07)(CHUKAN_KENSA)
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.No)
        FormActions.Sql("Shinseikun", "INSERT INTO Table1 (HousingID, Director, Applicant, Applicant2) VALUES (1, '主事Ａ', '申請者Ａ', '申請者Ｂ')")
        ' The reference reads two tables. Table1 gives the director and both applicants, and
        ' Table2-1 gives the name copied into TextBox107.
        FormActions.Sql("Shinseikun", "INSERT INTO [Table2-1] (HousingID, Super1Name) VALUES (1, '監理者Ａ')")
        f = Open(Of AppliForm07)(CHUKAN_KENSA)
        Dialogs.Answer(Sub() FormActions.Press(f.Button1), DialogResult.OK)
        Assert.Equal({"主事Ａ", "申請者Ａ", "申請者Ｂ", "監理者Ａ"}, {f.TextBox101.Text, f.TextBox105.Text, f.TextBox106.Text, f.TextBox107.Text})
        ' Nothing of this application is stored yet: the PrintForm has no page and closes at once.
        Assert.True(String.IsNullOrEmpty(Preview(Of PrintForm07)(Sub() FormActions.Press(f.Button11))))

        ' The owner list (Button2301) writes the picked ShareTBL1 row into the owner lines.
        FormActions.Press(f.Button002)
        FormActions.Press(f.Button2301)
        Assert.True(f.ListBox2201.Visible)
        f.ListBox2201.SelectedIndex = 1
        ' The expected row is the second one in Kana order. Index 1 of the list must therefore
        ' correspond to the ShareTBL1 rows sorted by Kana.
        Assert.Equal(FormActions.Sql("ShinSei", "SELECT Name, Kana FROM ShareTBL1 ORDER BY Kana LIMIT 1 OFFSET 1"), {f.Edit2001.Text, f.TextBox2002.Text})
        Assert.False(f.ListBox2201.Visible)
    End Sub

    ''' <summary>The fourth designer's name is stored in its own column, and the second inspection's second inspector is printed.</summary>
    <Fact>
    Public Sub FourthDesignerAndSecondInspectorNamesAreKept()
        Dim f = Open(Of AppliForm07)(CHUKAN_KENSA)
        FormActions.Press(f.Button002)
        f.TextBox2061.Text = "設計四郎"
        FormActions.Press(f.Button002)
        f.TextBox340.Text = "検査一郎" : f.TextBox341.Text = "検査二郎"
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.Yes)
        ' The fourth designer's name must land in Designer4Name, and Designer4Quolification must
        ' stay empty.
        Assert.Equal({"設計四郎", ""}, FormActions.Sql("Shinseikun", "SELECT Designer4Name, Designer4Quolification FROM Table32"))

        f = Open(Of AppliForm07)(CHUKAN_KENSA)
        Preview(Of PrintForm07)(Sub() FormActions.Press(f.Button11))
        ' The preview copies both names typed for the second inspection into Layer33.
        Assert.Equal({"検査一郎", "検査二郎"}, {Layer33.Inspec02Name1, Layer33.Inspec02Name2})
    End Sub
End Class
