Imports MimeZa.Module1
Imports RenmeTec

Public Class SetLisenceTests

    <Fact>
    Public Sub AWrongKeyIsRefusedAndTheDialogStaysOpen()
        ' This class does not inherit WorkFolder, so nothing closes forms or resets globals after
        ' it; the test closes the dialog itself.
        RunMode = 1
        Dim f As New SetLisence
        f.Show()
        Application.DoEvents()
        f.Edit1.Text = "ABCD" : f.Edit2.Text = "12345" : f.Edit3.Text = "12345" : f.Edit4.Text = "12345" : f.Edit5.Text = "12345"
        ' Button2 checks the key from the five edits; this one is refused, RunMode drops to 0 and
        ' Label606 asks for a valid key.
        f.Button2.PerformClick()

        Assert.Equal(0, RunMode)
        Assert.Equal("正規のライセンスキーを入力して下さい。", f.Label606.Text)
        Assert.True(f.Visible)
        f.Close()
    End Sub
End Class
