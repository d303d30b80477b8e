' Stand-in for what .NET's Binding does and Mono's does not: on .NET, EndCurrentEdit writes each
' bound control's value back to the data source; under Mono only a control that loses the focus
' does. This Binding writes a Text that code puts into a control (not one being typed into) back to
' the data source at once, when it differs from the source's value and its form is shown, so that
' showing a row changes nothing and a value set by code is saved as on .NET.
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class WriteBackBinding
    Inherits Binding

    Private _watched As Control

    Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
        MyBase.New(propertyName, dataSource, dataMember)
    End Sub

    ''' <summary>The first time data reaches the control, start watching its Text.</summary>
    Protected Overrides Sub OnFormat(ByVal cevent As ConvertEventArgs)
        MyBase.OnFormat(cevent)
        If _watched Is Nothing AndAlso Control IsNot Nothing AndAlso PropertyName = "Text" Then
            _watched = Control
            AddHandler _watched.TextChanged, AddressOf ControlTextChanged
        End If
    End Sub

    ''' <summary>
    ''' An empty box means no value. Mono parses an empty text for a number column even when nobody
    ''' typed in the box, and keeps the focus there when that fails; .NET leaves an untouched box
    ''' alone.
    ''' </summary>
    Protected Overrides Sub OnParse(ByVal cevent As ConvertEventArgs)
        If "".Equals(cevent.Value) AndAlso cevent.DesiredType IsNot GetType(String) Then cevent.Value = DBNull.Value
        MyBase.OnParse(cevent)
    End Sub

    Private Sub ControlTextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' While its form is hidden (its Load still running) a binding is not yet live on .NET.
        Dim cm As BindingManagerBase = BindingManagerBase
        Dim form As Form = _watched.FindForm()
        If form Is Nothing OrElse Not form.Visible OrElse _watched.Focused OrElse Not IsBinding OrElse cm Is Nothing OrElse cm.Position < 0 OrElse cm.Position >= cm.Count Then Return
        Dim source As PropertyDescriptor = cm.GetItemProperties().Find(BindingMemberInfo.BindingField, True)
        If source Is Nothing Then Return
        Dim value As Object = source.GetValue(cm.Current)
        Dim shown As String = If(value Is Nothing OrElse TypeOf value Is DBNull, "", value.ToString())
        If _watched.Text <> shown Then WriteValue()
    End Sub

End Class
