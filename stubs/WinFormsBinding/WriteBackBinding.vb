' Stand-in for what .NET's Binding does and Mono's does not. On .NET a binding writes a control's
' value back to the data source when the value has changed, when the control is validated or on
' EndCurrentEdit; Mono writes it back whenever the control is validated, changed or not, and not on
' EndCurrentEdit. This Binding writes a changed value back itself: when the control is validated,
' and at once when code sets the bound property (Text, or an input box's Value) of a control that is
' not being typed into (while its form is shown), so that showing or visiting a row changes nothing
' and a value set by code is saved.
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class WriteBackBinding
    Inherits Binding

    Private _watched As Control

    Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
        MyBase.New(propertyName, dataSource, dataMember)
        DataSourceUpdateMode = DataSourceUpdateMode.Never
    End Sub

    ''' <summary>The first time data reaches the control, start watching it.</summary>
    Protected Overrides Sub OnFormat(ByVal cevent As ConvertEventArgs)
        MyBase.OnFormat(cevent)
        If _watched Is Nothing AndAlso Control IsNot Nothing Then
            _watched = Control
            AddHandler _watched.Validating, AddressOf ControlValidating
            Dim changed As EventDescriptor = TypeDescriptor.GetEvents(_watched).Find(PropertyName & "Changed", False)
            If changed IsNot Nothing Then changed.AddEventHandler(_watched, New EventHandler(AddressOf ControlChanged))
        End If
    End Sub

    ''' <summary>
    ''' An empty box means no value. Mono parses an empty text for a number column as a number and
    ''' keeps the focus there when that fails.
    ''' </summary>
    Protected Overrides Sub OnParse(ByVal cevent As ConvertEventArgs)
        If "".Equals(cevent.Value) AndAlso cevent.DesiredType IsNot GetType(String) Then cevent.Value = DBNull.Value
        MyBase.OnParse(cevent)
    End Sub

    ''' <summary>A value that does not parse keeps the focus in the control.</summary>
    Private Sub ControlValidating(ByVal sender As Object, ByVal e As CancelEventArgs)
        Try
            WriteIfChanged()
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is ArgumentException
            e.Cancel = True
        End Try
    End Sub

    Private Sub ControlChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' While its form is hidden (its Load still running) a binding is not yet live on .NET.
        Dim form As Form = _watched.FindForm()
        If form Is Nothing OrElse Not form.Visible OrElse _watched.Focused Then Return
        WriteIfChanged()
    End Sub

    Private Sub WriteIfChanged()
        Dim cm As BindingManagerBase = BindingManagerBase
        If Not IsBinding OrElse cm Is Nothing OrElse cm.Position < 0 OrElse cm.Position >= cm.Count Then Return
        Dim source As PropertyDescriptor = cm.GetItemProperties().Find(BindingMemberInfo.BindingField, True)
        Dim mine As PropertyDescriptor = TypeDescriptor.GetProperties(_watched).Find(PropertyName, True)
        If source Is Nothing OrElse mine Is Nothing Then Return
        If Not SameValue(mine.GetValue(_watched), source.GetValue(cm.Current)) Then WriteValue()
    End Sub

    Private Shared Function SameValue(ByVal shown As Object, ByVal stored As Object) As Boolean
        Dim noShown As Boolean = shown Is Nothing OrElse TypeOf shown Is DBNull OrElse "".Equals(shown)
        Dim noStored As Boolean = stored Is Nothing OrElse TypeOf stored Is DBNull OrElse "".Equals(stored)
        If noShown OrElse noStored Then Return noShown AndAlso noStored
        If TypeOf shown Is String OrElse TypeOf stored Is String Then Return shown.ToString() = stored.ToString()
        Return Convert.ToDecimal(shown) = Convert.ToDecimal(stored)
    End Function

End Class
