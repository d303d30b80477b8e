Imports MimeZa
Imports RenmeTec

' AppliForm01 (確認申請書・建築物, mode 1) and its PrintForm01, opened as RenmeTec's start opens them.
Public Class AppliForm01Tests
    Inherits WorkFolder

    <Fact>
    Public Sub TakesSavesReopensPreviewsAndPrintsItsFivePages()
        ' Each click of Button002 moves one page forward, and Button006 moves within page five
        ' from one floor to the next; the reopened form shows TextBox003 reading 1階 and then 2階 at
        ' those points.
        Dim f = Open(Of AppliForm01)(KAKUNIN_KENCHIKUBUTSU)
        Assert.Equal("", f.TextBox1001.Text)
        Type(f, "TextBox1001", "建築主事")
        Click(f, "Button002") : Type(f, "Edit2001", "山田　太郎")
        Click(f, "Button002") : Type(f, "TextBox3002", "一丁目１番")
        ' The 2 typed into TextBox4022 is what the test relies on for a second floor on page five,
        ' and for the Floor of 2 that it expects later in the printed layer.
        Click(f, "Button002") : Type(f, "ComboBox4003", "一戸建ての住宅") : Type(f, "TextBox4022", "2")
        Click(f, "Button002") : Type(f, "TextBox5005", "2.8")
        Click(f, "Button006") : Type(f, "TextBox5025", "階の備考")
        ' CloseSaving returns the messages raised while closing; exactly one is expected, the
        ' unsaved-edits prompt with its caption in front, and the reopen below shows the edits
        ' were stored.
        Assert.Equal({"閉じる: 編集結果が保存されていません。保存しますか？"}, CloseSaving(f))

        ' The same mode is opened again, and each stored value is collected page by page in the
        ' order it was typed.
        f = Open(Of AppliForm01)(KAKUNIN_KENCHIKUBUTSU)
        Dim shown As New List(Of String) From {f.TextBox1001.Text}
        Click(f, "Button002") : shown.Add(f.Edit2001.Text)
        Click(f, "Button002") : shown.Add(f.TextBox3002.Text)
        Click(f, "Button002") : shown.Add(f.ComboBox4003.Text)
        ' TextBox003 is captured next to each page-five value so the assertion ties the height to
        ' 1階 and the remark to 2階.
        Click(f, "Button002") : shown.AddRange({f.TextBox003.Text, f.TextBox5005.Text})
        Click(f, "Button006") : shown.AddRange({f.TextBox003.Text, f.TextBox5025.Text})
        Assert.Equal({"建築主事", "山田　太郎", "一丁目１番", "一戸建ての住宅", "1階", "2.8", "2階", "階の備考"}, shown)

        ' 第一面, four sheets of 第二面, two of 第三面, the building's 第四面 and its two floors' 第五面.
        Layer1.Director = "" : Layer5.Other = ""
        ' Both layer fields are blanked first, so the next assertion only passes if the preview
        ' fills them. The total of 10 pages is the sheets listed above, 1 + 4 + 2 + 1 + 2.
        Assert.Equal("1/10", Preview(Of PrintForm01)(Sub() Click(f, "Button11")))
        ' The expected Floor of 2 together with the second floor's remark shows that Layer5 holds
        ' the last floor it was filled with.
        Assert.Equal({"建築主事", "山田　太郎", "一丁目１番", "一戸建ての住宅", "階の備考", "2"}, {Layer1.Director, Layer2.OwnerName, Layer3.Address0102, Layer4.UseName1, Layer5.Other, CStr(Layer5.Floor)})
        ' The field is blanked again, so the print check can only pass if printing refills the
        ' layer on its own, without the preview.
        Layer5.Other = ""
        Assert.True(FormActions.Print(f.Button12))
        Assert.Equal("階の備考", Layer5.Other)
    End Sub

    <Fact>
    Public Sub DeleteOnPageFiveRemovesTheFloorShownAndKeepsTheOthers()
        Dim f = Open(Of AppliForm01)(KAKUNIN_KENCHIKUBUTSU)
        For i As Integer = 1 To 3 : Click(f, "Button002") : Next
        ' One floor in each count gives page five the floors -1階 and 1階, reached in that order.
        Type(f, "TextBox4022", "1") : Type(f, "TextBox4023", "1")
        ' The reply of 2 to Button1's prompt leaves the form on 2棟 with the same floor counts as
        ' building 1.
        Reply(Sub() Click(f, "Button1"), "2")
        Assert.Equal({"2棟", "1", "1"}, {f.TextBox002.Text, f.TextBox4022.Text, f.TextBox4023.Text})
        ' Button003 goes back to building 1, which the delete prompt naming 第1棟 confirms, and
        ' Button002 then enters page five at its lowest floor.
        Click(f, "Button003") : Click(f, "Button002")
        Assert.Equal("-1階", f.TextBox003.Text)
        Type(f, "TextBox5005", "3.1")
        Click(f, "Button006") : Type(f, "TextBox5005", "2.9")
        Assert.Equal("1階", f.TextBox003.Text)
        ' Button005 steps back from 1階 to -1階, so the delete targets the floor that holds 3.1 and
        ' not the one holding 2.9.
        Click(f, "Button005")
        ' Dialogs.Answer returns the messages shown; the first must be the confirmation naming
        ' both building and floor, and it is answered Yes.
        Assert.Equal("削除: 第1棟-1階のデータを削除します。", Dialogs.Answer(Sub() Click(f, "Button2"), DialogResult.Yes)(0))
        Assert.Equal("", f.TextBox5005.Text)
        CloseSaving(f)

        ' After the reopen, -1階 is still reached first but stays empty, while 1階 keeps 2.9, so the
        ' delete touched only the floor it named.
        f = OpenFor(Of AppliForm01)(1)
        For i As Integer = 1 To 4 : Click(f, "Button002") : Next
        Assert.Equal("", f.TextBox5005.Text)
        Click(f, "Button006")
        Assert.Equal("2.9", f.TextBox5005.Text)
    End Sub

    <Fact>
    Public Sub CopyOnPageFiveMakesTheTargetFloorAndShowsIt()
        Dim f = Open(Of AppliForm01)(KAKUNIN_KENCHIKUBUTSU)
        For i As Integer = 1 To 3 : Click(f, "Button002") : Next
        Type(f, "TextBox4022", "3")
        Click(f, "Button002") : Type(f, "TextBox5005", "3.2") : Type(f, "TextBox5025", "一階")
        ' The reply of 2 copies floor 1 into floor 2 and shows the copy at once, with the height
        ' and the remark carried over.
        Reply(Sub() Click(f, "Button1"), "2")
        Assert.Equal({"2階", "3.2", "一階"}, {f.TextBox003.Text, f.TextBox5005.Text, f.TextBox5025.Text})
        Type(f, "TextBox5025", "二階")
        CloseSaving(f)
        ' Table5 is read straight from the Shinseikun database, ordered by Floor and joined into
        ' one string. The result shows that the copy kept 3.2, that its remark was edited apart
        ' from floor 1's, and that floor 3, never filled, has no row.
        Assert.Equal({"1:3.2:一階 2:3.2:二階"}, FormActions.Sql("Shinseikun", "SELECT group_concat(Floor || ':' || FloorHeight || ':' || Other, ' ') FROM (SELECT * FROM Table5 ORDER BY Floor)"))
    End Sub

    <Fact>
    Public Sub ClearEmptiesThePageAndNoAtCloseKeepsTheStoredValues()
        Dim f = Open(Of AppliForm01)(KAKUNIN_KENCHIKUBUTSU)
        Type(f, "TextBox1001", "建築主事")
        CloseSaving(f)

        f = Open(Of AppliForm01)(KAKUNIN_KENCHIKUBUTSU)
        ' Button3, answered Yes, empties the page on screen; answering No at Button15 then
        ' discards that, so the reopen still finds the saved value.
        Dialogs.Answer(Sub() Click(f, "Button3"), DialogResult.Yes)
        Assert.Equal("", f.TextBox1001.Text)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.No)
        Assert.Equal("建築主事", Open(Of AppliForm01)(KAKUNIN_KENCHIKUBUTSU).TextBox1001.Text)
    End Sub

    <Fact>
    Public Sub PostalCodeFillsAnEmptyAddressOnly()
        Dim f = Open(Of AppliForm01)(KAKUNIN_KENCHIKUBUTSU)
        Click(f, "Button002")
        Type(f, "Mask2003", "160-0023")
        ' An empty address takes the prefecture and the town that match the postal code.
        Assert.Equal({"東京都", "新宿区西新宿"}, {f.ComboBox2004.Text, f.TextBox2005.Text})
        Type(f, "TextBox2017", "手書きの住所")
        Type(f, "Mask2015", "100-0001")
        ' The typed address is left as it is and the prefecture stays empty, so the lookup fills
        ' only an address that is empty.
        Assert.Equal({"", "手書きの住所"}, {f.ComboBox2016.Text, f.TextBox2017.Text})
    End Sub

    <Fact>
    Public Sub FourthItemTitleKeepsTwelveHalfWidthOrSixFullWidthCharacters()
        Dim f = Open(Of AppliForm01)(KAKUNIN_KENCHIKUBUTSU)
        Click(f, "Button002") : Click(f, "Button002")
        ' Fourteen half-width letters are cut to 12, and below, seven full-width characters are
        ' cut to 6.
        Reply(Sub() Click(f, "Button3003"), "ABCDEFGHIJKLMN")
        Assert.Equal("ABCDEFGHIJKL", f.Label3000fire4name.Text)
        Click(f, "Button3003")
        Reply(Sub() Click(f, "Button3003"), "あいうえおかき")
        Assert.Equal("あいうえおか", f.Label3000fire4name.Text)
        ' The list opened for the second address closes on a click; a total brought to 0 shows 0.
        Click(f, "Button3002") : Tick(f, "ListBox3201")
        ' Number3056 is set to 100 and then to 0, so Number3071 must follow the value down to 0
        ' and not keep the 100.
        Type(f, "Number3056", "100") : Type(f, "Number3056", "0")
        Assert.Equal({"False", "0"}, {CStr(f.ListBox3201.Visible), CStr(f.Number3071.Value)})
    End Sub

    <Fact>
    Public Sub RunModeMinusOneDisablesPrintingThroughTheDialog()
        Dim f = Open(Of AppliForm01)(KAKUNIN_KENCHIKUBUTSU)
        Type(f, "TextBox1001", "建築主事")
        CloseSaving(f)
        ' RunMode is set only after the data is saved, so the data is there and only the mode can
        ' be what disables printing.
        RunMode = -1
        f = OpenFor(Of AppliForm01)(1)
        Assert.False(f.Button12.Enabled)
        ' A PrintForm01 shown directly, not through the form, must also have Button11 disabled.
        Dim p As New PrintForm01
        p.Show()
        Assert.False(p.Button11.Enabled)
    End Sub

End Class
