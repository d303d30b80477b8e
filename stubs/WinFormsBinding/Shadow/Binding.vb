' Stand-in for System.Windows.Forms.Binding, compiled into each program: the framework's Binding
' with the write-back of a value set by code that .NET does on EndCurrentEdit and Mono does not
' (stubs/WinFormsBinding/WriteBackBinding.vb).
Namespace Global.System.Windows.Forms

    Friend Class Binding
        Inherits WinFormsBinding.WriteBackBinding

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            MyBase.New(propertyName, dataSource, dataMember)
        End Sub

    End Class

End Namespace
