Imports System.Data.Odbc
Imports System.Data.OleDb
Imports C1.Win.C1FlexGrid

Partial Public Class AppliForm01

	Inherits System.Windows.Forms.Form

	'物件登録------------------------------------------------------------------------
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart30()
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer5Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer5Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer5Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer5Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer5Quolification", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer5Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer5Quolification1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer5Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer5sw", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer5sw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer5sw1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer5sw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer6Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer6Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer6Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer6Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer6Quolification", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer6Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer6Quolification1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer6Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer6sw", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer6sw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer6sw1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer6sw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Name1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Name11", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Name1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Name2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Name21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Name3", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Name3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Name31", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Name3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Quolification1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Quolification1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Quolification11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Quolification1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Quolification2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Quolification2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Quolification21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Quolification2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Quolification3", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Quolification3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Quolification31", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Quolification3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7sw", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7sw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7sw1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7sw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Name1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Name11", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Name1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Name2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Name21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Name3", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Name3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Name31", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Name3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Quolification1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Quolification1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Quolification11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Quolification1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Quolification2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Quolification2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Quolification21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Quolification2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Quolification3", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Quolification3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Quolification31", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Quolification3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8sw", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8sw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8sw1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8sw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerKana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerKana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOffice", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOffice1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreQuolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreTel", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO Table2(HousingID, OwnerKana, OwnerName, OwnerMail, OwnerAddress1, Own" & _
                                             "erAddress2, OwnerTel, RepreQuolification, RepreRegist1, RepreNum1, RepreName, Rep" & _
                                             "reOffice, RepreRegist2, RepreNum2, RepreOfficeName, RepreMail, RepreAddress1, Rep" & _
                                             "reAddress2, RepreTel, Designer1Quolification, Designer1Regist1, Designer1Num1, D" & _
                                             "esigner1Name, Designer1Office, Designer1Regist2, Designer1Num2, Designer1OfficeN" & _
                                             "ame, Designer1Mail, Designer1Address1, Designer1Address2, Designer1Tel, Designer" & _
                                             "1Books, Designer2Quolification, Designer2Regist1, Designer2Num1, Designer2Name, " & _
                                             "Designer2Office, Designer2Regist2, Designer2Num2, Designer2OfficeName, Designer2" & _
                                             "Mail, Designer2Address1, Designer2Address2, Designer2Tel, Designer2Books, Designe" & _
                                             "r3Quolification, Designer3Regist1, Designer3Num1, Designer3Name, Designer3Office," & _
                                             " Designer3Regist2, Designer3Num2, Designer3OfficeName, Designer3Mail, Designer3Ad" & _
                                             "dress1, Designer3Address2, Designer3Tel, Designer3Books, Designer4Quolification, D" & _
                                             "esigner4Regist1, Designer4Num1, Designer4Name, Designer4Office, Designer4Regist2," & _
                                             " Designer4Num2, Designer4OfficeName, Designer4Mail, Designer4Address1, Designer4A" & _
                                             "ddress2, Designer4Tel, Designer4Books, Designer5sw, Designer5Name, Designer5Quoli" & _
                                             "fication, Designer6sw, Designer6Name, Designer6Quolification, Designer7sw, Design" & _
                                             "er7Name1, Designer7Quolification1, Designer7Name2, Designer7Quolification2, Desig" & _
                                             "ner7Name3, Designer7Quolification3, Designer8sw, Designer8Name1, Designer8Quolific" & _
                                             "ation1, Designer8Name2, Designer8Quolification2, Designer8Name3, Designer8Quolifi" & _
                                             "cation3) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                                             "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                                             "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                                             "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                                             "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerKana", System.Data.OleDb.OleDbType.VarWChar, 64, "OwnerKana"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerName", System.Data.OleDb.OleDbType.VarWChar, 64, "OwnerName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerMail", System.Data.OleDb.OleDbType.VarWChar, 8, "OwnerMail"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "OwnerAddress1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "OwnerAddress2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerTel", System.Data.OleDb.OleDbType.VarWChar, 15, "OwnerTel"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, "RepreQuolification"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, "RepreRegist1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "RepreNum1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreName", System.Data.OleDb.OleDbType.VarWChar, 20, "RepreName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreOffice", System.Data.OleDb.OleDbType.VarWChar, 4, "RepreOffice"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, "RepreRegist2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "RepreNum2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "RepreOfficeName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreMail", System.Data.OleDb.OleDbType.VarWChar, 8, "RepreMail"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "RepreAddress1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "RepreAddress2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreTel", System.Data.OleDb.OleDbType.VarWChar, 15, "RepreTel"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer1Quolification"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Designer1Regist1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer1Num1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Designer1Name"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer1Office"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer1Regist2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer1Num2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Designer1OfficeName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer1Mail"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer1Address1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Designer1Address2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Designer1Tel"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Designer1Books"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer2Quolification"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Designer2Regist1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer2Num1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Designer2Name"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer2Office"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer2Regist2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer2Num2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Designer2OfficeName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer2Mail"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer2Address1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Designer2Address2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Designer2Tel"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Designer2Books"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer3Quolification"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Designer3Regist1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer3Num1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Designer3Name"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer3Office"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer3Regist2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer3Num2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Designer3OfficeName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer3Mail"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer3Address1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Designer3Address2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Designer3Tel"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Designer3Books"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer4Quolification"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Designer4Regist1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer4Num1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Designer4Name"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer4Office"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer4Regist2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer4Num2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Designer4OfficeName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer4Mail"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer4Address1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Designer4Address2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Designer4Tel"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Designer4Books"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer5sw", System.Data.OleDb.OleDbType.SmallInt, 0, "Designer5sw"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer5Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer5Name"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer5Quolification", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer5Quolification"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer6sw", System.Data.OleDb.OleDbType.SmallInt, 0, "Designer6sw"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer6Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer6Name"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer6Quolification", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer6Quolification"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer7sw", System.Data.OleDb.OleDbType.SmallInt, 0, "Designer7sw"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer7Name1", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer7Name1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer7Quolification1", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer7Quolification1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer7Name2", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer7Name2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer7Quolification2", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer7Quolification2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer7Name3", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer7Name3"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer7Quolification3", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer7Quolification3"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer8sw", System.Data.OleDb.OleDbType.SmallInt, 0, "Designer8sw"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer8Name1", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer8Name1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer8Quolification1", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer8Quolification1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer8Name2", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer8Name2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer8Quolification2", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer8Quolification2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer8Name3", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer8Name3"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer8Quolification3", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer8Quolification3"))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT ID, HousingID, OwnerKana, OwnerName, OwnerMail, OwnerAddress1, OwnerAddress2, OwnerTel, " & _
                                             "RepreQuolification, RepreRegist1, RepreNum1, RepreName, RepreOffice, RepreRegist2, RepreNum2, RepreOfficeName, RepreMail, RepreAddress1, RepreAddress2, RepreTel, " & _
                                             "Designer1Quolification, Designer1Regist1, Designer1Num1, Designer1Name, Designer1Office, Designer1Regist2, Designer1Num2, Designer1OfficeName, Designer1Mail, Designer1Address1, Designer1Address2, Designer1Tel, Designer1Books, " & _
                                             "Designer2Quolification, Designer2Regist1, Designer2Num1, Designer2Name, Designer2Office, Designer2Regist2, Designer2Num2, Designer2OfficeName, Designer2Mail, Designer2Address1, Designer2Address2, Designer2Tel, Designer2Books, " & _
                                             "Designer3Quolification, Designer3Regist1, Designer3Num1, Designer3Name, Designer3Office, Designer3Regist2, Designer3Num2, Designer3OfficeName, Designer3Mail, Designer3Address1, Designer3Address2, Designer3Tel, Designer3Books, " & _
                                             "Designer4Quolification, Designer4Regist1, Designer4Num1, Designer4Name, Designer4Office, Designer4Regist2, Designer4Num2, Designer4OfficeName, Designer4Mail, Designer4Address1, Designer4Address2, Designer4Tel, Designer4Books, " & _
                                             "Designer5sw, Designer5Name, Designer5Quolification, Designer6sw, Designer6Name, Designer6Quolification, " & _
                                             "Designer7sw, Designer7Name1, Designer7Quolification1, Designer7Name2, Designer7Quolification2, Designer7Name3, Designer7Quolification3, " & _
                                             "Designer8sw, Designer8Name1, Designer8Quolification1, Designer8Name2, Designer8Quolification2, Designer8Name3, Designer8Quolification3 " & _
                                             "FROM Table2 ORDER BY HousingID"
        Me.OleDbSelectCommand2.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE Table2 SET HousingID = ?, OwnerKana = ?, OwnerName = ?, OwnerMail = ?, OwnerAddress1 = ?, OwnerAddress2 = ?, OwnerTel = ?, " & _
                                             "RepreQuolification = ?, RepreRegist1 = ?, RepreNum1 = ?, RepreName = ?, RepreOffice = ?, RepreRegist2 = ?, RepreNum2 = ?, RepreOfficeName = ?, RepreMail = ?, RepreAddress1 = ?, RepreAddress2 = ?, RepreTel = ?, " & _
                                             "Designer1Quolification = ?, Designer1Regist1 = ?, Designer1Num1 = ?, Designer1Name = ?, Designer1Office = ?, Designer1Regist2 = ?, Designer1Num2 = ?, Designer1OfficeName = ?, Designer1Mail = ?, Designer1Address1 = ?, Designer1Address2 = ?, Designer1Tel = ?, Designer1Books = ?, " & _
                                             "Designer2Quolification = ?, Designer2Regist1 = ?, Designer2Num1 = ?, Designer2Name = ?, Designer2Office = ?, Designer2Regist2 = ?, Designer2Num2 = ?, Designer2OfficeName = ?, Designer2Mail = ?, Designer2Address1 = ?, Designer2Address2 = ?, Designer2Tel = ?, Designer2Books = ?, " & _
                                             "Designer3Quolification = ?, Designer3Regist1 = ?, Designer3Num1 = ?, Designer3Name = ?, Designer3Office = ?, Designer3Regist2 = ?, Designer3Num2 = ?, Designer3OfficeName = ?, Designer3Mail = ?, Designer3Address1 = ?, Designer3Address2 = ?, Designer3Tel = ?, Designer3Books = ?, " & _
                                             "Designer4Quolification = ?, Designer4Regist1 = ?, Designer4Num1 = ?, Designer4Name = ?, Designer4Office = ?, Designer4Regist2 = ?, Designer4Num2 = ?, Designer4OfficeName = ?, Designer4Mail = ?, Designer4Address1 = ?, Designer4Address2 = ?, Designer4Tel = ?, Designer4Books = ?, " & _
                                             "Designer5sw = ?, Designer5Name = ?, Designer5Quolification = ?, Designer6sw = ?, Designer6Name = ?, Designer6Quolification = ?, " & _
                                             "Designer7sw = ?, Designer7Name1 = ?, Designer7Quolification1 = ?, Designer7Name2 = ?, Designer7Quolification2 = ?, Designer7Name3 = ?, Designer7Quolification3 = ?, " & _
                                             "Designer8sw = ?, Designer8Name1 = ?, Designer8Quolification1 = ?, Designer8Name2 = ?, Designer8Quolification2 = ?, Designer8Name3 = ?, Designer8Quolification3 = ? " & _
                                             "WHERE (ID = ?) AND " & _
                                             "(Designer1Address1 = ? OR ? IS NULL AND Designer1Address1 IS NULL) AND " & _
                                             "(Designer1Address2 = ? OR ? IS NULL AND Designer1Address2 IS NULL) AND " & _
                                             "(Designer1Books = ? OR ? IS NULL AND Designer1Books IS NULL) AND " & _
                                             "(Designer1Mail = ? OR ? IS NULL AND Designer1Mail IS NULL) AND " & _
                                             "(Designer1Name = ? OR ? IS NULL AND Designer1Name IS NULL) AND " & _
                                             "(Designer1Num1 = ? OR ? IS NULL AND Designer1Num1 IS NULL) AND " & _
                                             "(Designer1Num2 = ? OR ? IS NULL AND Designer1Num2 IS NULL) AND " & _
                                             "(Designer1Office = ? OR ? IS NULL AND Designer1Office IS NULL) AND " & _
                                             "(Designer1OfficeName = ? OR ? IS NULL AND Designer1OfficeName IS NULL) AND " & _
                                             "(Designer1Quolification = ? OR ? IS NULL AND Designer1Quolification IS NULL) AND " & _
                                             "(Designer1Regist1 = ? OR ? IS NULL AND Designer1Regist1 IS NULL) AND " & _
                                             "(Designer1Regist2 = ? OR ? IS NULL AND Designer1Regist2 IS NULL) AND " & _
                                             "(Designer1Tel = ? OR ? IS NULL AND Designer1Tel IS NULL) AND " & _
                                             "(Designer2Address1 = ? OR ? IS NULL AND Designer2Address1 IS NULL) AND " & _
                                             "(Designer2Address2 = ? OR ? IS NULL AND Designer2Address2 IS NULL) AND " & _
                                             "(Designer2Books = ? OR ? IS NULL AND Designer2Books IS NULL) AND " & _
                                             "(Designer2Mail = ? OR ? IS NULL AND Designer2Mail IS NULL) AND " & _
                                             "(Designer2Name = ? OR ? IS NULL AND Designer2Name IS NULL) AND " & _
                                             "(Designer2Num1 = ? OR ? IS NULL AND Designer2Num1 IS NULL) AND " & _
                                             "(Designer2Num2 = ? OR ? IS NULL AND Designer2Num2 IS NULL) AND " & _
                                             "(Designer2Office = ? OR ? IS NULL AND Designer2Office IS NULL) AND " & _
                                             "(Designer2OfficeName = ? OR ? IS NULL AND Designer2OfficeName IS NULL) AND " & _
                                             "(Designer2Quolification = ? OR ? IS NULL AND Designer2Quolification IS NULL) AND " & _
                                             "(Designer2Regist1 = ? OR ? IS NULL AND Designer2Regist1 IS NULL) AND " & _
                                             "(Designer2Regist2 = ? OR ? IS NULL AND Designer2Regist2 IS NULL) AND " & _
                                             "(Designer2Tel = ? OR ? IS NULL AND Designer2Tel IS NULL) AND " & _
                                             "(Designer3Address1 = ? OR ? IS NULL AND Designer3Address1 IS NULL) AND " & _
                                             "(Designer3Address2 = ? OR ? IS NULL AND Designer3Address2 IS NULL) AND " & _
                                             "(Designer3Books = ? OR ? IS NULL AND Designer3Books IS NULL) AND " & _
                                             "(Designer3Mail = ? OR ? IS NULL AND Designer3Mail IS NULL) AND " & _
                                             "(Designer3Name = ? OR ? IS NULL AND Designer3Name IS NULL) AND " & _
                                             "(Designer3Num1 = ? OR ? IS NULL AND Designer3Num1 IS NULL) AND " & _
                                             "(Designer3Num2 = ? OR ? IS NULL AND Designer3Num2 IS NULL) AND " & _
                                             "(Designer3Office = ? OR ? IS NULL AND Designer3Office IS NULL) AND " & _
                                             "(Designer3OfficeName = ? OR ? IS NULL AND Designer3OfficeName IS NULL) AND " & _
                                             "(Designer3Quolification = ? OR ? IS NULL AND Designer3Quolification IS NULL) AND " & _
                                             "(Designer3Regist1 = ? OR ? IS NULL AND Designer3Regist1 IS NULL) AND " & _
                                             "(Designer3Regist2 = ? OR ? IS NULL AND Designer3Regist2 IS NULL) AND " & _
                                             "(Designer3Tel = ? OR ? IS NULL AND Designer3Tel IS NULL) AND " & _
                                             "(Designer4Address1 = ? OR ? IS NULL AND Designer4Address1 IS NULL) AND " & _
                                             "(Designer4Address2 = ? OR ? IS NULL AND Designer4Address2 IS NULL) AND " & _
                                             "(Designer4Books = ? OR ? IS NULL AND Designer4Books IS NULL) AND " & _
                                             "(Designer4Mail = ? OR ? IS NULL AND Designer4Mail IS NULL) AND " & _
                                             "(Designer4Name = ? OR ? IS NULL AND Designer4Name IS NULL) AND " & _
                                             "(Designer4Num1 = ? OR ? IS NULL AND Designer4Num1 IS NULL) AND " & _
                                             "(Designer4Num2 = ? OR ? IS NULL AND Designer4Num2 IS NULL) AND " & _
                                             "(Designer4Office = ? OR ? IS NULL AND Designer4Office IS NULL) AND " & _
                                             "(Designer4OfficeName = ? OR ? IS NULL AND Designer4OfficeName IS NULL) AND " & _
                                             "(Designer4Quolification = ? OR ? IS NULL AND Designer4Quolification IS NULL) AND " & _
                                             "(Designer4Regist1 = ? OR ? IS NULL AND Designer4Regist1 IS NULL) AND " & _
                                             "(Designer4Regist2 = ? OR ? IS NULL AND Designer4Regist2 IS NULL) AND " & _
                                             "(Designer4Tel = ? OR ? IS NULL AND Designer4Tel IS NULL) AND " & _
                                             "(Designer5Name = ? OR ? IS NULL AND Designer5Name IS NULL) AND " & _
                                             "(Designer5Quolification = ? OR ? IS NULL AND Designer5Quolification IS NULL) AND " & _
                                             "(Designer5sw = ? OR ? IS NULL AND Designer5sw IS NULL) AND " & _
                                             "(Designer6Name = ? OR ? IS NULL AND Designer6Name IS NULL) AND " & _
                                             "(Designer6Quolification = ? OR ? IS NULL AND Designer6Quolification IS NULL) AND " & _
                                             "(Designer6sw = ? OR ? IS NULL AND Designer6sw IS NULL) AND " & _
                                             "(Designer7Name1 = ? OR ? IS NULL AND Designer7Name1 IS NULL) AND " & _
                                             "(Designer7Name2 = ? OR ? IS NULL AND Designer7Name2 IS NULL) AND " & _
                                             "(Designer7Name3 = ? OR ? IS NULL AND Designer7Name3 IS NULL) AND " & _
                                             "(Designer7Quolification1 = ? OR ? IS NULL AND Designer7Quolification1 IS NULL) AND " & _
                                             "(Designer7Quolification2 = ? OR ? IS NULL AND Designer7Quolification2 IS NULL) AND " & _
                                             "(Designer7Quolification3 = ? OR ? IS NULL AND Designer7Quolification3 IS NULL) AND " & _
                                             "(Designer7sw = ? OR ? IS NULL AND Designer7sw IS NULL) AND " & _
                                             "(Designer8Name1 = ? OR ? IS NULL AND Designer8Name1 IS NULL) AND " & _
                                             "(Designer8Name2 = ? OR ? IS NULL AND Designer8Name2 IS NULL) AND " & _
                                             "(Designer8Name3 = ? OR ? IS NULL AND Designer8Name3 IS NULL) AND " & _
                                             "(Designer8Quolification1 = ? OR ? IS NULL AND Designer8Quolification1 IS NULL) AND " & _
                                             "(Designer8Quolification2 = ? OR ? IS NULL AND Designer8Quolification2 IS NULL) AND " & _
                                             "(Designer8Quolification3 = ? OR ? IS NULL AND Designer8Quolification3 IS NULL) AND " & _
                                             "(Designer8sw = ? OR ? IS NULL AND Designer8sw IS NULL) AND " & _
                                             "(HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND " & _
                                             "(OwnerAddress1 = ? OR ? IS NULL AND OwnerAddress1 IS NULL) AND " & _
                                             "(OwnerAddress2 = ? OR ? IS NULL AND OwnerAddress2 IS NULL) AND " & _
                                             "(OwnerKana = ? OR ? IS NULL AND OwnerKana IS NULL) AND " & _
                                             "(OwnerMail = ? OR ? IS NULL AND OwnerMail IS NULL) AND " & _
                                             "(OwnerName = ? OR ? IS NULL AND OwnerName IS NULL) AND " & _
                                             "(OwnerTel = ? OR ? IS NULL AND OwnerTel IS NULL) AND " & _
                                             "(RepreAddress1 = ? OR ? IS NULL AND RepreAddress1 IS NULL) AND " & _
                                             "(RepreAddress2 = ? OR ? IS NULL AND RepreAddress2 IS NULL) AND " & _
                                             "(RepreMail = ? OR ? IS NULL AND RepreMail IS NULL) AND " & _
                                             "(RepreName = ? OR ? IS NULL AND RepreName IS NULL) AND " & _
                                             "(RepreNum1 = ? OR ? IS NULL AND RepreNum1 IS NULL) AND " & _
                                             "(RepreNum2 = ? OR ? IS NULL AND RepreNum2 IS NULL) AND " & _
                                             "(RepreOffice = ? OR ? IS NULL AND RepreOffice IS NULL) AND " & _
                                             "(RepreOfficeName = ? OR ? IS NULL AND RepreOfficeName IS NULL) AND " & _
                                             "(RepreQuolification = ? OR ? IS NULL AND RepreQuolification IS NULL) AND " & _
                                             "(RepreRegist1 = ? OR ? IS NULL AND RepreRegist1 IS NULL) AND " & _
                                             "(RepreRegist2 = ? OR ? IS NULL AND RepreRegist2 IS NULL) AND " & _
                                             "(RepreTel = ? OR ? IS NULL AND RepreTel IS NULL)"
        Me.OleDbUpdateCommand2.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerKana", System.Data.OleDb.OleDbType.VarWChar, 64, "OwnerKana"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerName", System.Data.OleDb.OleDbType.VarWChar, 64, "OwnerName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerMail", System.Data.OleDb.OleDbType.VarWChar, 8, "OwnerMail"))
    End Sub

End Class
