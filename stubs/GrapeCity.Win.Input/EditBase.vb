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

    ''' <summary>Text set by code (not typed) goes to the data source at once.</summary>
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        If Not Focused Then WriteBack()
    End Sub

    ''' <summary>
    ''' Writes each bound property that differs from its data source back to it, so that a value set
    ''' by code reaches the DataView without the box being validated (typed values go back when the
    ''' box is validated, as usual). Equal values are not written, so showing a row changes nothing.
    ''' </summary>
    Protected Sub WriteBack()
        For Each b As Binding In DataBindings
            Dim cm As BindingManagerBase = b.BindingManagerBase
            If Not b.IsBinding OrElse cm Is Nothing OrElse cm.Position < 0 OrElse cm.Position >= cm.Count Then Continue For
            Dim source As PropertyDescriptor = cm.GetItemProperties().Find(b.BindingMemberInfo.BindingField, True)
            Dim mine As PropertyDescriptor = TypeDescriptor.GetProperties(Me).Find(b.PropertyName, True)
            If source Is Nothing OrElse mine Is Nothing Then Continue For
            If Not SameValue(mine.GetValue(Me), source.GetValue(cm.Current)) Then b.WriteValue()
        Next
    End Sub

    Private Shared Function SameValue(a As Object, b As Object) As Boolean
        Dim noA As Boolean = a Is Nothing OrElse TypeOf a Is DBNull OrElse a.Equals("")
        Dim noB As Boolean = b Is Nothing OrElse TypeOf b Is DBNull OrElse b.Equals("")
        If noA OrElse noB Then Return noA AndAlso noB
        If TypeOf a Is String OrElse TypeOf b Is String Then Return a.ToString() = b.ToString()
        Return Convert.ToDecimal(a) = Convert.ToDecimal(b)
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

    Private ReadOnly _actions As New Dictionary(Of Keys, KeyActions)

    ''' <summary>Makes key move to the next control; every action (also the number 1) means that.</summary>
    Public Sub Add(key As Keys, action As KeyActions)
        _actions(key) = action
    End Sub

    ''' <summary>Moves on from owner when keyData is one of the keys; True when it did.</summary>
    Friend Function Run(owner As Control, keyData As Keys) As Boolean
        If Not _actions.ContainsKey(keyData) Then Return False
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
