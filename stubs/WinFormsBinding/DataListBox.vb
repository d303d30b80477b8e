' Stand-in for what .NET's ListBox does and Mono's does not: given a DataSet as DataSource and
' "Table.Column" as DisplayMember, .NET lists the rows of that table; Mono lists the DataSet itself
' as one item. This ListBox then lists the table's rows, showing the column.
Imports System.Data
Imports System.Windows.Forms

Public Class DataListBox
    Inherits ListBox

    Protected Overrides Sub OnDataSourceChanged(ByVal e As EventArgs)
        MyBase.OnDataSourceChanged(e)
        ListTable()
    End Sub

    Protected Overrides Sub OnDisplayMemberChanged(ByVal e As EventArgs)
        MyBase.OnDisplayMemberChanged(e)
        ListTable()
    End Sub

    Private Sub ListTable()
        Dim ds As DataSet = TryCast(DataSource, DataSet)
        If ds Is Nothing OrElse DisplayMember Is Nothing OrElse Not DisplayMember.Contains(".") Then Return
        Dim path() As String = DisplayMember.Split("."c)
        If path.Length <> 2 OrElse Not ds.Tables.Contains(path(0)) Then Return
        DataSource = ds.Tables(path(0))
        DisplayMember = path(1)
    End Sub

End Class
