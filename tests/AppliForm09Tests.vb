Imports MimeZa

' AppliForm09 (計画変更確認申請書・建築物, mode 9) and its PrintForm09, opened as MainForm opens them.
Public Class AppliForm09Tests
    Inherits WorkFolder

    <Fact>
    Public Sub TakesSavesReopensPreviewsAndPrintsTheApplication()
        Dim f = Open(Of AppliForm09)(HENKO_KENCHIKUBUTSU)
        Assert.Equal("", f.TextBox101.Text)
        ' All six fields sit on the form's single page, which is why the preview later reports
        ' "1/1".
        f.TextBox101.Text = "建築主事" : f.TextBox102.Text = "27" : f.TextBox105.Text = "山田　太郎"
        f.TextBox109.Text = "第１２３号" : f.ComboBox113.Text = "東京都知事" : f.TextBox114.Text = "階数の変更"

        ' seen collects the texts of the dialogs shown while the form closes.
        Dim seen = Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.Yes)
        Assert.Equal({"閉じる: 編集結果が保存されていません。保存しますか？"}, seen)

        f = Open(Of AppliForm09)(HENKO_KENCHIKUBUTSU)
        Assert.Equal({"建築主事", "27", "山田　太郎", "第１２３号", "東京都知事", "階数の変更"},
                     {f.TextBox101.Text, f.TextBox102.Text, f.TextBox105.Text, f.TextBox109.Text, f.ComboBox113.Text, f.TextBox114.Text})

        ' Director is cleared so the preview must reload it. BonderName must carry the text of
        ' ComboBox113.
        Layer16.Director = ""
        Assert.Equal("1/1", Preview(Of PrintForm09)(Sub() FormActions.Press(f.Button11)))
        Assert.Equal("建築主事", Layer16.Director)
        Assert.Equal("東京都知事", Layer16.BonderName)

        ' The layer is cleared again, so the print path is checked separately from the preview.
        Layer16.Director = ""
        Assert.True(FormActions.Print(f.Button12))
        Assert.Equal("建築主事", Layer16.Director)
    End Sub

    <Fact>
    Public Sub DeletePageRemovesTheStoredSheetAndNoLeavesItUnsaved()
        Dim f = Open(Of AppliForm09)(HENKO_KENCHIKUBUTSU)
        f.TextBox101.Text = "建築主事"
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.Yes)

        f = Open(Of AppliForm09)(HENKO_KENCHIKUBUTSU)
        ' On this form Button1 deletes the stored sheet after a Yes, and the fields are emptied at
        ' once.
        Dialogs.Answer(Sub() FormActions.Press(f.Button1), DialogResult.Yes)
        Assert.Equal("", f.TextBox101.Text)
        f.TextBox101.Text = "別の主事"
        ' The new text is discarded by closing with No. The empty field on reopening shows both
        ' that the delete was stored and that this edit was not.
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.No)

        f = Open(Of AppliForm09)(HENKO_KENCHIKUBUTSU)
        Assert.Equal("", f.TextBox101.Text)
        ' Nothing stored for this housing: the PrintForm has no page and closes at once.
        Assert.True(String.IsNullOrEmpty(Preview(Of PrintForm09)(Sub() FormActions.Press(f.Button11))))
    End Sub

    <Fact>
    Public Sub ReferenceCopiesTheBaseApplicationAndTheListPicksANameRow()
        Dim f = Open(Of AppliForm09)(HENKO_KENCHIKUBUTSU)
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.No)
        ' Two Table1 rows are stored, one per housing. The reference must copy only the housing 1
        ' row, so nothing from housing 2 may appear.
        FormActions.Sql("Shinseikun", "INSERT INTO Table1 (HousingID, Director, Applicant, Designer2) VALUES (1, '主事Ａ', '申請者Ａ', '設計者Ｂ')")
        FormActions.Sql("Shinseikun", "INSERT INTO Table1 (HousingID, Director) VALUES (2, '他の物件')")

        f = Open(Of AppliForm09)(HENKO_KENCHIKUBUTSU)
        ' On this form Button4 is the reference. TextBox106 and TextBox107 stay empty because
        ' their columns were not filled, while Designer2 arrives in TextBox108.
        Dialogs.Answer(Sub() FormActions.Press(f.Button4), DialogResult.OK)
        Assert.Equal({"主事Ａ", "申請者Ａ", "", "", "設計者Ｂ"}, {f.TextBox101.Text, f.TextBox105.Text, f.TextBox106.Text, f.TextBox107.Text, f.TextBox108.Text})

        ' The designer list (Button103) writes the picked ShareTBL5 row into the designer lines.
        FormActions.Press(f.Button103)
        Assert.True(f.ListBox1101.Visible)
        f.ListBox1101.SelectedIndex = 2
        ' The expected row is the third in Name order, matching SelectedIndex 2. Its two columns
        ' go into TextBox107 and TextBox108.
        Dim row = FormActions.Sql("ShinSei", "SELECT Name, Name2 FROM ShareTBL5 ORDER BY Name LIMIT 1 OFFSET 2")
        Assert.Equal(row, {f.TextBox107.Text, f.TextBox108.Text})
        Assert.False(f.ListBox1101.Visible)
    End Sub

    <Fact>
    Public Sub ASeventhFloorWithOnlyTheAppliedAreaPrintsItsRow()
        Dim f = Open(Of AppliForm09)(HENKO_KENCHIKUBUTSU)
        Dialogs.Answer(Sub() FormActions.Press(f.Button15), DialogResult.No)
        ' Seven floors are stored, each with a value in both area columns. The seventh floor
        ' carries 55.25 in its second column.
        FormActions.Sql("Shinseikun", "INSERT INTO Table4 (HousingID, Number, FloorArea0101, FloorArea0102, FloorArea0201, FloorArea0202, FloorArea0301, FloorArea0302, FloorArea0401, FloorArea0402, " &
                        "FloorArea0501, FloorArea0502, FloorArea0601, FloorArea0602, FloorArea0701, FloorArea0702) VALUES (1, 1, 1, 100, 2, 100, 3, 100, 4, 100, 5, 100, 6, 100, 7, 55.25)")
        f = Open(Of AppliForm09)(HENKO_KENCHIKUBUTSU)
        ' The page is drawn once more through a preview controller, onto a 100 dpi bitmap.
        Dim page As Drawing.Bitmap = Nothing
        Preview(Of PrintForm09)(Sub() FormActions.Press(f.Button11), Sub(pf)
                                                                       Dim ppc As New Drawing.Printing.PreviewPrintController
                                                                       ' num is set to 0 in the open PrintForm09 through
                                                                       ' reflection before the document prints again.
                                                                       GetType(PrintForm09).GetField("num", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(pf, 0)
                                                                       Dim doc = CType(C(pf, "PrintPreviewControl1"), PrintPreviewControl).Document
                                                                       doc.PrintController = ppc : doc.Print()
                                                                       ' After Print, the first PreviewPageInfo of the
                                                                       ' controller holds the page image that is scanned
                                                                       ' below.
                                                                       page = CType(ppc.GetPreviewPageInfo()(0).Image, Drawing.Bitmap)
                                                                   End Sub)
        ' Counts the floor numbers printed between "(" and "階)" (25 to 28 mm right of posx), as runs of pixel
        ' lines not all white, from above the area table down to the rule under 合計, which darkens the width.
        Dim printed As Integer = 0, inked As Boolean = False
        ' Millimetres become pixels at 100 dpi as mm / 25.4 × 100. With a LeftMargin of 0, left is
        ' 45 / 25.4 × 100 ≈ 177 and right is 48 / 25.4 × 100 ≈ 189.
        Dim left As Integer = CInt((20 + LeftMargin + 25) / 25.4 * 100), right As Integer = CInt((20 + LeftMargin + 28) / 25.4 * 100)
        For y As Integer = CInt((15 + TopMargin + 140) / 25.4 * 100) To page.Height - 1
            Dim dark As Integer = 0
            For x As Integer = left To right
                ' Any brightness below 1 means the pixel is not pure white.
                If page.GetPixel(x, y).GetBrightness() < 1 Then dark = dark + 1
            Next
            ' The x loop checks right − left + 1 pixels. A count above right − left therefore
            ' means the whole width is dark, which is the rule under 合計, so the scan stops.
            If dark > right - left Then Exit For
            ' Only the change from an empty pixel line to a dark one is counted. Each printed
            ' floor number thus adds one, however many lines it spans.
            If dark > 0 And Not inked Then printed = printed + 1
            inked = dark > 0
        Next
        ' Seven runs means all seven floor numbers were printed, including the seventh floor.
        Assert.Equal(7, printed)
    End Sub
End Class
