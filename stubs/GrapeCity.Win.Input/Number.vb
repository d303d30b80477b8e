' Stand-in for the InputMan controls: Number, the numeric box. Value is Nothing when the box is empty
' and a Decimal otherwise; it takes Double, Integer, Decimal, text, Nothing or DBNull (empty). Every
' set of Value or Text bounds the number by MinValue/MaxValue, shows it through DisplayFormat.Digit
' (Format.Digit while the box has the focus) and raises ValueChanged (not while the designer code
' initializes the box, between BeginInit and EndInit), the change event through which a Binding on
' "Value" writes a number set by code back to its DataView. Typing is limited to what Format.Digit
' and MinValue/MaxValue allow; the value follows the typed text at once.

Imports System.Globalization
Imports System.Text.RegularExpressions

''' <summary>A box for one number.</summary>
Public Class Number
    Inherits EditBase

    Private _value As Decimal?
    Private _displayFormat As NumberFormat
    Private _format As NumberFormat
    Private _editing As Boolean
    Private _rendering As Boolean

    ''' <summary>
    ''' Raised, with the box as sender, whenever Value or Text is set or the typed number changes
    ''' (not between BeginInit and EndInit).
    ''' </summary>
    Public Event ValueChanged As EventHandler

    Public Sub New()
        DisplayFormat = New NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Format = New NumberFormat("###,###,##0", "", "", "-", "", "", "")
    End Sub

    Public Property MinValue As Decimal = Decimal.MinValue
    Public Property MaxValue As Decimal = Decimal.MaxValue
    Public Property DropDown As DropDown

    ''' <summary>The number, or Nothing when the box is empty.</summary>
    Public Property Value As Object
        Get
            If _value.HasValue Then Return _value.Value
            Return Nothing
        End Get
        Set(value As Object)
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                SetValue(Nothing)
            ElseIf TypeOf value Is String Then
                SetValue(Parse(CStr(value)))
            Else
                SetValue(Convert.ToDecimal(value, CultureInfo.InvariantCulture))
            End If
        End Set
    End Property

    ''' <summary>The shown text; setting it sets Value from it ("" empties the box).</summary>
    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(value As String)
            ' Nothing while the base constructor runs; the same text again keeps the full value.
            If _displayFormat Is Nothing OrElse value = MyBase.Text Then
                MyBase.Text = value
            Else
                SetValue(Parse(value))
            End If
        End Set
    End Property

    ''' <summary>How the number shows while the box does not have the focus.</summary>
    Public Property DisplayFormat As NumberFormat
        Get
            Return _displayFormat
        End Get
        Set(value As NumberFormat)
            _displayFormat = Follow(_displayFormat, value)
            Render()
        End Set
    End Property

    ''' <summary>How the number shows while it is edited, and how many decimals may be typed.</summary>
    Public Property Format As NumberFormat
        Get
            Return _format
        End Get
        Set(value As NumberFormat)
            _format = Follow(_format, value)
            Render()
        End Set
    End Property

    ''' <summary>Re-renders when the Digit of the new format changes, no longer for the old one.</summary>
    Private Function Follow(old As NumberFormat, value As NumberFormat) As NumberFormat
        If old IsNot Nothing Then RemoveHandler old.Changed, AddressOf FormatChanged
        AddHandler value.Changed, AddressOf FormatChanged
        Return value
    End Function

    Private Sub FormatChanged(sender As Object, e As EventArgs)
        Render()
    End Sub

    Private Sub SetValue(v As Decimal?)
        If v.HasValue Then v = Math.Min(Math.Max(v.Value, MinValue), MaxValue)
        _value = v
        Render()
        If Not Initializing Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
    End Sub

    ''' <summary>Shows the value through the format in force.</summary>
    Private Sub Render()
        Dim f As NumberFormat = If(_editing, _format, _displayFormat)
        If f Is Nothing Then Return
        _rendering = True
        Try
            MyBase.Text = If(_value.HasValue, _value.Value.ToString(f.Digit, CultureInfo.InvariantCulture), "")
        Finally
            _rendering = False
        End Try
    End Sub

    Private Shared Function Parse(s As String) As Decimal?
        Dim d As Decimal
        If Decimal.TryParse(If(s, "").Replace(",", "").Trim(), NumberStyles.Number, CultureInfo.InvariantCulture, d) Then Return d
        Return Nothing
    End Function

    ''' <summary>Typed text: the value follows it.</summary>
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        If Not _rendering AndAlso _format IsNot Nothing Then
            Dim v As Decimal? = Parse(MyBase.Text)
            If Not Nullable.Equals(v, _value) Then
                _value = v
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End If
        End If
        MyBase.OnTextChanged(e)
    End Sub

    ''' <summary>Lets through only keys that leave a number Format.Digit and MinValue/MaxValue allow.</summary>
    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        MyBase.OnKeyPress(e)
        If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse [ReadOnly] Then Return
        Dim t As String = MyBase.Text.Remove(SelectionStart, SelectionLength).Insert(SelectionStart, e.KeyChar).Replace(",", "")
        Dim decimals As Integer = _format.Decimals
        Dim ok As Boolean = Regex.IsMatch(t, "^-?[0-9]*" & If(decimals > 0, "(\.[0-9]{0," & decimals & "})?", "") & "$")
        If ok AndAlso t.StartsWith("-") Then ok = MinValue < 0
        Dim v As Decimal? = Parse(t)
        If ok AndAlso v.HasValue Then ok = v.Value >= MinValue AndAlso v.Value <= MaxValue
        e.Handled = Not ok
    End Sub

    Protected Overrides Sub OnEnter(e As EventArgs)
        _editing = True
        Render()
        MyBase.OnEnter(e)
    End Sub

    ''' <summary>Leaving shows the value through DisplayFormat again before the Leave handlers run.</summary>
    Protected Overrides Sub OnLeave(e As EventArgs)
        _editing = False
        Render()
        MyBase.OnLeave(e)
    End Sub

End Class
