' Stand-in for the InputMan controls: Combo, a combo box. Setting Text (or Value) selects the item
' with that text, raising SelectedIndexChanged with the box as sender; Shortcuts moves to the next
' control on Enter as in the text boxes. It is ISupportInitialize for the designer code and stores
' its decoration settings.

''' <summary>A combo box.</summary>
Public Class Combo
    Inherits ComboBox
    Implements ISupportInitialize

    Private ReadOnly _shortcuts As New ShortcutCollection

    ''' <summary>Keys that move on to the next control.</summary>
    Public ReadOnly Property Shortcuts As ShortcutCollection
        Get
            Return _shortcuts
        End Get
    End Property

    Public Property Spin As Spin
    Public Property TextHAlign As AlignHorizontal
    Public Property TextVAlign As AlignVertical
    Public Property ExitOnLeftRightKey As ExitOnLeftRightKey

    ''' <summary>The text; setting it selects the item with that text where there is one.</summary>
    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(value As String)
            ' _shortcuts is Nothing only while the base constructor runs.
            Dim i As Integer = If(_shortcuts Is Nothing, -1, FindStringExact(value))
            If i >= 0 Then
                SelectedIndex = i
            Else
                MyBase.Text = value
            End If
        End Set
    End Property

    ''' <summary>The same as Text.</summary>
    Public Property Value As String
        Get
            Return Text
        End Get
        Set(value As String)
            Text = value
        End Set
    End Property

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        If _shortcuts.Run(Me, keyData) Then Return True
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

End Class
