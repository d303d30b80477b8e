Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table11DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnApplicant As Global.System.Data.DataColumn
        
        Private columnApplicant2 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table11")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table11Row
            Get
                Return CType(Me.Rows(index),Table11Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnApplicant = MyBase.Columns("Applicant")
            Me.columnApplicant2 = MyBase.Columns("Applicant2")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnDirector = New Global.System.Data.DataColumn("Director", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirector)
            Me.columnPassesYear = New Global.System.Data.DataColumn("PassesYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesYear)
            Me.columnPassesMonth = New Global.System.Data.DataColumn("PassesMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesMonth)
            Me.columnPassesDay = New Global.System.Data.DataColumn("PassesDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesDay)
            Me.columnApplicant = New Global.System.Data.DataColumn("Applicant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicant)
            Me.columnApplicant2 = New Global.System.Data.DataColumn("Applicant2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicant2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table11Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table11Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table11Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable11 As Table11DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable11 = CType(Me.Table,Table11DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table13DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnApplicant As Global.System.Data.DataColumn
        
        Private columnApplicant2 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table13")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table13Row
            Get
                Return CType(Me.Rows(index),Table13Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnApplicant = MyBase.Columns("Applicant")
            Me.columnApplicant2 = MyBase.Columns("Applicant2")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnDirector = New Global.System.Data.DataColumn("Director", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirector)
            Me.columnPassesYear = New Global.System.Data.DataColumn("PassesYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesYear)
            Me.columnPassesMonth = New Global.System.Data.DataColumn("PassesMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesMonth)
            Me.columnPassesDay = New Global.System.Data.DataColumn("PassesDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesDay)
            Me.columnApplicant = New Global.System.Data.DataColumn("Applicant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicant)
            Me.columnApplicant2 = New Global.System.Data.DataColumn("Applicant2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicant2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table13Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table13Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table13Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable13 As Table13DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable13 = CType(Me.Table,Table13DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table21DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnOwnerKana As Global.System.Data.DataColumn
        
        Private columnOwnerName As Global.System.Data.DataColumn
        
        Private columnOwnerMail As Global.System.Data.DataColumn
        
        Private columnOwnerAddress1 As Global.System.Data.DataColumn
        
        Private columnOwnerAddress2 As Global.System.Data.DataColumn
        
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
        
        Private columnDesigner5sw As Global.System.Data.DataColumn
        
        Private columnDesigner5Name As Global.System.Data.DataColumn
        
        Private columnDesigner5Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner6sw As Global.System.Data.DataColumn
        
        Private columnDesigner6Name As Global.System.Data.DataColumn
        
        Private columnDesigner6Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner7sw As Global.System.Data.DataColumn
        
        Private columnDesigner7Name1 As Global.System.Data.DataColumn
        
        Private columnDesigner7Quolification1 As Global.System.Data.DataColumn
        
        Private columnDesigner7Name2 As Global.System.Data.DataColumn
        
        Private columnDesigner7Quolification2 As Global.System.Data.DataColumn
        
        Private columnDesigner7Name3 As Global.System.Data.DataColumn
        
        Private columnDesigner7Quolification3 As Global.System.Data.DataColumn
        
        Private columnDesigner8sw As Global.System.Data.DataColumn
        
        Private columnDesigner8Name1 As Global.System.Data.DataColumn
        
        Private columnDesigner8Quolification1 As Global.System.Data.DataColumn
        
        Private columnDesigner8Name2 As Global.System.Data.DataColumn
        
        Private columnDesigner8Quolification2 As Global.System.Data.DataColumn
        
        Private columnDesigner8Name3 As Global.System.Data.DataColumn
        
        Private columnDesigner8Quolification3 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table21")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table21Row
            Get
                Return CType(Me.Rows(index),Table21Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnOwnerKana = MyBase.Columns("OwnerKana")
            Me.columnOwnerName = MyBase.Columns("OwnerName")
            Me.columnOwnerMail = MyBase.Columns("OwnerMail")
            Me.columnOwnerAddress1 = MyBase.Columns("OwnerAddress1")
            Me.columnOwnerAddress2 = MyBase.Columns("OwnerAddress2")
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
            Me.columnDesigner5sw = MyBase.Columns("Designer5sw")
            Me.columnDesigner5Name = MyBase.Columns("Designer5Name")
            Me.columnDesigner5Quolification = MyBase.Columns("Designer5Quolification")
            Me.columnDesigner6sw = MyBase.Columns("Designer6sw")
            Me.columnDesigner6Name = MyBase.Columns("Designer6Name")
            Me.columnDesigner6Quolification = MyBase.Columns("Designer6Quolification")
            Me.columnDesigner7sw = MyBase.Columns("Designer7sw")
            Me.columnDesigner7Name1 = MyBase.Columns("Designer7Name1")
            Me.columnDesigner7Quolification1 = MyBase.Columns("Designer7Quolification1")
            Me.columnDesigner7Name2 = MyBase.Columns("Designer7Name2")
            Me.columnDesigner7Quolification2 = MyBase.Columns("Designer7Quolification2")
            Me.columnDesigner7Name3 = MyBase.Columns("Designer7Name3")
            Me.columnDesigner7Quolification3 = MyBase.Columns("Designer7Quolification3")
            Me.columnDesigner8sw = MyBase.Columns("Designer8sw")
            Me.columnDesigner8Name1 = MyBase.Columns("Designer8Name1")
            Me.columnDesigner8Quolification1 = MyBase.Columns("Designer8Quolification1")
            Me.columnDesigner8Name2 = MyBase.Columns("Designer8Name2")
            Me.columnDesigner8Quolification2 = MyBase.Columns("Designer8Quolification2")
            Me.columnDesigner8Name3 = MyBase.Columns("Designer8Name3")
            Me.columnDesigner8Quolification3 = MyBase.Columns("Designer8Quolification3")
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
            Me.columnDesigner5sw = New Global.System.Data.DataColumn("Designer5sw", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner5sw)
            Me.columnDesigner5Name = New Global.System.Data.DataColumn("Designer5Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner5Name)
            Me.columnDesigner5Quolification = New Global.System.Data.DataColumn("Designer5Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner5Quolification)
            Me.columnDesigner6sw = New Global.System.Data.DataColumn("Designer6sw", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner6sw)
            Me.columnDesigner6Name = New Global.System.Data.DataColumn("Designer6Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner6Name)
            Me.columnDesigner6Quolification = New Global.System.Data.DataColumn("Designer6Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner6Quolification)
            Me.columnDesigner7sw = New Global.System.Data.DataColumn("Designer7sw", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner7sw)
            Me.columnDesigner7Name1 = New Global.System.Data.DataColumn("Designer7Name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner7Name1)
            Me.columnDesigner7Quolification1 = New Global.System.Data.DataColumn("Designer7Quolification1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner7Quolification1)
            Me.columnDesigner7Name2 = New Global.System.Data.DataColumn("Designer7Name2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner7Name2)
            Me.columnDesigner7Quolification2 = New Global.System.Data.DataColumn("Designer7Quolification2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner7Quolification2)
            Me.columnDesigner7Name3 = New Global.System.Data.DataColumn("Designer7Name3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner7Name3)
            Me.columnDesigner7Quolification3 = New Global.System.Data.DataColumn("Designer7Quolification3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner7Quolification3)
            Me.columnDesigner8sw = New Global.System.Data.DataColumn("Designer8sw", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner8sw)
            Me.columnDesigner8Name1 = New Global.System.Data.DataColumn("Designer8Name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner8Name1)
            Me.columnDesigner8Quolification1 = New Global.System.Data.DataColumn("Designer8Quolification1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner8Quolification1)
            Me.columnDesigner8Name2 = New Global.System.Data.DataColumn("Designer8Name2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner8Name2)
            Me.columnDesigner8Quolification2 = New Global.System.Data.DataColumn("Designer8Quolification2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner8Quolification2)
            Me.columnDesigner8Name3 = New Global.System.Data.DataColumn("Designer8Name3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner8Name3)
            Me.columnDesigner8Quolification3 = New Global.System.Data.DataColumn("Designer8Quolification3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner8Quolification3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table21Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table21Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table21Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable21 As Table21DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable21 = CType(Me.Table,Table21DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table21_1DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnEquip1Name As Global.System.Data.DataColumn
        
        Private columnEquip1OfficeName As Global.System.Data.DataColumn
        
        Private columnEquip1Mail As Global.System.Data.DataColumn
        
        Private columnEquip1Address1 As Global.System.Data.DataColumn
        
        Private columnEquip1Address2 As Global.System.Data.DataColumn
        
        Private columnEquip1Tel As Global.System.Data.DataColumn
        
        Private columnEquip1Num As Global.System.Data.DataColumn
        
        Private columnEquip1Books As Global.System.Data.DataColumn
        
        Private columnEquip2Name As Global.System.Data.DataColumn
        
        Private columnEquip2OfficeName As Global.System.Data.DataColumn
        
        Private columnEquip2Mail As Global.System.Data.DataColumn
        
        Private columnEquip2Address1 As Global.System.Data.DataColumn
        
        Private columnEquip2Address2 As Global.System.Data.DataColumn
        
        Private columnEquip2Tel As Global.System.Data.DataColumn
        
        Private columnEquip2Num As Global.System.Data.DataColumn
        
        Private columnEquip2Books As Global.System.Data.DataColumn
        
        Private columnEquip3Name As Global.System.Data.DataColumn
        
        Private columnEquip3OfficeName As Global.System.Data.DataColumn
        
        Private columnEquip3Mail As Global.System.Data.DataColumn
        
        Private columnEquip3Address1 As Global.System.Data.DataColumn
        
        Private columnEquip3Address2 As Global.System.Data.DataColumn
        
        Private columnEquip3Tel As Global.System.Data.DataColumn
        
        Private columnEquip3Num As Global.System.Data.DataColumn
        
        Private columnEquip3Books As Global.System.Data.DataColumn
        
        Private columnEquip4Name As Global.System.Data.DataColumn
        
        Private columnEquip4OfficeName As Global.System.Data.DataColumn
        
        Private columnEquip4Mail As Global.System.Data.DataColumn
        
        Private columnEquip4Address1 As Global.System.Data.DataColumn
        
        Private columnEquip4Address2 As Global.System.Data.DataColumn
        
        Private columnEquip4Tel As Global.System.Data.DataColumn
        
        Private columnEquip4Num As Global.System.Data.DataColumn
        
        Private columnEquip4Books As Global.System.Data.DataColumn
        
        Private columnSuper1Quolification As Global.System.Data.DataColumn
        
        Private columnSuper1Regist1 As Global.System.Data.DataColumn
        
        Private columnSuper1Num1 As Global.System.Data.DataColumn
        
        Private columnSuper1Name As Global.System.Data.DataColumn
        
        Private columnSuper1Office As Global.System.Data.DataColumn
        
        Private columnSuper1Regist2 As Global.System.Data.DataColumn
        
        Private columnSuper1Num2 As Global.System.Data.DataColumn
        
        Private columnSuper1OfficeName As Global.System.Data.DataColumn
        
        Private columnSuper1Mail As Global.System.Data.DataColumn
        
        Private columnSuper1Address1 As Global.System.Data.DataColumn
        
        Private columnSuper1Address2 As Global.System.Data.DataColumn
        
        Private columnSuper1Tel As Global.System.Data.DataColumn
        
        Private columnSuper1Books As Global.System.Data.DataColumn
        
        Private columnSuper2Quolification As Global.System.Data.DataColumn
        
        Private columnSuper2Regist1 As Global.System.Data.DataColumn
        
        Private columnSuper2Num1 As Global.System.Data.DataColumn
        
        Private columnSuper2Name As Global.System.Data.DataColumn
        
        Private columnSuper2Office As Global.System.Data.DataColumn
        
        Private columnSuper2Regist2 As Global.System.Data.DataColumn
        
        Private columnSuper2Num2 As Global.System.Data.DataColumn
        
        Private columnSuper2OfficeName As Global.System.Data.DataColumn
        
        Private columnSuper2Mail As Global.System.Data.DataColumn
        
        Private columnSuper2Address1 As Global.System.Data.DataColumn
        
        Private columnSuper2Address2 As Global.System.Data.DataColumn
        
        Private columnSuper2Tel As Global.System.Data.DataColumn
        
        Private columnSuper2Books As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table21-1")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _Table21_1Row
            Get
                Return CType(Me.Rows(index),_Table21_1Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnEquip1Name = MyBase.Columns("Equip1Name")
            Me.columnEquip1OfficeName = MyBase.Columns("Equip1OfficeName")
            Me.columnEquip1Mail = MyBase.Columns("Equip1Mail")
            Me.columnEquip1Address1 = MyBase.Columns("Equip1Address1")
            Me.columnEquip1Address2 = MyBase.Columns("Equip1Address2")
            Me.columnEquip1Tel = MyBase.Columns("Equip1Tel")
            Me.columnEquip1Num = MyBase.Columns("Equip1Num")
            Me.columnEquip1Books = MyBase.Columns("Equip1Books")
            Me.columnEquip2Name = MyBase.Columns("Equip2Name")
            Me.columnEquip2OfficeName = MyBase.Columns("Equip2OfficeName")
            Me.columnEquip2Mail = MyBase.Columns("Equip2Mail")
            Me.columnEquip2Address1 = MyBase.Columns("Equip2Address1")
            Me.columnEquip2Address2 = MyBase.Columns("Equip2Address2")
            Me.columnEquip2Tel = MyBase.Columns("Equip2Tel")
            Me.columnEquip2Num = MyBase.Columns("Equip2Num")
            Me.columnEquip2Books = MyBase.Columns("Equip2Books")
            Me.columnEquip3Name = MyBase.Columns("Equip3Name")
            Me.columnEquip3OfficeName = MyBase.Columns("Equip3OfficeName")
            Me.columnEquip3Mail = MyBase.Columns("Equip3Mail")
            Me.columnEquip3Address1 = MyBase.Columns("Equip3Address1")
            Me.columnEquip3Address2 = MyBase.Columns("Equip3Address2")
            Me.columnEquip3Tel = MyBase.Columns("Equip3Tel")
            Me.columnEquip3Num = MyBase.Columns("Equip3Num")
            Me.columnEquip3Books = MyBase.Columns("Equip3Books")
            Me.columnEquip4Name = MyBase.Columns("Equip4Name")
            Me.columnEquip4OfficeName = MyBase.Columns("Equip4OfficeName")
            Me.columnEquip4Mail = MyBase.Columns("Equip4Mail")
            Me.columnEquip4Address1 = MyBase.Columns("Equip4Address1")
            Me.columnEquip4Address2 = MyBase.Columns("Equip4Address2")
            Me.columnEquip4Tel = MyBase.Columns("Equip4Tel")
            Me.columnEquip4Num = MyBase.Columns("Equip4Num")
            Me.columnEquip4Books = MyBase.Columns("Equip4Books")
            Me.columnSuper1Quolification = MyBase.Columns("Super1Quolification")
            Me.columnSuper1Regist1 = MyBase.Columns("Super1Regist1")
            Me.columnSuper1Num1 = MyBase.Columns("Super1Num1")
            Me.columnSuper1Name = MyBase.Columns("Super1Name")
            Me.columnSuper1Office = MyBase.Columns("Super1Office")
            Me.columnSuper1Regist2 = MyBase.Columns("Super1Regist2")
            Me.columnSuper1Num2 = MyBase.Columns("Super1Num2")
            Me.columnSuper1OfficeName = MyBase.Columns("Super1OfficeName")
            Me.columnSuper1Mail = MyBase.Columns("Super1Mail")
            Me.columnSuper1Address1 = MyBase.Columns("Super1Address1")
            Me.columnSuper1Address2 = MyBase.Columns("Super1Address2")
            Me.columnSuper1Tel = MyBase.Columns("Super1Tel")
            Me.columnSuper1Books = MyBase.Columns("Super1Books")
            Me.columnSuper2Quolification = MyBase.Columns("Super2Quolification")
            Me.columnSuper2Regist1 = MyBase.Columns("Super2Regist1")
            Me.columnSuper2Num1 = MyBase.Columns("Super2Num1")
            Me.columnSuper2Name = MyBase.Columns("Super2Name")
            Me.columnSuper2Office = MyBase.Columns("Super2Office")
            Me.columnSuper2Regist2 = MyBase.Columns("Super2Regist2")
            Me.columnSuper2Num2 = MyBase.Columns("Super2Num2")
            Me.columnSuper2OfficeName = MyBase.Columns("Super2OfficeName")
            Me.columnSuper2Mail = MyBase.Columns("Super2Mail")
            Me.columnSuper2Address1 = MyBase.Columns("Super2Address1")
            Me.columnSuper2Address2 = MyBase.Columns("Super2Address2")
            Me.columnSuper2Tel = MyBase.Columns("Super2Tel")
            Me.columnSuper2Books = MyBase.Columns("Super2Books")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnEquip1Name = New Global.System.Data.DataColumn("Equip1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Name)
            Me.columnEquip1OfficeName = New Global.System.Data.DataColumn("Equip1OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1OfficeName)
            Me.columnEquip1Mail = New Global.System.Data.DataColumn("Equip1Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Mail)
            Me.columnEquip1Address1 = New Global.System.Data.DataColumn("Equip1Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Address1)
            Me.columnEquip1Address2 = New Global.System.Data.DataColumn("Equip1Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Address2)
            Me.columnEquip1Tel = New Global.System.Data.DataColumn("Equip1Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Tel)
            Me.columnEquip1Num = New Global.System.Data.DataColumn("Equip1Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Num)
            Me.columnEquip1Books = New Global.System.Data.DataColumn("Equip1Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Books)
            Me.columnEquip2Name = New Global.System.Data.DataColumn("Equip2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Name)
            Me.columnEquip2OfficeName = New Global.System.Data.DataColumn("Equip2OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2OfficeName)
            Me.columnEquip2Mail = New Global.System.Data.DataColumn("Equip2Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Mail)
            Me.columnEquip2Address1 = New Global.System.Data.DataColumn("Equip2Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Address1)
            Me.columnEquip2Address2 = New Global.System.Data.DataColumn("Equip2Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Address2)
            Me.columnEquip2Tel = New Global.System.Data.DataColumn("Equip2Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Tel)
            Me.columnEquip2Num = New Global.System.Data.DataColumn("Equip2Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Num)
            Me.columnEquip2Books = New Global.System.Data.DataColumn("Equip2Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Books)
            Me.columnEquip3Name = New Global.System.Data.DataColumn("Equip3Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Name)
            Me.columnEquip3OfficeName = New Global.System.Data.DataColumn("Equip3OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3OfficeName)
            Me.columnEquip3Mail = New Global.System.Data.DataColumn("Equip3Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Mail)
            Me.columnEquip3Address1 = New Global.System.Data.DataColumn("Equip3Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Address1)
            Me.columnEquip3Address2 = New Global.System.Data.DataColumn("Equip3Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Address2)
            Me.columnEquip3Tel = New Global.System.Data.DataColumn("Equip3Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Tel)
            Me.columnEquip3Num = New Global.System.Data.DataColumn("Equip3Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Num)
            Me.columnEquip3Books = New Global.System.Data.DataColumn("Equip3Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Books)
            Me.columnEquip4Name = New Global.System.Data.DataColumn("Equip4Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Name)
            Me.columnEquip4OfficeName = New Global.System.Data.DataColumn("Equip4OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4OfficeName)
            Me.columnEquip4Mail = New Global.System.Data.DataColumn("Equip4Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Mail)
            Me.columnEquip4Address1 = New Global.System.Data.DataColumn("Equip4Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Address1)
            Me.columnEquip4Address2 = New Global.System.Data.DataColumn("Equip4Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Address2)
            Me.columnEquip4Tel = New Global.System.Data.DataColumn("Equip4Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Tel)
            Me.columnEquip4Num = New Global.System.Data.DataColumn("Equip4Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Num)
            Me.columnEquip4Books = New Global.System.Data.DataColumn("Equip4Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Books)
            Me.columnSuper1Quolification = New Global.System.Data.DataColumn("Super1Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Quolification)
            Me.columnSuper1Regist1 = New Global.System.Data.DataColumn("Super1Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Regist1)
            Me.columnSuper1Num1 = New Global.System.Data.DataColumn("Super1Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Num1)
            Me.columnSuper1Name = New Global.System.Data.DataColumn("Super1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Name)
            Me.columnSuper1Office = New Global.System.Data.DataColumn("Super1Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Office)
            Me.columnSuper1Regist2 = New Global.System.Data.DataColumn("Super1Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Regist2)
            Me.columnSuper1Num2 = New Global.System.Data.DataColumn("Super1Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Num2)
            Me.columnSuper1OfficeName = New Global.System.Data.DataColumn("Super1OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1OfficeName)
            Me.columnSuper1Mail = New Global.System.Data.DataColumn("Super1Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Mail)
            Me.columnSuper1Address1 = New Global.System.Data.DataColumn("Super1Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Address1)
            Me.columnSuper1Address2 = New Global.System.Data.DataColumn("Super1Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Address2)
            Me.columnSuper1Tel = New Global.System.Data.DataColumn("Super1Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Tel)
            Me.columnSuper1Books = New Global.System.Data.DataColumn("Super1Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Books)
            Me.columnSuper2Quolification = New Global.System.Data.DataColumn("Super2Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Quolification)
            Me.columnSuper2Regist1 = New Global.System.Data.DataColumn("Super2Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Regist1)
            Me.columnSuper2Num1 = New Global.System.Data.DataColumn("Super2Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Num1)
            Me.columnSuper2Name = New Global.System.Data.DataColumn("Super2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Name)
            Me.columnSuper2Office = New Global.System.Data.DataColumn("Super2Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Office)
            Me.columnSuper2Regist2 = New Global.System.Data.DataColumn("Super2Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Regist2)
            Me.columnSuper2Num2 = New Global.System.Data.DataColumn("Super2Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Num2)
            Me.columnSuper2OfficeName = New Global.System.Data.DataColumn("Super2OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2OfficeName)
            Me.columnSuper2Mail = New Global.System.Data.DataColumn("Super2Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Mail)
            Me.columnSuper2Address1 = New Global.System.Data.DataColumn("Super2Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Address1)
            Me.columnSuper2Address2 = New Global.System.Data.DataColumn("Super2Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Address2)
            Me.columnSuper2Tel = New Global.System.Data.DataColumn("Super2Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Tel)
            Me.columnSuper2Books = New Global.System.Data.DataColumn("Super2Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Books)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Table21_1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table21_1Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table21_1Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table21_1 As _Table21_1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table21_1 = CType(Me.Table,_Table21_1DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table21_2DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnSuper3Quolification As Global.System.Data.DataColumn
        
        Private columnSuper3Regist1 As Global.System.Data.DataColumn
        
        Private columnSuper3Num1 As Global.System.Data.DataColumn
        
        Private columnSuper3Name As Global.System.Data.DataColumn
        
        Private columnSuper3Office As Global.System.Data.DataColumn
        
        Private columnSuper3Regist2 As Global.System.Data.DataColumn
        
        Private columnSuper3Num2 As Global.System.Data.DataColumn
        
        Private columnSuper3OfficeName As Global.System.Data.DataColumn
        
        Private columnSuper3Mail As Global.System.Data.DataColumn
        
        Private columnSuper3Address1 As Global.System.Data.DataColumn
        
        Private columnSuper3Address2 As Global.System.Data.DataColumn
        
        Private columnSuper3Tel As Global.System.Data.DataColumn
        
        Private columnSuper3Books As Global.System.Data.DataColumn
        
        Private columnSuper4Quolification As Global.System.Data.DataColumn
        
        Private columnSuper4Regist1 As Global.System.Data.DataColumn
        
        Private columnSuper4Num1 As Global.System.Data.DataColumn
        
        Private columnSuper4Name As Global.System.Data.DataColumn
        
        Private columnSuper4Office As Global.System.Data.DataColumn
        
        Private columnSuper4Regist2 As Global.System.Data.DataColumn
        
        Private columnSuper4Num2 As Global.System.Data.DataColumn
        
        Private columnSuper4OfficeName As Global.System.Data.DataColumn
        
        Private columnSuper4Mail As Global.System.Data.DataColumn
        
        Private columnSuper4Address1 As Global.System.Data.DataColumn
        
        Private columnSuper4Address2 As Global.System.Data.DataColumn
        
        Private columnSuper4Tel As Global.System.Data.DataColumn
        
        Private columnSuper4Books As Global.System.Data.DataColumn
        
        Private columnConstName As Global.System.Data.DataColumn
        
        Private columnConstRegist As Global.System.Data.DataColumn
        
        Private columnConstNum As Global.System.Data.DataColumn
        
        Private columnConstOfficeName As Global.System.Data.DataColumn
        
        Private columnConstMail As Global.System.Data.DataColumn
        
        Private columnConstAddress1 As Global.System.Data.DataColumn
        
        Private columnConstAddress2 As Global.System.Data.DataColumn
        
        Private columnConstTel As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table21-2")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _Table21_2Row
            Get
                Return CType(Me.Rows(index),_Table21_2Row)
            End Get
        End Property
        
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
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Table21_2Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table21_2Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table21_2Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table21_2 As _Table21_2DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table21_2 = CType(Me.Table,_Table21_2DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table22DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnAddress0101 As Global.System.Data.DataColumn
        
        Private columnAddress0102 As Global.System.Data.DataColumn
        
        Private columnAddress0201 As Global.System.Data.DataColumn
        
        Private columnAddress0202 As Global.System.Data.DataColumn
        
        Private columnCityPlan As Global.System.Data.DataColumn
        
        Private columnFire As Global.System.Data.DataColumn
        
        Private columnOtherAddress As Global.System.Data.DataColumn
        
        Private columnLoadWidth As Global.System.Data.DataColumn
        
        Private columnLoadLength As Global.System.Data.DataColumn
        
        Private columnSiteArea0101 As Global.System.Data.DataColumn
        
        Private columnSiteArea0102 As Global.System.Data.DataColumn
        
        Private columnSiteArea0103 As Global.System.Data.DataColumn
        
        Private columnSiteArea0104 As Global.System.Data.DataColumn
        
        Private columnSiteArea0201 As Global.System.Data.DataColumn
        
        Private columnSiteArea0202 As Global.System.Data.DataColumn
        
        Private columnSiteArea0203 As Global.System.Data.DataColumn
        
        Private columnSiteArea0204 As Global.System.Data.DataColumn
        
        Private columnSiteAreaUse01 As Global.System.Data.DataColumn
        
        Private columnSiteAreaUse02 As Global.System.Data.DataColumn
        
        Private columnSiteAreaUse03 As Global.System.Data.DataColumn
        
        Private columnSiteAreaUse04 As Global.System.Data.DataColumn
        
        Private columnSiteAreaCapacity1 As Global.System.Data.DataColumn
        
        Private columnSiteAreaCapacity2 As Global.System.Data.DataColumn
        
        Private columnSiteAreaCapacity3 As Global.System.Data.DataColumn
        
        Private columnSiteAreaCapacity4 As Global.System.Data.DataColumn
        
        Private columnSiteAreaRatio1 As Global.System.Data.DataColumn
        
        Private columnSiteAreaRatio2 As Global.System.Data.DataColumn
        
        Private columnSiteAreaRatio3 As Global.System.Data.DataColumn
        
        Private columnSiteAreaRatio4 As Global.System.Data.DataColumn
        
        Private columnSiteAreaCapacity As Global.System.Data.DataColumn
        
        Private columnSiteAreaRatio As Global.System.Data.DataColumn
        
        Private columnSiteAreaNote As Global.System.Data.DataColumn
        
        Private columnMainUseClass As Global.System.Data.DataColumn
        
        Private columnMainUseName As Global.System.Data.DataColumn
        
        Private columnConstClass As Global.System.Data.DataColumn
        
        Private columnConstAreaArea1 As Global.System.Data.DataColumn
        
        Private columnConstAreaArea2 As Global.System.Data.DataColumn
        
        Private columnTotalAreaAll1 As Global.System.Data.DataColumn
        
        Private columnTotalAreaAll2 As Global.System.Data.DataColumn
        
        Private columnTotalAreaUnder1 As Global.System.Data.DataColumn
        
        Private columnTotalAreaUnder2 As Global.System.Data.DataColumn
        
        Private columnTotalAreaCommon1 As Global.System.Data.DataColumn
        
        Private columnTotalAreaCommon2 As Global.System.Data.DataColumn
        
        Private columnTotalAreaGarage1 As Global.System.Data.DataColumn
        
        Private columnTotalAreaGarage2 As Global.System.Data.DataColumn
        
        Private columnTotalAreaResidence1 As Global.System.Data.DataColumn
        
        Private columnTotalAreaResidence2 As Global.System.Data.DataColumn
        
        Private columnBuildingNumb As Global.System.Data.DataColumn
        
        Private columnBuildingOther As Global.System.Data.DataColumn
        
        Private columnBuildingHeight1 As Global.System.Data.DataColumn
        
        Private columnBuildingHeight2 As Global.System.Data.DataColumn
        
        Private columnBuildingLayer0101 As Global.System.Data.DataColumn
        
        Private columnBuildingLayer0102 As Global.System.Data.DataColumn
        
        Private columnBuildingLayer0201 As Global.System.Data.DataColumn
        
        Private columnBuildingLayer0202 As Global.System.Data.DataColumn
        
        Private columnBuildingStructure1 As Global.System.Data.DataColumn
        
        Private columnBuildingStructure2 As Global.System.Data.DataColumn
        
        Private columnSpecialCase As Global.System.Data.DataColumn
        
        Private columnSpecialCaseClass As Global.System.Data.DataColumn
        
        Private columnPermission As Global.System.Data.DataColumn
        
        Private columnPermission2 As Global.System.Data.DataColumn
        
        Private columnStartDateYear As Global.System.Data.DataColumn
        
        Private columnStartDateMonth As Global.System.Data.DataColumn
        
        Private columnStartDateDay As Global.System.Data.DataColumn
        
        Private columnCompletDateYear As Global.System.Data.DataColumn
        
        Private columnCompletDateMonth As Global.System.Data.DataColumn
        
        Private columnCompletDateDay As Global.System.Data.DataColumn
        
        Private columnSpecDate01Num As Global.System.Data.DataColumn
        
        Private columnSpecDate01Year As Global.System.Data.DataColumn
        
        Private columnSpecDate01Month As Global.System.Data.DataColumn
        
        Private columnSpecDate01Day As Global.System.Data.DataColumn
        
        Private columnSpecDate01Name As Global.System.Data.DataColumn
        
        Private columnSpecDate02Num As Global.System.Data.DataColumn
        
        Private columnSpecDate02Year As Global.System.Data.DataColumn
        
        Private columnSpecDate02Month As Global.System.Data.DataColumn
        
        Private columnSpecDate02Day As Global.System.Data.DataColumn
        
        Private columnSpecDate02Name As Global.System.Data.DataColumn
        
        Private columnSpecDate03Num As Global.System.Data.DataColumn
        
        Private columnSpecDate03Year As Global.System.Data.DataColumn
        
        Private columnSpecDate03Month As Global.System.Data.DataColumn
        
        Private columnSpecDate03Day As Global.System.Data.DataColumn
        
        Private columnSpecDate03Name As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnFire4 As Global.System.Data.DataColumn
        
        Private columnFire4Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table22")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table22Row
            Get
                Return CType(Me.Rows(index),Table22Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnAddress0101 = MyBase.Columns("Address0101")
            Me.columnAddress0102 = MyBase.Columns("Address0102")
            Me.columnAddress0201 = MyBase.Columns("Address0201")
            Me.columnAddress0202 = MyBase.Columns("Address0202")
            Me.columnCityPlan = MyBase.Columns("CityPlan")
            Me.columnFire = MyBase.Columns("Fire")
            Me.columnOtherAddress = MyBase.Columns("OtherAddress")
            Me.columnLoadWidth = MyBase.Columns("LoadWidth")
            Me.columnLoadLength = MyBase.Columns("LoadLength")
            Me.columnSiteArea0101 = MyBase.Columns("SiteArea0101")
            Me.columnSiteArea0102 = MyBase.Columns("SiteArea0102")
            Me.columnSiteArea0103 = MyBase.Columns("SiteArea0103")
            Me.columnSiteArea0104 = MyBase.Columns("SiteArea0104")
            Me.columnSiteArea0201 = MyBase.Columns("SiteArea0201")
            Me.columnSiteArea0202 = MyBase.Columns("SiteArea0202")
            Me.columnSiteArea0203 = MyBase.Columns("SiteArea0203")
            Me.columnSiteArea0204 = MyBase.Columns("SiteArea0204")
            Me.columnSiteAreaUse01 = MyBase.Columns("SiteAreaUse01")
            Me.columnSiteAreaUse02 = MyBase.Columns("SiteAreaUse02")
            Me.columnSiteAreaUse03 = MyBase.Columns("SiteAreaUse03")
            Me.columnSiteAreaUse04 = MyBase.Columns("SiteAreaUse04")
            Me.columnSiteAreaCapacity1 = MyBase.Columns("SiteAreaCapacity1")
            Me.columnSiteAreaCapacity2 = MyBase.Columns("SiteAreaCapacity2")
            Me.columnSiteAreaCapacity3 = MyBase.Columns("SiteAreaCapacity3")
            Me.columnSiteAreaCapacity4 = MyBase.Columns("SiteAreaCapacity4")
            Me.columnSiteAreaRatio1 = MyBase.Columns("SiteAreaRatio1")
            Me.columnSiteAreaRatio2 = MyBase.Columns("SiteAreaRatio2")
            Me.columnSiteAreaRatio3 = MyBase.Columns("SiteAreaRatio3")
            Me.columnSiteAreaRatio4 = MyBase.Columns("SiteAreaRatio4")
            Me.columnSiteAreaCapacity = MyBase.Columns("SiteAreaCapacity")
            Me.columnSiteAreaRatio = MyBase.Columns("SiteAreaRatio")
            Me.columnSiteAreaNote = MyBase.Columns("SiteAreaNote")
            Me.columnMainUseClass = MyBase.Columns("MainUseClass")
            Me.columnMainUseName = MyBase.Columns("MainUseName")
            Me.columnConstClass = MyBase.Columns("ConstClass")
            Me.columnConstAreaArea1 = MyBase.Columns("ConstAreaArea1")
            Me.columnConstAreaArea2 = MyBase.Columns("ConstAreaArea2")
            Me.columnTotalAreaAll1 = MyBase.Columns("TotalAreaAll1")
            Me.columnTotalAreaAll2 = MyBase.Columns("TotalAreaAll2")
            Me.columnTotalAreaUnder1 = MyBase.Columns("TotalAreaUnder1")
            Me.columnTotalAreaUnder2 = MyBase.Columns("TotalAreaUnder2")
            Me.columnTotalAreaCommon1 = MyBase.Columns("TotalAreaCommon1")
            Me.columnTotalAreaCommon2 = MyBase.Columns("TotalAreaCommon2")
            Me.columnTotalAreaGarage1 = MyBase.Columns("TotalAreaGarage1")
            Me.columnTotalAreaGarage2 = MyBase.Columns("TotalAreaGarage2")
            Me.columnTotalAreaResidence1 = MyBase.Columns("TotalAreaResidence1")
            Me.columnTotalAreaResidence2 = MyBase.Columns("TotalAreaResidence2")
            Me.columnBuildingNumb = MyBase.Columns("BuildingNumb")
            Me.columnBuildingOther = MyBase.Columns("BuildingOther")
            Me.columnBuildingHeight1 = MyBase.Columns("BuildingHeight1")
            Me.columnBuildingHeight2 = MyBase.Columns("BuildingHeight2")
            Me.columnBuildingLayer0101 = MyBase.Columns("BuildingLayer0101")
            Me.columnBuildingLayer0102 = MyBase.Columns("BuildingLayer0102")
            Me.columnBuildingLayer0201 = MyBase.Columns("BuildingLayer0201")
            Me.columnBuildingLayer0202 = MyBase.Columns("BuildingLayer0202")
            Me.columnBuildingStructure1 = MyBase.Columns("BuildingStructure1")
            Me.columnBuildingStructure2 = MyBase.Columns("BuildingStructure2")
            Me.columnSpecialCase = MyBase.Columns("SpecialCase")
            Me.columnSpecialCaseClass = MyBase.Columns("SpecialCaseClass")
            Me.columnPermission = MyBase.Columns("Permission")
            Me.columnPermission2 = MyBase.Columns("Permission2")
            Me.columnStartDateYear = MyBase.Columns("StartDateYear")
            Me.columnStartDateMonth = MyBase.Columns("StartDateMonth")
            Me.columnStartDateDay = MyBase.Columns("StartDateDay")
            Me.columnCompletDateYear = MyBase.Columns("CompletDateYear")
            Me.columnCompletDateMonth = MyBase.Columns("CompletDateMonth")
            Me.columnCompletDateDay = MyBase.Columns("CompletDateDay")
            Me.columnSpecDate01Num = MyBase.Columns("SpecDate01Num")
            Me.columnSpecDate01Year = MyBase.Columns("SpecDate01Year")
            Me.columnSpecDate01Month = MyBase.Columns("SpecDate01Month")
            Me.columnSpecDate01Day = MyBase.Columns("SpecDate01Day")
            Me.columnSpecDate01Name = MyBase.Columns("SpecDate01Name")
            Me.columnSpecDate02Num = MyBase.Columns("SpecDate02Num")
            Me.columnSpecDate02Year = MyBase.Columns("SpecDate02Year")
            Me.columnSpecDate02Month = MyBase.Columns("SpecDate02Month")
            Me.columnSpecDate02Day = MyBase.Columns("SpecDate02Day")
            Me.columnSpecDate02Name = MyBase.Columns("SpecDate02Name")
            Me.columnSpecDate03Num = MyBase.Columns("SpecDate03Num")
            Me.columnSpecDate03Year = MyBase.Columns("SpecDate03Year")
            Me.columnSpecDate03Month = MyBase.Columns("SpecDate03Month")
            Me.columnSpecDate03Day = MyBase.Columns("SpecDate03Day")
            Me.columnSpecDate03Name = MyBase.Columns("SpecDate03Name")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnFire4 = MyBase.Columns("Fire4")
            Me.columnFire4Name = MyBase.Columns("Fire4Name")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnAddress0101 = New Global.System.Data.DataColumn("Address0101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0101)
            Me.columnAddress0102 = New Global.System.Data.DataColumn("Address0102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0102)
            Me.columnAddress0201 = New Global.System.Data.DataColumn("Address0201", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0201)
            Me.columnAddress0202 = New Global.System.Data.DataColumn("Address0202", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0202)
            Me.columnCityPlan = New Global.System.Data.DataColumn("CityPlan", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityPlan)
            Me.columnFire = New Global.System.Data.DataColumn("Fire", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFire)
            Me.columnOtherAddress = New Global.System.Data.DataColumn("OtherAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherAddress)
            Me.columnLoadWidth = New Global.System.Data.DataColumn("LoadWidth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadWidth)
            Me.columnLoadLength = New Global.System.Data.DataColumn("LoadLength", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadLength)
            Me.columnSiteArea0101 = New Global.System.Data.DataColumn("SiteArea0101", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0101)
            Me.columnSiteArea0102 = New Global.System.Data.DataColumn("SiteArea0102", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0102)
            Me.columnSiteArea0103 = New Global.System.Data.DataColumn("SiteArea0103", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0103)
            Me.columnSiteArea0104 = New Global.System.Data.DataColumn("SiteArea0104", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0104)
            Me.columnSiteArea0201 = New Global.System.Data.DataColumn("SiteArea0201", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0201)
            Me.columnSiteArea0202 = New Global.System.Data.DataColumn("SiteArea0202", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0202)
            Me.columnSiteArea0203 = New Global.System.Data.DataColumn("SiteArea0203", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0203)
            Me.columnSiteArea0204 = New Global.System.Data.DataColumn("SiteArea0204", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0204)
            Me.columnSiteAreaUse01 = New Global.System.Data.DataColumn("SiteAreaUse01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaUse01)
            Me.columnSiteAreaUse02 = New Global.System.Data.DataColumn("SiteAreaUse02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaUse02)
            Me.columnSiteAreaUse03 = New Global.System.Data.DataColumn("SiteAreaUse03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaUse03)
            Me.columnSiteAreaUse04 = New Global.System.Data.DataColumn("SiteAreaUse04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaUse04)
            Me.columnSiteAreaCapacity1 = New Global.System.Data.DataColumn("SiteAreaCapacity1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaCapacity1)
            Me.columnSiteAreaCapacity2 = New Global.System.Data.DataColumn("SiteAreaCapacity2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaCapacity2)
            Me.columnSiteAreaCapacity3 = New Global.System.Data.DataColumn("SiteAreaCapacity3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaCapacity3)
            Me.columnSiteAreaCapacity4 = New Global.System.Data.DataColumn("SiteAreaCapacity4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaCapacity4)
            Me.columnSiteAreaRatio1 = New Global.System.Data.DataColumn("SiteAreaRatio1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaRatio1)
            Me.columnSiteAreaRatio2 = New Global.System.Data.DataColumn("SiteAreaRatio2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaRatio2)
            Me.columnSiteAreaRatio3 = New Global.System.Data.DataColumn("SiteAreaRatio3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaRatio3)
            Me.columnSiteAreaRatio4 = New Global.System.Data.DataColumn("SiteAreaRatio4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaRatio4)
            Me.columnSiteAreaCapacity = New Global.System.Data.DataColumn("SiteAreaCapacity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaCapacity)
            Me.columnSiteAreaRatio = New Global.System.Data.DataColumn("SiteAreaRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaRatio)
            Me.columnSiteAreaNote = New Global.System.Data.DataColumn("SiteAreaNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaNote)
            Me.columnMainUseClass = New Global.System.Data.DataColumn("MainUseClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseClass)
            Me.columnMainUseName = New Global.System.Data.DataColumn("MainUseName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseName)
            Me.columnConstClass = New Global.System.Data.DataColumn("ConstClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstClass)
            Me.columnConstAreaArea1 = New Global.System.Data.DataColumn("ConstAreaArea1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstAreaArea1)
            Me.columnConstAreaArea2 = New Global.System.Data.DataColumn("ConstAreaArea2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstAreaArea2)
            Me.columnTotalAreaAll1 = New Global.System.Data.DataColumn("TotalAreaAll1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaAll1)
            Me.columnTotalAreaAll2 = New Global.System.Data.DataColumn("TotalAreaAll2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaAll2)
            Me.columnTotalAreaUnder1 = New Global.System.Data.DataColumn("TotalAreaUnder1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaUnder1)
            Me.columnTotalAreaUnder2 = New Global.System.Data.DataColumn("TotalAreaUnder2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaUnder2)
            Me.columnTotalAreaCommon1 = New Global.System.Data.DataColumn("TotalAreaCommon1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaCommon1)
            Me.columnTotalAreaCommon2 = New Global.System.Data.DataColumn("TotalAreaCommon2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaCommon2)
            Me.columnTotalAreaGarage1 = New Global.System.Data.DataColumn("TotalAreaGarage1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaGarage1)
            Me.columnTotalAreaGarage2 = New Global.System.Data.DataColumn("TotalAreaGarage2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaGarage2)
            Me.columnTotalAreaResidence1 = New Global.System.Data.DataColumn("TotalAreaResidence1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaResidence1)
            Me.columnTotalAreaResidence2 = New Global.System.Data.DataColumn("TotalAreaResidence2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaResidence2)
            Me.columnBuildingNumb = New Global.System.Data.DataColumn("BuildingNumb", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingNumb)
            Me.columnBuildingOther = New Global.System.Data.DataColumn("BuildingOther", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingOther)
            Me.columnBuildingHeight1 = New Global.System.Data.DataColumn("BuildingHeight1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingHeight1)
            Me.columnBuildingHeight2 = New Global.System.Data.DataColumn("BuildingHeight2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingHeight2)
            Me.columnBuildingLayer0101 = New Global.System.Data.DataColumn("BuildingLayer0101", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayer0101)
            Me.columnBuildingLayer0102 = New Global.System.Data.DataColumn("BuildingLayer0102", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayer0102)
            Me.columnBuildingLayer0201 = New Global.System.Data.DataColumn("BuildingLayer0201", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayer0201)
            Me.columnBuildingLayer0202 = New Global.System.Data.DataColumn("BuildingLayer0202", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayer0202)
            Me.columnBuildingStructure1 = New Global.System.Data.DataColumn("BuildingStructure1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingStructure1)
            Me.columnBuildingStructure2 = New Global.System.Data.DataColumn("BuildingStructure2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingStructure2)
            Me.columnSpecialCase = New Global.System.Data.DataColumn("SpecialCase", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialCase)
            Me.columnSpecialCaseClass = New Global.System.Data.DataColumn("SpecialCaseClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialCaseClass)
            Me.columnPermission = New Global.System.Data.DataColumn("Permission", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermission)
            Me.columnPermission2 = New Global.System.Data.DataColumn("Permission2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermission2)
            Me.columnStartDateYear = New Global.System.Data.DataColumn("StartDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateYear)
            Me.columnStartDateMonth = New Global.System.Data.DataColumn("StartDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateMonth)
            Me.columnStartDateDay = New Global.System.Data.DataColumn("StartDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateDay)
            Me.columnCompletDateYear = New Global.System.Data.DataColumn("CompletDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateYear)
            Me.columnCompletDateMonth = New Global.System.Data.DataColumn("CompletDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateMonth)
            Me.columnCompletDateDay = New Global.System.Data.DataColumn("CompletDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateDay)
            Me.columnSpecDate01Num = New Global.System.Data.DataColumn("SpecDate01Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate01Num)
            Me.columnSpecDate01Year = New Global.System.Data.DataColumn("SpecDate01Year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate01Year)
            Me.columnSpecDate01Month = New Global.System.Data.DataColumn("SpecDate01Month", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate01Month)
            Me.columnSpecDate01Day = New Global.System.Data.DataColumn("SpecDate01Day", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate01Day)
            Me.columnSpecDate01Name = New Global.System.Data.DataColumn("SpecDate01Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate01Name)
            Me.columnSpecDate02Num = New Global.System.Data.DataColumn("SpecDate02Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate02Num)
            Me.columnSpecDate02Year = New Global.System.Data.DataColumn("SpecDate02Year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate02Year)
            Me.columnSpecDate02Month = New Global.System.Data.DataColumn("SpecDate02Month", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate02Month)
            Me.columnSpecDate02Day = New Global.System.Data.DataColumn("SpecDate02Day", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate02Day)
            Me.columnSpecDate02Name = New Global.System.Data.DataColumn("SpecDate02Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate02Name)
            Me.columnSpecDate03Num = New Global.System.Data.DataColumn("SpecDate03Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate03Num)
            Me.columnSpecDate03Year = New Global.System.Data.DataColumn("SpecDate03Year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate03Year)
            Me.columnSpecDate03Month = New Global.System.Data.DataColumn("SpecDate03Month", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate03Month)
            Me.columnSpecDate03Day = New Global.System.Data.DataColumn("SpecDate03Day", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate03Day)
            Me.columnSpecDate03Name = New Global.System.Data.DataColumn("SpecDate03Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate03Name)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnFire4 = New Global.System.Data.DataColumn("Fire4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFire4)
            Me.columnFire4Name = New Global.System.Data.DataColumn("Fire4Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFire4Name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table22Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table22Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table22Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable22 As Table22DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable22 = CType(Me.Table,Table22DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table31DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnApplicant As Global.System.Data.DataColumn
        
        Private columnApplicant2 As Global.System.Data.DataColumn
        
        Private columnSuperName As Global.System.Data.DataColumn
        
        Private columnSuperName2 As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table31")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table31Row
            Get
                Return CType(Me.Rows(index),Table31Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnApplicant = MyBase.Columns("Applicant")
            Me.columnApplicant2 = MyBase.Columns("Applicant2")
            Me.columnSuperName = MyBase.Columns("SuperName")
            Me.columnSuperName2 = MyBase.Columns("SuperName2")
            Me.column_Item = MyBase.Columns("Item")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnDirector = New Global.System.Data.DataColumn("Director", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirector)
            Me.columnPassesYear = New Global.System.Data.DataColumn("PassesYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesYear)
            Me.columnPassesMonth = New Global.System.Data.DataColumn("PassesMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesMonth)
            Me.columnPassesDay = New Global.System.Data.DataColumn("PassesDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesDay)
            Me.columnApplicant = New Global.System.Data.DataColumn("Applicant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicant)
            Me.columnApplicant2 = New Global.System.Data.DataColumn("Applicant2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicant2)
            Me.columnSuperName = New Global.System.Data.DataColumn("SuperName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuperName)
            Me.columnSuperName2 = New Global.System.Data.DataColumn("SuperName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuperName2)
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table31Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table31Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table31Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable31 As Table31DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable31 = CType(Me.Table,Table31DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table32DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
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
        
        Friend Sub New()
            MyBase.New("Table32")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table32Row
            Get
                Return CType(Me.Rows(index),Table32Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.column_Item = MyBase.Columns("Item")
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
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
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
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table32Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table32Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table32Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable32 As Table32DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable32 = CType(Me.Table,Table32DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table32_1DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
        Private columnSuper1Quolification As Global.System.Data.DataColumn
        
        Private columnSuper1Regist1 As Global.System.Data.DataColumn
        
        Private columnSuper1Num1 As Global.System.Data.DataColumn
        
        Private columnSuper1Name As Global.System.Data.DataColumn
        
        Private columnSuper1Office As Global.System.Data.DataColumn
        
        Private columnSuper1Regist2 As Global.System.Data.DataColumn
        
        Private columnSuper1Num2 As Global.System.Data.DataColumn
        
        Private columnSuper1OfficeName As Global.System.Data.DataColumn
        
        Private columnSuper1Mail As Global.System.Data.DataColumn
        
        Private columnSuper1Address1 As Global.System.Data.DataColumn
        
        Private columnSuper1Address2 As Global.System.Data.DataColumn
        
        Private columnSuper1Tel As Global.System.Data.DataColumn
        
        Private columnSuper1Books As Global.System.Data.DataColumn
        
        Private columnSuper2Quolification As Global.System.Data.DataColumn
        
        Private columnSuper2Regist1 As Global.System.Data.DataColumn
        
        Private columnSuper2Num1 As Global.System.Data.DataColumn
        
        Private columnSuper2Name As Global.System.Data.DataColumn
        
        Private columnSuper2Office As Global.System.Data.DataColumn
        
        Private columnSuper2Regist2 As Global.System.Data.DataColumn
        
        Private columnSuper2Num2 As Global.System.Data.DataColumn
        
        Private columnSuper2OfficeName As Global.System.Data.DataColumn
        
        Private columnSuper2Mail As Global.System.Data.DataColumn
        
        Private columnSuper2Address1 As Global.System.Data.DataColumn
        
        Private columnSuper2Address2 As Global.System.Data.DataColumn
        
        Private columnSuper2Tel As Global.System.Data.DataColumn
        
        Private columnSuper2Books As Global.System.Data.DataColumn
        
        Private columnSuper3Quolification As Global.System.Data.DataColumn
        
        Private columnSuper3Regist1 As Global.System.Data.DataColumn
        
        Private columnSuper3Num1 As Global.System.Data.DataColumn
        
        Private columnSuper3Name As Global.System.Data.DataColumn
        
        Private columnSuper3Office As Global.System.Data.DataColumn
        
        Private columnSuper3Regist2 As Global.System.Data.DataColumn
        
        Private columnSuper3Num2 As Global.System.Data.DataColumn
        
        Private columnSuper3OfficeName As Global.System.Data.DataColumn
        
        Private columnSuper3Mail As Global.System.Data.DataColumn
        
        Private columnSuper3Address1 As Global.System.Data.DataColumn
        
        Private columnSuper3Address2 As Global.System.Data.DataColumn
        
        Private columnSuper3Tel As Global.System.Data.DataColumn
        
        Private columnSuper3Books As Global.System.Data.DataColumn
        
        Private columnSuper4Quolification As Global.System.Data.DataColumn
        
        Private columnSuper4Regist1 As Global.System.Data.DataColumn
        
        Private columnSuper4Num1 As Global.System.Data.DataColumn
        
        Private columnSuper4Name As Global.System.Data.DataColumn
        
        Private columnSuper4Office As Global.System.Data.DataColumn
        
        Private columnSuper4Regist2 As Global.System.Data.DataColumn
        
        Private columnSuper4Num2 As Global.System.Data.DataColumn
        
        Private columnSuper4OfficeName As Global.System.Data.DataColumn
        
        Private columnSuper4Mail As Global.System.Data.DataColumn
        
        Private columnSuper4Address1 As Global.System.Data.DataColumn
        
        Private columnSuper4Address2 As Global.System.Data.DataColumn
        
        Private columnSuper4Tel As Global.System.Data.DataColumn
        
        Private columnSuper4Books As Global.System.Data.DataColumn
        
        Private columnEquip1Name As Global.System.Data.DataColumn
        
        Private columnEquip1OfficeName As Global.System.Data.DataColumn
        
        Private columnEquip1Mail As Global.System.Data.DataColumn
        
        Private columnEquip1Address1 As Global.System.Data.DataColumn
        
        Private columnEquip1Address2 As Global.System.Data.DataColumn
        
        Private columnEquip1Tel As Global.System.Data.DataColumn
        
        Private columnEquip1Num As Global.System.Data.DataColumn
        
        Private columnEquip1Books As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table32-1")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _Table32_1Row
            Get
                Return CType(Me.Rows(index),_Table32_1Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.column_Item = MyBase.Columns("Item")
            Me.columnSuper1Quolification = MyBase.Columns("Super1Quolification")
            Me.columnSuper1Regist1 = MyBase.Columns("Super1Regist1")
            Me.columnSuper1Num1 = MyBase.Columns("Super1Num1")
            Me.columnSuper1Name = MyBase.Columns("Super1Name")
            Me.columnSuper1Office = MyBase.Columns("Super1Office")
            Me.columnSuper1Regist2 = MyBase.Columns("Super1Regist2")
            Me.columnSuper1Num2 = MyBase.Columns("Super1Num2")
            Me.columnSuper1OfficeName = MyBase.Columns("Super1OfficeName")
            Me.columnSuper1Mail = MyBase.Columns("Super1Mail")
            Me.columnSuper1Address1 = MyBase.Columns("Super1Address1")
            Me.columnSuper1Address2 = MyBase.Columns("Super1Address2")
            Me.columnSuper1Tel = MyBase.Columns("Super1Tel")
            Me.columnSuper1Books = MyBase.Columns("Super1Books")
            Me.columnSuper2Quolification = MyBase.Columns("Super2Quolification")
            Me.columnSuper2Regist1 = MyBase.Columns("Super2Regist1")
            Me.columnSuper2Num1 = MyBase.Columns("Super2Num1")
            Me.columnSuper2Name = MyBase.Columns("Super2Name")
            Me.columnSuper2Office = MyBase.Columns("Super2Office")
            Me.columnSuper2Regist2 = MyBase.Columns("Super2Regist2")
            Me.columnSuper2Num2 = MyBase.Columns("Super2Num2")
            Me.columnSuper2OfficeName = MyBase.Columns("Super2OfficeName")
            Me.columnSuper2Mail = MyBase.Columns("Super2Mail")
            Me.columnSuper2Address1 = MyBase.Columns("Super2Address1")
            Me.columnSuper2Address2 = MyBase.Columns("Super2Address2")
            Me.columnSuper2Tel = MyBase.Columns("Super2Tel")
            Me.columnSuper2Books = MyBase.Columns("Super2Books")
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
            Me.columnEquip1Name = MyBase.Columns("Equip1Name")
            Me.columnEquip1OfficeName = MyBase.Columns("Equip1OfficeName")
            Me.columnEquip1Mail = MyBase.Columns("Equip1Mail")
            Me.columnEquip1Address1 = MyBase.Columns("Equip1Address1")
            Me.columnEquip1Address2 = MyBase.Columns("Equip1Address2")
            Me.columnEquip1Tel = MyBase.Columns("Equip1Tel")
            Me.columnEquip1Num = MyBase.Columns("Equip1Num")
            Me.columnEquip1Books = MyBase.Columns("Equip1Books")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
            Me.columnSuper1Quolification = New Global.System.Data.DataColumn("Super1Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Quolification)
            Me.columnSuper1Regist1 = New Global.System.Data.DataColumn("Super1Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Regist1)
            Me.columnSuper1Num1 = New Global.System.Data.DataColumn("Super1Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Num1)
            Me.columnSuper1Name = New Global.System.Data.DataColumn("Super1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Name)
            Me.columnSuper1Office = New Global.System.Data.DataColumn("Super1Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Office)
            Me.columnSuper1Regist2 = New Global.System.Data.DataColumn("Super1Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Regist2)
            Me.columnSuper1Num2 = New Global.System.Data.DataColumn("Super1Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Num2)
            Me.columnSuper1OfficeName = New Global.System.Data.DataColumn("Super1OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1OfficeName)
            Me.columnSuper1Mail = New Global.System.Data.DataColumn("Super1Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Mail)
            Me.columnSuper1Address1 = New Global.System.Data.DataColumn("Super1Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Address1)
            Me.columnSuper1Address2 = New Global.System.Data.DataColumn("Super1Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Address2)
            Me.columnSuper1Tel = New Global.System.Data.DataColumn("Super1Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Tel)
            Me.columnSuper1Books = New Global.System.Data.DataColumn("Super1Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Books)
            Me.columnSuper2Quolification = New Global.System.Data.DataColumn("Super2Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Quolification)
            Me.columnSuper2Regist1 = New Global.System.Data.DataColumn("Super2Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Regist1)
            Me.columnSuper2Num1 = New Global.System.Data.DataColumn("Super2Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Num1)
            Me.columnSuper2Name = New Global.System.Data.DataColumn("Super2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Name)
            Me.columnSuper2Office = New Global.System.Data.DataColumn("Super2Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Office)
            Me.columnSuper2Regist2 = New Global.System.Data.DataColumn("Super2Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Regist2)
            Me.columnSuper2Num2 = New Global.System.Data.DataColumn("Super2Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Num2)
            Me.columnSuper2OfficeName = New Global.System.Data.DataColumn("Super2OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2OfficeName)
            Me.columnSuper2Mail = New Global.System.Data.DataColumn("Super2Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Mail)
            Me.columnSuper2Address1 = New Global.System.Data.DataColumn("Super2Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Address1)
            Me.columnSuper2Address2 = New Global.System.Data.DataColumn("Super2Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Address2)
            Me.columnSuper2Tel = New Global.System.Data.DataColumn("Super2Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Tel)
            Me.columnSuper2Books = New Global.System.Data.DataColumn("Super2Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Books)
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
            Me.columnEquip1Name = New Global.System.Data.DataColumn("Equip1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Name)
            Me.columnEquip1OfficeName = New Global.System.Data.DataColumn("Equip1OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1OfficeName)
            Me.columnEquip1Mail = New Global.System.Data.DataColumn("Equip1Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Mail)
            Me.columnEquip1Address1 = New Global.System.Data.DataColumn("Equip1Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Address1)
            Me.columnEquip1Address2 = New Global.System.Data.DataColumn("Equip1Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Address2)
            Me.columnEquip1Tel = New Global.System.Data.DataColumn("Equip1Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Tel)
            Me.columnEquip1Num = New Global.System.Data.DataColumn("Equip1Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Num)
            Me.columnEquip1Books = New Global.System.Data.DataColumn("Equip1Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Books)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Table32_1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table32_1Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table32_1Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table32_1 As _Table32_1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table32_1 = CType(Me.Table,_Table32_1DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table32_2DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
        Private columnEquip2Name As Global.System.Data.DataColumn
        
        Private columnEquip2OfficeName As Global.System.Data.DataColumn
        
        Private columnEquip2Mail As Global.System.Data.DataColumn
        
        Private columnEquip2Address1 As Global.System.Data.DataColumn
        
        Private columnEquip2Address2 As Global.System.Data.DataColumn
        
        Private columnEquip2Tel As Global.System.Data.DataColumn
        
        Private columnEquip2Num As Global.System.Data.DataColumn
        
        Private columnEquip2Books As Global.System.Data.DataColumn
        
        Private columnEquip3Name As Global.System.Data.DataColumn
        
        Private columnEquip3OfficeName As Global.System.Data.DataColumn
        
        Private columnEquip3Mail As Global.System.Data.DataColumn
        
        Private columnEquip3Address1 As Global.System.Data.DataColumn
        
        Private columnEquip3Address2 As Global.System.Data.DataColumn
        
        Private columnEquip3Tel As Global.System.Data.DataColumn
        
        Private columnEquip3Num As Global.System.Data.DataColumn
        
        Private columnEquip3Books As Global.System.Data.DataColumn
        
        Private columnEquip4Name As Global.System.Data.DataColumn
        
        Private columnEquip4OfficeName As Global.System.Data.DataColumn
        
        Private columnEquip4Mail As Global.System.Data.DataColumn
        
        Private columnEquip4Address1 As Global.System.Data.DataColumn
        
        Private columnEquip4Address2 As Global.System.Data.DataColumn
        
        Private columnEquip4Tel As Global.System.Data.DataColumn
        
        Private columnEquip4Num As Global.System.Data.DataColumn
        
        Private columnEquip4Books As Global.System.Data.DataColumn
        
        Private columnConstName As Global.System.Data.DataColumn
        
        Private columnConstRegist As Global.System.Data.DataColumn
        
        Private columnConstNum As Global.System.Data.DataColumn
        
        Private columnConstOfficeName As Global.System.Data.DataColumn
        
        Private columnConstMail As Global.System.Data.DataColumn
        
        Private columnConstAddress1 As Global.System.Data.DataColumn
        
        Private columnConstAddress2 As Global.System.Data.DataColumn
        
        Private columnConstTel As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table32-2")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _Table32_2Row
            Get
                Return CType(Me.Rows(index),_Table32_2Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.column_Item = MyBase.Columns("Item")
            Me.columnEquip2Name = MyBase.Columns("Equip2Name")
            Me.columnEquip2OfficeName = MyBase.Columns("Equip2OfficeName")
            Me.columnEquip2Mail = MyBase.Columns("Equip2Mail")
            Me.columnEquip2Address1 = MyBase.Columns("Equip2Address1")
            Me.columnEquip2Address2 = MyBase.Columns("Equip2Address2")
            Me.columnEquip2Tel = MyBase.Columns("Equip2Tel")
            Me.columnEquip2Num = MyBase.Columns("Equip2Num")
            Me.columnEquip2Books = MyBase.Columns("Equip2Books")
            Me.columnEquip3Name = MyBase.Columns("Equip3Name")
            Me.columnEquip3OfficeName = MyBase.Columns("Equip3OfficeName")
            Me.columnEquip3Mail = MyBase.Columns("Equip3Mail")
            Me.columnEquip3Address1 = MyBase.Columns("Equip3Address1")
            Me.columnEquip3Address2 = MyBase.Columns("Equip3Address2")
            Me.columnEquip3Tel = MyBase.Columns("Equip3Tel")
            Me.columnEquip3Num = MyBase.Columns("Equip3Num")
            Me.columnEquip3Books = MyBase.Columns("Equip3Books")
            Me.columnEquip4Name = MyBase.Columns("Equip4Name")
            Me.columnEquip4OfficeName = MyBase.Columns("Equip4OfficeName")
            Me.columnEquip4Mail = MyBase.Columns("Equip4Mail")
            Me.columnEquip4Address1 = MyBase.Columns("Equip4Address1")
            Me.columnEquip4Address2 = MyBase.Columns("Equip4Address2")
            Me.columnEquip4Tel = MyBase.Columns("Equip4Tel")
            Me.columnEquip4Num = MyBase.Columns("Equip4Num")
            Me.columnEquip4Books = MyBase.Columns("Equip4Books")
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
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
            Me.columnEquip2Name = New Global.System.Data.DataColumn("Equip2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Name)
            Me.columnEquip2OfficeName = New Global.System.Data.DataColumn("Equip2OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2OfficeName)
            Me.columnEquip2Mail = New Global.System.Data.DataColumn("Equip2Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Mail)
            Me.columnEquip2Address1 = New Global.System.Data.DataColumn("Equip2Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Address1)
            Me.columnEquip2Address2 = New Global.System.Data.DataColumn("Equip2Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Address2)
            Me.columnEquip2Tel = New Global.System.Data.DataColumn("Equip2Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Tel)
            Me.columnEquip2Num = New Global.System.Data.DataColumn("Equip2Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Num)
            Me.columnEquip2Books = New Global.System.Data.DataColumn("Equip2Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Books)
            Me.columnEquip3Name = New Global.System.Data.DataColumn("Equip3Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Name)
            Me.columnEquip3OfficeName = New Global.System.Data.DataColumn("Equip3OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3OfficeName)
            Me.columnEquip3Mail = New Global.System.Data.DataColumn("Equip3Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Mail)
            Me.columnEquip3Address1 = New Global.System.Data.DataColumn("Equip3Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Address1)
            Me.columnEquip3Address2 = New Global.System.Data.DataColumn("Equip3Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Address2)
            Me.columnEquip3Tel = New Global.System.Data.DataColumn("Equip3Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Tel)
            Me.columnEquip3Num = New Global.System.Data.DataColumn("Equip3Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Num)
            Me.columnEquip3Books = New Global.System.Data.DataColumn("Equip3Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Books)
            Me.columnEquip4Name = New Global.System.Data.DataColumn("Equip4Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Name)
            Me.columnEquip4OfficeName = New Global.System.Data.DataColumn("Equip4OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4OfficeName)
            Me.columnEquip4Mail = New Global.System.Data.DataColumn("Equip4Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Mail)
            Me.columnEquip4Address1 = New Global.System.Data.DataColumn("Equip4Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Address1)
            Me.columnEquip4Address2 = New Global.System.Data.DataColumn("Equip4Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Address2)
            Me.columnEquip4Tel = New Global.System.Data.DataColumn("Equip4Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Tel)
            Me.columnEquip4Num = New Global.System.Data.DataColumn("Equip4Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Num)
            Me.columnEquip4Books = New Global.System.Data.DataColumn("Equip4Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Books)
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
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Table32_2Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table32_2Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table32_2Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table32_2 As _Table32_2DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table32_2 = CType(Me.Table,_Table32_2DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table33DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
        Private columnAddress0101 As Global.System.Data.DataColumn
        
        Private columnAddress0102 As Global.System.Data.DataColumn
        
        Private columnAddress0201 As Global.System.Data.DataColumn
        
        Private columnAddress0202 As Global.System.Data.DataColumn
        
        Private columnCheckExistenceNum1 As Global.System.Data.DataColumn
        
        Private columnConstClass As Global.System.Data.DataColumn
        
        Private columnCheckExistenceNum2 As Global.System.Data.DataColumn
        
        Private columnBondNumber As Global.System.Data.DataColumn
        
        Private columnBondDateYear As Global.System.Data.DataColumn
        
        Private columnBondDateMonth As Global.System.Data.DataColumn
        
        Private columnBondDateDay As Global.System.Data.DataColumn
        
        Private columnBonderName As Global.System.Data.DataColumn
        
        Private columnStartDateYear As Global.System.Data.DataColumn
        
        Private columnStartDateMonth As Global.System.Data.DataColumn
        
        Private columnStartDateDay As Global.System.Data.DataColumn
        
        Private columnCompletDateYear As Global.System.Data.DataColumn
        
        Private columnCompletDateMonth As Global.System.Data.DataColumn
        
        Private columnCompletDateDay As Global.System.Data.DataColumn
        
        Private columnSpecProcessName As Global.System.Data.DataColumn
        
        Private columnSpecProcessYear As Global.System.Data.DataColumn
        
        Private columnSpecProcessMonth As Global.System.Data.DataColumn
        
        Private columnSpecProcessDay As Global.System.Data.DataColumn
        
        Private columnFloorArea As Global.System.Data.DataColumn
        
        Private columnInspec01Num1 As Global.System.Data.DataColumn
        
        Private columnInspec01Num2 As Global.System.Data.DataColumn
        
        Private columnInspec01Name1 As Global.System.Data.DataColumn
        
        Private columnInspec01Name2 As Global.System.Data.DataColumn
        
        Private columnInspec01Bonder1 As Global.System.Data.DataColumn
        
        Private columnInspec01Bonder2 As Global.System.Data.DataColumn
        
        Private columnInspec01BondNum1 As Global.System.Data.DataColumn
        
        Private columnInspec01BondNum2 As Global.System.Data.DataColumn
        
        Private columnInspec01Year1 As Global.System.Data.DataColumn
        
        Private columnInspec01Month1 As Global.System.Data.DataColumn
        
        Private columnInspec01Day1 As Global.System.Data.DataColumn
        
        Private columnInspec01Year2 As Global.System.Data.DataColumn
        
        Private columnInspec01Month2 As Global.System.Data.DataColumn
        
        Private columnInspec01Day2 As Global.System.Data.DataColumn
        
        Private columnInspec02Num1 As Global.System.Data.DataColumn
        
        Private columnInspec02Num2 As Global.System.Data.DataColumn
        
        Private columnInspec02Name1 As Global.System.Data.DataColumn
        
        Private columnInspec02Name2 As Global.System.Data.DataColumn
        
        Private columnInspec02Year1 As Global.System.Data.DataColumn
        
        Private columnInspec02Month1 As Global.System.Data.DataColumn
        
        Private columnInspec02Day1 As Global.System.Data.DataColumn
        
        Private columnInspec02Year2 As Global.System.Data.DataColumn
        
        Private columnInspec02Month2 As Global.System.Data.DataColumn
        
        Private columnInspec02Day2 As Global.System.Data.DataColumn
        
        Private columnChangeKind As Global.System.Data.DataColumn
        
        Private columnChangeOutline As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table33")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table33Row
            Get
                Return CType(Me.Rows(index),Table33Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.column_Item = MyBase.Columns("Item")
            Me.columnAddress0101 = MyBase.Columns("Address0101")
            Me.columnAddress0102 = MyBase.Columns("Address0102")
            Me.columnAddress0201 = MyBase.Columns("Address0201")
            Me.columnAddress0202 = MyBase.Columns("Address0202")
            Me.columnCheckExistenceNum1 = MyBase.Columns("CheckExistenceNum1")
            Me.columnConstClass = MyBase.Columns("ConstClass")
            Me.columnCheckExistenceNum2 = MyBase.Columns("CheckExistenceNum2")
            Me.columnBondNumber = MyBase.Columns("BondNumber")
            Me.columnBondDateYear = MyBase.Columns("BondDateYear")
            Me.columnBondDateMonth = MyBase.Columns("BondDateMonth")
            Me.columnBondDateDay = MyBase.Columns("BondDateDay")
            Me.columnBonderName = MyBase.Columns("BonderName")
            Me.columnStartDateYear = MyBase.Columns("StartDateYear")
            Me.columnStartDateMonth = MyBase.Columns("StartDateMonth")
            Me.columnStartDateDay = MyBase.Columns("StartDateDay")
            Me.columnCompletDateYear = MyBase.Columns("CompletDateYear")
            Me.columnCompletDateMonth = MyBase.Columns("CompletDateMonth")
            Me.columnCompletDateDay = MyBase.Columns("CompletDateDay")
            Me.columnSpecProcessName = MyBase.Columns("SpecProcessName")
            Me.columnSpecProcessYear = MyBase.Columns("SpecProcessYear")
            Me.columnSpecProcessMonth = MyBase.Columns("SpecProcessMonth")
            Me.columnSpecProcessDay = MyBase.Columns("SpecProcessDay")
            Me.columnFloorArea = MyBase.Columns("FloorArea")
            Me.columnInspec01Num1 = MyBase.Columns("Inspec01Num1")
            Me.columnInspec01Num2 = MyBase.Columns("Inspec01Num2")
            Me.columnInspec01Name1 = MyBase.Columns("Inspec01Name1")
            Me.columnInspec01Name2 = MyBase.Columns("Inspec01Name2")
            Me.columnInspec01Bonder1 = MyBase.Columns("Inspec01Bonder1")
            Me.columnInspec01Bonder2 = MyBase.Columns("Inspec01Bonder2")
            Me.columnInspec01BondNum1 = MyBase.Columns("Inspec01BondNum1")
            Me.columnInspec01BondNum2 = MyBase.Columns("Inspec01BondNum2")
            Me.columnInspec01Year1 = MyBase.Columns("Inspec01Year1")
            Me.columnInspec01Month1 = MyBase.Columns("Inspec01Month1")
            Me.columnInspec01Day1 = MyBase.Columns("Inspec01Day1")
            Me.columnInspec01Year2 = MyBase.Columns("Inspec01Year2")
            Me.columnInspec01Month2 = MyBase.Columns("Inspec01Month2")
            Me.columnInspec01Day2 = MyBase.Columns("Inspec01Day2")
            Me.columnInspec02Num1 = MyBase.Columns("Inspec02Num1")
            Me.columnInspec02Num2 = MyBase.Columns("Inspec02Num2")
            Me.columnInspec02Name1 = MyBase.Columns("Inspec02Name1")
            Me.columnInspec02Name2 = MyBase.Columns("Inspec02Name2")
            Me.columnInspec02Year1 = MyBase.Columns("Inspec02Year1")
            Me.columnInspec02Month1 = MyBase.Columns("Inspec02Month1")
            Me.columnInspec02Day1 = MyBase.Columns("Inspec02Day1")
            Me.columnInspec02Year2 = MyBase.Columns("Inspec02Year2")
            Me.columnInspec02Month2 = MyBase.Columns("Inspec02Month2")
            Me.columnInspec02Day2 = MyBase.Columns("Inspec02Day2")
            Me.columnChangeKind = MyBase.Columns("ChangeKind")
            Me.columnChangeOutline = MyBase.Columns("ChangeOutline")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
            Me.columnAddress0101 = New Global.System.Data.DataColumn("Address0101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0101)
            Me.columnAddress0102 = New Global.System.Data.DataColumn("Address0102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0102)
            Me.columnAddress0201 = New Global.System.Data.DataColumn("Address0201", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0201)
            Me.columnAddress0202 = New Global.System.Data.DataColumn("Address0202", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0202)
            Me.columnCheckExistenceNum1 = New Global.System.Data.DataColumn("CheckExistenceNum1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckExistenceNum1)
            Me.columnConstClass = New Global.System.Data.DataColumn("ConstClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstClass)
            Me.columnCheckExistenceNum2 = New Global.System.Data.DataColumn("CheckExistenceNum2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckExistenceNum2)
            Me.columnBondNumber = New Global.System.Data.DataColumn("BondNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondNumber)
            Me.columnBondDateYear = New Global.System.Data.DataColumn("BondDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondDateYear)
            Me.columnBondDateMonth = New Global.System.Data.DataColumn("BondDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondDateMonth)
            Me.columnBondDateDay = New Global.System.Data.DataColumn("BondDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondDateDay)
            Me.columnBonderName = New Global.System.Data.DataColumn("BonderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonderName)
            Me.columnStartDateYear = New Global.System.Data.DataColumn("StartDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateYear)
            Me.columnStartDateMonth = New Global.System.Data.DataColumn("StartDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateMonth)
            Me.columnStartDateDay = New Global.System.Data.DataColumn("StartDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateDay)
            Me.columnCompletDateYear = New Global.System.Data.DataColumn("CompletDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateYear)
            Me.columnCompletDateMonth = New Global.System.Data.DataColumn("CompletDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateMonth)
            Me.columnCompletDateDay = New Global.System.Data.DataColumn("CompletDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateDay)
            Me.columnSpecProcessName = New Global.System.Data.DataColumn("SpecProcessName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecProcessName)
            Me.columnSpecProcessYear = New Global.System.Data.DataColumn("SpecProcessYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecProcessYear)
            Me.columnSpecProcessMonth = New Global.System.Data.DataColumn("SpecProcessMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecProcessMonth)
            Me.columnSpecProcessDay = New Global.System.Data.DataColumn("SpecProcessDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecProcessDay)
            Me.columnFloorArea = New Global.System.Data.DataColumn("FloorArea", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea)
            Me.columnInspec01Num1 = New Global.System.Data.DataColumn("Inspec01Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Num1)
            Me.columnInspec01Num2 = New Global.System.Data.DataColumn("Inspec01Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Num2)
            Me.columnInspec01Name1 = New Global.System.Data.DataColumn("Inspec01Name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Name1)
            Me.columnInspec01Name2 = New Global.System.Data.DataColumn("Inspec01Name2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Name2)
            Me.columnInspec01Bonder1 = New Global.System.Data.DataColumn("Inspec01Bonder1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Bonder1)
            Me.columnInspec01Bonder2 = New Global.System.Data.DataColumn("Inspec01Bonder2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Bonder2)
            Me.columnInspec01BondNum1 = New Global.System.Data.DataColumn("Inspec01BondNum1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01BondNum1)
            Me.columnInspec01BondNum2 = New Global.System.Data.DataColumn("Inspec01BondNum2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01BondNum2)
            Me.columnInspec01Year1 = New Global.System.Data.DataColumn("Inspec01Year1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Year1)
            Me.columnInspec01Month1 = New Global.System.Data.DataColumn("Inspec01Month1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Month1)
            Me.columnInspec01Day1 = New Global.System.Data.DataColumn("Inspec01Day1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Day1)
            Me.columnInspec01Year2 = New Global.System.Data.DataColumn("Inspec01Year2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Year2)
            Me.columnInspec01Month2 = New Global.System.Data.DataColumn("Inspec01Month2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Month2)
            Me.columnInspec01Day2 = New Global.System.Data.DataColumn("Inspec01Day2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Day2)
            Me.columnInspec02Num1 = New Global.System.Data.DataColumn("Inspec02Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec02Num1)
            Me.columnInspec02Num2 = New Global.System.Data.DataColumn("Inspec02Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec02Num2)
            Me.columnInspec02Name1 = New Global.System.Data.DataColumn("Inspec02Name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec02Name1)
            Me.columnInspec02Name2 = New Global.System.Data.DataColumn("Inspec02Name2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec02Name2)
            Me.columnInspec02Year1 = New Global.System.Data.DataColumn("Inspec02Year1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec02Year1)
            Me.columnInspec02Month1 = New Global.System.Data.DataColumn("Inspec02Month1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec02Month1)
            Me.columnInspec02Day1 = New Global.System.Data.DataColumn("Inspec02Day1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec02Day1)
            Me.columnInspec02Year2 = New Global.System.Data.DataColumn("Inspec02Year2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec02Year2)
            Me.columnInspec02Month2 = New Global.System.Data.DataColumn("Inspec02Month2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec02Month2)
            Me.columnInspec02Day2 = New Global.System.Data.DataColumn("Inspec02Day2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec02Day2)
            Me.columnChangeKind = New Global.System.Data.DataColumn("ChangeKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeKind)
            Me.columnChangeOutline = New Global.System.Data.DataColumn("ChangeOutline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeOutline)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table33Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table33Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table33Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable33 As Table33DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable33 = CType(Me.Table,Table33DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table34DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
        Private columnSituation0101 As Global.System.Data.DataColumn
        
        Private columnSituation0102 As Global.System.Data.DataColumn
        
        Private columnSituation0103 As Global.System.Data.DataColumn
        
        Private columnSituation0104 As Global.System.Data.DataColumn
        
        Private columnSituation0105 As Global.System.Data.DataColumn
        
        Private columnSituation0106 As Global.System.Data.DataColumn
        
        Private columnSituation0201 As Global.System.Data.DataColumn
        
        Private columnSituation0202 As Global.System.Data.DataColumn
        
        Private columnSituation0203 As Global.System.Data.DataColumn
        
        Private columnSituation0204 As Global.System.Data.DataColumn
        
        Private columnSituation0205 As Global.System.Data.DataColumn
        
        Private columnSituation0206 As Global.System.Data.DataColumn
        
        Private columnSituation0301 As Global.System.Data.DataColumn
        
        Private columnSituation0302 As Global.System.Data.DataColumn
        
        Private columnSituation0303 As Global.System.Data.DataColumn
        
        Private columnSituation0304 As Global.System.Data.DataColumn
        
        Private columnSituation0305 As Global.System.Data.DataColumn
        
        Private columnSituation0306 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table34")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table34Row
            Get
                Return CType(Me.Rows(index),Table34Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.column_Item = MyBase.Columns("Item")
            Me.columnSituation0101 = MyBase.Columns("Situation0101")
            Me.columnSituation0102 = MyBase.Columns("Situation0102")
            Me.columnSituation0103 = MyBase.Columns("Situation0103")
            Me.columnSituation0104 = MyBase.Columns("Situation0104")
            Me.columnSituation0105 = MyBase.Columns("Situation0105")
            Me.columnSituation0106 = MyBase.Columns("Situation0106")
            Me.columnSituation0201 = MyBase.Columns("Situation0201")
            Me.columnSituation0202 = MyBase.Columns("Situation0202")
            Me.columnSituation0203 = MyBase.Columns("Situation0203")
            Me.columnSituation0204 = MyBase.Columns("Situation0204")
            Me.columnSituation0205 = MyBase.Columns("Situation0205")
            Me.columnSituation0206 = MyBase.Columns("Situation0206")
            Me.columnSituation0301 = MyBase.Columns("Situation0301")
            Me.columnSituation0302 = MyBase.Columns("Situation0302")
            Me.columnSituation0303 = MyBase.Columns("Situation0303")
            Me.columnSituation0304 = MyBase.Columns("Situation0304")
            Me.columnSituation0305 = MyBase.Columns("Situation0305")
            Me.columnSituation0306 = MyBase.Columns("Situation0306")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
            Me.columnSituation0101 = New Global.System.Data.DataColumn("Situation0101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0101)
            Me.columnSituation0102 = New Global.System.Data.DataColumn("Situation0102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0102)
            Me.columnSituation0103 = New Global.System.Data.DataColumn("Situation0103", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0103)
            Me.columnSituation0104 = New Global.System.Data.DataColumn("Situation0104", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0104)
            Me.columnSituation0105 = New Global.System.Data.DataColumn("Situation0105", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0105)
            Me.columnSituation0106 = New Global.System.Data.DataColumn("Situation0106", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0106)
            Me.columnSituation0201 = New Global.System.Data.DataColumn("Situation0201", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0201)
            Me.columnSituation0202 = New Global.System.Data.DataColumn("Situation0202", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0202)
            Me.columnSituation0203 = New Global.System.Data.DataColumn("Situation0203", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0203)
            Me.columnSituation0204 = New Global.System.Data.DataColumn("Situation0204", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0204)
            Me.columnSituation0205 = New Global.System.Data.DataColumn("Situation0205", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0205)
            Me.columnSituation0206 = New Global.System.Data.DataColumn("Situation0206", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0206)
            Me.columnSituation0301 = New Global.System.Data.DataColumn("Situation0301", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0301)
            Me.columnSituation0302 = New Global.System.Data.DataColumn("Situation0302", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0302)
            Me.columnSituation0303 = New Global.System.Data.DataColumn("Situation0303", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0303)
            Me.columnSituation0304 = New Global.System.Data.DataColumn("Situation0304", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0304)
            Me.columnSituation0305 = New Global.System.Data.DataColumn("Situation0305", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0305)
            Me.columnSituation0306 = New Global.System.Data.DataColumn("Situation0306", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0306)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table34Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table34Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table34Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable34 As Table34DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable34 = CType(Me.Table,Table34DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table34_1DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
        Private columnSituation0401 As Global.System.Data.DataColumn
        
        Private columnSituation0402 As Global.System.Data.DataColumn
        
        Private columnSituation0403 As Global.System.Data.DataColumn
        
        Private columnSituation0404 As Global.System.Data.DataColumn
        
        Private columnSituation0405 As Global.System.Data.DataColumn
        
        Private columnSituation0406 As Global.System.Data.DataColumn
        
        Private columnSituation0501 As Global.System.Data.DataColumn
        
        Private columnSituation0502 As Global.System.Data.DataColumn
        
        Private columnSituation0503 As Global.System.Data.DataColumn
        
        Private columnSituation0504 As Global.System.Data.DataColumn
        
        Private columnSituation0505 As Global.System.Data.DataColumn
        
        Private columnSituation0506 As Global.System.Data.DataColumn
        
        Private columnSituation0601 As Global.System.Data.DataColumn
        
        Private columnSituation0602 As Global.System.Data.DataColumn
        
        Private columnSituation0603 As Global.System.Data.DataColumn
        
        Private columnSituation0604 As Global.System.Data.DataColumn
        
        Private columnSituation0605 As Global.System.Data.DataColumn
        
        Private columnSituation0606 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table34-1")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _Table34_1Row
            Get
                Return CType(Me.Rows(index),_Table34_1Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.column_Item = MyBase.Columns("Item")
            Me.columnSituation0401 = MyBase.Columns("Situation0401")
            Me.columnSituation0402 = MyBase.Columns("Situation0402")
            Me.columnSituation0403 = MyBase.Columns("Situation0403")
            Me.columnSituation0404 = MyBase.Columns("Situation0404")
            Me.columnSituation0405 = MyBase.Columns("Situation0405")
            Me.columnSituation0406 = MyBase.Columns("Situation0406")
            Me.columnSituation0501 = MyBase.Columns("Situation0501")
            Me.columnSituation0502 = MyBase.Columns("Situation0502")
            Me.columnSituation0503 = MyBase.Columns("Situation0503")
            Me.columnSituation0504 = MyBase.Columns("Situation0504")
            Me.columnSituation0505 = MyBase.Columns("Situation0505")
            Me.columnSituation0506 = MyBase.Columns("Situation0506")
            Me.columnSituation0601 = MyBase.Columns("Situation0601")
            Me.columnSituation0602 = MyBase.Columns("Situation0602")
            Me.columnSituation0603 = MyBase.Columns("Situation0603")
            Me.columnSituation0604 = MyBase.Columns("Situation0604")
            Me.columnSituation0605 = MyBase.Columns("Situation0605")
            Me.columnSituation0606 = MyBase.Columns("Situation0606")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
            Me.columnSituation0401 = New Global.System.Data.DataColumn("Situation0401", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0401)
            Me.columnSituation0402 = New Global.System.Data.DataColumn("Situation0402", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0402)
            Me.columnSituation0403 = New Global.System.Data.DataColumn("Situation0403", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0403)
            Me.columnSituation0404 = New Global.System.Data.DataColumn("Situation0404", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0404)
            Me.columnSituation0405 = New Global.System.Data.DataColumn("Situation0405", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0405)
            Me.columnSituation0406 = New Global.System.Data.DataColumn("Situation0406", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0406)
            Me.columnSituation0501 = New Global.System.Data.DataColumn("Situation0501", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0501)
            Me.columnSituation0502 = New Global.System.Data.DataColumn("Situation0502", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0502)
            Me.columnSituation0503 = New Global.System.Data.DataColumn("Situation0503", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0503)
            Me.columnSituation0504 = New Global.System.Data.DataColumn("Situation0504", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0504)
            Me.columnSituation0505 = New Global.System.Data.DataColumn("Situation0505", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0505)
            Me.columnSituation0506 = New Global.System.Data.DataColumn("Situation0506", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0506)
            Me.columnSituation0601 = New Global.System.Data.DataColumn("Situation0601", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0601)
            Me.columnSituation0602 = New Global.System.Data.DataColumn("Situation0602", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0602)
            Me.columnSituation0603 = New Global.System.Data.DataColumn("Situation0603", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0603)
            Me.columnSituation0604 = New Global.System.Data.DataColumn("Situation0604", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0604)
            Me.columnSituation0605 = New Global.System.Data.DataColumn("Situation0605", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0605)
            Me.columnSituation0606 = New Global.System.Data.DataColumn("Situation0606", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0606)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Table34_1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table34_1Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table34_1Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table34_1 As _Table34_1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table34_1 = CType(Me.Table,_Table34_1DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table34_2DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
        Private columnSituation0701 As Global.System.Data.DataColumn
        
        Private columnSituation0702 As Global.System.Data.DataColumn
        
        Private columnSituation0703 As Global.System.Data.DataColumn
        
        Private columnSituation0704 As Global.System.Data.DataColumn
        
        Private columnSituation0705 As Global.System.Data.DataColumn
        
        Private columnSituation0706 As Global.System.Data.DataColumn
        
        Private columnSituation0801 As Global.System.Data.DataColumn
        
        Private columnSituation0802 As Global.System.Data.DataColumn
        
        Private columnSituation0803 As Global.System.Data.DataColumn
        
        Private columnSituation0804 As Global.System.Data.DataColumn
        
        Private columnSituation0805 As Global.System.Data.DataColumn
        
        Private columnSituation0806 As Global.System.Data.DataColumn
        
        Private columnSituation0901 As Global.System.Data.DataColumn
        
        Private columnSituation0902 As Global.System.Data.DataColumn
        
        Private columnSituation0903 As Global.System.Data.DataColumn
        
        Private columnSituation0904 As Global.System.Data.DataColumn
        
        Private columnSituation0905 As Global.System.Data.DataColumn
        
        Private columnSituation0906 As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table34-2")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _Table34_2Row
            Get
                Return CType(Me.Rows(index),_Table34_2Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.column_Item = MyBase.Columns("Item")
            Me.columnSituation0701 = MyBase.Columns("Situation0701")
            Me.columnSituation0702 = MyBase.Columns("Situation0702")
            Me.columnSituation0703 = MyBase.Columns("Situation0703")
            Me.columnSituation0704 = MyBase.Columns("Situation0704")
            Me.columnSituation0705 = MyBase.Columns("Situation0705")
            Me.columnSituation0706 = MyBase.Columns("Situation0706")
            Me.columnSituation0801 = MyBase.Columns("Situation0801")
            Me.columnSituation0802 = MyBase.Columns("Situation0802")
            Me.columnSituation0803 = MyBase.Columns("Situation0803")
            Me.columnSituation0804 = MyBase.Columns("Situation0804")
            Me.columnSituation0805 = MyBase.Columns("Situation0805")
            Me.columnSituation0806 = MyBase.Columns("Situation0806")
            Me.columnSituation0901 = MyBase.Columns("Situation0901")
            Me.columnSituation0902 = MyBase.Columns("Situation0902")
            Me.columnSituation0903 = MyBase.Columns("Situation0903")
            Me.columnSituation0904 = MyBase.Columns("Situation0904")
            Me.columnSituation0905 = MyBase.Columns("Situation0905")
            Me.columnSituation0906 = MyBase.Columns("Situation0906")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
            Me.columnSituation0701 = New Global.System.Data.DataColumn("Situation0701", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0701)
            Me.columnSituation0702 = New Global.System.Data.DataColumn("Situation0702", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0702)
            Me.columnSituation0703 = New Global.System.Data.DataColumn("Situation0703", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0703)
            Me.columnSituation0704 = New Global.System.Data.DataColumn("Situation0704", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0704)
            Me.columnSituation0705 = New Global.System.Data.DataColumn("Situation0705", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0705)
            Me.columnSituation0706 = New Global.System.Data.DataColumn("Situation0706", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0706)
            Me.columnSituation0801 = New Global.System.Data.DataColumn("Situation0801", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0801)
            Me.columnSituation0802 = New Global.System.Data.DataColumn("Situation0802", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0802)
            Me.columnSituation0803 = New Global.System.Data.DataColumn("Situation0803", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0803)
            Me.columnSituation0804 = New Global.System.Data.DataColumn("Situation0804", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0804)
            Me.columnSituation0805 = New Global.System.Data.DataColumn("Situation0805", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0805)
            Me.columnSituation0806 = New Global.System.Data.DataColumn("Situation0806", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0806)
            Me.columnSituation0901 = New Global.System.Data.DataColumn("Situation0901", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0901)
            Me.columnSituation0902 = New Global.System.Data.DataColumn("Situation0902", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0902)
            Me.columnSituation0903 = New Global.System.Data.DataColumn("Situation0903", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0903)
            Me.columnSituation0904 = New Global.System.Data.DataColumn("Situation0904", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0904)
            Me.columnSituation0905 = New Global.System.Data.DataColumn("Situation0905", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0905)
            Me.columnSituation0906 = New Global.System.Data.DataColumn("Situation0906", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0906)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Table34_2Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table34_2Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table34_2Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table34_2 As _Table34_2DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table34_2 = CType(Me.Table,_Table34_2DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table41DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnApplicant As Global.System.Data.DataColumn
        
        Private columnApplicant2 As Global.System.Data.DataColumn
        
        Private columnSuperName As Global.System.Data.DataColumn
        
        Private columnSuperName2 As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table41")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table41Row
            Get
                Return CType(Me.Rows(index),Table41Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnApplicant = MyBase.Columns("Applicant")
            Me.columnApplicant2 = MyBase.Columns("Applicant2")
            Me.columnSuperName = MyBase.Columns("SuperName")
            Me.columnSuperName2 = MyBase.Columns("SuperName2")
            Me.column_Item = MyBase.Columns("Item")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnDirector = New Global.System.Data.DataColumn("Director", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirector)
            Me.columnPassesYear = New Global.System.Data.DataColumn("PassesYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesYear)
            Me.columnPassesMonth = New Global.System.Data.DataColumn("PassesMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesMonth)
            Me.columnPassesDay = New Global.System.Data.DataColumn("PassesDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesDay)
            Me.columnApplicant = New Global.System.Data.DataColumn("Applicant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicant)
            Me.columnApplicant2 = New Global.System.Data.DataColumn("Applicant2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicant2)
            Me.columnSuperName = New Global.System.Data.DataColumn("SuperName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuperName)
            Me.columnSuperName2 = New Global.System.Data.DataColumn("SuperName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuperName2)
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table41Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table41Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table41Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable41 As Table41DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable41 = CType(Me.Table,Table41DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table42DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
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
        
        Friend Sub New()
            MyBase.New("Table42")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table42Row
            Get
                Return CType(Me.Rows(index),Table42Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.column_Item = MyBase.Columns("Item")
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
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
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
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table42Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table42Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table42Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable42 As Table42DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable42 = CType(Me.Table,Table42DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table42_1DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
        Private columnSuper1Quolification As Global.System.Data.DataColumn
        
        Private columnSuper1Regist1 As Global.System.Data.DataColumn
        
        Private columnSuper1Num1 As Global.System.Data.DataColumn
        
        Private columnSuper1Name As Global.System.Data.DataColumn
        
        Private columnSuper1Office As Global.System.Data.DataColumn
        
        Private columnSuper1Regist2 As Global.System.Data.DataColumn
        
        Private columnSuper1Num2 As Global.System.Data.DataColumn
        
        Private columnSuper1OfficeName As Global.System.Data.DataColumn
        
        Private columnSuper1Mail As Global.System.Data.DataColumn
        
        Private columnSuper1Address1 As Global.System.Data.DataColumn
        
        Private columnSuper1Address2 As Global.System.Data.DataColumn
        
        Private columnSuper1Tel As Global.System.Data.DataColumn
        
        Private columnSuper1Books As Global.System.Data.DataColumn
        
        Private columnSuper2Quolification As Global.System.Data.DataColumn
        
        Private columnSuper2Regist1 As Global.System.Data.DataColumn
        
        Private columnSuper2Num1 As Global.System.Data.DataColumn
        
        Private columnSuper2Name As Global.System.Data.DataColumn
        
        Private columnSuper2Office As Global.System.Data.DataColumn
        
        Private columnSuper2Regist2 As Global.System.Data.DataColumn
        
        Private columnSuper2Num2 As Global.System.Data.DataColumn
        
        Private columnSuper2OfficeName As Global.System.Data.DataColumn
        
        Private columnSuper2Mail As Global.System.Data.DataColumn
        
        Private columnSuper2Address1 As Global.System.Data.DataColumn
        
        Private columnSuper2Address2 As Global.System.Data.DataColumn
        
        Private columnSuper2Tel As Global.System.Data.DataColumn
        
        Private columnSuper2Books As Global.System.Data.DataColumn
        
        Private columnSuper3Quolification As Global.System.Data.DataColumn
        
        Private columnSuper3Regist1 As Global.System.Data.DataColumn
        
        Private columnSuper3Num1 As Global.System.Data.DataColumn
        
        Private columnSuper3Name As Global.System.Data.DataColumn
        
        Private columnSuper3Office As Global.System.Data.DataColumn
        
        Private columnSuper3Regist2 As Global.System.Data.DataColumn
        
        Private columnSuper3Num2 As Global.System.Data.DataColumn
        
        Private columnSuper3OfficeName As Global.System.Data.DataColumn
        
        Private columnSuper3Mail As Global.System.Data.DataColumn
        
        Private columnSuper3Address1 As Global.System.Data.DataColumn
        
        Private columnSuper3Address2 As Global.System.Data.DataColumn
        
        Private columnSuper3Tel As Global.System.Data.DataColumn
        
        Private columnSuper3Books As Global.System.Data.DataColumn
        
        Private columnSuper4Quolification As Global.System.Data.DataColumn
        
        Private columnSuper4Regist1 As Global.System.Data.DataColumn
        
        Private columnSuper4Num1 As Global.System.Data.DataColumn
        
        Private columnSuper4Name As Global.System.Data.DataColumn
        
        Private columnSuper4Office As Global.System.Data.DataColumn
        
        Private columnSuper4Regist2 As Global.System.Data.DataColumn
        
        Private columnSuper4Num2 As Global.System.Data.DataColumn
        
        Private columnSuper4OfficeName As Global.System.Data.DataColumn
        
        Private columnSuper4Mail As Global.System.Data.DataColumn
        
        Private columnSuper4Address1 As Global.System.Data.DataColumn
        
        Private columnSuper4Address2 As Global.System.Data.DataColumn
        
        Private columnSuper4Tel As Global.System.Data.DataColumn
        
        Private columnSuper4Books As Global.System.Data.DataColumn
        
        Private columnEquip1Name As Global.System.Data.DataColumn
        
        Private columnEquip1OfficeName As Global.System.Data.DataColumn
        
        Private columnEquip1Mail As Global.System.Data.DataColumn
        
        Private columnEquip1Address1 As Global.System.Data.DataColumn
        
        Private columnEquip1Address2 As Global.System.Data.DataColumn
        
        Private columnEquip1Tel As Global.System.Data.DataColumn
        
        Private columnEquip1Num As Global.System.Data.DataColumn
        
        Private columnEquip1Books As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table42-1")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _Table42_1Row
            Get
                Return CType(Me.Rows(index),_Table42_1Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.column_Item = MyBase.Columns("Item")
            Me.columnSuper1Quolification = MyBase.Columns("Super1Quolification")
            Me.columnSuper1Regist1 = MyBase.Columns("Super1Regist1")
            Me.columnSuper1Num1 = MyBase.Columns("Super1Num1")
            Me.columnSuper1Name = MyBase.Columns("Super1Name")
            Me.columnSuper1Office = MyBase.Columns("Super1Office")
            Me.columnSuper1Regist2 = MyBase.Columns("Super1Regist2")
            Me.columnSuper1Num2 = MyBase.Columns("Super1Num2")
            Me.columnSuper1OfficeName = MyBase.Columns("Super1OfficeName")
            Me.columnSuper1Mail = MyBase.Columns("Super1Mail")
            Me.columnSuper1Address1 = MyBase.Columns("Super1Address1")
            Me.columnSuper1Address2 = MyBase.Columns("Super1Address2")
            Me.columnSuper1Tel = MyBase.Columns("Super1Tel")
            Me.columnSuper1Books = MyBase.Columns("Super1Books")
            Me.columnSuper2Quolification = MyBase.Columns("Super2Quolification")
            Me.columnSuper2Regist1 = MyBase.Columns("Super2Regist1")
            Me.columnSuper2Num1 = MyBase.Columns("Super2Num1")
            Me.columnSuper2Name = MyBase.Columns("Super2Name")
            Me.columnSuper2Office = MyBase.Columns("Super2Office")
            Me.columnSuper2Regist2 = MyBase.Columns("Super2Regist2")
            Me.columnSuper2Num2 = MyBase.Columns("Super2Num2")
            Me.columnSuper2OfficeName = MyBase.Columns("Super2OfficeName")
            Me.columnSuper2Mail = MyBase.Columns("Super2Mail")
            Me.columnSuper2Address1 = MyBase.Columns("Super2Address1")
            Me.columnSuper2Address2 = MyBase.Columns("Super2Address2")
            Me.columnSuper2Tel = MyBase.Columns("Super2Tel")
            Me.columnSuper2Books = MyBase.Columns("Super2Books")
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
            Me.columnEquip1Name = MyBase.Columns("Equip1Name")
            Me.columnEquip1OfficeName = MyBase.Columns("Equip1OfficeName")
            Me.columnEquip1Mail = MyBase.Columns("Equip1Mail")
            Me.columnEquip1Address1 = MyBase.Columns("Equip1Address1")
            Me.columnEquip1Address2 = MyBase.Columns("Equip1Address2")
            Me.columnEquip1Tel = MyBase.Columns("Equip1Tel")
            Me.columnEquip1Num = MyBase.Columns("Equip1Num")
            Me.columnEquip1Books = MyBase.Columns("Equip1Books")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
            Me.columnSuper1Quolification = New Global.System.Data.DataColumn("Super1Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Quolification)
            Me.columnSuper1Regist1 = New Global.System.Data.DataColumn("Super1Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Regist1)
            Me.columnSuper1Num1 = New Global.System.Data.DataColumn("Super1Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Num1)
            Me.columnSuper1Name = New Global.System.Data.DataColumn("Super1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Name)
            Me.columnSuper1Office = New Global.System.Data.DataColumn("Super1Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Office)
            Me.columnSuper1Regist2 = New Global.System.Data.DataColumn("Super1Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Regist2)
            Me.columnSuper1Num2 = New Global.System.Data.DataColumn("Super1Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Num2)
            Me.columnSuper1OfficeName = New Global.System.Data.DataColumn("Super1OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1OfficeName)
            Me.columnSuper1Mail = New Global.System.Data.DataColumn("Super1Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Mail)
            Me.columnSuper1Address1 = New Global.System.Data.DataColumn("Super1Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Address1)
            Me.columnSuper1Address2 = New Global.System.Data.DataColumn("Super1Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Address2)
            Me.columnSuper1Tel = New Global.System.Data.DataColumn("Super1Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Tel)
            Me.columnSuper1Books = New Global.System.Data.DataColumn("Super1Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Books)
            Me.columnSuper2Quolification = New Global.System.Data.DataColumn("Super2Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Quolification)
            Me.columnSuper2Regist1 = New Global.System.Data.DataColumn("Super2Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Regist1)
            Me.columnSuper2Num1 = New Global.System.Data.DataColumn("Super2Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Num1)
            Me.columnSuper2Name = New Global.System.Data.DataColumn("Super2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Name)
            Me.columnSuper2Office = New Global.System.Data.DataColumn("Super2Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Office)
            Me.columnSuper2Regist2 = New Global.System.Data.DataColumn("Super2Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Regist2)
            Me.columnSuper2Num2 = New Global.System.Data.DataColumn("Super2Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Num2)
            Me.columnSuper2OfficeName = New Global.System.Data.DataColumn("Super2OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2OfficeName)
            Me.columnSuper2Mail = New Global.System.Data.DataColumn("Super2Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Mail)
            Me.columnSuper2Address1 = New Global.System.Data.DataColumn("Super2Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Address1)
            Me.columnSuper2Address2 = New Global.System.Data.DataColumn("Super2Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Address2)
            Me.columnSuper2Tel = New Global.System.Data.DataColumn("Super2Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Tel)
            Me.columnSuper2Books = New Global.System.Data.DataColumn("Super2Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Books)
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
            Me.columnEquip1Name = New Global.System.Data.DataColumn("Equip1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Name)
            Me.columnEquip1OfficeName = New Global.System.Data.DataColumn("Equip1OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1OfficeName)
            Me.columnEquip1Mail = New Global.System.Data.DataColumn("Equip1Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Mail)
            Me.columnEquip1Address1 = New Global.System.Data.DataColumn("Equip1Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Address1)
            Me.columnEquip1Address2 = New Global.System.Data.DataColumn("Equip1Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Address2)
            Me.columnEquip1Tel = New Global.System.Data.DataColumn("Equip1Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Tel)
            Me.columnEquip1Num = New Global.System.Data.DataColumn("Equip1Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Num)
            Me.columnEquip1Books = New Global.System.Data.DataColumn("Equip1Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Books)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Table42_1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table42_1Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table42_1Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table42_1 As _Table42_1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table42_1 = CType(Me.Table,_Table42_1DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table42_2DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
        Private columnEquip2Name As Global.System.Data.DataColumn
        
        Private columnEquip2OfficeName As Global.System.Data.DataColumn
        
        Private columnEquip2Mail As Global.System.Data.DataColumn
        
        Private columnEquip2Address1 As Global.System.Data.DataColumn
        
        Private columnEquip2Address2 As Global.System.Data.DataColumn
        
        Private columnEquip2Tel As Global.System.Data.DataColumn
        
        Private columnEquip2Num As Global.System.Data.DataColumn
        
        Private columnEquip2Books As Global.System.Data.DataColumn
        
        Private columnEquip3Name As Global.System.Data.DataColumn
        
        Private columnEquip3OfficeName As Global.System.Data.DataColumn
        
        Private columnEquip3Mail As Global.System.Data.DataColumn
        
        Private columnEquip3Address1 As Global.System.Data.DataColumn
        
        Private columnEquip3Address2 As Global.System.Data.DataColumn
        
        Private columnEquip3Tel As Global.System.Data.DataColumn
        
        Private columnEquip3Num As Global.System.Data.DataColumn
        
        Private columnEquip3Books As Global.System.Data.DataColumn
        
        Private columnEquip4Name As Global.System.Data.DataColumn
        
        Private columnEquip4OfficeName As Global.System.Data.DataColumn
        
        Private columnEquip4Mail As Global.System.Data.DataColumn
        
        Private columnEquip4Address1 As Global.System.Data.DataColumn
        
        Private columnEquip4Address2 As Global.System.Data.DataColumn
        
        Private columnEquip4Tel As Global.System.Data.DataColumn
        
        Private columnEquip4Num As Global.System.Data.DataColumn
        
        Private columnEquip4Books As Global.System.Data.DataColumn
        
        Private columnConstName As Global.System.Data.DataColumn
        
        Private columnConstRegist As Global.System.Data.DataColumn
        
        Private columnConstNum As Global.System.Data.DataColumn
        
        Private columnConstOfficeName As Global.System.Data.DataColumn
        
        Private columnConstMail As Global.System.Data.DataColumn
        
        Private columnConstAddress1 As Global.System.Data.DataColumn
        
        Private columnConstAddress2 As Global.System.Data.DataColumn
        
        Private columnConstTel As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table42-2")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _Table42_2Row
            Get
                Return CType(Me.Rows(index),_Table42_2Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.column_Item = MyBase.Columns("Item")
            Me.columnEquip2Name = MyBase.Columns("Equip2Name")
            Me.columnEquip2OfficeName = MyBase.Columns("Equip2OfficeName")
            Me.columnEquip2Mail = MyBase.Columns("Equip2Mail")
            Me.columnEquip2Address1 = MyBase.Columns("Equip2Address1")
            Me.columnEquip2Address2 = MyBase.Columns("Equip2Address2")
            Me.columnEquip2Tel = MyBase.Columns("Equip2Tel")
            Me.columnEquip2Num = MyBase.Columns("Equip2Num")
            Me.columnEquip2Books = MyBase.Columns("Equip2Books")
            Me.columnEquip3Name = MyBase.Columns("Equip3Name")
            Me.columnEquip3OfficeName = MyBase.Columns("Equip3OfficeName")
            Me.columnEquip3Mail = MyBase.Columns("Equip3Mail")
            Me.columnEquip3Address1 = MyBase.Columns("Equip3Address1")
            Me.columnEquip3Address2 = MyBase.Columns("Equip3Address2")
            Me.columnEquip3Tel = MyBase.Columns("Equip3Tel")
            Me.columnEquip3Num = MyBase.Columns("Equip3Num")
            Me.columnEquip3Books = MyBase.Columns("Equip3Books")
            Me.columnEquip4Name = MyBase.Columns("Equip4Name")
            Me.columnEquip4OfficeName = MyBase.Columns("Equip4OfficeName")
            Me.columnEquip4Mail = MyBase.Columns("Equip4Mail")
            Me.columnEquip4Address1 = MyBase.Columns("Equip4Address1")
            Me.columnEquip4Address2 = MyBase.Columns("Equip4Address2")
            Me.columnEquip4Tel = MyBase.Columns("Equip4Tel")
            Me.columnEquip4Num = MyBase.Columns("Equip4Num")
            Me.columnEquip4Books = MyBase.Columns("Equip4Books")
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
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
            Me.columnEquip2Name = New Global.System.Data.DataColumn("Equip2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Name)
            Me.columnEquip2OfficeName = New Global.System.Data.DataColumn("Equip2OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2OfficeName)
            Me.columnEquip2Mail = New Global.System.Data.DataColumn("Equip2Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Mail)
            Me.columnEquip2Address1 = New Global.System.Data.DataColumn("Equip2Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Address1)
            Me.columnEquip2Address2 = New Global.System.Data.DataColumn("Equip2Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Address2)
            Me.columnEquip2Tel = New Global.System.Data.DataColumn("Equip2Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Tel)
            Me.columnEquip2Num = New Global.System.Data.DataColumn("Equip2Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Num)
            Me.columnEquip2Books = New Global.System.Data.DataColumn("Equip2Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Books)
            Me.columnEquip3Name = New Global.System.Data.DataColumn("Equip3Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Name)
            Me.columnEquip3OfficeName = New Global.System.Data.DataColumn("Equip3OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3OfficeName)
            Me.columnEquip3Mail = New Global.System.Data.DataColumn("Equip3Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Mail)
            Me.columnEquip3Address1 = New Global.System.Data.DataColumn("Equip3Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Address1)
            Me.columnEquip3Address2 = New Global.System.Data.DataColumn("Equip3Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Address2)
            Me.columnEquip3Tel = New Global.System.Data.DataColumn("Equip3Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Tel)
            Me.columnEquip3Num = New Global.System.Data.DataColumn("Equip3Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Num)
            Me.columnEquip3Books = New Global.System.Data.DataColumn("Equip3Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Books)
            Me.columnEquip4Name = New Global.System.Data.DataColumn("Equip4Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Name)
            Me.columnEquip4OfficeName = New Global.System.Data.DataColumn("Equip4OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4OfficeName)
            Me.columnEquip4Mail = New Global.System.Data.DataColumn("Equip4Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Mail)
            Me.columnEquip4Address1 = New Global.System.Data.DataColumn("Equip4Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Address1)
            Me.columnEquip4Address2 = New Global.System.Data.DataColumn("Equip4Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Address2)
            Me.columnEquip4Tel = New Global.System.Data.DataColumn("Equip4Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Tel)
            Me.columnEquip4Num = New Global.System.Data.DataColumn("Equip4Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Num)
            Me.columnEquip4Books = New Global.System.Data.DataColumn("Equip4Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Books)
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
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Table42_2Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table42_2Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table42_2Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table42_2 As _Table42_2DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table42_2 = CType(Me.Table,_Table42_2DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table43DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
        Private columnAddress0101 As Global.System.Data.DataColumn
        
        Private columnAddress0102 As Global.System.Data.DataColumn
        
        Private columnAddress0201 As Global.System.Data.DataColumn
        
        Private columnAddress0202 As Global.System.Data.DataColumn
        
        Private columnCheckExistenceNum1 As Global.System.Data.DataColumn
        
        Private columnConstClass As Global.System.Data.DataColumn
        
        Private columnCheckExistenceNum2 As Global.System.Data.DataColumn
        
        Private columnBondNumber As Global.System.Data.DataColumn
        
        Private columnBondDateYear As Global.System.Data.DataColumn
        
        Private columnBondDateMonth As Global.System.Data.DataColumn
        
        Private columnBondDateDay As Global.System.Data.DataColumn
        
        Private columnBonderName As Global.System.Data.DataColumn
        
        Private columnStartDateYear As Global.System.Data.DataColumn
        
        Private columnStartDateMonth As Global.System.Data.DataColumn
        
        Private columnStartDateDay As Global.System.Data.DataColumn
        
        Private columnCompletDateYear As Global.System.Data.DataColumn
        
        Private columnCompletDateMonth As Global.System.Data.DataColumn
        
        Private columnCompletDateDay As Global.System.Data.DataColumn
        
        Private columnFloorArea As Global.System.Data.DataColumn
        
        Private columnInspec01Num1 As Global.System.Data.DataColumn
        
        Private columnInspec01Num2 As Global.System.Data.DataColumn
        
        Private columnInspec01Name1 As Global.System.Data.DataColumn
        
        Private columnInspec01Name2 As Global.System.Data.DataColumn
        
        Private columnInspec01Bonder1 As Global.System.Data.DataColumn
        
        Private columnInspec01Bonder2 As Global.System.Data.DataColumn
        
        Private columnInspec01BondNum1 As Global.System.Data.DataColumn
        
        Private columnInspec01BondNum2 As Global.System.Data.DataColumn
        
        Private columnInspec01Year1 As Global.System.Data.DataColumn
        
        Private columnInspec01Month1 As Global.System.Data.DataColumn
        
        Private columnInspec01Day1 As Global.System.Data.DataColumn
        
        Private columnInspec01Year2 As Global.System.Data.DataColumn
        
        Private columnInspec01Month2 As Global.System.Data.DataColumn
        
        Private columnInspec01Day2 As Global.System.Data.DataColumn
        
        Private columnChangeKind As Global.System.Data.DataColumn
        
        Private columnChangeOutline As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table43")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table43Row
            Get
                Return CType(Me.Rows(index),Table43Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.column_Item = MyBase.Columns("Item")
            Me.columnAddress0101 = MyBase.Columns("Address0101")
            Me.columnAddress0102 = MyBase.Columns("Address0102")
            Me.columnAddress0201 = MyBase.Columns("Address0201")
            Me.columnAddress0202 = MyBase.Columns("Address0202")
            Me.columnCheckExistenceNum1 = MyBase.Columns("CheckExistenceNum1")
            Me.columnConstClass = MyBase.Columns("ConstClass")
            Me.columnCheckExistenceNum2 = MyBase.Columns("CheckExistenceNum2")
            Me.columnBondNumber = MyBase.Columns("BondNumber")
            Me.columnBondDateYear = MyBase.Columns("BondDateYear")
            Me.columnBondDateMonth = MyBase.Columns("BondDateMonth")
            Me.columnBondDateDay = MyBase.Columns("BondDateDay")
            Me.columnBonderName = MyBase.Columns("BonderName")
            Me.columnStartDateYear = MyBase.Columns("StartDateYear")
            Me.columnStartDateMonth = MyBase.Columns("StartDateMonth")
            Me.columnStartDateDay = MyBase.Columns("StartDateDay")
            Me.columnCompletDateYear = MyBase.Columns("CompletDateYear")
            Me.columnCompletDateMonth = MyBase.Columns("CompletDateMonth")
            Me.columnCompletDateDay = MyBase.Columns("CompletDateDay")
            Me.columnFloorArea = MyBase.Columns("FloorArea")
            Me.columnInspec01Num1 = MyBase.Columns("Inspec01Num1")
            Me.columnInspec01Num2 = MyBase.Columns("Inspec01Num2")
            Me.columnInspec01Name1 = MyBase.Columns("Inspec01Name1")
            Me.columnInspec01Name2 = MyBase.Columns("Inspec01Name2")
            Me.columnInspec01Bonder1 = MyBase.Columns("Inspec01Bonder1")
            Me.columnInspec01Bonder2 = MyBase.Columns("Inspec01Bonder2")
            Me.columnInspec01BondNum1 = MyBase.Columns("Inspec01BondNum1")
            Me.columnInspec01BondNum2 = MyBase.Columns("Inspec01BondNum2")
            Me.columnInspec01Year1 = MyBase.Columns("Inspec01Year1")
            Me.columnInspec01Month1 = MyBase.Columns("Inspec01Month1")
            Me.columnInspec01Day1 = MyBase.Columns("Inspec01Day1")
            Me.columnInspec01Year2 = MyBase.Columns("Inspec01Year2")
            Me.columnInspec01Month2 = MyBase.Columns("Inspec01Month2")
            Me.columnInspec01Day2 = MyBase.Columns("Inspec01Day2")
            Me.columnChangeKind = MyBase.Columns("ChangeKind")
            Me.columnChangeOutline = MyBase.Columns("ChangeOutline")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
            Me.columnAddress0101 = New Global.System.Data.DataColumn("Address0101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0101)
            Me.columnAddress0102 = New Global.System.Data.DataColumn("Address0102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0102)
            Me.columnAddress0201 = New Global.System.Data.DataColumn("Address0201", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0201)
            Me.columnAddress0202 = New Global.System.Data.DataColumn("Address0202", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0202)
            Me.columnCheckExistenceNum1 = New Global.System.Data.DataColumn("CheckExistenceNum1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckExistenceNum1)
            Me.columnConstClass = New Global.System.Data.DataColumn("ConstClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstClass)
            Me.columnCheckExistenceNum2 = New Global.System.Data.DataColumn("CheckExistenceNum2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckExistenceNum2)
            Me.columnBondNumber = New Global.System.Data.DataColumn("BondNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondNumber)
            Me.columnBondDateYear = New Global.System.Data.DataColumn("BondDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondDateYear)
            Me.columnBondDateMonth = New Global.System.Data.DataColumn("BondDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondDateMonth)
            Me.columnBondDateDay = New Global.System.Data.DataColumn("BondDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondDateDay)
            Me.columnBonderName = New Global.System.Data.DataColumn("BonderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonderName)
            Me.columnStartDateYear = New Global.System.Data.DataColumn("StartDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateYear)
            Me.columnStartDateMonth = New Global.System.Data.DataColumn("StartDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateMonth)
            Me.columnStartDateDay = New Global.System.Data.DataColumn("StartDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateDay)
            Me.columnCompletDateYear = New Global.System.Data.DataColumn("CompletDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateYear)
            Me.columnCompletDateMonth = New Global.System.Data.DataColumn("CompletDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateMonth)
            Me.columnCompletDateDay = New Global.System.Data.DataColumn("CompletDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateDay)
            Me.columnFloorArea = New Global.System.Data.DataColumn("FloorArea", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea)
            Me.columnInspec01Num1 = New Global.System.Data.DataColumn("Inspec01Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Num1)
            Me.columnInspec01Num2 = New Global.System.Data.DataColumn("Inspec01Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Num2)
            Me.columnInspec01Name1 = New Global.System.Data.DataColumn("Inspec01Name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Name1)
            Me.columnInspec01Name2 = New Global.System.Data.DataColumn("Inspec01Name2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Name2)
            Me.columnInspec01Bonder1 = New Global.System.Data.DataColumn("Inspec01Bonder1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Bonder1)
            Me.columnInspec01Bonder2 = New Global.System.Data.DataColumn("Inspec01Bonder2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Bonder2)
            Me.columnInspec01BondNum1 = New Global.System.Data.DataColumn("Inspec01BondNum1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01BondNum1)
            Me.columnInspec01BondNum2 = New Global.System.Data.DataColumn("Inspec01BondNum2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01BondNum2)
            Me.columnInspec01Year1 = New Global.System.Data.DataColumn("Inspec01Year1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Year1)
            Me.columnInspec01Month1 = New Global.System.Data.DataColumn("Inspec01Month1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Month1)
            Me.columnInspec01Day1 = New Global.System.Data.DataColumn("Inspec01Day1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Day1)
            Me.columnInspec01Year2 = New Global.System.Data.DataColumn("Inspec01Year2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Year2)
            Me.columnInspec01Month2 = New Global.System.Data.DataColumn("Inspec01Month2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Month2)
            Me.columnInspec01Day2 = New Global.System.Data.DataColumn("Inspec01Day2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspec01Day2)
            Me.columnChangeKind = New Global.System.Data.DataColumn("ChangeKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeKind)
            Me.columnChangeOutline = New Global.System.Data.DataColumn("ChangeOutline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeOutline)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table43Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table43Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table43Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable43 As Table43DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable43 = CType(Me.Table,Table43DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table44DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
        Private columnSituation0101 As Global.System.Data.DataColumn
        
        Private columnSituation0102 As Global.System.Data.DataColumn
        
        Private columnSituation0103 As Global.System.Data.DataColumn
        
        Private columnSituation0104 As Global.System.Data.DataColumn
        
        Private columnSituation0105 As Global.System.Data.DataColumn
        
        Private columnSituation0106 As Global.System.Data.DataColumn
        
        Private columnSituation0201 As Global.System.Data.DataColumn
        
        Private columnSituation0202 As Global.System.Data.DataColumn
        
        Private columnSituation0203 As Global.System.Data.DataColumn
        
        Private columnSituation0204 As Global.System.Data.DataColumn
        
        Private columnSituation0205 As Global.System.Data.DataColumn
        
        Private columnSituation0206 As Global.System.Data.DataColumn
        
        Private columnSituation0301 As Global.System.Data.DataColumn
        
        Private columnSituation0302 As Global.System.Data.DataColumn
        
        Private columnSituation0303 As Global.System.Data.DataColumn
        
        Private columnSituation0304 As Global.System.Data.DataColumn
        
        Private columnSituation0305 As Global.System.Data.DataColumn
        
        Private columnSituation0306 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table44")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table44Row
            Get
                Return CType(Me.Rows(index),Table44Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.column_Item = MyBase.Columns("Item")
            Me.columnSituation0101 = MyBase.Columns("Situation0101")
            Me.columnSituation0102 = MyBase.Columns("Situation0102")
            Me.columnSituation0103 = MyBase.Columns("Situation0103")
            Me.columnSituation0104 = MyBase.Columns("Situation0104")
            Me.columnSituation0105 = MyBase.Columns("Situation0105")
            Me.columnSituation0106 = MyBase.Columns("Situation0106")
            Me.columnSituation0201 = MyBase.Columns("Situation0201")
            Me.columnSituation0202 = MyBase.Columns("Situation0202")
            Me.columnSituation0203 = MyBase.Columns("Situation0203")
            Me.columnSituation0204 = MyBase.Columns("Situation0204")
            Me.columnSituation0205 = MyBase.Columns("Situation0205")
            Me.columnSituation0206 = MyBase.Columns("Situation0206")
            Me.columnSituation0301 = MyBase.Columns("Situation0301")
            Me.columnSituation0302 = MyBase.Columns("Situation0302")
            Me.columnSituation0303 = MyBase.Columns("Situation0303")
            Me.columnSituation0304 = MyBase.Columns("Situation0304")
            Me.columnSituation0305 = MyBase.Columns("Situation0305")
            Me.columnSituation0306 = MyBase.Columns("Situation0306")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
            Me.columnSituation0101 = New Global.System.Data.DataColumn("Situation0101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0101)
            Me.columnSituation0102 = New Global.System.Data.DataColumn("Situation0102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0102)
            Me.columnSituation0103 = New Global.System.Data.DataColumn("Situation0103", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0103)
            Me.columnSituation0104 = New Global.System.Data.DataColumn("Situation0104", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0104)
            Me.columnSituation0105 = New Global.System.Data.DataColumn("Situation0105", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0105)
            Me.columnSituation0106 = New Global.System.Data.DataColumn("Situation0106", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0106)
            Me.columnSituation0201 = New Global.System.Data.DataColumn("Situation0201", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0201)
            Me.columnSituation0202 = New Global.System.Data.DataColumn("Situation0202", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0202)
            Me.columnSituation0203 = New Global.System.Data.DataColumn("Situation0203", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0203)
            Me.columnSituation0204 = New Global.System.Data.DataColumn("Situation0204", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0204)
            Me.columnSituation0205 = New Global.System.Data.DataColumn("Situation0205", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0205)
            Me.columnSituation0206 = New Global.System.Data.DataColumn("Situation0206", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0206)
            Me.columnSituation0301 = New Global.System.Data.DataColumn("Situation0301", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0301)
            Me.columnSituation0302 = New Global.System.Data.DataColumn("Situation0302", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0302)
            Me.columnSituation0303 = New Global.System.Data.DataColumn("Situation0303", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0303)
            Me.columnSituation0304 = New Global.System.Data.DataColumn("Situation0304", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0304)
            Me.columnSituation0305 = New Global.System.Data.DataColumn("Situation0305", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0305)
            Me.columnSituation0306 = New Global.System.Data.DataColumn("Situation0306", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0306)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table44Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table44Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table44Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable44 As Table44DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable44 = CType(Me.Table,Table44DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table44_1DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
        Private columnSituation0401 As Global.System.Data.DataColumn
        
        Private columnSituation0402 As Global.System.Data.DataColumn
        
        Private columnSituation0403 As Global.System.Data.DataColumn
        
        Private columnSituation0404 As Global.System.Data.DataColumn
        
        Private columnSituation0405 As Global.System.Data.DataColumn
        
        Private columnSituation0406 As Global.System.Data.DataColumn
        
        Private columnSituation0501 As Global.System.Data.DataColumn
        
        Private columnSituation0502 As Global.System.Data.DataColumn
        
        Private columnSituation0503 As Global.System.Data.DataColumn
        
        Private columnSituation0504 As Global.System.Data.DataColumn
        
        Private columnSituation0505 As Global.System.Data.DataColumn
        
        Private columnSituation0506 As Global.System.Data.DataColumn
        
        Private columnSituation0601 As Global.System.Data.DataColumn
        
        Private columnSituation0602 As Global.System.Data.DataColumn
        
        Private columnSituation0603 As Global.System.Data.DataColumn
        
        Private columnSituation0604 As Global.System.Data.DataColumn
        
        Private columnSituation0605 As Global.System.Data.DataColumn
        
        Private columnSituation0606 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table44-1")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _Table44_1Row
            Get
                Return CType(Me.Rows(index),_Table44_1Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.column_Item = MyBase.Columns("Item")
            Me.columnSituation0401 = MyBase.Columns("Situation0401")
            Me.columnSituation0402 = MyBase.Columns("Situation0402")
            Me.columnSituation0403 = MyBase.Columns("Situation0403")
            Me.columnSituation0404 = MyBase.Columns("Situation0404")
            Me.columnSituation0405 = MyBase.Columns("Situation0405")
            Me.columnSituation0406 = MyBase.Columns("Situation0406")
            Me.columnSituation0501 = MyBase.Columns("Situation0501")
            Me.columnSituation0502 = MyBase.Columns("Situation0502")
            Me.columnSituation0503 = MyBase.Columns("Situation0503")
            Me.columnSituation0504 = MyBase.Columns("Situation0504")
            Me.columnSituation0505 = MyBase.Columns("Situation0505")
            Me.columnSituation0506 = MyBase.Columns("Situation0506")
            Me.columnSituation0601 = MyBase.Columns("Situation0601")
            Me.columnSituation0602 = MyBase.Columns("Situation0602")
            Me.columnSituation0603 = MyBase.Columns("Situation0603")
            Me.columnSituation0604 = MyBase.Columns("Situation0604")
            Me.columnSituation0605 = MyBase.Columns("Situation0605")
            Me.columnSituation0606 = MyBase.Columns("Situation0606")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
            Me.columnSituation0401 = New Global.System.Data.DataColumn("Situation0401", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0401)
            Me.columnSituation0402 = New Global.System.Data.DataColumn("Situation0402", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0402)
            Me.columnSituation0403 = New Global.System.Data.DataColumn("Situation0403", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0403)
            Me.columnSituation0404 = New Global.System.Data.DataColumn("Situation0404", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0404)
            Me.columnSituation0405 = New Global.System.Data.DataColumn("Situation0405", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0405)
            Me.columnSituation0406 = New Global.System.Data.DataColumn("Situation0406", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0406)
            Me.columnSituation0501 = New Global.System.Data.DataColumn("Situation0501", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0501)
            Me.columnSituation0502 = New Global.System.Data.DataColumn("Situation0502", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0502)
            Me.columnSituation0503 = New Global.System.Data.DataColumn("Situation0503", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0503)
            Me.columnSituation0504 = New Global.System.Data.DataColumn("Situation0504", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0504)
            Me.columnSituation0505 = New Global.System.Data.DataColumn("Situation0505", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0505)
            Me.columnSituation0506 = New Global.System.Data.DataColumn("Situation0506", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0506)
            Me.columnSituation0601 = New Global.System.Data.DataColumn("Situation0601", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0601)
            Me.columnSituation0602 = New Global.System.Data.DataColumn("Situation0602", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0602)
            Me.columnSituation0603 = New Global.System.Data.DataColumn("Situation0603", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0603)
            Me.columnSituation0604 = New Global.System.Data.DataColumn("Situation0604", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0604)
            Me.columnSituation0605 = New Global.System.Data.DataColumn("Situation0605", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0605)
            Me.columnSituation0606 = New Global.System.Data.DataColumn("Situation0606", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0606)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Table44_1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table44_1Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table44_1Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table44_1 As _Table44_1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table44_1 = CType(Me.Table,_Table44_1DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table44_2DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
        Private columnSituation0701 As Global.System.Data.DataColumn
        
        Private columnSituation0702 As Global.System.Data.DataColumn
        
        Private columnSituation0703 As Global.System.Data.DataColumn
        
        Private columnSituation0704 As Global.System.Data.DataColumn
        
        Private columnSituation0705 As Global.System.Data.DataColumn
        
        Private columnSituation0706 As Global.System.Data.DataColumn
        
        Private columnSituation0801 As Global.System.Data.DataColumn
        
        Private columnSituation0802 As Global.System.Data.DataColumn
        
        Private columnSituation0803 As Global.System.Data.DataColumn
        
        Private columnSituation0804 As Global.System.Data.DataColumn
        
        Private columnSituation0805 As Global.System.Data.DataColumn
        
        Private columnSituation0806 As Global.System.Data.DataColumn
        
        Private columnSituation0901 As Global.System.Data.DataColumn
        
        Private columnSituation0902 As Global.System.Data.DataColumn
        
        Private columnSituation0903 As Global.System.Data.DataColumn
        
        Private columnSituation0904 As Global.System.Data.DataColumn
        
        Private columnSituation0905 As Global.System.Data.DataColumn
        
        Private columnSituation0906 As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table44-2")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _Table44_2Row
            Get
                Return CType(Me.Rows(index),_Table44_2Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.column_Item = MyBase.Columns("Item")
            Me.columnSituation0701 = MyBase.Columns("Situation0701")
            Me.columnSituation0702 = MyBase.Columns("Situation0702")
            Me.columnSituation0703 = MyBase.Columns("Situation0703")
            Me.columnSituation0704 = MyBase.Columns("Situation0704")
            Me.columnSituation0705 = MyBase.Columns("Situation0705")
            Me.columnSituation0706 = MyBase.Columns("Situation0706")
            Me.columnSituation0801 = MyBase.Columns("Situation0801")
            Me.columnSituation0802 = MyBase.Columns("Situation0802")
            Me.columnSituation0803 = MyBase.Columns("Situation0803")
            Me.columnSituation0804 = MyBase.Columns("Situation0804")
            Me.columnSituation0805 = MyBase.Columns("Situation0805")
            Me.columnSituation0806 = MyBase.Columns("Situation0806")
            Me.columnSituation0901 = MyBase.Columns("Situation0901")
            Me.columnSituation0902 = MyBase.Columns("Situation0902")
            Me.columnSituation0903 = MyBase.Columns("Situation0903")
            Me.columnSituation0904 = MyBase.Columns("Situation0904")
            Me.columnSituation0905 = MyBase.Columns("Situation0905")
            Me.columnSituation0906 = MyBase.Columns("Situation0906")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
            Me.columnSituation0701 = New Global.System.Data.DataColumn("Situation0701", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0701)
            Me.columnSituation0702 = New Global.System.Data.DataColumn("Situation0702", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0702)
            Me.columnSituation0703 = New Global.System.Data.DataColumn("Situation0703", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0703)
            Me.columnSituation0704 = New Global.System.Data.DataColumn("Situation0704", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0704)
            Me.columnSituation0705 = New Global.System.Data.DataColumn("Situation0705", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0705)
            Me.columnSituation0706 = New Global.System.Data.DataColumn("Situation0706", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0706)
            Me.columnSituation0801 = New Global.System.Data.DataColumn("Situation0801", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0801)
            Me.columnSituation0802 = New Global.System.Data.DataColumn("Situation0802", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0802)
            Me.columnSituation0803 = New Global.System.Data.DataColumn("Situation0803", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0803)
            Me.columnSituation0804 = New Global.System.Data.DataColumn("Situation0804", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0804)
            Me.columnSituation0805 = New Global.System.Data.DataColumn("Situation0805", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0805)
            Me.columnSituation0806 = New Global.System.Data.DataColumn("Situation0806", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0806)
            Me.columnSituation0901 = New Global.System.Data.DataColumn("Situation0901", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0901)
            Me.columnSituation0902 = New Global.System.Data.DataColumn("Situation0902", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0902)
            Me.columnSituation0903 = New Global.System.Data.DataColumn("Situation0903", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0903)
            Me.columnSituation0904 = New Global.System.Data.DataColumn("Situation0904", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0904)
            Me.columnSituation0905 = New Global.System.Data.DataColumn("Situation0905", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0905)
            Me.columnSituation0906 = New Global.System.Data.DataColumn("Situation0906", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation0906)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Table44_2Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table44_2Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table44_2Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table44_2 As _Table44_2DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table44_2 = CType(Me.Table,_Table44_2DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table64DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnApplicant As Global.System.Data.DataColumn
        
        Private columnApplicant2 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table64")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table64Row
            Get
                Return CType(Me.Rows(index),Table64Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnApplicant = MyBase.Columns("Applicant")
            Me.columnApplicant2 = MyBase.Columns("Applicant2")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnDirector = New Global.System.Data.DataColumn("Director", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirector)
            Me.columnPassesYear = New Global.System.Data.DataColumn("PassesYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesYear)
            Me.columnPassesMonth = New Global.System.Data.DataColumn("PassesMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesMonth)
            Me.columnPassesDay = New Global.System.Data.DataColumn("PassesDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesDay)
            Me.columnApplicant = New Global.System.Data.DataColumn("Applicant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicant)
            Me.columnApplicant2 = New Global.System.Data.DataColumn("Applicant2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicant2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table64Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table64Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table64Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable64 As Table64DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable64 = CType(Me.Table,Table64DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table66DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnApplicant As Global.System.Data.DataColumn
        
        Private columnApplicant2 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table66")
            Me.InitClass
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table66Row
            Get
                Return CType(Me.Rows(index),Table66Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnApplicant = MyBase.Columns("Applicant")
            Me.columnApplicant2 = MyBase.Columns("Applicant2")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnDirector = New Global.System.Data.DataColumn("Director", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirector)
            Me.columnPassesYear = New Global.System.Data.DataColumn("PassesYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesYear)
            Me.columnPassesMonth = New Global.System.Data.DataColumn("PassesMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesMonth)
            Me.columnPassesDay = New Global.System.Data.DataColumn("PassesDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesDay)
            Me.columnApplicant = New Global.System.Data.DataColumn("Applicant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicant)
            Me.columnApplicant2 = New Global.System.Data.DataColumn("Applicant2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicant2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table66Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table66Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table66Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable66 As Table66DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable66 = CType(Me.Table,Table66DataTable)
        End Sub
    End Class
End Class
