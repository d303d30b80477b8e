Imports MimeZa
Imports RenmeTec

' DeleteDB (物件の削除, mode 24) and the DeleteDB2 it opens, started as RenmeTec's MainForm starts them.
Public Class DeleteDBTests
    Inherits WorkFolder

    ''' <summary>The tables that hold a housing's rows: the 69 that the two forms cover.</summary>
    Private Shared ReadOnly Tables As String() = (From t As DataTable In New dsShinseikun().Tables
                                                  Where t.Columns.Contains("HousingID") Select t.TableName).ToArray()

    ''' <summary>The number of rows of a housing in each of those tables.</summary>
    Private Shared Function Counts(ByVal housing As Integer) As String
        Return String.Join(",", From t In Tables Select FormActions.Sql("Shinseikun", "SELECT COUNT(*) FROM [" & t & "] WHERE HousingID = ?", housing)(0))
    End Function

    Private Shared Function Each69(ByVal n As Integer) As String
        Return String.Join(",", Enumerable.Repeat(CStr(n), 69))
    End Function

    <Fact>
    Public Sub RemovesEveryRowOfTheHousingInEveryTableAndNothingWhenDeclined()
        ' A housing with nothing stored: the delete runs through and the store is made.
        Dialogs.Answer(Sub() Click(Open(Of DeleteDB)(HOUSING_DELETE), "Button1"), DialogResult.OK, DialogResult.OK)
        For Each t In Tables
            FormActions.Sql("Shinseikun", "INSERT INTO [" & t & "] (HousingID) VALUES (1), (2), (1)")
        Next

        Dim f = Open(Of DeleteDB)(HOUSING_DELETE)
        Dialogs.Answer(Sub() Click(f, "Button1"), DialogResult.Cancel)
        Assert.Equal(0, DeleteFlag)
        Assert.True(f.IsDisposed)
        Click(Open(Of DeleteDB)(HOUSING_DELETE), "Button2")
        Assert.Equal(Each69(2), Counts(1))

        f = Open(Of DeleteDB)(HOUSING_DELETE)
        Assert.Equal({"テスト１: この物件データと、この物件に関する全ての書類のデータを削除します。", "削除: 削除が完了しました。"},
                     Dialogs.Answer(Sub() Click(f, "Button1"), DialogResult.OK, DialogResult.OK))
        Assert.Equal(1, DeleteFlag)
        Assert.True(f.IsDisposed)
        Assert.Equal(Each69(0), Counts(1))
        Assert.Equal(Each69(1), Counts(2))
    End Sub
End Class
