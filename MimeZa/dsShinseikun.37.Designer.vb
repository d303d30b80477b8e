Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table82Row
        Inherits Global.System.Data.DataRow
        
        Public Property Designer4Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable82.Designer4Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable82.Designer4Address2Column) = value
            End Set
        End Property
        
        Public Property Designer4Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable82.Designer4TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable82.Designer4TelColumn) = value
            End Set
        End Property
        
        Public Property Designer4Books() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable82.Designer4BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable82.Designer4BooksColumn) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.tableTable82.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.tableTable82.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerKanaNull() As Boolean
            Return Me.IsNull(Me.tableTable82.OwnerKanaColumn)
        End Function
        
        Public Sub SetOwnerKanaNull()
            Me(Me.tableTable82.OwnerKanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerNameNull() As Boolean
            Return Me.IsNull(Me.tableTable82.OwnerNameColumn)
        End Function
        
        Public Sub SetOwnerNameNull()
            Me(Me.tableTable82.OwnerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerMailNull() As Boolean
            Return Me.IsNull(Me.tableTable82.OwnerMailColumn)
        End Function
        
        Public Sub SetOwnerMailNull()
            Me(Me.tableTable82.OwnerMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerAddress1Null() As Boolean
            Return Me.IsNull(Me.tableTable82.OwnerAddress1Column)
        End Function
        
        Public Sub SetOwnerAddress1Null()
            Me(Me.tableTable82.OwnerAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerAddress2Null() As Boolean
            Return Me.IsNull(Me.tableTable82.OwnerAddress2Column)
        End Function
        
        Public Sub SetOwnerAddress2Null()
            Me(Me.tableTable82.OwnerAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerTelNull() As Boolean
            Return Me.IsNull(Me.tableTable82.OwnerTelColumn)
        End Function
        
        Public Sub SetOwnerTelNull()
            Me(Me.tableTable82.OwnerTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreQuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable82.RepreQuolificationColumn)
        End Function
        
        Public Sub SetRepreQuolificationNull()
            Me(Me.tableTable82.RepreQuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreRegist1Null() As Boolean
            Return Me.IsNull(Me.tableTable82.RepreRegist1Column)
        End Function
        
        Public Sub SetRepreRegist1Null()
            Me(Me.tableTable82.RepreRegist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreNum1Null() As Boolean
            Return Me.IsNull(Me.tableTable82.RepreNum1Column)
        End Function
        
        Public Sub SetRepreNum1Null()
            Me(Me.tableTable82.RepreNum1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreNameNull() As Boolean
            Return Me.IsNull(Me.tableTable82.RepreNameColumn)
        End Function
        
        Public Sub SetRepreNameNull()
            Me(Me.tableTable82.RepreNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreOfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable82.RepreOfficeColumn)
        End Function
        
        Public Sub SetRepreOfficeNull()
            Me(Me.tableTable82.RepreOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreRegist2Null() As Boolean
            Return Me.IsNull(Me.tableTable82.RepreRegist2Column)
        End Function
        
        Public Sub SetRepreRegist2Null()
            Me(Me.tableTable82.RepreRegist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreNum2Null() As Boolean
            Return Me.IsNull(Me.tableTable82.RepreNum2Column)
        End Function
        
        Public Sub SetRepreNum2Null()
            Me(Me.tableTable82.RepreNum2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreOfficeNameNull() As Boolean
            Return Me.IsNull(Me.tableTable82.RepreOfficeNameColumn)
        End Function
        
        Public Sub SetRepreOfficeNameNull()
            Me(Me.tableTable82.RepreOfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreMailNull() As Boolean
            Return Me.IsNull(Me.tableTable82.RepreMailColumn)
        End Function
        
        Public Sub SetRepreMailNull()
            Me(Me.tableTable82.RepreMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreAddress1Null() As Boolean
            Return Me.IsNull(Me.tableTable82.RepreAddress1Column)
        End Function
        
        Public Sub SetRepreAddress1Null()
            Me(Me.tableTable82.RepreAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreAddress2Null() As Boolean
            Return Me.IsNull(Me.tableTable82.RepreAddress2Column)
        End Function
        
        Public Sub SetRepreAddress2Null()
            Me(Me.tableTable82.RepreAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreTelNull() As Boolean
            Return Me.IsNull(Me.tableTable82.RepreTelColumn)
        End Function
        
        Public Sub SetRepreTelNull()
            Me(Me.tableTable82.RepreTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1QuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer1QuolificationColumn)
        End Function
        
        Public Sub SetDesigner1QuolificationNull()
            Me(Me.tableTable82.Designer1QuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Regist1Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer1Regist1Column)
        End Function
        
        Public Sub SetDesigner1Regist1Null()
            Me(Me.tableTable82.Designer1Regist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Num1Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer1Num1Column)
        End Function
        
        Public Sub SetDesigner1Num1Null()
            Me(Me.tableTable82.Designer1Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1NameNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer1NameColumn)
        End Function
        
        Public Sub SetDesigner1NameNull()
            Me(Me.tableTable82.Designer1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1OfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer1OfficeColumn)
        End Function
        
        Public Sub SetDesigner1OfficeNull()
            Me(Me.tableTable82.Designer1OfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Regist2Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer1Regist2Column)
        End Function
        
        Public Sub SetDesigner1Regist2Null()
            Me(Me.tableTable82.Designer1Regist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Num2Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer1Num2Column)
        End Function
        
        Public Sub SetDesigner1Num2Null()
            Me(Me.tableTable82.Designer1Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1OfficeNameNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer1OfficeNameColumn)
        End Function
        
        Public Sub SetDesigner1OfficeNameNull()
            Me(Me.tableTable82.Designer1OfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1MailNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer1MailColumn)
        End Function
        
        Public Sub SetDesigner1MailNull()
            Me(Me.tableTable82.Designer1MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Address1Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer1Address1Column)
        End Function
        
        Public Sub SetDesigner1Address1Null()
            Me(Me.tableTable82.Designer1Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Address2Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer1Address2Column)
        End Function
        
        Public Sub SetDesigner1Address2Null()
            Me(Me.tableTable82.Designer1Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1TelNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer1TelColumn)
        End Function
        
        Public Sub SetDesigner1TelNull()
            Me(Me.tableTable82.Designer1TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1BooksNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer1BooksColumn)
        End Function
        
        Public Sub SetDesigner1BooksNull()
            Me(Me.tableTable82.Designer1BooksColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2QuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer2QuolificationColumn)
        End Function
        
        Public Sub SetDesigner2QuolificationNull()
            Me(Me.tableTable82.Designer2QuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Regist1Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer2Regist1Column)
        End Function
        
        Public Sub SetDesigner2Regist1Null()
            Me(Me.tableTable82.Designer2Regist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Num1Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer2Num1Column)
        End Function
        
        Public Sub SetDesigner2Num1Null()
            Me(Me.tableTable82.Designer2Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2NameNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer2NameColumn)
        End Function
        
        Public Sub SetDesigner2NameNull()
            Me(Me.tableTable82.Designer2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2OfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer2OfficeColumn)
        End Function
        
        Public Sub SetDesigner2OfficeNull()
            Me(Me.tableTable82.Designer2OfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Regist2Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer2Regist2Column)
        End Function
        
        Public Sub SetDesigner2Regist2Null()
            Me(Me.tableTable82.Designer2Regist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Num2Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer2Num2Column)
        End Function
        
        Public Sub SetDesigner2Num2Null()
            Me(Me.tableTable82.Designer2Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2OfficeNameNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer2OfficeNameColumn)
        End Function
        
        Public Sub SetDesigner2OfficeNameNull()
            Me(Me.tableTable82.Designer2OfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2MailNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer2MailColumn)
        End Function
        
        Public Sub SetDesigner2MailNull()
            Me(Me.tableTable82.Designer2MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Address1Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer2Address1Column)
        End Function
        
        Public Sub SetDesigner2Address1Null()
            Me(Me.tableTable82.Designer2Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Address2Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer2Address2Column)
        End Function
        
        Public Sub SetDesigner2Address2Null()
            Me(Me.tableTable82.Designer2Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2TelNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer2TelColumn)
        End Function
        
        Public Sub SetDesigner2TelNull()
            Me(Me.tableTable82.Designer2TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2BooksNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer2BooksColumn)
        End Function
        
        Public Sub SetDesigner2BooksNull()
            Me(Me.tableTable82.Designer2BooksColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3QuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer3QuolificationColumn)
        End Function
        
        Public Sub SetDesigner3QuolificationNull()
            Me(Me.tableTable82.Designer3QuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3Regist1Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer3Regist1Column)
        End Function
        
        Public Sub SetDesigner3Regist1Null()
            Me(Me.tableTable82.Designer3Regist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3Num1Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer3Num1Column)
        End Function
        
        Public Sub SetDesigner3Num1Null()
            Me(Me.tableTable82.Designer3Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3NameNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer3NameColumn)
        End Function
        
        Public Sub SetDesigner3NameNull()
            Me(Me.tableTable82.Designer3NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3OfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer3OfficeColumn)
        End Function
        
        Public Sub SetDesigner3OfficeNull()
            Me(Me.tableTable82.Designer3OfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3Regist2Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer3Regist2Column)
        End Function
        
        Public Sub SetDesigner3Regist2Null()
            Me(Me.tableTable82.Designer3Regist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3Num2Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer3Num2Column)
        End Function
        
        Public Sub SetDesigner3Num2Null()
            Me(Me.tableTable82.Designer3Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3OfficeNameNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer3OfficeNameColumn)
        End Function
        
        Public Sub SetDesigner3OfficeNameNull()
            Me(Me.tableTable82.Designer3OfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3MailNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer3MailColumn)
        End Function
        
        Public Sub SetDesigner3MailNull()
            Me(Me.tableTable82.Designer3MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3Address1Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer3Address1Column)
        End Function
        
        Public Sub SetDesigner3Address1Null()
            Me(Me.tableTable82.Designer3Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3Address2Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer3Address2Column)
        End Function
        
        Public Sub SetDesigner3Address2Null()
            Me(Me.tableTable82.Designer3Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3TelNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer3TelColumn)
        End Function
        
        Public Sub SetDesigner3TelNull()
            Me(Me.tableTable82.Designer3TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3BooksNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer3BooksColumn)
        End Function
        
        Public Sub SetDesigner3BooksNull()
            Me(Me.tableTable82.Designer3BooksColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner4QuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer4QuolificationColumn)
        End Function
        
        Public Sub SetDesigner4QuolificationNull()
            Me(Me.tableTable82.Designer4QuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner4Regist1Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer4Regist1Column)
        End Function
        
        Public Sub SetDesigner4Regist1Null()
            Me(Me.tableTable82.Designer4Regist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner4Num1Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer4Num1Column)
        End Function
        
        Public Sub SetDesigner4Num1Null()
            Me(Me.tableTable82.Designer4Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner4NameNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer4NameColumn)
        End Function
        
        Public Sub SetDesigner4NameNull()
            Me(Me.tableTable82.Designer4NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner4OfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer4OfficeColumn)
        End Function
        
        Public Sub SetDesigner4OfficeNull()
            Me(Me.tableTable82.Designer4OfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner4Regist2Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer4Regist2Column)
        End Function
        
        Public Sub SetDesigner4Regist2Null()
            Me(Me.tableTable82.Designer4Regist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner4Num2Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer4Num2Column)
        End Function
        
        Public Sub SetDesigner4Num2Null()
            Me(Me.tableTable82.Designer4Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner4OfficeNameNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer4OfficeNameColumn)
        End Function
        
        Public Sub SetDesigner4OfficeNameNull()
            Me(Me.tableTable82.Designer4OfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner4MailNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer4MailColumn)
        End Function
        
        Public Sub SetDesigner4MailNull()
            Me(Me.tableTable82.Designer4MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner4Address1Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer4Address1Column)
        End Function
        
        Public Sub SetDesigner4Address1Null()
            Me(Me.tableTable82.Designer4Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner4Address2Null() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer4Address2Column)
        End Function
        
        Public Sub SetDesigner4Address2Null()
            Me(Me.tableTable82.Designer4Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner4TelNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer4TelColumn)
        End Function
        
        Public Sub SetDesigner4TelNull()
            Me(Me.tableTable82.Designer4TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner4BooksNull() As Boolean
            Return Me.IsNull(Me.tableTable82.Designer4BooksColumn)
        End Function
        
        Public Sub SetDesigner4BooksNull()
            Me(Me.tableTable82.Designer4BooksColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Table82RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table82Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table82Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table82Row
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
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class _Table82_1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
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
        
        Private columnConstName As Global.System.Data.DataColumn
        
        Private columnConstRegist As Global.System.Data.DataColumn
        
        Private columnConstNum As Global.System.Data.DataColumn
        
        Private columnConstOfficeName As Global.System.Data.DataColumn
        
        Private columnConstMail As Global.System.Data.DataColumn
        
        Private columnConstAddress1 As Global.System.Data.DataColumn
        
        Private columnConstAddress2 As Global.System.Data.DataColumn
        
        Private columnConstTel As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Public Event _Table82_1RowChanged As _Table82_1RowChangeEventHandler
        
        Public Event _Table82_1RowChanging As _Table82_1RowChangeEventHandler
        
        Public Event _Table82_1RowDeleted As _Table82_1RowChangeEventHandler
        
        Public Event _Table82_1RowDeleting As _Table82_1RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table82-1")
            Me.InitClass
        End Sub
        
    End Class
    
End Class
