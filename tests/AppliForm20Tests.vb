Imports MimeZa

' AppliForm20 (仮使用承認申請書・特定行政庁, mode 20), opened for a housing as MainForm opens it.
Public Class AppliForm20Tests
    Inherits WorkFolder

    <Fact>
    Public Sub ValuesOnBothPagesAreSavedOnCloseAndReopenUnchanged()
        ' Open runs the start with this mode for housing 1 in a fresh working folder, so the first
        ' field starts empty and any value seen after reopening came from what the close stored.
        Dim f = Open(Of AppliForm20)(KARISHIYO_SHINSEI33)
        Assert.Equal("", C(f, "TextBox101").Text)
        Type(f, "TextBox101", "東京都")
        Type(f, "TextBox105", "山田　太郎")
        ' Button002 turns to the second page, and the fields typed after it belong to that page.
        Click(f, "Button002")
        Type(f, "Edit201", "山田　太郎")
        Type(f, "TextBox213", "12345")
        Type(f, "ComboBox216", "東京都")
        ' The save question appears because the edits count as unsaved; CloseSaving answers it
        ' Yes, and any further message box gets Cancel.
        Assert.Contains("閉じる: 編集結果が保存されていません。保存しますか？", CloseSaving(f))

        ' A second form on the same housing reads both pages back from what the close saved.
        f = Open(Of AppliForm20)(KARISHIYO_SHINSEI33)
        Assert.Equal("東京都", C(f, "TextBox101").Text)
        Assert.Equal("山田　太郎", C(f, "TextBox105").Text)
        Click(f, "Button002")
        Assert.Equal("山田　太郎", C(f, "Edit201").Text)
        Assert.Equal("12345", C(f, "TextBox213").Text)
        Assert.Equal("東京都", C(f, "ComboBox216").Text)
    End Sub

    <Fact>
    Public Sub EachKindOfBuildingChosenAtTheTopKeepsItsOwnPages()
        Dim f = Open(Of AppliForm20)(KARISHIYO_SHINSEI33)
        Type(f, "TextBox101", "東京都")
        ' Setting SelectedIndex directly raises the change handler, and DoEvents lets its work
        ' finish before the checks. Index 3 ticks CheckBox1104, clears CheckBox1101 and shows an
        ' empty first page.
        CType(C(f, "ComboBox1000"), ComboBox).SelectedIndex = 3
        Application.DoEvents()
        Assert.True(CType(C(f, "CheckBox1104"), CheckBox).Checked)
        Assert.False(CType(C(f, "CheckBox1101"), CheckBox).Checked)
        Assert.Equal("", C(f, "TextBox101").Text)
        ' Going back to index 0 brings back the typed value, so switching kinds kept it rather
        ' than clearing it.
        CType(C(f, "ComboBox1000"), ComboBox).SelectedIndex = 0
        Application.DoEvents()
        Assert.Equal("東京都", C(f, "TextBox101").Text)
    End Sub

    <Fact>
    Public Sub DeletingAPageRemovesOnlyThatPagesStoredData()
        Dim f = Open(Of AppliForm20)(KARISHIYO_SHINSEI33)
        Type(f, "TextBox101", "東京都")
        Click(f, "Button002")
        Type(f, "Edit201", "山田　太郎")
        ' Button3 asks for confirmation, and Yes deletes the page shown, the second one, emptying
        ' its field at once.
        Dialogs.Answer(Sub() Click(f, "Button3"), DialogResult.Yes)
        Assert.Equal("", C(f, "Edit201").Text)
        CloseSaving(f)

        ' After reopening, the first page still holds its value while the deleted page stays
        ' empty.
        f = Open(Of AppliForm20)(KARISHIYO_SHINSEI33)
        Assert.Equal("東京都", C(f, "TextBox101").Text)
        Click(f, "Button002")
        Assert.Equal("", C(f, "Edit201").Text)
    End Sub

    <Fact>
    Public Sub TheAddressListFillsTheFieldsBesideTheButtonThatOpenedIt()
        Dim f = Open(Of AppliForm20)(KARISHIYO_SHINSEI33)
        Click(f, "Button002")
        ' Button204 shows ListBox1203. Picking row 1 fills the prefecture and street fields next
        ' to that button (ComboBox226, TextBox227), leaves ComboBox224 untouched and hides the
        ' list.
        Click(f, "Button204")
        CType(C(f, "ListBox1203"), ListControl).SelectedIndex = 1
        Application.DoEvents()
        Assert.Equal("東京都", C(f, "ComboBox226").Text)
        Assert.Equal("新宿区西新宿二丁目3番1号", C(f, "TextBox227").Text)
        Assert.Equal("", C(f, "ComboBox224").Text)
        Assert.False(C(f, "ListBox1203").Visible)
    End Sub

    <Fact>
    Public Sub APostalCodeFillsTheAddressOnlyWhileItIsEmpty()
        Dim f = Open(Of AppliForm20)(KARISHIYO_SHINSEI33)
        Click(f, "Button002")
        ' Type moves on from the mask after setting it, so the lookup runs and splits 160-0023
        ' into 東京都 and 新宿区西新宿.
        Type(f, "Mask203", "160-0023")
        Assert.Equal("東京都", C(f, "ComboBox204").Text)
        Assert.Equal("新宿区西新宿", C(f, "TextBox205").Text)
        ' With TextBox217 already filled, the second code changes neither it nor ComboBox216.
        Type(f, "TextBox217", "千代田区")
        Type(f, "Mask215", "100-0001")
        Assert.Equal("", C(f, "ComboBox216").Text)
        Assert.Equal("千代田区", C(f, "TextBox217").Text)
    End Sub
End Class
