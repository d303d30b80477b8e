Partial Public Class dsShinseikun
    Inherits DataSet
    
    Partial Public Class Table2DataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnID = New DataColumn("ID", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New DataColumn("HousingID", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnOwnerKana = New DataColumn("OwnerKana", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerKana)
            Me.columnOwnerName = New DataColumn("OwnerName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerName)
            Me.columnOwnerMail = New DataColumn("OwnerMail", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerMail)
            Me.columnOwnerAddress1 = New DataColumn("OwnerAddress1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerAddress1)
            Me.columnOwnerAddress2 = New DataColumn("OwnerAddress2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerAddress2)
            Me.columnOwnerTel = New DataColumn("OwnerTel", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerTel)
            Me.columnRepreQuolification = New DataColumn("RepreQuolification", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreQuolification)
            Me.columnRepreRegist1 = New DataColumn("RepreRegist1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreRegist1)
            Me.columnRepreNum1 = New DataColumn("RepreNum1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreNum1)
            Me.columnRepreName = New DataColumn("RepreName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreName)
            Me.columnRepreOffice = New DataColumn("RepreOffice", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreOffice)
            Me.columnRepreRegist2 = New DataColumn("RepreRegist2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreRegist2)
            Me.columnRepreNum2 = New DataColumn("RepreNum2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreNum2)
            Me.columnRepreOfficeName = New DataColumn("RepreOfficeName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreOfficeName)
            Me.columnRepreMail = New DataColumn("RepreMail", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreMail)
            Me.columnRepreAddress1 = New DataColumn("RepreAddress1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreAddress1)
            Me.columnRepreAddress2 = New DataColumn("RepreAddress2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreAddress2)
            Me.columnRepreTel = New DataColumn("RepreTel", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreTel)
            Me.columnDesigner1Quolification = New DataColumn("Designer1Quolification", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Quolification)
            Me.columnDesigner1Regist1 = New DataColumn("Designer1Regist1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Regist1)
            Me.columnDesigner1Num1 = New DataColumn("Designer1Num1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Num1)
            Me.columnDesigner1Name = New DataColumn("Designer1Name", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Name)
            Me.columnDesigner1Office = New DataColumn("Designer1Office", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Office)
            Me.columnDesigner1Regist2 = New DataColumn("Designer1Regist2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Regist2)
            Me.columnDesigner1Num2 = New DataColumn("Designer1Num2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Num2)
            Me.columnDesigner1OfficeName = New DataColumn("Designer1OfficeName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1OfficeName)
            Me.columnDesigner1Mail = New DataColumn("Designer1Mail", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Mail)
            Me.columnDesigner1Address1 = New DataColumn("Designer1Address1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Address1)
            Me.columnDesigner1Address2 = New DataColumn("Designer1Address2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Address2)
            Me.columnDesigner1Tel = New DataColumn("Designer1Tel", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Tel)
            Me.columnDesigner1Books = New DataColumn("Designer1Books", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner1Books)
            Me.columnDesigner2Quolification = New DataColumn("Designer2Quolification", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Quolification)
            Me.columnDesigner2Regist1 = New DataColumn("Designer2Regist1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Regist1)
            Me.columnDesigner2Num1 = New DataColumn("Designer2Num1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Num1)
            Me.columnDesigner2Name = New DataColumn("Designer2Name", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Name)
            Me.columnDesigner2Office = New DataColumn("Designer2Office", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Office)
            Me.columnDesigner2Regist2 = New DataColumn("Designer2Regist2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Regist2)
            Me.columnDesigner2Num2 = New DataColumn("Designer2Num2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Num2)
            Me.columnDesigner2OfficeName = New DataColumn("Designer2OfficeName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2OfficeName)
            Me.columnDesigner2Mail = New DataColumn("Designer2Mail", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Mail)
            Me.columnDesigner2Address1 = New DataColumn("Designer2Address1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Address1)
            Me.columnDesigner2Address2 = New DataColumn("Designer2Address2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Address2)
            Me.columnDesigner2Tel = New DataColumn("Designer2Tel", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Tel)
            Me.columnDesigner2Books = New DataColumn("Designer2Books", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2Books)
            Me.columnDesigner3Quolification = New DataColumn("Designer3Quolification", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Quolification)
            Me.columnDesigner3Regist1 = New DataColumn("Designer3Regist1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Regist1)
            Me.columnDesigner3Num1 = New DataColumn("Designer3Num1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Num1)
            Me.columnDesigner3Name = New DataColumn("Designer3Name", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Name)
            Me.columnDesigner3Office = New DataColumn("Designer3Office", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Office)
            Me.columnDesigner3Regist2 = New DataColumn("Designer3Regist2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Regist2)
            Me.columnDesigner3Num2 = New DataColumn("Designer3Num2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Num2)
            Me.columnDesigner3OfficeName = New DataColumn("Designer3OfficeName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3OfficeName)
            Me.columnDesigner3Mail = New DataColumn("Designer3Mail", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Mail)
            Me.columnDesigner3Address1 = New DataColumn("Designer3Address1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Address1)
            Me.columnDesigner3Address2 = New DataColumn("Designer3Address2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Address2)
            Me.columnDesigner3Tel = New DataColumn("Designer3Tel", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Tel)
            Me.columnDesigner3Books = New DataColumn("Designer3Books", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner3Books)
            Me.columnDesigner4Quolification = New DataColumn("Designer4Quolification", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Quolification)
            Me.columnDesigner4Regist1 = New DataColumn("Designer4Regist1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Regist1)
            Me.columnDesigner4Num1 = New DataColumn("Designer4Num1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Num1)
            Me.columnDesigner4Name = New DataColumn("Designer4Name", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Name)
            Me.columnDesigner4Office = New DataColumn("Designer4Office", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Office)
            Me.columnDesigner4Regist2 = New DataColumn("Designer4Regist2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Regist2)
            Me.columnDesigner4Num2 = New DataColumn("Designer4Num2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Num2)
            Me.columnDesigner4OfficeName = New DataColumn("Designer4OfficeName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4OfficeName)
            Me.columnDesigner4Mail = New DataColumn("Designer4Mail", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Mail)
            Me.columnDesigner4Address1 = New DataColumn("Designer4Address1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Address1)
            Me.columnDesigner4Address2 = New DataColumn("Designer4Address2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Address2)
            Me.columnDesigner4Tel = New DataColumn("Designer4Tel", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Tel)
            Me.columnDesigner4Books = New DataColumn("Designer4Books", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner4Books)
            Me.columnDesigner5sw = New DataColumn("Designer5sw", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner5sw)
            Me.columnDesigner5Name = New DataColumn("Designer5Name", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner5Name)
            Me.columnDesigner5Quolification = New DataColumn("Designer5Quolification", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner5Quolification)
            Me.columnDesigner6sw = New DataColumn("Designer6sw", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner6sw)
            Me.columnDesigner6Name = New DataColumn("Designer6Name", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner6Name)
            Me.columnDesigner6Quolification = New DataColumn("Designer6Quolification", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner6Quolification)
            Me.columnDesigner7sw = New DataColumn("Designer7sw", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner7sw)
            Me.columnDesigner7Name1 = New DataColumn("Designer7Name1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner7Name1)
            Me.columnDesigner7Quolification1 = New DataColumn("Designer7Quolification1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner7Quolification1)
            Me.columnDesigner7Name2 = New DataColumn("Designer7Name2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner7Name2)
            Me.columnDesigner7Quolification2 = New DataColumn("Designer7Quolification2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner7Quolification2)
            Me.columnDesigner7Name3 = New DataColumn("Designer7Name3", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner7Name3)
            Me.columnDesigner7Quolification3 = New DataColumn("Designer7Quolification3", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner7Quolification3)
            Me.columnDesigner8sw = New DataColumn("Designer8sw", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner8sw)
            Me.columnDesigner8Name1 = New DataColumn("Designer8Name1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner8Name1)
            Me.columnDesigner8Quolification1 = New DataColumn("Designer8Quolification1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner8Quolification1)
            Me.columnDesigner8Name2 = New DataColumn("Designer8Name2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner8Name2)
            Me.columnDesigner8Quolification2 = New DataColumn("Designer8Quolification2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner8Quolification2)
            Me.columnDesigner8Name3 = New DataColumn("Designer8Name3", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner8Name3)
            Me.columnDesigner8Quolification3 = New DataColumn("Designer8Quolification3", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner8Quolification3)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, True))
            Me.columnID.AutoIncrement = True
            Me.columnID.AllowDBNull = False
            Me.columnID.Unique = True
        End Sub
        
        Public Function NewTable2Row() As Table2Row
            Return CType(Me.NewRow, Table2Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New Table2Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(Table2Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Table2RowChanged(Me, New Table2RowChangeEvent(CType(e.Row, Table2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Table2RowChanging(Me, New Table2RowChangeEvent(CType(e.Row, Table2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Table2RowDeleted(Me, New Table2RowChangeEvent(CType(e.Row, Table2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Table2RowDeleting(Me, New Table2RowChangeEvent(CType(e.Row, Table2Row), e.Action))
        End Sub
        
        Public Sub RemoveTable2Row(ByVal row As Table2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table2Row
        Inherits DataRow
        
        Private tableTable2 As Table2DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable2 = CType(Me.Table, Table2DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTable2.IDColumn), Integer)
            End Get
            Set
                Me(Me.tableTable2.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable2.HousingIDColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property OwnerKana() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.OwnerKanaColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.OwnerKanaColumn) = value
            End Set
        End Property
        
        Public Property OwnerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.OwnerNameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.OwnerNameColumn) = value
            End Set
        End Property
        
        Public Property OwnerMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.OwnerMailColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.OwnerMailColumn) = value
            End Set
        End Property
        
        Public Property OwnerAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.OwnerAddress1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.OwnerAddress1Column) = value
            End Set
        End Property
        
        Public Property OwnerAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.OwnerAddress2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.OwnerAddress2Column) = value
            End Set
        End Property
        
        Public Property OwnerTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.OwnerTelColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.OwnerTelColumn) = value
            End Set
        End Property
        
        Public Property RepreQuolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.RepreQuolificationColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.RepreQuolificationColumn) = value
            End Set
        End Property
        
        Public Property RepreRegist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.RepreRegist1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.RepreRegist1Column) = value
            End Set
        End Property
        
        Public Property RepreNum1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.RepreNum1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.RepreNum1Column) = value
            End Set
        End Property
        
        Public Property RepreName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.RepreNameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.RepreNameColumn) = value
            End Set
        End Property
        
        Public Property RepreOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.RepreOfficeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.RepreOfficeColumn) = value
            End Set
        End Property
        
        Public Property RepreRegist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.RepreRegist2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.RepreRegist2Column) = value
            End Set
        End Property
        
        Public Property RepreNum2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.RepreNum2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.RepreNum2Column) = value
            End Set
        End Property
        
        Public Property RepreOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.RepreOfficeNameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.RepreOfficeNameColumn) = value
            End Set
        End Property
        
        Public Property RepreMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.RepreMailColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.RepreMailColumn) = value
            End Set
        End Property
        
        Public Property RepreAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.RepreAddress1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.RepreAddress1Column) = value
            End Set
        End Property
        
        Public Property RepreAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.RepreAddress2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.RepreAddress2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
