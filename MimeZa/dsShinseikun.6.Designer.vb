Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    
    Partial Public Class Table14DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnOwnerKana = MyBase.Columns("OwnerKana")
            Me.columnOwnerName = MyBase.Columns("OwnerName")
            Me.columnOwnerMail = MyBase.Columns("OwnerMail")
            Me.columnOwnerAddress1 = MyBase.Columns("OwnerAddress1")
            Me.columnOwnerAddress2 = MyBase.Columns("OwnerAddress2")
            Me.columnOwnerTel = MyBase.Columns("OwnerTel")
            Me.columnRepreQuolification = MyBase.Columns("RepreQuolification")
            Me.columnRepreRegist1 = MyBase.Columns("RepreRegist1")
            Me.columnRepreNum1 = MyBase.Columns("RepreNum1")
            Me.columnRepreName = MyBase.Columns("RepreName")
            Me.columnRepreOffice = MyBase.Columns("RepreOffice")
            Me.columnRepreRegist2 = MyBase.Columns("RepreRegist2")
            Me.columnRepreNum2 = MyBase.Columns("RepreNum2")
            Me.columnRepreOfficeName = MyBase.Columns("RepreOfficeName")
            Me.columnRepreMail = MyBase.Columns("RepreMail")
            Me.columnRepreAddress1 = MyBase.Columns("RepreAddress1")
            Me.columnRepreAddress2 = MyBase.Columns("RepreAddress2")
            Me.columnRepreTel = MyBase.Columns("RepreTel")
            Me.columnDesigner1Quolification = MyBase.Columns("Designer1Quolification")
            Me.columnDesigner1Regist1 = MyBase.Columns("Designer1Regist1")
            Me.columnDesigner1Num1 = MyBase.Columns("Designer1Num1")
            Me.columnDesigner1Name = MyBase.Columns("Designer1Name")
            Me.columnDesigner1Office = MyBase.Columns("Designer1Office")
            Me.columnDesigner1Regist2 = MyBase.Columns("Designer1Regist2")
            Me.columnDesigner1Num2 = MyBase.Columns("Designer1Num2")
            Me.columnDesigner1OfficeName = MyBase.Columns("Designer1OfficeName")
            Me.columnDesigner1Mail = MyBase.Columns("Designer1Mail")
            Me.columnDesigner1Address1 = MyBase.Columns("Designer1Address1")
            Me.columnDesigner1Address2 = MyBase.Columns("Designer1Address2")
            Me.columnDesigner1Tel = MyBase.Columns("Designer1Tel")
            Me.columnDesigner1Books = MyBase.Columns("Designer1Books")
            Me.columnDesigner2Quolification = MyBase.Columns("Designer2Quolification")
            Me.columnDesigner2Regist1 = MyBase.Columns("Designer2Regist1")
            Me.columnDesigner2Num1 = MyBase.Columns("Designer2Num1")
            Me.columnDesigner2Name = MyBase.Columns("Designer2Name")
            Me.columnDesigner2Office = MyBase.Columns("Designer2Office")
            Me.columnDesigner2Regist2 = MyBase.Columns("Designer2Regist2")
            Me.columnDesigner2Num2 = MyBase.Columns("Designer2Num2")
            Me.columnDesigner2OfficeName = MyBase.Columns("Designer2OfficeName")
            Me.columnDesigner2Mail = MyBase.Columns("Designer2Mail")
            Me.columnDesigner2Address1 = MyBase.Columns("Designer2Address1")
            Me.columnDesigner2Address2 = MyBase.Columns("Designer2Address2")
            Me.columnDesigner2Tel = MyBase.Columns("Designer2Tel")
            Me.columnDesigner2Books = MyBase.Columns("Designer2Books")
            Me.columnDesigner3Quolification = MyBase.Columns("Designer3Quolification")
            Me.columnDesigner3Regist1 = MyBase.Columns("Designer3Regist1")
            Me.columnDesigner3Num1 = MyBase.Columns("Designer3Num1")
            Me.columnDesigner3Name = MyBase.Columns("Designer3Name")
            Me.columnDesigner3Office = MyBase.Columns("Designer3Office")
            Me.columnDesigner3Regist2 = MyBase.Columns("Designer3Regist2")
            Me.columnDesigner3Num2 = MyBase.Columns("Designer3Num2")
            Me.columnDesigner3OfficeName = MyBase.Columns("Designer3OfficeName")
            Me.columnDesigner3Mail = MyBase.Columns("Designer3Mail")
            Me.columnDesigner3Address1 = MyBase.Columns("Designer3Address1")
            Me.columnDesigner3Address2 = MyBase.Columns("Designer3Address2")
            Me.columnDesigner3Tel = MyBase.Columns("Designer3Tel")
            Me.columnDesigner3Books = MyBase.Columns("Designer3Books")
            Me.columnDesigner4Quolification = MyBase.Columns("Designer4Quolification")
            Me.columnDesigner4Regist1 = MyBase.Columns("Designer4Regist1")
            Me.columnDesigner4Num1 = MyBase.Columns("Designer4Num1")
            Me.columnDesigner4Name = MyBase.Columns("Designer4Name")
            Me.columnDesigner4Office = MyBase.Columns("Designer4Office")
            Me.columnDesigner4Regist2 = MyBase.Columns("Designer4Regist2")
            Me.columnDesigner4Num2 = MyBase.Columns("Designer4Num2")
            Me.columnDesigner4OfficeName = MyBase.Columns("Designer4OfficeName")
            Me.columnDesigner4Mail = MyBase.Columns("Designer4Mail")
            Me.columnDesigner4Address1 = MyBase.Columns("Designer4Address1")
            Me.columnDesigner4Address2 = MyBase.Columns("Designer4Address2")
            Me.columnDesigner4Tel = MyBase.Columns("Designer4Tel")
            Me.columnDesigner4Books = MyBase.Columns("Designer4Books")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnOwnerKana = New Global.System.Data.DataColumn("OwnerKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerKana)
            Me.columnOwnerName = New Global.System.Data.DataColumn("OwnerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerName)
            Me.columnOwnerMail = New Global.System.Data.DataColumn("OwnerMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerMail)
            Me.columnOwnerAddress1 = New Global.System.Data.DataColumn("OwnerAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerAddress1)
            Me.columnOwnerAddress2 = New Global.System.Data.DataColumn("OwnerAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerAddress2)
            Me.columnOwnerTel = New Global.System.Data.DataColumn("OwnerTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerTel)
            Me.columnRepreQuolification = New Global.System.Data.DataColumn("RepreQuolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreQuolification)
            Me.columnRepreRegist1 = New Global.System.Data.DataColumn("RepreRegist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreRegist1)
            Me.columnRepreNum1 = New Global.System.Data.DataColumn("RepreNum1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreNum1)
            Me.columnRepreName = New Global.System.Data.DataColumn("RepreName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreName)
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
            Me.columnDesigner1Quolification = New Global.System.Data.DataColumn("Designer1Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Quolification)
            Me.columnDesigner1Regist1 = New Global.System.Data.DataColumn("Designer1Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Regist1)
            Me.columnDesigner1Num1 = New Global.System.Data.DataColumn("Designer1Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Num1)
            Me.columnDesigner1Name = New Global.System.Data.DataColumn("Designer1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Name)
            Me.columnDesigner1Office = New Global.System.Data.DataColumn("Designer1Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Office)
            Me.columnDesigner1Regist2 = New Global.System.Data.DataColumn("Designer1Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Regist2)
            Me.columnDesigner1Num2 = New Global.System.Data.DataColumn("Designer1Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Num2)
            Me.columnDesigner1OfficeName = New Global.System.Data.DataColumn("Designer1OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1OfficeName)
            Me.columnDesigner1Mail = New Global.System.Data.DataColumn("Designer1Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Mail)
            Me.columnDesigner1Address1 = New Global.System.Data.DataColumn("Designer1Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Address1)
            Me.columnDesigner1Address2 = New Global.System.Data.DataColumn("Designer1Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Address2)
            Me.columnDesigner1Tel = New Global.System.Data.DataColumn("Designer1Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Tel)
            Me.columnDesigner1Books = New Global.System.Data.DataColumn("Designer1Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Books)
            Me.columnDesigner2Quolification = New Global.System.Data.DataColumn("Designer2Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Quolification)
            Me.columnDesigner2Regist1 = New Global.System.Data.DataColumn("Designer2Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Regist1)
            Me.columnDesigner2Num1 = New Global.System.Data.DataColumn("Designer2Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Num1)
            Me.columnDesigner2Name = New Global.System.Data.DataColumn("Designer2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Name)
            Me.columnDesigner2Office = New Global.System.Data.DataColumn("Designer2Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Office)
            Me.columnDesigner2Regist2 = New Global.System.Data.DataColumn("Designer2Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Regist2)
            Me.columnDesigner2Num2 = New Global.System.Data.DataColumn("Designer2Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Num2)
            Me.columnDesigner2OfficeName = New Global.System.Data.DataColumn("Designer2OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2OfficeName)
            Me.columnDesigner2Mail = New Global.System.Data.DataColumn("Designer2Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Mail)
            Me.columnDesigner2Address1 = New Global.System.Data.DataColumn("Designer2Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Address1)
            Me.columnDesigner2Address2 = New Global.System.Data.DataColumn("Designer2Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Address2)
            Me.columnDesigner2Tel = New Global.System.Data.DataColumn("Designer2Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Tel)
            Me.columnDesigner2Books = New Global.System.Data.DataColumn("Designer2Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Books)
            Me.columnDesigner3Quolification = New Global.System.Data.DataColumn("Designer3Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Quolification)
            Me.columnDesigner3Regist1 = New Global.System.Data.DataColumn("Designer3Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Regist1)
            Me.columnDesigner3Num1 = New Global.System.Data.DataColumn("Designer3Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Num1)
            Me.columnDesigner3Name = New Global.System.Data.DataColumn("Designer3Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Name)
            Me.columnDesigner3Office = New Global.System.Data.DataColumn("Designer3Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Office)
            Me.columnDesigner3Regist2 = New Global.System.Data.DataColumn("Designer3Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Regist2)
            Me.columnDesigner3Num2 = New Global.System.Data.DataColumn("Designer3Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Num2)
            Me.columnDesigner3OfficeName = New Global.System.Data.DataColumn("Designer3OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3OfficeName)
            Me.columnDesigner3Mail = New Global.System.Data.DataColumn("Designer3Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Mail)
            Me.columnDesigner3Address1 = New Global.System.Data.DataColumn("Designer3Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Address1)
            Me.columnDesigner3Address2 = New Global.System.Data.DataColumn("Designer3Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Address2)
            Me.columnDesigner3Tel = New Global.System.Data.DataColumn("Designer3Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Tel)
            Me.columnDesigner3Books = New Global.System.Data.DataColumn("Designer3Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Books)
            Me.columnDesigner4Quolification = New Global.System.Data.DataColumn("Designer4Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Quolification)
            Me.columnDesigner4Regist1 = New Global.System.Data.DataColumn("Designer4Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Regist1)
            Me.columnDesigner4Num1 = New Global.System.Data.DataColumn("Designer4Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Num1)
            Me.columnDesigner4Name = New Global.System.Data.DataColumn("Designer4Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Name)
            Me.columnDesigner4Office = New Global.System.Data.DataColumn("Designer4Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Office)
            Me.columnDesigner4Regist2 = New Global.System.Data.DataColumn("Designer4Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Regist2)
            Me.columnDesigner4Num2 = New Global.System.Data.DataColumn("Designer4Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Num2)
            Me.columnDesigner4OfficeName = New Global.System.Data.DataColumn("Designer4OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4OfficeName)
            Me.columnDesigner4Mail = New Global.System.Data.DataColumn("Designer4Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Mail)
            Me.columnDesigner4Address1 = New Global.System.Data.DataColumn("Designer4Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Address1)
            Me.columnDesigner4Address2 = New Global.System.Data.DataColumn("Designer4Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Address2)
            Me.columnDesigner4Tel = New Global.System.Data.DataColumn("Designer4Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Tel)
            Me.columnDesigner4Books = New Global.System.Data.DataColumn("Designer4Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Books)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Public Function NewTable14Row() As Table14Row
            Return CType(Me.NewRow,Table14Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table14Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table14Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Table14RowChanged(Me, New Table14RowChangeEvent(CType(e.Row,Table14Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Table14RowChanging(Me, New Table14RowChangeEvent(CType(e.Row,Table14Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Table14RowDeleted(Me, New Table14RowChangeEvent(CType(e.Row,Table14Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Table14RowDeleting(Me, New Table14RowChangeEvent(CType(e.Row,Table14Row), e.Action))
        End Sub
        
        Public Sub RemoveTable14Row(ByVal row As Table14Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table14Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable14 As Table14DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable14 = CType(Me.Table,Table14DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTable14.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTable14.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable14.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property OwnerKana() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.OwnerKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.OwnerKanaColumn) = value
            End Set
        End Property
        
        Public Property OwnerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.OwnerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.OwnerNameColumn) = value
            End Set
        End Property
        
        Public Property OwnerMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.OwnerMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.OwnerMailColumn) = value
            End Set
        End Property
        
        Public Property OwnerAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.OwnerAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.OwnerAddress1Column) = value
            End Set
        End Property
        
        Public Property OwnerAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.OwnerAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.OwnerAddress2Column) = value
            End Set
        End Property
        
        Public Property OwnerTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.OwnerTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.OwnerTelColumn) = value
            End Set
        End Property
        
        Public Property RepreQuolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.RepreQuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.RepreQuolificationColumn) = value
            End Set
        End Property
        
        Public Property RepreRegist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.RepreRegist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.RepreRegist1Column) = value
            End Set
        End Property
        
        Public Property RepreNum1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.RepreNum1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.RepreNum1Column) = value
            End Set
        End Property
        
        Public Property RepreName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.RepreNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.RepreNameColumn) = value
            End Set
        End Property
        
        Public Property RepreOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.RepreOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.RepreOfficeColumn) = value
            End Set
        End Property
        
        Public Property RepreRegist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.RepreRegist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.RepreRegist2Column) = value
            End Set
        End Property
        
        Public Property RepreNum2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.RepreNum2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.RepreNum2Column) = value
            End Set
        End Property
        
        Public Property RepreOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.RepreOfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.RepreOfficeNameColumn) = value
            End Set
        End Property
        
        Public Property RepreMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.RepreMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.RepreMailColumn) = value
            End Set
        End Property
        
        Public Property RepreAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.RepreAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.RepreAddress1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
