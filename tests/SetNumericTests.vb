Imports MimeZa.Module1
Imports RenmeTec

Public Class SetNumericTests
    Inherits WorkFolder

    Private Function Open() As SetNumeric
        Dim f As New SetNumeric
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub ChangedDigitsAndRoundingAreSavedAndReadOnTheNextStart()
        SysLoad()
        Dim f = Open()
        ' After SysLoad in a fresh folder, Number3 shows the default of 2 digits.
        Assert.Equal(2D, f.Number3.Value)

        f.Number3.Value = 4
        f.Combo4.Text = "四捨五入"
        ' Button2 saves the settings. With 4 digits, NumberFmt(2) gets four decimals, and the next
        ' SysLoad reads 4 and 四捨五入 back, giving a ROUNDKEISUP(0) of 10000.
        f.Button2.PerformClick()

        Assert.Equal("###,###,##0.0000", NumberFmt(2))
        NumberDigits(2) = 0 : NumericRound(0) = ""
        SysLoad()
        Assert.Equal(4, NumberDigits(2))
        Assert.Equal("四捨五入", NumericRound(0))
        Assert.Equal(10000.0, ROUNDKEISUP(0))
    End Sub

    <Fact>
    Public Sub CancelKeepsTheOldValuesAndTheDefaultButtonResetsThem()
        SysLoad()
        Dim f = Open()
        ' Changing Number1 writes NumberDigits(0) at once; Button1 cancels and puts back 3.
        f.Number1.Value = 5
        Assert.Equal(5, NumberDigits(0))
        f.Button1.PerformClick()
        Assert.Equal(3, NumberDigits(0))

        NumberDigits(2) = 5
        f = Open()
        ' Button4 resets the form to the defaults, 2 and 切り上げ, whatever NumberDigits(2) was set
        ' to.
        f.Button4.PerformClick()
        Assert.Equal(2D, f.Number3.Value)
        Assert.Equal("切り上げ", f.Combo4.Text)
        f.Close()
    End Sub
End Class
