Imports MimeZa

' AppliForm21 (仮使用承認申請書・建築主事, mode 21), opened for a housing as MainForm opens it.
Public Class AppliForm21Tests
    Inherits MimeZaFormTest

    Public Sub New()
        MyBase.New(21)
    End Sub

    <Fact>
    Public Sub ValuesOnBothPagesAreSavedOnCloseAndReopenUnchanged()
        Dim f = Open(Of AppliForm21)()
        Assert.Equal("", Ctl(f, "TextBox105").Text)
        Enter(f, "TextBox101", "東京都")
        Enter(f, "TextBox105", "鈴木　花子")
        Click(f, "Button002")
        Enter(f, "TextBox232", "店舗")
        Enter(f, "TextBox246", "備考")
        Dim seen = Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.Yes)
        Assert.Contains("保存しますか", seen(0))

        f = Open(Of AppliForm21)()
        Assert.Equal("東京都", Ctl(f, "TextBox101").Text)
        Assert.Equal("鈴木　花子", Ctl(f, "TextBox105").Text)
        Click(f, "Button002")
        Assert.Equal("店舗", Ctl(f, "TextBox232").Text)
        Assert.Equal("備考", Ctl(f, "TextBox246").Text)
    End Sub

    <Fact>
    Public Sub ADatePickedInTheCalendarGoesIntoTheFieldsOfItsButtonInHeiseiYears()
        Dim f = Open(Of AppliForm21)()
        Click(f, "Button002")
        Click(f, "Button208")
        Dim cal = CType(Ctl(f, "MonthCalendar4"), MonthCalendar)
        Assert.True(cal.Visible)
        Dim d As New Date(2010, 4, 5)
        GetType(MonthCalendar).GetMethod("OnDateSelected", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cal, {New DateRangeEventArgs(d, d)})
        Assert.Equal("22", Ctl(f, "TextBox242").Text)
        Assert.Equal("4", Ctl(f, "TextBox243").Text)
        Assert.Equal("5", Ctl(f, "TextBox244").Text)
        Assert.Equal("", Ctl(f, "TextBox239").Text)
        Assert.False(cal.Visible)
    End Sub
End Class
