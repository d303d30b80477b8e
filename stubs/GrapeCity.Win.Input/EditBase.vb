' Stand-in for the InputMan controls: EditBase, the text box that Number, Mask and Edit derive from,
' and the Shortcuts collection. A key added to Shortcuts (Enter, whatever action is given) moves the
' focus to the next control in tab order, as Tab does. EditBase is ISupportInitialize for the
' designer code (Number raises no ValueChanged between BeginInit and EndInit, while the form's other
' controls may not exist yet), maps TextHAlign onto TextAlign and stores the decoration settings.

''' <summary>Base of the text-box controls.</summary>
Public Class EditBase
    Inherits TextBox
    Implements ISupportInitialize

    Private ReadOnly _shortcuts As New ShortcutCollection
    Private _textHAlign As AlignHorizontal
    Private _initializing As Boolean

    ''' <summary>Keys that move on to the next control.</summary>
    Public ReadOnly Property Shortcuts As ShortcutCollection
        Get
            Return _shortcuts
        End Get
    End Property

    Public Property Spin As Spin
    Public Property TextVAlign As AlignVertical
    Public Property ExitOnLeftRightKey As ExitOnLeftRightKey

    ''' <summary>Horizontal alignment, shown through TextAlign.</summary>
    Public Property TextHAlign As AlignHorizontal
        Get
            Return _textHAlign
        End Get
        Set(value As AlignHorizontal)
            _textHAlign = value
            Select Case value
                Case AlignHorizontal.Right : TextAlign = HorizontalAlignment.Right
                Case AlignHorizontal.Center : TextAlign = HorizontalAlignment.Center
                Case Else : TextAlign = HorizontalAlignment.Left
            End Select
        End Set
    End Property

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        If _shortcuts.Run(Me, keyData) Then Return True
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    ''' <summary>True between BeginInit and EndInit, while designer code sets the properties.</summary>
    Protected ReadOnly Property Initializing As Boolean
        Get
            Return _initializing
        End Get
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        _initializing = True
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        _initializing = False
    End Sub

End Class

''' <summary>The keys given to Shortcuts.Add, each moving to the next control.</summary>
Public Class ShortcutCollection

    Private ReadOnly _keys As New HashSet(Of Keys)

    ''' <summary>Makes key move to the next control; every action (also the number 1) means that.</summary>
    Public Sub Add(key As Keys, action As KeyActions)
        _keys.Add(key)
    End Sub

    ''' <summary>Moves on from owner when keyData is one of the keys; True when it did.</summary>
    Friend Function Run(owner As Control, keyData As Keys) As Boolean
        If Not _keys.Contains(keyData) Then Return False
        MoveNext(owner)
        Return True
    End Function

    ''' <summary>Selects the control after owner in tab order on its form, as Tab does.</summary>
    Friend Shared Sub MoveNext(owner As Control)
        Dim top As Control = owner
        Do While top.Parent IsNot Nothing
            top = top.Parent
        Loop
        top.SelectNextControl(owner, True, True, True, True)
    End Sub

End Class
