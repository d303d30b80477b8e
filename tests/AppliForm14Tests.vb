Imports MimeZa

''' <summary>Opens a MimeZa form as MainForm does for a mode and housing, and reaches its parts.</summary>
Friend Module FormStart
    Friend Function Open(Of T As {Form, New})(ByVal mode As Integer) As T
        Module1.RunMode = 1 : Module1.ApplicationMode = mode : Module1.SelectIndex = 1 : Module1.MaxRidgeNum = 2
        Module1.CurrentHousingName = "テスト１" : If mode <> Module1.HOUSING_DELETE Then Module1.ApplicationName = Module1.DocumentsItem(mode - 1)
        Module1.CurrentPrinterName = "PDF"
        Module1.SysLoad()
        For i As Integer = 0 To 3
            Module1.NumericFmt(i) = "{0:n" & Module1.NumberBeams(i) & "}"
            Module1.NumericFmtLen(i) = Len(Module1.NumericFmt(i))
            Module1.NumberFmt(i) = "###,###,##0" & If(Module1.NumberBeams(i) > 0, "." & New String("0"c, Module1.NumberBeams(i)), "")
        Next
        For i As Integer = 0 To 1
            Module1.ROUNDKEISUP(i) = 10 ^ Module1.NumberBeams(i + 2)
            Module1.ROUNDKEISUM(i) = 1 / 10 ^ (Module1.NumberBeams(i + 2) + 1) * 9
        Next
        Dim f As New T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Friend Function C(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Types text into a field as the user does: focus, text, on to the next field.</summary>
    Friend Sub Type(ByVal f As Form, ByVal name As String, ByVal text As String)
        Dim box As Control = C(f, name)
        box.Focus()
        box.Text = text
        f.SelectNextControl(box, True, True, True, True)
    End Sub

    Friend Sub Click(ByVal f As Form, ByVal name As String)
        CType(C(f, name), Button).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Closes the form with its close button, answering the save question with Yes.</summary>
    Friend Function CloseSaving(ByVal f As Form) As List(Of String)
        Return Dialogs.Answer(Sub() Click(f, "Button15"), DialogResult.Yes)
    End Function

    ''' <summary>
    ''' Runs action (which shows the print form modally), lets the preview draw its pages, returns
    ''' the page counter the form shows and closes it with its close button.
    ''' </summary>
    Friend Function Preview(Of T As Form)(ByVal action As Action) As String
        Dim shown As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each pf As T In Application.OpenForms.OfType(Of T)().ToArray()
                                       If pf.Visible Then
                                           timer.Stop()
                                           C(pf, "PrintPreviewControl1").Refresh()
                                           shown = C(pf, "TextBox1").Text
                                           Click(pf, "Button16")
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return shown
    End Function
    ''' <summary>
    ''' Saves a value on a page, changes it and saves again, checks it, deletes the page with its
    ''' delete button and checks that a reopened form shows the page empty.
    ''' </summary>
    Friend Sub ChangeThenDelete(Of T As {Form, New})(ByVal mode As Integer, ByVal page As Integer, ByVal box As String, ByVal first As String, ByVal second As String)
        For Each v As String In {first, second, Nothing, ""}
            Dim f = Open(Of T)(mode)
            For i As Integer = 2 To page
                Click(f, "Button002")
            Next
            If v Is Nothing Then
                Assert.Equal(second, C(f, box).Text)
                Assert.Equal(1, Dialogs.Answer(Sub() Click(f, "Button2"), DialogResult.Yes).Count)
            ElseIf v = "" Then
                Assert.Equal("", C(f, box).Text)
            Else
                Type(f, box, v)
            End If
            Dialogs.Answer(Sub() Click(f, "Button15"), If(v = "", DialogResult.No, DialogResult.Yes))
        Next
    End Sub
End Module

Public Class AppliForm14Tests
    Implements IDisposable

    Private ReadOnly work As New WorkFolder

    Public Sub Dispose() Implements IDisposable.Dispose
        Module1.PrintSwitch = 0
        work.Dispose()
    End Sub

    <Fact>
    Public Sub EnteredPagesSaveReopenAndPrint()
        Dim f = Open(Of AppliForm14)(14)
        Type(f, "TextBox101", "10")
        Type(f, "Edit112", "山田太郎")
        Type(f, "Mask114", "100-0005")
        Assert.Equal("千代田区丸の内", C(f, "TextBox116").Text)
        Click(f, "Button002")
        Type(f, "TextBox202", "一丁目1番")
        Click(f, "Button002")
        Type(f, "ComboBox303", "鉄骨造")
        Click(f, "Button004")
        Type(f, "ComboBox303", "木造")
        Type(f, "TextBox412", "備考")
        Assert.Contains("閉じる: 編集結果が保存されていません。保存しますか？", CloseSaving(f))

        f = Open(Of AppliForm14)(14)
        Assert.Equal("10", C(f, "TextBox101").Text)
        Assert.Equal("山田太郎", C(f, "Edit112").Text)
        Click(f, "Button002")
        Assert.Equal("一丁目1番", C(f, "TextBox202").Text)
        Click(f, "Button002")
        Assert.Equal("鉄骨造", C(f, "ComboBox303").Text)
        Click(f, "Button004")
        Assert.Equal("2棟", C(f, "TextBox002").Text)
        Assert.Equal("木造", C(f, "ComboBox303").Text)
        Assert.Equal("備考", C(f, "TextBox412").Text)

        Assert.Equal("1/4", Preview(Of PrintForm14)(Sub() Click(f, "Button11")))
        Assert.Equal("山田太郎", Module1.Layer71.ApplicantName)
        Assert.Equal("一丁目1番", Module1.Layer72.Address0102)
        Assert.Equal("木造", Module1.Layer73.Structure1)
        Assert.Equal("備考", Module1.Layer73_1.Other)
        CloseSaving(f)

        Module1.PrintSwitch = 1
        Dim p As New PrintForm14
        p.Show()
        Application.DoEvents()
        Assert.True(p.IsDisposed)
    End Sub

    <Fact>
    Public Sub ChangedAndDeletedFirstPageReachTheDatabase()
        ChangeThenDelete(Of AppliForm14)(14, 1, "TextBox101", "10", "11")
    End Sub
End Class
