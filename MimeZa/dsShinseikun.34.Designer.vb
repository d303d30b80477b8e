Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet

    Partial Public Class Table81Row
        Inherits Global.System.Data.DataRow

        Public Property HousingID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTable81.HousingIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableTable81.HousingIDColumn) = value
            End Set
        End Property

        Public Property Director() As String
            Get
                Try
                    Return CType(Me(Me.tableTable81.DirectorColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableTable81.DirectorColumn) = value
            End Set
        End Property

        Public Property PassesYear() As String
            Get
                Try
                    Return CType(Me(Me.tableTable81.PassesYearColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableTable81.PassesYearColumn) = value
            End Set
        End Property

        Public Property PassesMonth() As String
            Get
                Try
                    Return CType(Me(Me.tableTable81.PassesMonthColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableTable81.PassesMonthColumn) = value
            End Set
        End Property

        Public Property PassesDay() As String
            Get
                Try
                    Return CType(Me(Me.tableTable81.PassesDayColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableTable81.PassesDayColumn) = value
            End Set
        End Property

        Public Property NotificationName() As String
            Get
                Try
                    Return CType(Me(Me.tableTable81.NotificationNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableTable81.NotificationNameColumn) = value
            End Set
        End Property

        Public Property NotificationName2() As String
            Get
                Try
                    Return CType(Me(Me.tableTable81.NotificationName2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableTable81.NotificationName2Column) = value
            End Set
        End Property

        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.tableTable81.HousingIDColumn)
        End Function

        Public Sub SetHousingIDNull()
            Me(Me.tableTable81.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDirectorNull() As Boolean
            Return Me.IsNull(Me.tableTable81.DirectorColumn)
        End Function

        Public Sub SetDirectorNull()
            Me(Me.tableTable81.DirectorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPassesYearNull() As Boolean
            Return Me.IsNull(Me.tableTable81.PassesYearColumn)
        End Function

        Public Sub SetPassesYearNull()
            Me(Me.tableTable81.PassesYearColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPassesMonthNull() As Boolean
            Return Me.IsNull(Me.tableTable81.PassesMonthColumn)
        End Function

        Public Sub SetPassesMonthNull()
            Me(Me.tableTable81.PassesMonthColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPassesDayNull() As Boolean
            Return Me.IsNull(Me.tableTable81.PassesDayColumn)
        End Function

        Public Sub SetPassesDayNull()
            Me(Me.tableTable81.PassesDayColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNotificationNameNull() As Boolean
            Return Me.IsNull(Me.tableTable81.NotificationNameColumn)
        End Function

        Public Sub SetNotificationNameNull()
            Me(Me.tableTable81.NotificationNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNotificationName2Null() As Boolean
            Return Me.IsNull(Me.tableTable81.NotificationName2Column)
        End Function

        Public Sub SetNotificationName2Null()
            Me(Me.tableTable81.NotificationName2Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Public Class Table81RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Table81Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(row As Table81Row, action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Table81Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class Table82DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnID As Global.System.Data.DataColumn

        Private columnHousingID As Global.System.Data.DataColumn

        Private columnOwnerKana As Global.System.Data.DataColumn

        Private columnOwnerName As Global.System.Data.DataColumn

        Private columnOwnerMail As Global.System.Data.DataColumn

        Private columnOwnerAddress1 As Global.System.Data.DataColumn

        Private columnOwnerAddress2 As Global.System.Data.DataColumn

        Private columnOwnerTel As Global.System.Data.DataColumn

        Private columnRepreQuolification As Global.System.Data.DataColumn

        Private columnRepreRegist1 As Global.System.Data.DataColumn

        Private columnRepreNum1 As Global.System.Data.DataColumn

        Private columnRepreName As Global.System.Data.DataColumn

        Private columnRepreOffice As Global.System.Data.DataColumn

        Private columnRepreRegist2 As Global.System.Data.DataColumn

        Private columnRepreNum2 As Global.System.Data.DataColumn

        Private columnRepreOfficeName As Global.System.Data.DataColumn

        Private columnRepreMail As Global.System.Data.DataColumn

        Private columnRepreAddress1 As Global.System.Data.DataColumn

        Private columnRepreAddress2 As Global.System.Data.DataColumn

        Private columnRepreTel As Global.System.Data.DataColumn

        Private columnDesigner1Quolification As Global.System.Data.DataColumn

        Private columnDesigner1Regist1 As Global.System.Data.DataColumn

        Private columnDesigner1Num1 As Global.System.Data.DataColumn

        Private columnDesigner1Name As Global.System.Data.DataColumn

        Private columnDesigner1Office As Global.System.Data.DataColumn

        Private columnDesigner1Regist2 As Global.System.Data.DataColumn

        Private columnDesigner1Num2 As Global.System.Data.DataColumn

        Private columnDesigner1OfficeName As Global.System.Data.DataColumn

        Private columnDesigner1Mail As Global.System.Data.DataColumn

        Private columnDesigner1Address1 As Global.System.Data.DataColumn

        Private columnDesigner1Address2 As Global.System.Data.DataColumn

        Private columnDesigner1Tel As Global.System.Data.DataColumn

        Private columnDesigner1Books As Global.System.Data.DataColumn

        Private columnDesigner2Quolification As Global.System.Data.DataColumn

        Private columnDesigner2Regist1 As Global.System.Data.DataColumn

        Private columnDesigner2Num1 As Global.System.Data.DataColumn

        Private columnDesigner2Name As Global.System.Data.DataColumn

        Private columnDesigner2Office As Global.System.Data.DataColumn

        Private columnDesigner2Regist2 As Global.System.Data.DataColumn

        Private columnDesigner2Num2 As Global.System.Data.DataColumn

        Private columnDesigner2OfficeName As Global.System.Data.DataColumn

        Private columnDesigner2Mail As Global.System.Data.DataColumn

        Private columnDesigner2Address1 As Global.System.Data.DataColumn

        Private columnDesigner2Address2 As Global.System.Data.DataColumn

        Private columnDesigner2Tel As Global.System.Data.DataColumn

        Private columnDesigner2Books As Global.System.Data.DataColumn

        Private columnDesigner3Quolification As Global.System.Data.DataColumn

        Private columnDesigner3Regist1 As Global.System.Data.DataColumn

        Private columnDesigner3Num1 As Global.System.Data.DataColumn

        Private columnDesigner3Name As Global.System.Data.DataColumn

        Private columnDesigner3Office As Global.System.Data.DataColumn

        Private columnDesigner3Regist2 As Global.System.Data.DataColumn

        Private columnDesigner3Num2 As Global.System.Data.DataColumn

        Private columnDesigner3OfficeName As Global.System.Data.DataColumn

        Private columnDesigner3Mail As Global.System.Data.DataColumn

        Private columnDesigner3Address1 As Global.System.Data.DataColumn

        Private columnDesigner3Address2 As Global.System.Data.DataColumn

        Private columnDesigner3Tel As Global.System.Data.DataColumn

        Private columnDesigner3Books As Global.System.Data.DataColumn

        Private columnDesigner4Quolification As Global.System.Data.DataColumn

        Private columnDesigner4Regist1 As Global.System.Data.DataColumn

        Private columnDesigner4Num1 As Global.System.Data.DataColumn

        Private columnDesigner4Name As Global.System.Data.DataColumn

        Private columnDesigner4Office As Global.System.Data.DataColumn

        Private columnDesigner4Regist2 As Global.System.Data.DataColumn

        Private columnDesigner4Num2 As Global.System.Data.DataColumn

        Private columnDesigner4OfficeName As Global.System.Data.DataColumn

        Private columnDesigner4Mail As Global.System.Data.DataColumn

        Private columnDesigner4Address1 As Global.System.Data.DataColumn

        Private columnDesigner4Address2 As Global.System.Data.DataColumn

        Private columnDesigner4Tel As Global.System.Data.DataColumn

        Private columnDesigner4Books As Global.System.Data.DataColumn

        Public Event Table82RowChanging As Table82RowChangeEventHandler

        Public Event Table82RowChanged As Table82RowChangeEventHandler

        Public Event Table82RowDeleted As Table82RowChangeEventHandler

        Public Event Table82RowDeleting As Table82RowChangeEventHandler

        Friend Sub New()
            MyBase.New("Table82")
            Me.InitClass()
        End Sub

        Friend Sub New(table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property

        Friend ReadOnly Property OwnerKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerKana
            End Get
        End Property

        Friend ReadOnly Property OwnerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerName
            End Get
        End Property

        Friend ReadOnly Property OwnerMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerMail
            End Get
        End Property

        Friend ReadOnly Property OwnerAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress1
            End Get
        End Property

        Friend ReadOnly Property OwnerAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress2
            End Get
        End Property

        Friend ReadOnly Property OwnerTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerTel
            End Get
        End Property

        Friend ReadOnly Property RepreQuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreQuolification
            End Get
        End Property

        Friend ReadOnly Property RepreRegist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreRegist1
            End Get
        End Property

        Friend ReadOnly Property RepreNum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreNum1
            End Get
        End Property

        Friend ReadOnly Property RepreNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreName
            End Get
        End Property

        Friend ReadOnly Property RepreOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreOffice
            End Get
        End Property

        Friend ReadOnly Property RepreRegist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreRegist2
            End Get
        End Property

        Friend ReadOnly Property RepreNum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreNum2
            End Get
        End Property

        Friend ReadOnly Property RepreOfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreOfficeName
            End Get
        End Property

        Friend ReadOnly Property RepreMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreMail
            End Get
        End Property

        Friend ReadOnly Property RepreAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreAddress1
            End Get
        End Property

        Friend ReadOnly Property RepreAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreAddress2
            End Get
        End Property

        Friend ReadOnly Property RepreTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreTel
            End Get
        End Property

        Friend ReadOnly Property Designer1QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Quolification
            End Get
        End Property

        Friend ReadOnly Property Designer1Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Regist1
            End Get
        End Property

        Friend ReadOnly Property Designer1Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Num1
            End Get
        End Property

        Friend ReadOnly Property Designer1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Name
            End Get
        End Property

        Friend ReadOnly Property Designer1OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Office
            End Get
        End Property

        Friend ReadOnly Property Designer1Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Regist2
            End Get
        End Property

        Friend ReadOnly Property Designer1Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Num2
            End Get
        End Property

        Friend ReadOnly Property Designer1OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1OfficeName
            End Get
        End Property

        Friend ReadOnly Property Designer1MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Mail
            End Get
        End Property

        Friend ReadOnly Property Designer1Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Address1
            End Get
        End Property

        Friend ReadOnly Property Designer1Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Address2
            End Get
        End Property

        Friend ReadOnly Property Designer1TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Tel
            End Get
        End Property

        Friend ReadOnly Property Designer1BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Books
            End Get
        End Property

        Friend ReadOnly Property Designer2QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Quolification
            End Get
        End Property

        Friend ReadOnly Property Designer2Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Regist1
            End Get
        End Property

        Friend ReadOnly Property Designer2Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Num1
            End Get
        End Property

        Friend ReadOnly Property Designer2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Name
            End Get
        End Property

        Friend ReadOnly Property Designer2OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Office
            End Get
        End Property

        Friend ReadOnly Property Designer2Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Regist2
            End Get
        End Property

        Friend ReadOnly Property Designer2Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Num2
            End Get
        End Property

        Friend ReadOnly Property Designer2OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2OfficeName
            End Get
        End Property

        Friend ReadOnly Property Designer2MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Mail
            End Get
        End Property

        Friend ReadOnly Property Designer2Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Address1
            End Get
        End Property

        Friend ReadOnly Property Designer2Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Address2
            End Get
        End Property

        Friend ReadOnly Property Designer2TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Tel
            End Get
        End Property

        Friend ReadOnly Property Designer2BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Books
            End Get
        End Property

        Friend ReadOnly Property Designer3QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Quolification
            End Get
        End Property

        Friend ReadOnly Property Designer3Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Regist1
            End Get
        End Property

        Friend ReadOnly Property Designer3Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Num1
            End Get
        End Property

        Friend ReadOnly Property Designer3NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Name
            End Get
        End Property

        Friend ReadOnly Property Designer3OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Office
            End Get
        End Property

        Friend ReadOnly Property Designer3Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Regist2
            End Get
        End Property

        Friend ReadOnly Property Designer3Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Num2
            End Get
        End Property

        Friend ReadOnly Property Designer3OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3OfficeName
            End Get
        End Property

        Friend ReadOnly Property Designer3MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Mail
            End Get
        End Property

        Friend ReadOnly Property Designer3Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Address1
            End Get
        End Property

        Friend ReadOnly Property Designer3Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Address2
            End Get
        End Property

        Friend ReadOnly Property Designer3TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Tel
            End Get
        End Property

        Friend ReadOnly Property Designer3BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Books
            End Get
        End Property

        Friend ReadOnly Property Designer4QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Quolification
            End Get
        End Property

        Friend ReadOnly Property Designer4Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Regist1
            End Get
        End Property

        Friend ReadOnly Property Designer4Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Num1
            End Get
        End Property

        Friend ReadOnly Property Designer4NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Name
            End Get
        End Property

        Friend ReadOnly Property Designer4OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Office
            End Get
        End Property

        Friend ReadOnly Property Designer4Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Regist2
            End Get
        End Property

        Friend ReadOnly Property Designer4Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Num2
            End Get
        End Property

        Friend ReadOnly Property Designer4OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4OfficeName
            End Get
        End Property

        Friend ReadOnly Property Designer4MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Mail
            End Get
        End Property

        Friend ReadOnly Property Designer4Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Address1
            End Get
        End Property

        Friend ReadOnly Property Designer4Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Address2
            End Get
        End Property

        Friend ReadOnly Property Designer4TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Tel
            End Get
        End Property

        Friend ReadOnly Property Designer4BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Books
            End Get
        End Property

        Public Default ReadOnly Property Item(index As Integer) As Table82Row
            Get
                Return CType(Me.Rows(index), Table82Row)
            End Get
        End Property

        Public Overloads Sub AddTable82Row(row As Table82Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTable82Row(
            HousingID As Integer,
            OwnerKana As String,
            OwnerName As String,
            OwnerMail As String,
            OwnerAddress1 As String,
            OwnerAddress2 As String,
            OwnerTel As String,
            RepreQuolification As String,
            RepreRegist1 As String,
            RepreNum1 As String,
            RepreName As String,
            RepreOffice As String,
            RepreRegist2 As String,
            RepreNum2 As String,
            RepreOfficeName As String,
            RepreMail As String,
            RepreAddress1 As String,
            RepreAddress2 As String,
            RepreTel As String,
            Designer1Quolification As String,
            Designer1Regist1 As String,
            Designer1Num1 As String,
            Designer1Name As String,
            Designer1Office As String,
            Designer1Regist2 As String,
            Designer1Num2 As String,
            Designer1OfficeName As String,
            Designer1Mail As String,
            Designer1Address1 As String,
            Designer1Address2 As String,
            Designer1Tel As String,
            Designer1Books As String,
            Designer2Quolification As String,
            Designer2Regist1 As String,
            Designer2Num1 As String,
            Designer2Name As String,
            Designer2Office As String,
            Designer2Regist2 As String,
            Designer2Num2 As String,
            Designer2OfficeName As String,
            Designer2Mail As String,
            Designer2Address1 As String,
            Designer2Address2 As String,
            Designer2Tel As String,
            Designer2Books As String,
            Designer3Quolification As String,
            Designer3Regist1 As String,
            Designer3Num1 As String,
            Designer3Name As String,
            Designer3Office As String,
            Designer3Regist2 As String,
            Designer3Num2 As String,
            Designer3OfficeName As String,
            Designer3Mail As String,
            Designer3Address1 As String,
            Designer3Address2 As String,
            Designer3Tel As String,
            Designer3Books As String,
            Designer4Quolification As String,
            Designer4Regist1 As String,
            Designer4Num1 As String,
            Designer4Name As String,
            Designer4Office As String,
            Designer4Regist2 As String,
            Designer4Num2 As String,
            Designer4OfficeName As String,
            Designer4Mail As String,
            Designer4Address1 As String,
            Designer4Address2 As String,
            Designer4Tel As String,
            Designer4Books As String
        ) As Table82Row
            Dim rowTable82Row As Table82Row = CType(NewRow(), Table82Row)
            rowTable82Row.ItemArray = New Object() {Nothing, HousingID, OwnerKana, OwnerName, OwnerMail, OwnerAddress1, OwnerAddress2, OwnerTel, RepreQuolification, RepreRegist1, RepreNum1, RepreName, RepreOffice, RepreRegist2, RepreNum2, RepreOfficeName, RepreMail, RepreAddress1, RepreAddress2, RepreTel, Designer1Quolification, Designer1Regist1, Designer1Num1, Designer1Name, Designer1Office, Designer1Regist2, Designer1Num2, Designer1OfficeName, Designer1Mail, Designer1Address1, Designer1Address2, Designer1Tel, Designer1Books, Designer2Quolification, Designer2Regist1, Designer2Num1, Designer2Name, Designer2Office, Designer2Regist2, Designer2Num2, Designer2OfficeName, Designer2Mail, Designer2Address1, Designer2Address2, Designer2Tel, Designer2Books, Designer3Quolification, Designer3Regist1, Designer3Num1, Designer3Name, Designer3Office, Designer3Regist2, Designer3Num2, Designer3OfficeName, Designer3Mail, Designer3Address1, Designer3Address2, Designer3Tel, Designer3Books, Designer4Quolification, Designer4Regist1, Designer4Num1, Designer4Name, Designer4Office, Designer4Regist2, Designer4Num2, Designer4OfficeName, Designer4Mail, Designer4Address1, Designer4Address2, Designer4Tel, Designer4Books}
            Me.Rows.Add(rowTable82Row)
            Return rowTable82Row
        End Function

        Public Function FindByID(ID As Integer) As Table82Row
            Return CType(Me.Rows.Find(New Object() {ID}), Table82Row)
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Table82DataTable = CType(MyBase.Clone, Table82DataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Table82DataTable
        End Function
    End Class
End Class
