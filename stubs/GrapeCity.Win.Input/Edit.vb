' Stand-in for the InputMan controls: Edit, the text box, with its IME helper. Format "A9" lets only
' letters and digits be typed, AllowSpace.Not refuses spaces, and ExitOnLastChar moves to the next
' control once the typed text reaches MaxLength. Ime gives the box's ImeHandler. No IME composition
' reaches this stand-in, so ResultString is never raised, and GetReverseConversionList knows only the
' reading of kana text (the text itself); for anything else it returns an empty list, never Nothing.

''' <summary>A text box.</summary>
Public Class Edit
    Inherits EditBase

    Private _ime As ImeHandler

    ''' <summary>Characters that may be typed: A a letter, 9 a digit; empty lets everything through.</summary>
    Public Property Format As String = ""
    Public Property AllowSpace As AllowSpace
    Public Property ExitOnLastChar As Boolean

    ''' <summary>The IME helper of this box.</summary>
    Public ReadOnly Property Ime As ImeHandler
        Get
            If _ime Is Nothing Then _ime = New ImeHandler
            Return _ime
        End Get
    End Property

    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        MyBase.OnKeyPress(e)
        Dim c As Char = e.KeyChar
        If e.Handled OrElse Char.IsControl(c) Then Return
        If AllowSpace = AllowSpace.Not AndAlso Char.IsWhiteSpace(c) Then
            e.Handled = True
        ElseIf Format <> "" Then
            Dim letter As Boolean = (c >= "A"c AndAlso c <= "Z"c) OrElse (c >= "a"c AndAlso c <= "z"c)
            Dim digit As Boolean = c >= "0"c AndAlso c <= "9"c
            e.Handled = Not ((letter AndAlso Format.Contains("A")) OrElse (digit AndAlso Format.Contains("9")))
        End If
    End Sub

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        If ExitOnLastChar AndAlso Focused AndAlso TextLength >= MaxLength Then ShortcutCollection.MoveNext(Me)
    End Sub

End Class

''' <summary>The IME helper of an Edit box.</summary>
Public Class ImeHandler

    ''' <summary>Raised with the reading of text committed through the IME.</summary>
    Public Event ResultString As EventHandler(Of ResultStringEventArgs)

    ''' <summary>Readings of text: the text itself when it is all kana, otherwise none.</summary>
    Public Function GetReverseConversionList(text As String) As String()
        If String.IsNullOrEmpty(text) Then Return New String() {}
        For Each c As Char In text
            Dim kana As Boolean = (c >= ChrW(&H3041) AndAlso c <= ChrW(&H30FF)) OrElse (c >= ChrW(&HFF66) AndAlso c <= ChrW(&HFF9F))
            If Not kana Then Return New String() {}
        Next
        Return New String() {text}
    End Function

End Class

''' <summary>The reading handed to ResultString (never raised here).</summary>
Public Class ResultStringEventArgs
    Inherits EventArgs

    Public ReadOnly Property ReadString As String

End Class
