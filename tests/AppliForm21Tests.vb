Imports MimeZa

' AppliForm21 (仮使用承認申請書・建築主事, mode 21), opened for a housing as MainForm opens it.
Public Class AppliForm21Tests
    Inherits WorkFolder

    <Fact>
    Public Sub ValuesOnBothPagesAreSavedOnCloseAndReopenUnchanged()
        ' In a fresh folder TextBox105 starts empty, and reopening shows what CloseSaving stored
        ' for both pages.
        Dim f = Open(Of AppliForm21)(KARISHIYO_SHINSEI34)
        Assert.Equal("", C(f, "TextBox105").Text)
        Type(f, "TextBox101", "東京都")
        Type(f, "TextBox105", "鈴木　花子")
        Click(f, "Button002")
        Type(f, "TextBox232", "店舗")
        Type(f, "TextBox246", "備考")
        Assert.Contains("閉じる: 編集結果が保存されていません。保存しますか？", CloseSaving(f))

        f = Open(Of AppliForm21)(KARISHIYO_SHINSEI34)
        Assert.Equal("東京都", C(f, "TextBox101").Text)
        Assert.Equal("鈴木　花子", C(f, "TextBox105").Text)
        Click(f, "Button002")
        Assert.Equal("店舗", C(f, "TextBox232").Text)
        Assert.Equal("備考", C(f, "TextBox246").Text)
    End Sub

    <Fact>
    Public Sub ADatePickedInTheCalendarGoesIntoTheFieldsOfItsButtonInHeiseiYears()
        Dim f = Open(Of AppliForm21)(KARISHIYO_SHINSEI34)
        Click(f, "Button002")
        ' Button208 shows MonthCalendar4, and the picked date is written to that button's three
        ' fields before the calendar hides.
        Click(f, "Button208")
        Dim cal = CType(C(f, "MonthCalendar4"), MonthCalendar)
        Assert.True(cal.Visible)
        PickDate(cal, New Date(2010, 4, 5))
        ' The year is counted in Heisei: 2010 minus 1988 gives 22. Month and day go in without
        ' leading zeros, and TextBox239, beside another date button, stays empty.
        Assert.Equal("22", C(f, "TextBox242").Text)
        Assert.Equal("4", C(f, "TextBox243").Text)
        Assert.Equal("5", C(f, "TextBox244").Text)
        Assert.Equal("", C(f, "TextBox239").Text)
        Assert.False(cal.Visible)
    End Sub
End Class
