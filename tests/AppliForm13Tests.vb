Imports MimeZa

' AppliForm13 (計画変更確認申請書・工作物14号, mode 13) and its PrintForm13.
Public Class AppliForm13Tests
    Implements IDisposable

    Private ReadOnly work As New WorkFolder

    Public Sub New()
        ChangeForms.Start(13)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ChangeForms.CloseAll()
        work.Dispose()
    End Sub

    Private Shared ReadOnly Fields() As String = {"TextBox101", "TextBox102", "TextBox103", "TextBox104", "TextBox105", "TextBox106", "TextBox107", "TextBox108", "TextBox109", "TextBox110", "ComboBox111", "TextBox112"}
    Private Shared ReadOnly Values() As String = {"建築主事", "18", "4", "1", "山田　太郎", "代表取締役", "第４５６号", "17", "12", "24", "北海道知事", "広告塔の高さの変更"}

    <Fact>
    Public Sub TakesSavesReopensPreviewsAndPrintsTheApplication()
        Dim f As Form = ChangeForms.Open(New AppliForm13)
        Assert.All(ChangeForms.Texts(f, Fields), Sub(t) Assert.Equal("", t))
        ChangeForms.Type(f, Fields, Values)
        Dim seen = Dialogs.Answer(Sub() ChangeForms.Click(f, "Button15"), DialogResult.Yes)
        Assert.Equal({"閉じる: 編集結果が保存されていません。保存しますか？"}, seen)

        f = ChangeForms.Open(New AppliForm13)
        Assert.Equal(Values, ChangeForms.Texts(f, Fields))

        ' The second face comes from the base application's Table14 and Table14-1: three pages.
        ChangeForms.Sql("Shinseikun", "INSERT INTO Table14 (HousingID, OwnerName) VALUES (1, '築造主')")
        ChangeForms.Sql("Shinseikun", "INSERT INTO [Table14-1] (HousingID, ConstName) VALUES (1, '施工者')")
        Layer18.Director = ""
        Assert.Equal({"1/3", "3/3"}, ChangeForms.Preview(f, "Button11"))
        Assert.Equal("建築主事", Layer18.Director)
        Assert.Equal("北海道知事", Layer18.BonderName)
        Assert.Equal("施工者", Layer14_1.ConstName)

        Layer18.Director = ""
        Assert.True(ChangeForms.Print(f, "Button12"))
        Assert.Equal("建築主事", Layer18.Director)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheStoredPageClearEmptiesItAndNoKeepsItUnsaved()
        Dim f As Form = ChangeForms.Open(New AppliForm13)
        ChangeForms.Type(f, Fields, Values)
        Dialogs.Answer(Sub() ChangeForms.Click(f, "Button15"), DialogResult.Yes)

        f = ChangeForms.Open(New AppliForm13)
        Dialogs.Answer(Sub() ChangeForms.Click(f, "Button1"), DialogResult.Yes)
        Assert.Equal({"0"}, ChangeForms.Sql("Shinseikun", "SELECT COUNT(*) FROM Table18"))
        Assert.Equal("", ChangeForms.Texts(f, "TextBox101")(0))
        ChangeForms.Type(f, Fields, Values)
        Dialogs.Answer(Sub() ChangeForms.Click(f, "Button2"), DialogResult.Yes)
        Assert.All(ChangeForms.Texts(f, Fields), Sub(t) Assert.Equal("", t))
        ChangeForms.Type(f, {"TextBox101"}, {"別の主事"})
        Dialogs.Answer(Sub() ChangeForms.Click(f, "Button15"), DialogResult.No)

        f = ChangeForms.Open(New AppliForm13)
        Assert.Equal("", ChangeForms.Texts(f, "TextBox101")(0))
        ' Nothing stored for this housing: the print form closes without a page.
        Assert.Equal(New String() {}, ChangeForms.Preview(f, "Button11"))
    End Sub

    <Fact>
    Public Sub ReferenceListAndCalendarFillTheirFields()
        ChangeForms.Open(New AppliForm13).Dispose()
        ChangeForms.Sql("Shinseikun", "INSERT INTO Table1 (HousingID, Director, Applicant, Applicant2) VALUES (2, '他の主事', '他', '他')")
        ChangeForms.Sql("Shinseikun", "INSERT INTO Table1 (HousingID, Director, Applicant) VALUES (1, '主事Ａ', '申請者Ａ')")
        Dim f As Form = ChangeForms.Open(New AppliForm13)
        Dialogs.Answer(Sub() ChangeForms.Click(f, "Button4"), DialogResult.OK)
        Assert.Equal({"主事Ａ", "申請者Ａ", ""}, ChangeForms.Texts(f, "TextBox101", "TextBox105", "TextBox106"))

        ChangeForms.Click(f, "Button102")
        Dim row = ChangeForms.Sql("ShinSei", "SELECT Name, Name2 FROM ShareTBL5 ORDER BY Name LIMIT 1 OFFSET 1")
        ChangeForms.Pick(f, 1)
        Assert.Equal(row, ChangeForms.Texts(f, "TextBox105", "TextBox106"))

        ChangeForms.Click(f, "Button101")
        ChangeForms.PickDate(f, New Date(2005, 3, 9))
        Assert.Equal({"17", "3", "9"}, ChangeForms.Texts(f, "TextBox102", "TextBox103", "TextBox104"))
    End Sub
End Class
