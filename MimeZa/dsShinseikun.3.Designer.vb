Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table12DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table12Row
            Get
                Return CType(Me.Rows(index),Table12Row)
            End Get
        End Property
        
        Public Overloads Sub AddTable12Row(ByVal row As Table12Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddTable12Row( _
                    ByVal HousingID As Integer,  _
                    ByVal OwnerKana As String,  _
                    ByVal OwnerName As String,  _
                    ByVal OwnerMail As String,  _
                    ByVal OwnerAddress1 As String,  _
                    ByVal OwnerAddress2 As String,  _
                    ByVal OwnerTel As String,  _
                    ByVal RepreQuolification As String,  _
                    ByVal RepreRegist1 As String,  _
                    ByVal RepreNum1 As String,  _
                    ByVal RepreName As String,  _
                    ByVal RepreOffice As String,  _
                    ByVal RepreRegist2 As String,  _
                    ByVal RepreNum2 As String,  _
                    ByVal RepreOfficeName As String,  _
                    ByVal RepreMail As String,  _
                    ByVal RepreAddress1 As String,  _
                    ByVal RepreAddress2 As String,  _
                    ByVal RepreTel As String,  _
                    ByVal Designer1Quolification As String,  _
                    ByVal Designer1Regist1 As String,  _
                    ByVal Designer1Num1 As String,  _
                    ByVal Designer1Name As String,  _
                    ByVal Designer1Office As String,  _
                    ByVal Designer1Regist2 As String,  _
                    ByVal Designer1Num2 As String,  _
                    ByVal Designer1OfficeName As String,  _
                    ByVal Designer1Mail As String,  _
                    ByVal Designer1Address1 As String,  _
                    ByVal Designer1Address2 As String,  _
                    ByVal Designer1Tel As String,  _
                    ByVal Designer1Books As String,  _
                    ByVal Designer2Quolification As String,  _
                    ByVal Designer2Regist1 As String,  _
                    ByVal Designer2Num1 As String,  _
                    ByVal Designer2Name As String,  _
                    ByVal Designer2Office As String,  _
                    ByVal Designer2Regist2 As String,  _
                    ByVal Designer2Num2 As String,  _
                    ByVal Designer2OfficeName As String,  _
                    ByVal Designer2Mail As String,  _
                    ByVal Designer2Address1 As String,  _
                    ByVal Designer2Address2 As String,  _
                    ByVal Designer2Tel As String,  _
                    ByVal Designer2Books As String,  _
                    ByVal Designer3Quolification As String,  _
                    ByVal Designer3Regist1 As String,  _
                    ByVal Designer3Num1 As String,  _
                    ByVal Designer3Name As String,  _
                    ByVal Designer3Office As String,  _
                    ByVal Designer3Regist2 As String,  _
                    ByVal Designer3Num2 As String,  _
                    ByVal Designer3OfficeName As String,  _
                    ByVal Designer3Mail As String,  _
                    ByVal Designer3Address1 As String,  _
                    ByVal Designer3Address2 As String,  _
                    ByVal Designer3Tel As String,  _
                    ByVal Designer3Books As String,  _
                    ByVal Designer4Quolification As String,  _
                    ByVal Designer4Regist1 As String,  _
                    ByVal Designer4Num1 As String,  _
                    ByVal Designer4Name As String,  _
                    ByVal Designer4Office As String,  _
                    ByVal Designer4Regist2 As String,  _
                    ByVal Designer4Num2 As String,  _
                    ByVal Designer4OfficeName As String,  _
                    ByVal Designer4Mail As String,  _
                    ByVal Designer4Address1 As String,  _
                    ByVal Designer4Address2 As String,  _
                    ByVal Designer4Tel As String,  _
                    ByVal Designer4Books As String) As Table12Row
            Dim rowTable12Row As Table12Row = CType(Me.NewRow,Table12Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, HousingID, OwnerKana, OwnerName, OwnerMail, OwnerAddress1, OwnerAddress2, OwnerTel, RepreQuolification, RepreRegist1, RepreNum1, RepreName, RepreOffice, RepreRegist2, RepreNum2, RepreOfficeName, RepreMail, RepreAddress1, RepreAddress2, RepreTel, Designer1Quolification, Designer1Regist1, Designer1Num1, Designer1Name, Designer1Office, Designer1Regist2, Designer1Num2, Designer1OfficeName, Designer1Mail, Designer1Address1, Designer1Address2, Designer1Tel, Designer1Books, Designer2Quolification, Designer2Regist1, Designer2Num1, Designer2Name, Designer2Office, Designer2Regist2, Designer2Num2, Designer2OfficeName, Designer2Mail, Designer2Address1, Designer2Address2, Designer2Tel, Designer2Books, Designer3Quolification, Designer3Regist1, Designer3Num1, Designer3Name, Designer3Office, Designer3Regist2, Designer3Num2, Designer3OfficeName, Designer3Mail, Designer3Address1, Designer3Address2, Designer3Tel, Designer3Books, Designer4Quolification, Designer4Regist1, Designer4Num1, Designer4Name, Designer4Office, Designer4Regist2, Designer4Num2, Designer4OfficeName, Designer4Mail, Designer4Address1, Designer4Address2, Designer4Tel, Designer4Books}
            rowTable12Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowTable12Row)
            Return rowTable12Row
        End Function
        
        Public Function FindByID(ByVal ID As Integer) As Table12Row
            Return CType(Me.Rows.Find(New Object() {ID}),Table12Row)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Table12DataTable = CType(MyBase.Clone,Table12DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Table12DataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnID = Me.Columns("ID")
            Me.columnHousingID = Me.Columns("HousingID")
            Me.columnOwnerKana = Me.Columns("OwnerKana")
            Me.columnOwnerName = Me.Columns("OwnerName")
            Me.columnOwnerMail = Me.Columns("OwnerMail")
            Me.columnOwnerAddress1 = Me.Columns("OwnerAddress1")
            Me.columnOwnerAddress2 = Me.Columns("OwnerAddress2")
            Me.columnOwnerTel = Me.Columns("OwnerTel")
            Me.columnRepreQuolification = Me.Columns("RepreQuolification")
            Me.columnRepreRegist1 = Me.Columns("RepreRegist1")
            Me.columnRepreNum1 = Me.Columns("RepreNum1")
            Me.columnRepreName = Me.Columns("RepreName")
            Me.columnRepreOffice = Me.Columns("RepreOffice")
            Me.columnRepreRegist2 = Me.Columns("RepreRegist2")
            Me.columnRepreNum2 = Me.Columns("RepreNum2")
            Me.columnRepreOfficeName = Me.Columns("RepreOfficeName")
            Me.columnRepreMail = Me.Columns("RepreMail")
            Me.columnRepreAddress1 = Me.Columns("RepreAddress1")
            Me.columnRepreAddress2 = Me.Columns("RepreAddress2")
            Me.columnRepreTel = Me.Columns("RepreTel")
            Me.columnDesigner1Quolification = Me.Columns("Designer1Quolification")
            Me.columnDesigner1Regist1 = Me.Columns("Designer1Regist1")
            Me.columnDesigner1Num1 = Me.Columns("Designer1Num1")
            Me.columnDesigner1Name = Me.Columns("Designer1Name")
            Me.columnDesigner1Office = Me.Columns("Designer1Office")
            Me.columnDesigner1Regist2 = Me.Columns("Designer1Regist2")
            Me.columnDesigner1Num2 = Me.Columns("Designer1Num2")
            Me.columnDesigner1OfficeName = Me.Columns("Designer1OfficeName")
            Me.columnDesigner1Mail = Me.Columns("Designer1Mail")
            Me.columnDesigner1Address1 = Me.Columns("Designer1Address1")
            Me.columnDesigner1Address2 = Me.Columns("Designer1Address2")
            Me.columnDesigner1Tel = Me.Columns("Designer1Tel")
            Me.columnDesigner1Books = Me.Columns("Designer1Books")
            Me.columnDesigner2Quolification = Me.Columns("Designer2Quolification")
            Me.columnDesigner2Regist1 = Me.Columns("Designer2Regist1")
            Me.columnDesigner2Num1 = Me.Columns("Designer2Num1")
            Me.columnDesigner2Name = Me.Columns("Designer2Name")
            Me.columnDesigner2Office = Me.Columns("Designer2Office")
            Me.columnDesigner2Regist2 = Me.Columns("Designer2Regist2")
            Me.columnDesigner2Num2 = Me.Columns("Designer2Num2")
            Me.columnDesigner2OfficeName = Me.Columns("Designer2OfficeName")
            Me.columnDesigner2Mail = Me.Columns("Designer2Mail")
            Me.columnDesigner2Address1 = Me.Columns("Designer2Address1")
            Me.columnDesigner2Address2 = Me.Columns("Designer2Address2")
            Me.columnDesigner2Tel = Me.Columns("Designer2Tel")
            Me.columnDesigner2Books = Me.Columns("Designer2Books")
            Me.columnDesigner3Quolification = Me.Columns("Designer3Quolification")
            Me.columnDesigner3Regist1 = Me.Columns("Designer3Regist1")
            Me.columnDesigner3Num1 = Me.Columns("Designer3Num1")
            Me.columnDesigner3Name = Me.Columns("Designer3Name")
            Me.columnDesigner3Office = Me.Columns("Designer3Office")
            Me.columnDesigner3Regist2 = Me.Columns("Designer3Regist2")
            Me.columnDesigner3Num2 = Me.Columns("Designer3Num2")
            Me.columnDesigner3OfficeName = Me.Columns("Designer3OfficeName")
            Me.columnDesigner3Mail = Me.Columns("Designer3Mail")
            Me.columnDesigner3Address1 = Me.Columns("Designer3Address1")
            Me.columnDesigner3Address2 = Me.Columns("Designer3Address2")
            Me.columnDesigner3Tel = Me.Columns("Designer3Tel")
            Me.columnDesigner3Books = Me.Columns("Designer3Books")
            Me.columnDesigner4Quolification = Me.Columns("Designer4Quolification")
            Me.columnDesigner4Regist1 = Me.Columns("Designer4Regist1")
            Me.columnDesigner4Num1 = Me.Columns("Designer4Num1")
            Me.columnDesigner4Name = Me.Columns("Designer4Name")
            Me.columnDesigner4Office = Me.Columns("Designer4Office")
            Me.columnDesigner4Regist2 = Me.Columns("Designer4Regist2")
            Me.columnDesigner4Num2 = Me.Columns("Designer4Num2")
            Me.columnDesigner4OfficeName = Me.Columns("Designer4OfficeName")
            Me.columnDesigner4Mail = Me.Columns("Designer4Mail")
            Me.columnDesigner4Address1 = Me.Columns("Designer4Address1")
            Me.columnDesigner4Address2 = Me.Columns("Designer4Address2")
            Me.columnDesigner4Tel = Me.Columns("Designer4Tel")
            Me.columnDesigner4Books = Me.Columns("Designer4Books")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHousingID)
            Me.columnOwnerKana = New Global.System.Data.DataColumn("OwnerKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOwnerKana)
            Me.columnOwnerName = New Global.System.Data.DataColumn("OwnerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOwnerName)
            Me.columnOwnerMail = New Global.System.Data.DataColumn("OwnerMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOwnerMail)
            Me.columnOwnerAddress1 = New Global.System.Data.DataColumn("OwnerAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOwnerAddress1)
            Me.columnOwnerAddress2 = New Global.System.Data.DataColumn("OwnerAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOwnerAddress2)
            Me.columnOwnerTel = New Global.System.Data.DataColumn("OwnerTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOwnerTel)
            Me.columnRepreQuolification = New Global.System.Data.DataColumn("RepreQuolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreQuolification)
            Me.columnRepreRegist1 = New Global.System.Data.DataColumn("RepreRegist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreRegist1)
            Me.columnRepreNum1 = New Global.System.Data.DataColumn("RepreNum1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreNum1)
            Me.columnRepreName = New Global.System.Data.DataColumn("RepreName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreName)
            Me.columnRepreOffice = New Global.System.Data.DataColumn("RepreOffice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreOffice)
            Me.columnRepreRegist2 = New Global.System.Data.DataColumn("RepreRegist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreRegist2)
            Me.columnRepreNum2 = New Global.System.Data.DataColumn("RepreNum2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreNum2)
            Me.columnRepreOfficeName = New Global.System.Data.DataColumn("RepreOfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreOfficeName)
            Me.columnRepreMail = New Global.System.Data.DataColumn("RepreMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreMail)
            Me.columnRepreAddress1 = New Global.System.Data.DataColumn("RepreAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreAddress1)
            Me.columnRepreAddress2 = New Global.System.Data.DataColumn("RepreAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreAddress2)
            Me.columnRepreTel = New Global.System.Data.DataColumn("RepreTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreTel)
            Me.columnDesigner1Quolification = New Global.System.Data.DataColumn("Designer1Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner1Quolification)
            Me.columnDesigner1Regist1 = New Global.System.Data.DataColumn("Designer1Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner1Regist1)
            Me.columnDesigner1Num1 = New Global.System.Data.DataColumn("Designer1Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner1Num1)
            Me.columnDesigner1Name = New Global.System.Data.DataColumn("Designer1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner1Name)
            Me.columnDesigner1Office = New Global.System.Data.DataColumn("Designer1Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner1Office)
            Me.columnDesigner1Regist2 = New Global.System.Data.DataColumn("Designer1Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner1Regist2)
            Me.columnDesigner1Num2 = New Global.System.Data.DataColumn("Designer1Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner1Num2)
            Me.columnDesigner1OfficeName = New Global.System.Data.DataColumn("Designer1OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner1OfficeName)
            Me.columnDesigner1Mail = New Global.System.Data.DataColumn("Designer1Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner1Mail)
            Me.columnDesigner1Address1 = New Global.System.Data.DataColumn("Designer1Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner1Address1)
            Me.columnDesigner1Address2 = New Global.System.Data.DataColumn("Designer1Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner1Address2)
            Me.columnDesigner1Tel = New Global.System.Data.DataColumn("Designer1Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner1Tel)
            Me.columnDesigner1Books = New Global.System.Data.DataColumn("Designer1Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner1Books)
            Me.columnDesigner2Quolification = New Global.System.Data.DataColumn("Designer2Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner2Quolification)
            Me.columnDesigner2Regist1 = New Global.System.Data.DataColumn("Designer2Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner2Regist1)
            Me.columnDesigner2Num1 = New Global.System.Data.DataColumn("Designer2Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner2Num1)
            Me.columnDesigner2Name = New Global.System.Data.DataColumn("Designer2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner2Name)
            Me.columnDesigner2Office = New Global.System.Data.DataColumn("Designer2Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner2Office)
            Me.columnDesigner2Regist2 = New Global.System.Data.DataColumn("Designer2Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner2Regist2)
            Me.columnDesigner2Num2 = New Global.System.Data.DataColumn("Designer2Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner2Num2)
            Me.columnDesigner2OfficeName = New Global.System.Data.DataColumn("Designer2OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner2OfficeName)
            Me.columnDesigner2Mail = New Global.System.Data.DataColumn("Designer2Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner2Mail)
            Me.columnDesigner2Address1 = New Global.System.Data.DataColumn("Designer2Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner2Address1)
            Me.columnDesigner2Address2 = New Global.System.Data.DataColumn("Designer2Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner2Address2)
            Me.columnDesigner2Tel = New Global.System.Data.DataColumn("Designer2Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner2Tel)
            Me.columnDesigner2Books = New Global.System.Data.DataColumn("Designer2Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner2Books)
            Me.columnDesigner3Quolification = New Global.System.Data.DataColumn("Designer3Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner3Quolification)
            Me.columnDesigner3Regist1 = New Global.System.Data.DataColumn("Designer3Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner3Regist1)
            Me.columnDesigner3Num1 = New Global.System.Data.DataColumn("Designer3Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner3Num1)
            Me.columnDesigner3Name = New Global.System.Data.DataColumn("Designer3Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner3Name)
            Me.columnDesigner3Office = New Global.System.Data.DataColumn("Designer3Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner3Office)
            Me.columnDesigner3Regist2 = New Global.System.Data.DataColumn("Designer3Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner3Regist2)
            Me.columnDesigner3Num2 = New Global.System.Data.DataColumn("Designer3Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner3Num2)
            Me.columnDesigner3OfficeName = New Global.System.Data.DataColumn("Designer3OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner3OfficeName)
            Me.columnDesigner3Mail = New Global.System.Data.DataColumn("Designer3Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner3Mail)
            Me.columnDesigner3Address1 = New Global.System.Data.DataColumn("Designer3Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner3Address1)
            Me.columnDesigner3Address2 = New Global.System.Data.DataColumn("Designer3Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner3Address2)
            Me.columnDesigner3Tel = New Global.System.Data.DataColumn("Designer3Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner3Tel)
            Me.columnDesigner3Books = New Global.System.Data.DataColumn("Designer3Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner3Books)
            Me.columnDesigner4Quolification = New Global.System.Data.DataColumn("Designer4Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner4Quolification)
            Me.columnDesigner4Regist1 = New Global.System.Data.DataColumn("Designer4Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner4Regist1)
            Me.columnDesigner4Num1 = New Global.System.Data.DataColumn("Designer4Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner4Num1)
            Me.columnDesigner4Name = New Global.System.Data.DataColumn("Designer4Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner4Name)
            Me.columnDesigner4Office = New Global.System.Data.DataColumn("Designer4Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner4Office)
            Me.columnDesigner4Regist2 = New Global.System.Data.DataColumn("Designer4Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner4Regist2)
            Me.columnDesigner4Num2 = New Global.System.Data.DataColumn("Designer4Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner4Num2)
            Me.columnDesigner4OfficeName = New Global.System.Data.DataColumn("Designer4OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner4OfficeName)
            Me.columnDesigner4Mail = New Global.System.Data.DataColumn("Designer4Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner4Mail)
            Me.columnDesigner4Address1 = New Global.System.Data.DataColumn("Designer4Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner4Address1)
            Me.columnDesigner4Address2 = New Global.System.Data.DataColumn("Designer4Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner4Address2)
            Me.columnDesigner4Tel = New Global.System.Data.DataColumn("Designer4Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner4Tel)
            Me.columnDesigner4Books = New Global.System.Data.DataColumn("Designer4Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDesigner4Books)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Public Function NewTable12Row() As Table12Row
            Return CType(Me.NewRow,Table12Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table12Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table12Row)
        End Function
        
    End Class
    
End Class
