' Stand-in for the InputMan controls: Mask, the box for a patterned entry such as a postal code,
' MaskFormat("\D{3}-\D{4}", "", ""). Only characters that fit the pattern can be typed; the literals
' are put in by the box. Text is the entry with its literals ("123-4567", 8 characters when complete;
' a literal shows only once the position after it is filled, and unfilled positions are not part of
' Text). Value is the entry without literals ("1234567"). Setting Text or Value from either form lays
' the characters into the pattern again.

''' <summary>A box for an entry laid into a MaskFormat pattern.</summary>
Public Class Mask
    Inherits EditBase

    Private _format As MaskFormat
    Private _laying As Boolean

    Public Property PromptChar As Char

    ''' <summary>The pattern; setting it lays the present text into it.</summary>
    Public Property Format As MaskFormat
        Get
            Return _format
        End Get
        Set(value As MaskFormat)
            _format = value
            Text = MyBase.Text
        End Set
    End Property

    ''' <summary>The entry with its literals.</summary>
    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(value As String)
            MyBase.Text = If(_format Is Nothing, value, _format.Layout(value))
        End Set
    End Property

    ''' <summary>The entered characters without the literals.</summary>
    Public Property Value As String
        Get
            Return If(_format Is Nothing, MyBase.Text, _format.Inputs(MyBase.Text))
        End Get
        Set(value As String)
            Text = value
        End Set
    End Property

    ''' <summary>Lets through only characters that fit the pattern.</summary>
    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        MyBase.OnKeyPress(e)
        If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse _format Is Nothing Then Return
        e.Handled = Not _format.Accepts(e.KeyChar)
    End Sub

    ''' <summary>Typed text is laid into the pattern again, literals in place, extra characters dropped.</summary>
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        If Not _laying AndAlso _format IsNot Nothing Then
            Dim laid As String = _format.Layout(MyBase.Text)
            If laid <> MyBase.Text Then
                _laying = True
                Try
                    MyBase.Text = laid   ' raises TextChanged for the laid text
                Finally
                    _laying = False
                End Try
                SelectionStart = laid.Length
                Return
            End If
        End If
        MyBase.OnTextChanged(e)
    End Sub

End Class
