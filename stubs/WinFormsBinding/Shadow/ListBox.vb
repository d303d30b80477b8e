' Stand-in for System.Windows.Forms.ListBox, compiled into each program: the framework's ListBox,
' listing a DataSet table's rows for DisplayMember "Table.Column" as .NET does and Mono does not
' (stubs/WinFormsBinding/DataListBox.vb).
Namespace Global.System.Windows.Forms

    Friend Class ListBox
        Inherits WinFormsBinding.DataListBox
    End Class

End Namespace
