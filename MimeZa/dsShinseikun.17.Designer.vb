Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table90DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNumber = New Global.System.Data.DataColumn("Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber)
            Me.columnRepreName = New Global.System.Data.DataColumn("RepreName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreName)
            Me.columnRepreQuolification = New Global.System.Data.DataColumn("RepreQuolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreQuolification)
            Me.columnRepreRegist1 = New Global.System.Data.DataColumn("RepreRegist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreRegist1)
            Me.columnRepreNum1 = New Global.System.Data.DataColumn("RepreNum1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreNum1)
            Me.columnRepreOffice = New Global.System.Data.DataColumn("RepreOffice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreOffice)
            Me.columnRepreRegist2 = New Global.System.Data.DataColumn("RepreRegist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreRegist2)
            Me.columnRepreNum2 = New Global.System.Data.DataColumn("RepreNum2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreNum2)
            Me.columnRepreOfficeName = New Global.System.Data.DataColumn("RepreOfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreOfficeName)
            Me.columnRepreMail = New Global.System.Data.DataColumn("RepreMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreMail)
            Me.columnRepreAddress1 = New Global.System.Data.DataColumn("RepreAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreAddress1)
            Me.columnRepreAddress2 = New Global.System.Data.DataColumn("RepreAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreAddress2)
            Me.columnRepreTel = New Global.System.Data.DataColumn("RepreTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreTel)
            Me.columnAddress0101 = New Global.System.Data.DataColumn("Address0101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0101)
            Me.columnAddress0102 = New Global.System.Data.DataColumn("Address0102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0102)
            Me.columnConsignment1 = New Global.System.Data.DataColumn("Consignment1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignment1)
            Me.columnConsignment2 = New Global.System.Data.DataColumn("Consignment2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignment2)
            Me.columnConsignment3 = New Global.System.Data.DataColumn("Consignment3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignment3)
            Me.columnConsignment4 = New Global.System.Data.DataColumn("Consignment4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignment4)
            Me.columnConsignment5 = New Global.System.Data.DataColumn("Consignment5", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignment5)
            Me.columnConsignment6 = New Global.System.Data.DataColumn("Consignment6", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignment6)
            Me.columnConsignment7 = New Global.System.Data.DataColumn("Consignment7", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignment7)
            Me.columnCreateYear = New Global.System.Data.DataColumn("CreateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateYear)
            Me.columnCreateMonth = New Global.System.Data.DataColumn("CreateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateMonth)
            Me.columnCreateDay = New Global.System.Data.DataColumn("CreateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDay)
            Me.columnConsignmentAddress1 = New Global.System.Data.DataColumn("ConsignmentAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignmentAddress1)
            Me.columnConsignmentAddress2 = New Global.System.Data.DataColumn("ConsignmentAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignmentAddress2)
            Me.columnConsignmentName = New Global.System.Data.DataColumn("ConsignmentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignmentName)
            Me.columnPrintFlag = New Global.System.Data.DataColumn("PrintFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintFlag)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Public Function NewTable90Row() As Table90Row
            Return CType(Me.NewRow,Table90Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table90Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table90Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Table90RowChanged(Me, New Table90RowChangeEvent(CType(e.Row,Table90Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Table90RowChanging(Me, New Table90RowChangeEvent(CType(e.Row,Table90Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Table90RowDeleted(Me, New Table90RowChangeEvent(CType(e.Row,Table90Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Table90RowDeleting(Me, New Table90RowChangeEvent(CType(e.Row,Table90Row), e.Action))
        End Sub
        
        Public Sub RemoveTable90Row(ByVal row As Table90Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table90Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable90 As Table90DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable90 = CType(Me.Table,Table90DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTable90.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTable90.IDColumn) = value
            End Set
        End Property
        
        Public Property Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.NumberColumn) = value
            End Set
        End Property
        
        Public Property RepreName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.RepreNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.RepreNameColumn) = value
            End Set
        End Property
        
        Public Property RepreQuolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.RepreQuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.RepreQuolificationColumn) = value
            End Set
        End Property
        
        Public Property RepreRegist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.RepreRegist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.RepreRegist1Column) = value
            End Set
        End Property
        
        Public Property RepreNum1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.RepreNum1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.RepreNum1Column) = value
            End Set
        End Property
        
        Public Property RepreOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.RepreOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.RepreOfficeColumn) = value
            End Set
        End Property
        
        Public Property RepreRegist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.RepreRegist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.RepreRegist2Column) = value
            End Set
        End Property
        
        Public Property RepreNum2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.RepreNum2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.RepreNum2Column) = value
            End Set
        End Property
        
        Public Property RepreOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.RepreOfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.RepreOfficeNameColumn) = value
            End Set
        End Property
        
        Public Property RepreMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.RepreMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.RepreMailColumn) = value
            End Set
        End Property
        
        Public Property RepreAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.RepreAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.RepreAddress1Column) = value
            End Set
        End Property
        
        Public Property RepreAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.RepreAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.RepreAddress2Column) = value
            End Set
        End Property
        
        Public Property RepreTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.RepreTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.RepreTelColumn) = value
            End Set
        End Property
        
        Public Property Address0101() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.Address0101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.Address0101Column) = value
            End Set
        End Property
        
        Public Property Address0102() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.Address0102Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.Address0102Column) = value
            End Set
        End Property
        
        Public Property Consignment1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable90.Consignment1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.Consignment1Column) = value
            End Set
        End Property
        
        Public Property Consignment2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable90.Consignment2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.Consignment2Column) = value
            End Set
        End Property
        
        Public Property Consignment3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable90.Consignment3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.Consignment3Column) = value
            End Set
        End Property
        
        Public Property Consignment4() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable90.Consignment4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.Consignment4Column) = value
            End Set
        End Property
        
        Public Property Consignment5() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable90.Consignment5Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.Consignment5Column) = value
            End Set
        End Property
        
        Public Property Consignment6() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable90.Consignment6Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.Consignment6Column) = value
            End Set
        End Property
        
        Public Property Consignment7() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable90.Consignment7Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.Consignment7Column) = value
            End Set
        End Property
        
        Public Property CreateYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.CreateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.CreateYearColumn) = value
            End Set
        End Property
        
        Public Property CreateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.CreateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.CreateMonthColumn) = value
            End Set
        End Property
        
        Public Property CreateDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.CreateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.CreateDayColumn) = value
            End Set
        End Property
        
        Public Property ConsignmentAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.ConsignmentAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.ConsignmentAddress1Column) = value
            End Set
        End Property
        
        Public Property ConsignmentAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.ConsignmentAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.ConsignmentAddress2Column) = value
            End Set
        End Property
        
        Public Property ConsignmentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable90.ConsignmentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.ConsignmentNameColumn) = value
            End Set
        End Property
        
        Public Property PrintFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable90.PrintFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable90.PrintFlagColumn) = value
            End Set
        End Property
        
        Public Function IsNumberNull() As Boolean
            Return Me.IsNull(Me.tableTable90.NumberColumn)
        End Function
        
        Public Sub SetNumberNull()
            Me(Me.tableTable90.NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreNameNull() As Boolean
            Return Me.IsNull(Me.tableTable90.RepreNameColumn)
        End Function
        
        Public Sub SetRepreNameNull()
            Me(Me.tableTable90.RepreNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreQuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable90.RepreQuolificationColumn)
        End Function
        
        Public Sub SetRepreQuolificationNull()
            Me(Me.tableTable90.RepreQuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreRegist1Null() As Boolean
            Return Me.IsNull(Me.tableTable90.RepreRegist1Column)
        End Function
        
        Public Sub SetRepreRegist1Null()
            Me(Me.tableTable90.RepreRegist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreNum1Null() As Boolean
            Return Me.IsNull(Me.tableTable90.RepreNum1Column)
        End Function
        
        Public Sub SetRepreNum1Null()
            Me(Me.tableTable90.RepreNum1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreOfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable90.RepreOfficeColumn)
        End Function
        
        Public Sub SetRepreOfficeNull()
            Me(Me.tableTable90.RepreOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreRegist2Null() As Boolean
            Return Me.IsNull(Me.tableTable90.RepreRegist2Column)
        End Function
        
        Public Sub SetRepreRegist2Null()
            Me(Me.tableTable90.RepreRegist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreNum2Null() As Boolean
            Return Me.IsNull(Me.tableTable90.RepreNum2Column)
        End Function
        
        Public Sub SetRepreNum2Null()
            Me(Me.tableTable90.RepreNum2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreOfficeNameNull() As Boolean
            Return Me.IsNull(Me.tableTable90.RepreOfficeNameColumn)
        End Function
        
        Public Sub SetRepreOfficeNameNull()
            Me(Me.tableTable90.RepreOfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreMailNull() As Boolean
            Return Me.IsNull(Me.tableTable90.RepreMailColumn)
        End Function
        
        Public Sub SetRepreMailNull()
            Me(Me.tableTable90.RepreMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreAddress1Null() As Boolean
            Return Me.IsNull(Me.tableTable90.RepreAddress1Column)
        End Function
        
        Public Sub SetRepreAddress1Null()
            Me(Me.tableTable90.RepreAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreAddress2Null() As Boolean
            Return Me.IsNull(Me.tableTable90.RepreAddress2Column)
        End Function
        
        Public Sub SetRepreAddress2Null()
            Me(Me.tableTable90.RepreAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreTelNull() As Boolean
            Return Me.IsNull(Me.tableTable90.RepreTelColumn)
        End Function
        
        Public Sub SetRepreTelNull()
            Me(Me.tableTable90.RepreTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0101Null() As Boolean
            Return Me.IsNull(Me.tableTable90.Address0101Column)
        End Function
        
        Public Sub SetAddress0101Null()
            Me(Me.tableTable90.Address0101Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0102Null() As Boolean
            Return Me.IsNull(Me.tableTable90.Address0102Column)
        End Function
        
        Public Sub SetAddress0102Null()
            Me(Me.tableTable90.Address0102Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConsignment1Null() As Boolean
            Return Me.IsNull(Me.tableTable90.Consignment1Column)
        End Function
        
        Public Sub SetConsignment1Null()
            Me(Me.tableTable90.Consignment1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConsignment2Null() As Boolean
            Return Me.IsNull(Me.tableTable90.Consignment2Column)
        End Function
        
        Public Sub SetConsignment2Null()
            Me(Me.tableTable90.Consignment2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConsignment3Null() As Boolean
            Return Me.IsNull(Me.tableTable90.Consignment3Column)
        End Function
        
        Public Sub SetConsignment3Null()
            Me(Me.tableTable90.Consignment3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConsignment4Null() As Boolean
            Return Me.IsNull(Me.tableTable90.Consignment4Column)
        End Function
        
    End Class
    
End Class
