' Stand-in for the InputMan controls: the format and button descriptions set in designer code.
' NumberFormat.Digit is a .NET custom number pattern (such as ###,###,##0.00) through which a Number
' box shows its value; changing it re-renders the box. MaskFormat reads a pattern such as \D{3}-\D{4}
' (\D a digit, {n} a repeat, anything else a literal) into the positions a Mask box fills. Spin and
' DropDown only decorate: they take their settings and keep none.

''' <summary>The number pattern of a Number box.</summary>
Public Class NumberFormat

    Private _digit As String

    ''' <summary>Raised when Digit changes, so that the box showing it re-renders.</summary>
    Friend Event Changed As EventHandler

    ''' <param name="digit">Custom number pattern, such as ###,###,##0.00; the other texts are not used.</param>
    Public Sub New(digit As String, positivePrefix As String, positiveSuffix As String,
                   negativePrefix As String, negativeSuffix As String, text6 As String, text7 As String)
        _digit = digit
    End Sub

    ''' <summary>Custom number pattern, such as ###,###,##0.00.</summary>
    Public Property Digit As String
        Get
            Return _digit
        End Get
        Set(value As String)
            _digit = value
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Set
    End Property

    ''' <summary>Number of decimals the pattern shows.</summary>
    Friend ReadOnly Property Decimals As Integer
        Get
            Dim i As Integer = If(_digit, "").IndexOf("."c)
            Return If(i < 0, 0, _digit.Length - i - 1)
        End Get
    End Property

End Class

''' <summary>The pattern of a Mask box: input positions and literals.</summary>
Public Class MaskFormat

    ''' <summary>One entry per position: the literal, or Nothing for an input position.</summary>
    Private ReadOnly _slots As New List(Of String)
    ''' <summary>Per position: the letter after the backslash (D), or Nothing for a literal.</summary>
    Private ReadOnly _kinds As New List(Of Char)

    Public Sub New(pattern As String, text2 As String, text3 As String)
        Dim i As Integer = 0
        Do While i < pattern.Length
            If pattern(i) = "\"c AndAlso i + 1 < pattern.Length Then
                Dim kind As Char = pattern(i + 1)
                Dim count As Integer = 1
                i += 2
                If i < pattern.Length AndAlso pattern(i) = "{"c Then
                    Dim j As Integer = pattern.IndexOf("}"c, i)
                    count = CInt(pattern.Substring(i + 1, j - i - 1))
                    i = j + 1
                End If
                For n As Integer = 1 To count
                    _slots.Add(Nothing)
                    _kinds.Add(kind)
                Next
            Else
                _slots.Add(pattern(i).ToString())
                _kinds.Add(Nothing)
                i += 1
            End If
        Loop
    End Sub

    ''' <summary>True when c can fill some input position (\D: a digit).</summary>
    Friend Function Accepts(c As Char) As Boolean
        For Each k As Char In _kinds
            If k <> Nothing AndAlso Fits(k, c) Then Return True
        Next
        Return False
    End Function

    Private Shared Function Fits(kind As Char, c As Char) As Boolean
        If kind = "D"c Then Return c >= "0"c AndAlso c <= "9"c
        Return Not Char.IsControl(c)
    End Function

    ''' <summary>The characters of text that fill the input positions, in order, literals left out.</summary>
    Friend Function Inputs(text As String) As String
        Dim result As New System.Text.StringBuilder
        Dim n As Integer = 0
        For Each c As Char In If(text, "")
            Do While n < _slots.Count AndAlso _slots(n) IsNot Nothing
                n += 1
            Loop
            If n >= _slots.Count Then Exit For
            If Fits(_kinds(n), c) Then
                result.Append(c)
                n += 1
            End If
        Next
        Return result.ToString()
    End Function

    ''' <summary>Lays the inputs of text into the pattern; a literal stands only before a filled position.</summary>
    Friend Function Layout(text As String) As String
        Dim inp As String = Inputs(text)
        Dim result As New System.Text.StringBuilder
        Dim k As Integer = 0
        Dim pending As New System.Text.StringBuilder
        For Each slot As String In _slots
            If k >= inp.Length Then Exit For
            If slot IsNot Nothing Then
                pending.Append(slot)
            Else
                result.Append(pending.ToString()).Append(inp(k))
                pending.Clear()
                k += 1
            End If
        Next
        Return result.ToString()
    End Function

End Class

''' <summary>A spin button description; its settings are not used.</summary>
Public Class Spin

    Public Sub New(action As Integer, increment As Single, flag3 As Boolean, flag4 As Boolean,
                   position As ButtonPosition, flag6 As Boolean, visible As Visibility, style As FlatStyle)
    End Sub

End Class

''' <summary>A drop-down button description; its settings are not used.</summary>
Public Class DropDown

    Public Sub New(position As ButtonPosition, flag2 As Boolean, visible As Visibility, style As FlatStyle)
    End Sub

End Class
