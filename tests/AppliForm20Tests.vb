Imports MimeZa

' AppliForm20 (仮使用承認申請書・特定行政庁, mode 20), opened for a housing as MainForm opens it.
Public Class AppliForm20Tests
    Inherits MimeZaFormTest

    Public Sub New()
        MyBase.New(20)
    End Sub

    <Fact>
    Public Sub ValuesOnBothPagesAreSavedOnCloseAndReopenUnchanged()
        Dim f = Open(Of AppliForm20)()
        Assert.Equal("", Ctl(f, "TextBox101").Text)
        Enter(f, "TextBox101", "東京都")
        Enter(f, "TextBox105", "山田　太郎")
        Click(f, "Button002")
        Enter(f, "Edit201", "山田　太郎")
        Enter(f, "TextBox213", "12345")
        Enter(f, "ComboBox216", "東京都")
        Dim seen = Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.Yes)
        Assert.Contains("保存しますか", seen(0))

        f = Open(Of AppliForm20)()
        Assert.Equal("東京都", Ctl(f, "TextBox101").Text)
        Assert.Equal("山田　太郎", Ctl(f, "TextBox105").Text)
        Click(f, "Button002")
        Assert.Equal("山田　太郎", Ctl(f, "Edit201").Text)
        Assert.Equal("12345", Ctl(f, "TextBox213").Text)
        Assert.Equal("東京都", Ctl(f, "ComboBox216").Text)
    End Sub

    <Fact>
    Public Sub EachKindOfBuildingChosenAtTheTopKeepsItsOwnPages()
        Dim f = Open(Of AppliForm20)()
        Enter(f, "TextBox101", "東京都")
        CType(Ctl(f, "ComboBox1000"), ComboBox).SelectedIndex = 3
        Application.DoEvents()
        Assert.True(CType(Ctl(f, "CheckBox1104"), CheckBox).Checked)
        Assert.False(CType(Ctl(f, "CheckBox1101"), CheckBox).Checked)
        Assert.Equal("", Ctl(f, "TextBox101").Text)
        CType(Ctl(f, "ComboBox1000"), ComboBox).SelectedIndex = 0
        Application.DoEvents()
        Assert.Equal("東京都", Ctl(f, "TextBox101").Text)
    End Sub

    <Fact>
    Public Sub DeletingAPageRemovesOnlyThatPagesStoredData()
        Dim f = Open(Of AppliForm20)()
        Enter(f, "TextBox101", "東京都")
        Click(f, "Button002")
        Enter(f, "Edit201", "山田　太郎")
        Dialogs.Answer(Sub() Click(f, "Button3"), DialogResult.Yes)
        Assert.Equal("", Ctl(f, "Edit201").Text)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.Yes)

        f = Open(Of AppliForm20)()
        Assert.Equal("東京都", Ctl(f, "TextBox101").Text)
        Click(f, "Button002")
        Assert.Equal("", Ctl(f, "Edit201").Text)
    End Sub

    <Fact>
    Public Sub TheAddressListFillsTheFieldsBesideTheButtonThatOpenedIt()
        Dim f = Open(Of AppliForm20)()
        Click(f, "Button002")
        Click(f, "Button204")
        CType(Ctl(f, "ListBox1203"), ListBox).SelectedIndex = 1
        Application.DoEvents()
        Assert.Equal("東京都", Ctl(f, "ComboBox226").Text)
        Assert.Equal("新宿区西新宿二丁目3番1号", Ctl(f, "TextBox227").Text)
        Assert.Equal("", Ctl(f, "ComboBox224").Text)
        Assert.False(Ctl(f, "ListBox1203").Visible)
    End Sub

    <Fact>
    Public Sub APostalCodeFillsTheAddressOnlyWhileItIsEmpty()
        Dim f = Open(Of AppliForm20)()
        Click(f, "Button002")
        Enter(f, "Mask203", "160-0023")
        Assert.Equal("東京都", Ctl(f, "ComboBox204").Text)
        Assert.Equal("新宿区西新宿", Ctl(f, "TextBox205").Text)
        Enter(f, "TextBox217", "千代田区")
        Enter(f, "Mask215", "100-0001")
        Assert.Equal("", Ctl(f, "ComboBox216").Text)
        Assert.Equal("千代田区", Ctl(f, "TextBox217").Text)
    End Sub
End Class
