Imports MimeZa

' AppliForm23 (委任状, mode 23) and its PrintForm23, opened as MainForm opens them.
Public Class AppliForm23Tests
    Inherits MimeZaFormTest

    Public Sub New()
        MyBase.New(23)
    End Sub

    ''' <summary>Clicks a check box as a user does (it toggles itself, then raises Click).</summary>
    Private Sub Tick(ByVal f As Form, ByVal name As String)
        GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Ctl(f, name), {EventArgs.Empty})
    End Sub

    Private Function NewLetter(ByVal f As Form) As List(Of String)
        Return Dialogs.Answer(Sub() Click(f, "Button3"), DialogResult.Yes, DialogResult.Yes)
    End Function

    <Fact>
    Public Sub ALetterIsCreatedSavedReopenedPreviewedAndPrinted()
        Dim f = Open(Of AppliForm23)()
        Assert.False(Ctl(f, "Panel10").Enabled)
        Assert.Equal("0", Ctl(f, "Label005").Text)
        NewLetter(f)
        Assert.True(Ctl(f, "Panel10").Enabled)
        Enter(f, "TextBox101", "佐藤　一郎")
        Enter(f, "TextBox127", "山田　太郎")
        Tick(f, "CheckBox1002")
        Tick(f, "CheckBox1401")
        Dim seen = Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.Yes)
        Assert.Contains("保存しますか", seen(0))

        f = Open(Of AppliForm23)()
        Assert.Equal("1", Ctl(f, "Label004").Text)
        Assert.Equal("1", Ctl(f, "Label005").Text)
        Assert.Equal(Format(Now.Year - 1988, "00"), Ctl(f, "Label001").Text)
        Assert.Equal("佐藤　一郎", Ctl(f, "TextBox101").Text)
        Assert.Equal("山田　太郎", Ctl(f, "TextBox127").Text)
        Assert.True(CType(Ctl(f, "CheckBox1002"), CheckBox).Checked)
        Assert.False(CType(Ctl(f, "CheckBox1001"), CheckBox).Checked)
        Assert.True(CType(Ctl(f, "CheckBox1401"), CheckBox).Checked)
        Assert.False(CType(Ctl(f, "CheckBox1402"), CheckBox).Checked)

        Layer90.RepreName = ""
        Assert.Equal("1/1", Print(f, "Button11"))
        Assert.Equal("佐藤　一郎", Layer90.RepreName)
        Assert.Equal(1, Layer90.Consignment2)
        Assert.Equal(1, Layer90.PrintFlag)

        Dim printed As Boolean
        Print(f, "Button12", printed)
        Assert.True(printed)
    End Sub

    <Fact>
    Public Sub EachLetterIsAPageAndDeletingOneKeepsTheOther()
        Dim f = Open(Of AppliForm23)()
        NewLetter(f)
        Enter(f, "TextBox101", "一通目")
        NewLetter(f)
        Assert.Equal("2", Ctl(f, "Label004").Text)
        Assert.Equal("", Ctl(f, "TextBox101").Text)
        Enter(f, "TextBox101", "二通目")
        Dialogs.Answer(Sub() Click(f, "Button001"), DialogResult.Yes)
        Assert.Equal("一通目", Ctl(f, "TextBox101").Text)
        Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.Yes)

        f = Open(Of AppliForm23)()
        Assert.Equal("2", Ctl(f, "Label005").Text)
        Dialogs.Answer(Sub() Click(f, "Button2"), DialogResult.Yes)
        Assert.Equal("1", Ctl(f, "Label005").Text)
        Assert.Equal("二通目", Ctl(f, "TextBox101").Text)

        f = Open(Of AppliForm23)()
        Assert.Equal("1", Ctl(f, "Label005").Text)
        Assert.Equal("二通目", Ctl(f, "TextBox101").Text)
    End Sub

    <Fact>
    Public Sub APostalCodeFillsTheAgentsEmptyAddress()
        Dim f = Open(Of AppliForm23)()
        NewLetter(f)
        Enter(f, "Mask109", "231-0023")
        Assert.Equal("神奈川県", Ctl(f, "ComboBox110").Text)
        Assert.Equal("横浜市中区山下町", Ctl(f, "TextBox111").Text)
    End Sub
End Class
