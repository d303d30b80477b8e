Imports MimeZa
Imports RenmeTec

Public Class AppliForm06Tests
    Inherits WorkFolder

    <Fact>
    Public Sub EnteredPagesSaveReopenAndPrint()
        ' A 4×4 PNG is written into the test folder. The path later placed in Label4001 then names
        ' a real file that PictureBox4001 can load after reopening.
        Dim picture As String = Path.Combine(Folder, "map.png")
        Using b As New Drawing.Bitmap(4, 4)
            b.Save(picture, Drawing.Imaging.ImageFormat.Png)
        End Using
        Dim f = Open(Of AppliForm06)(KENCHIKU_GAIYO)
        Assert.Equal("建築計画概要書", f.Text)
        Type(f, "Edit2001", "山田太郎")
        Type(f, "Mask2003", "100-0005")
        Assert.Equal("千代田区丸の内", C(f, "TextBox2005").Text)
        Click(f, "Button002")
        Type(f, "TextBox3002", "一丁目1番")
        ' The value is typed as "120.5" but reads back as "120.50" after reopening, because the
        ' control shows two decimals.
        Type(f, "Number3018", "120.5")
        Click(f, "Button002")
        ' Label4001 holds the picture path that is stored with the third page. After reopening,
        ' the path is expected back and an image is loaded from it.
        C(f, "Label4001").Text = picture
        ' Contains only requires that the unsaved-changes question was among the dialog texts that
        ' CloseSaving returns.
        Assert.Contains("閉じる: 編集結果が保存されていません。保存しますか？", CloseSaving(f))

        f = Open(Of AppliForm06)(KENCHIKU_GAIYO)
        Assert.Equal("山田太郎", C(f, "Edit2001").Text)
        Assert.Equal("千代田区丸の内", C(f, "TextBox2005").Text)
        Click(f, "Button002")
        Assert.Equal("一丁目1番", C(f, "TextBox3002").Text)
        Assert.Equal("120.50", f.Number3018.Text)
        Click(f, "Button002")
        Assert.Equal(picture, C(f, "Label4001").Text)
        Assert.NotNull(f.PictureBox4001.Image)

        ' The preview of this application has six pages. Opening it fills the three print layers
        ' that are asserted next from the stored pages.
        Assert.Equal("1/6", Preview(Of PrintForm06)(Sub() Click(f, "Button11")))
        Assert.Equal("山田太郎", Module1.Layer21.OwnerName)
        Assert.Equal("一丁目1番", Module1.Layer22.Address0102)
        Assert.Equal(picture, Module1.Layer23.Picture1)
        Assert.True(FormActions.Print(f.Button12))
        CloseSaving(f)
    End Sub

    ''' <summary>Page three, the last of three, is deleted from the database with its delete button.</summary>
    <Fact>
    Public Sub ThirdPageIsDeleted()
        Dim f = Open(Of AppliForm06)(KENCHIKU_GAIYO)
        Click(f, "Button002")
        Click(f, "Button002")
        ' Label4002 on page three is set directly and saved by the close. The next open must show
        ' it, so that the later delete has something to remove.
        C(f, "Label4002").Text = "plan.png"
        CloseSaving(f)

        f = Open(Of AppliForm06)(KENCHIKU_GAIYO)
        Click(f, "Button002")
        Click(f, "Button002")
        Assert.Equal("plan.png", C(f, "Label4002").Text)
        ' Button3 deletes the current page. Its single confirmation names the third page, and Yes
        ' removes it.
        Assert.Equal({"削除: 第三面のデータを削除します。"}, Dialogs.Answer(Sub() Click(f, "Button3"), DialogResult.Yes))
        ' Closing with No keeps no unsaved edit, so the empty label after reopening proves the
        ' delete already reached the database.
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)

        f = Open(Of AppliForm06)(KENCHIKU_GAIYO)
        Click(f, "Button002")
        Click(f, "Button002")
        Assert.Equal("", C(f, "Label4002").Text)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
    End Sub

    ''' <summary>
    ''' The first page takes the owner from the owner list (ShareTBL1) and, through 参照, from the
    ''' stored building application (Table2) of the same housing.
    ''' </summary>
    <Fact>
    Public Sub FirstPageFillsFromListAndBuildingApplication()
        Dim f = Open(Of AppliForm06)(KENCHIKU_GAIYO)
        ' Button2301 shows the owner list. Index 1 picks the second row and writes its name and
        ' address into the owner lines.
        Click(f, "Button2301")
        f.ListBox2201.SelectedIndex = 1
        Assert.Equal("鈴木　花子", C(f, "Edit2001").Text)
        Assert.Equal("横浜市中区山下町10番地", C(f, "TextBox2005").Text)

        Dim row = f.dsShinseikun.Table2.NewRow()
        row("HousingID") = 1
        row("OwnerName") = "佐藤花子"
        f.dsShinseikun.Table2.Rows.Add(row)
        ' The new Table2 row is written through the adapter at once, so closing with No does not
        ' drop it and the next form's reference can find it.
        f.odaShinseikun2.Update(f.dsShinseikun, "Table2")
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)

        f = Open(Of AppliForm06)(KENCHIKU_GAIYO)
        ' Button1 performs the reference for page one. The row was given HousingID 1, the housing
        ' this form is opened on.
        Dialogs.Answer(Sub() Click(f, "Button1"), DialogResult.OK)
        Assert.Equal("佐藤花子", C(f, "Edit2001").Text)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
    End Sub

    ''' <summary>Page two: a fourth fire-zone title of twelve half-width characters is kept whole, and 参照 copies each layer count from its own column.</summary>
    <Fact>
    Public Sub PageTwoKeepsFourthItemTitleAndReferencedLayers()
        Dim f = Open(Of AppliForm06)(KENCHIKU_GAIYO)
        ' The form is closed before the direct INSERT and opened again after it, so no open form
        ' holds the tables while the row is added.
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
        ' The two layer counts sit in different columns with different values, 3 and 5. The pair
        ' asserted after the reference shows that each number came from its own column.
        FormActions.Sql("Shinseikun", "INSERT INTO Table3 (HousingID, BuildingLayer0101, BuildingLayer0201) VALUES (1, 3, 5)")
        f = Open(Of AppliForm06)(KENCHIKU_GAIYO)
        Click(f, "Button002")
        Dialogs.Answer(Sub() Click(f, "Button1"), DialogResult.OK)
        Assert.Equal({3, 5}, {CInt(f.Number3077.Value), CInt(f.Number3079.Value)})
        ' Dialogs.Reply answers the input prompt of Button3003 with twelve half-width characters.
        ' All twelve must end up in the check box text.
        Dialogs.Reply(Sub() Click(f, "Button3003"), "ABCDEFGHIJKL")
        Assert.Equal("ABCDEFGHIJKL", f.CheckBox3014.Text)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
    End Sub

    ''' <summary>With 四捨五入, a coverage ratio of exactly 12.125 (97 on 800) is shown and printed as 12.13.</summary>
    <Fact>
    Public Sub CoverageRatioRoundsHalfUp()
        Dim f = Open(Of AppliForm06)(KENCHIKU_GAIYO)
        ' The rounding mode is set before the page is loaded, and again after reopening, so both
        ' the form and the print side round the same way.
        Module1.NumericRound(1) = "四捨五入"
        Click(f, "Button002")
        Type(f, "Number3018", "800")
        Type(f, "Number3052", "97")
        ' Coverage is 97 / 800 × 100 = 12.125. Rounding half up to two decimals gives 12.13, while
        ' rounding half to even would give 12.12.
        Assert.Equal("12.13", f.Number3055.Text)
        CloseSaving(f)

        f = Open(Of AppliForm06)(KENCHIKU_GAIYO)
        Module1.NumericRound(1) = "四捨五入"
        Dim printed As Double
        ' The private field ConstAreaRatio of the open PrintForm06 is read through reflection. It
        ' holds the ratio value the print side uses.
        Preview(Of PrintForm06)(Sub() Click(f, "Button11"), Sub(pf) printed = CDbl(GetType(PrintForm06).GetField("ConstAreaRatio", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(pf)))
        Assert.Equal(12.13, printed)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
    End Sub
End Class
