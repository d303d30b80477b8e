Imports MimeZa

' AppliForm02 (確認申請書・昇降機, mode 2) opened as RenmeTec's start opens it, and its PrintForm02.
Public Class AppliForm02Tests
    Implements IDisposable

    Private ReadOnly work As New WorkFolder

    Public Sub New()
        RunMode = 1 : ApplicationMode = KAKUNIN_SHOKOKI : SelectIndex = 7 : MaxRidgeNum = 1
        CurrentHousingName = "テスト１" : ApplicationName = DocumentsItem(ApplicationMode - 1)
        CurrentPrinterName = "PDF"
        SysLoad()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        RunMode = 1 : SelectIndex = 0
        work.Dispose()
    End Sub

    Private Shared Function Open() As Form
        Dim f As New RenmeTec.AppliForm02
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function C(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Types into a field and leaves it, as the user does before the next field.</summary>
    Private Shared Sub Type(ByVal f As Form, ByVal name As String, ByVal text As String)
        Dim box As Control = C(f, name)
        box.Focus()
        box.Text = text
        f.SelectNextControl(box, True, True, True, True)
        Application.DoEvents()
    End Sub

    Private Shared Sub Press(ByVal f As Form, ByVal name As String)
        CType(C(f, name), Button).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Runs action; each time a form of the given type opens, handler gets it.</summary>
    Friend Shared Sub WhenOpen(ByVal typeName As String, ByVal handler As Action(Of Form), ByVal action As Action)
        Dim seen As New List(Of Form)
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each o As Form In Application.OpenForms
                                   If o.GetType().Name = typeName AndAlso o.Visible AndAlso Not seen.Contains(o) Then
                                       seen.Add(o) : handler(o) : Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub OpensEmptyTakesBothPagesSavesReopensAndPrints()
        Dim f As Form = Open()
        Assert.Equal("", C(f, "TextBox1001").Text)
        Type(f, "TextBox1001", "建築主事　甲")
        Type(f, "TextBox1005", "申請　太郎")
        Press(f, "Button002")
        Assert.Equal("第二面", C(f, "TextBox001").Text)
        Type(f, "Edit2001", "設置　花子")
        Type(f, "TextBox2107", "備考あり")
        Dim asked = Dialogs.Answer(Sub() Press(f, "Button15"), DialogResult.Yes)
        Assert.Single(asked)

        f = Open()
        Assert.Equal("建築主事　甲", C(f, "TextBox1001").Text)
        Press(f, "Button002")
        Assert.Equal("設置　花子", C(f, "Edit2001").Text)
        Assert.Equal("備考あり", C(f, "TextBox2107").Text)

        Dim pages As String = ""
        WhenOpen("PrintForm02", Sub(p)
                                    pages = C(p, "TextBox1").Text
                                    CType(C(p, "Button16"), Button).PerformClick()
                                End Sub, Sub() Press(f, "Button11"))
        Assert.Equal("1/3", pages)
        Assert.Equal("建築主事　甲", Layer64.Director)

        Layer65_1.Note = ""
        WhenOpen("DialogForm", Sub(d) d.DialogResult = DialogResult.OK, Sub() Press(f, "Button12"))
        Assert.Equal("備考あり", Layer65_1.Note)
        Dialogs.Answer(Sub() Press(f, "Button15"), DialogResult.No)
    End Sub
End Class
