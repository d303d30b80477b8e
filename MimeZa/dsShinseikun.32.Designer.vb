Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Table2_2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend ReadOnly Property Super4NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Name
            End Get
        End Property
        
        Friend ReadOnly Property Super4OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Office
            End Get
        End Property
        
        Friend ReadOnly Property Super4Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Super4Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Num2
            End Get
        End Property
        
        Friend ReadOnly Property Super4OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Super4MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Mail
            End Get
        End Property
        
        Friend ReadOnly Property Super4Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Address1
            End Get
        End Property
        
        Friend ReadOnly Property Super4Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Address2
            End Get
        End Property
        
        Friend ReadOnly Property Super4TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Tel
            End Get
        End Property
        
        Friend ReadOnly Property Super4BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Books
            End Get
        End Property
        
        Friend ReadOnly Property ConstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstName
            End Get
        End Property
        
        Friend ReadOnly Property ConstRegistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstRegist
            End Get
        End Property
        
        Friend ReadOnly Property ConstNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstNum
            End Get
        End Property
        
        Friend ReadOnly Property ConstOfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstOfficeName
            End Get
        End Property
        
        Friend ReadOnly Property ConstMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstMail
            End Get
        End Property
        
        Friend ReadOnly Property ConstAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstAddress1
            End Get
        End Property
        
        Friend ReadOnly Property ConstAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstAddress2
            End Get
        End Property
        
        Friend ReadOnly Property ConstTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstTel
            End Get
        End Property
        
        Friend ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _Table2_2Row
            Get
                Return CType(Me.Rows(index),_Table2_2Row)
            End Get
        End Property
        
        Public Overloads Sub Add_Table2_2Row(ByVal row As _Table2_2Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function Add_Table2_2Row(ByVal HousingID As Integer, ByVal Super3Quolification As String, ByVal Super3Regist1 As String, ByVal Super3Num1 As String, ByVal Super3Name As String, ByVal Super3Office As String, ByVal Super3Regist2 As String, ByVal Super3Num2 As String, ByVal Super3OfficeName As String, ByVal Super3Mail As String, ByVal Super3Address1 As String, ByVal Super3Address2 As String, ByVal Super3Tel As String, ByVal Super3Books As String, ByVal Super4Quolification As String, ByVal Super4Regist1 As String, ByVal Super4Num1 As String, ByVal Super4Name As String, ByVal Super4Office As String, ByVal Super4Regist2 As String, ByVal Super4Num2 As String, ByVal Super4OfficeName As String, ByVal Super4Mail As String, ByVal Super4Address1 As String, ByVal Super4Address2 As String, ByVal Super4Tel As String, ByVal Super4Books As String, ByVal ConstName As String, ByVal ConstRegist As String, ByVal ConstNum As String, ByVal ConstOfficeName As String, ByVal ConstMail As String, ByVal ConstAddress1 As String, ByVal ConstAddress2 As String, ByVal ConstTel As String, ByVal Note As String) As _Table2_2Row
            Dim rowTable2_2Row As _Table2_2Row = CType(Me.NewRow,_Table2_2Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, HousingID, Super3Quolification, Super3Regist1, Super3Num1, Super3Name, Super3Office, Super3Regist2, Super3Num2, Super3OfficeName, Super3Mail, Super3Address1, Super3Address2, Super3Tel, Super3Books, Super4Quolification, Super4Regist1, Super4Num1, Super4Name, Super4Office, Super4Regist2, Super4Num2, Super4OfficeName, Super4Mail, Super4Address1, Super4Address2, Super4Tel, Super4Books, ConstName, ConstRegist, ConstNum, ConstOfficeName, ConstMail, ConstAddress1, ConstAddress2, ConstTel, Note}
            rowTable2_2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowTable2_2Row)
            Return rowTable2_2Row
        End Function
        
        Public Function FindByID(ByVal ID As Integer) As _Table2_2Row
            Return CType(Me.Rows.Find(New Object() {ID}),_Table2_2Row)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _Table2_2DataTable = CType(MyBase.Clone,_Table2_2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _Table2_2DataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnSuper3Quolification = MyBase.Columns("Super3Quolification")
            Me.columnSuper3Regist1 = MyBase.Columns("Super3Regist1")
            Me.columnSuper3Num1 = MyBase.Columns("Super3Num1")
            Me.columnSuper3Name = MyBase.Columns("Super3Name")
            Me.columnSuper3Office = MyBase.Columns("Super3Office")
            Me.columnSuper3Regist2 = MyBase.Columns("Super3Regist2")
            Me.columnSuper3Num2 = MyBase.Columns("Super3Num2")
            Me.columnSuper3OfficeName = MyBase.Columns("Super3OfficeName")
            Me.columnSuper3Mail = MyBase.Columns("Super3Mail")
            Me.columnSuper3Address1 = MyBase.Columns("Super3Address1")
            Me.columnSuper3Address2 = MyBase.Columns("Super3Address2")
            Me.columnSuper3Tel = MyBase.Columns("Super3Tel")
            Me.columnSuper3Books = MyBase.Columns("Super3Books")
            Me.columnSuper4Quolification = MyBase.Columns("Super4Quolification")
            Me.columnSuper4Regist1 = MyBase.Columns("Super4Regist1")
            Me.columnSuper4Num1 = MyBase.Columns("Super4Num1")
            Me.columnSuper4Name = MyBase.Columns("Super4Name")
            Me.columnSuper4Office = MyBase.Columns("Super4Office")
            Me.columnSuper4Regist2 = MyBase.Columns("Super4Regist2")
            Me.columnSuper4Num2 = MyBase.Columns("Super4Num2")
            Me.columnSuper4OfficeName = MyBase.Columns("Super4OfficeName")
            Me.columnSuper4Mail = MyBase.Columns("Super4Mail")
            Me.columnSuper4Address1 = MyBase.Columns("Super4Address1")
            Me.columnSuper4Address2 = MyBase.Columns("Super4Address2")
            Me.columnSuper4Tel = MyBase.Columns("Super4Tel")
            Me.columnSuper4Books = MyBase.Columns("Super4Books")
            Me.columnConstName = MyBase.Columns("ConstName")
            Me.columnConstRegist = MyBase.Columns("ConstRegist")
            Me.columnConstNum = MyBase.Columns("ConstNum")
            Me.columnConstOfficeName = MyBase.Columns("ConstOfficeName")
            Me.columnConstMail = MyBase.Columns("ConstMail")
            Me.columnConstAddress1 = MyBase.Columns("ConstAddress1")
            Me.columnConstAddress2 = MyBase.Columns("ConstAddress2")
            Me.columnConstTel = MyBase.Columns("ConstTel")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnSuper3Quolification = New Global.System.Data.DataColumn("Super3Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Quolification)
            Me.columnSuper3Regist1 = New Global.System.Data.DataColumn("Super3Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Regist1)
            Me.columnSuper3Num1 = New Global.System.Data.DataColumn("Super3Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Num1)
            Me.columnSuper3Name = New Global.System.Data.DataColumn("Super3Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Name)
            Me.columnSuper3Office = New Global.System.Data.DataColumn("Super3Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Office)
            Me.columnSuper3Regist2 = New Global.System.Data.DataColumn("Super3Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Regist2)
            Me.columnSuper3Num2 = New Global.System.Data.DataColumn("Super3Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Num2)
            Me.columnSuper3OfficeName = New Global.System.Data.DataColumn("Super3OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3OfficeName)
            Me.columnSuper3Mail = New Global.System.Data.DataColumn("Super3Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Mail)
            Me.columnSuper3Address1 = New Global.System.Data.DataColumn("Super3Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Address1)
            Me.columnSuper3Address2 = New Global.System.Data.DataColumn("Super3Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Address2)
            Me.columnSuper3Tel = New Global.System.Data.DataColumn("Super3Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Tel)
            Me.columnSuper3Books = New Global.System.Data.DataColumn("Super3Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Books)
            Me.columnSuper4Quolification = New Global.System.Data.DataColumn("Super4Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Quolification)
            Me.columnSuper4Regist1 = New Global.System.Data.DataColumn("Super4Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Regist1)
            Me.columnSuper4Num1 = New Global.System.Data.DataColumn("Super4Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Num1)
            Me.columnSuper4Name = New Global.System.Data.DataColumn("Super4Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Name)
            Me.columnSuper4Office = New Global.System.Data.DataColumn("Super4Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Office)
            Me.columnSuper4Regist2 = New Global.System.Data.DataColumn("Super4Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Regist2)
            Me.columnSuper4Num2 = New Global.System.Data.DataColumn("Super4Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Num2)
            Me.columnSuper4OfficeName = New Global.System.Data.DataColumn("Super4OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4OfficeName)
            Me.columnSuper4Mail = New Global.System.Data.DataColumn("Super4Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Mail)
            Me.columnSuper4Address1 = New Global.System.Data.DataColumn("Super4Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Address1)
            Me.columnSuper4Address2 = New Global.System.Data.DataColumn("Super4Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Address2)
            Me.columnSuper4Tel = New Global.System.Data.DataColumn("Super4Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Tel)
            Me.columnSuper4Books = New Global.System.Data.DataColumn("Super4Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Books)
            Me.columnConstName = New Global.System.Data.DataColumn("ConstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstName)
            Me.columnConstRegist = New Global.System.Data.DataColumn("ConstRegist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstRegist)
            Me.columnConstNum = New Global.System.Data.DataColumn("ConstNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstNum)
            Me.columnConstOfficeName = New Global.System.Data.DataColumn("ConstOfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstOfficeName)
            Me.columnConstMail = New Global.System.Data.DataColumn("ConstMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstMail)
            Me.columnConstAddress1 = New Global.System.Data.DataColumn("ConstAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstAddress1)
            Me.columnConstAddress2 = New Global.System.Data.DataColumn("ConstAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstAddress2)
            Me.columnConstTel = New Global.System.Data.DataColumn("ConstTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstTel)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Public Function New_Table2_2Row() As _Table2_2Row
            Return CType(Me.NewRow,_Table2_2Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Table2_2Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table2_2Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _Table2_2RowChanged(Me, New _Table2_2RowChangeEvent(CType(e.Row,_Table2_2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _Table2_2RowChanging(Me, New _Table2_2RowChangeEvent(CType(e.Row,_Table2_2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _Table2_2RowDeleted(Me, New _Table2_2RowChangeEvent(CType(e.Row,_Table2_2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _Table2_2RowDeleting(Me, New _Table2_2RowChangeEvent(CType(e.Row,_Table2_2Row), e.Action))
        End Sub
        
        Public Sub Remove_Table2_2Row(ByVal row As _Table2_2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table2_2Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table2_2 As _Table2_2DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table2_2 = CType(Me.Table,_Table2_2DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.table_Table2_2.IDColumn),Integer)
            End Get
            Set
                Me(Me.table_Table2_2.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property Super3Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super3QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super3QuolificationColumn) = value
            End Set
        End Property
        
        Public Property Super3Regist1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super3Regist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super3Regist1Column) = value
            End Set
        End Property
        
        Public Property Super3Num1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super3Num1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super3Num1Column) = value
            End Set
        End Property
        
        Public Property Super3Name() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super3NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super3NameColumn) = value
            End Set
        End Property
        
        Public Property Super3Office() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super3OfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super3OfficeColumn) = value
            End Set
        End Property
        
        Public Property Super3Regist2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super3Regist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super3Regist2Column) = value
            End Set
        End Property
        
        Public Property Super3Num2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super3Num2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super3Num2Column) = value
            End Set
        End Property
        
        Public Property Super3OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super3OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super3OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Super3Mail() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super3MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super3MailColumn) = value
            End Set
        End Property
        
        Public Property Super3Address1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super3Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super3Address1Column) = value
            End Set
        End Property
        
        Public Property Super3Address2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super3Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super3Address2Column) = value
            End Set
        End Property
        
        Public Property Super3Tel() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super3TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super3TelColumn) = value
            End Set
        End Property
        
        Public Property Super3Books() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super3BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super3BooksColumn) = value
            End Set
        End Property
        
        Public Property Super4Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super4QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super4QuolificationColumn) = value
            End Set
        End Property
        
        Public Property Super4Regist1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super4Regist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super4Regist1Column) = value
            End Set
        End Property
        
        Public Property Super4Num1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super4Num1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super4Num1Column) = value
            End Set
        End Property
        
        Public Property Super4Name() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super4NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super4NameColumn) = value
            End Set
        End Property
        
        Public Property Super4Office() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super4OfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super4OfficeColumn) = value
            End Set
        End Property
        
        Public Property Super4Regist2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super4Regist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super4Regist2Column) = value
            End Set
        End Property
        
        Public Property Super4Num2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super4Num2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super4Num2Column) = value
            End Set
        End Property
        
        Public Property Super4OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super4OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super4OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Super4Mail() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super4MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super4MailColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
