Partial Public Class PrintForm06
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer5Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer5Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer5Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer5Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer5Quolification", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer5Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer5Quolification1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer5Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer5sw", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer5sw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer5sw1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer5sw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer6Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer6Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer6Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer6Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer6Quolification", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer6Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer6Quolification1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer6Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer6sw", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer6sw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer6sw1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer6sw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Name1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Name11", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Name1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Name2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Name21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Name3", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Name3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Name31", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Name3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Quolification1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Quolification1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Quolification11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Quolification1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Quolification2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Quolification2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Quolification21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Quolification2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Quolification3", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Quolification3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7Quolification31", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7Quolification3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7sw", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7sw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer7sw1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer7sw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Name1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Name11", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Name1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Name2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Name21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Name3", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Name3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Name31", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Name3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Quolification1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Quolification1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Quolification11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Quolification1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Quolification2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Quolification2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Quolification21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Quolification2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Quolification3", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Quolification3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8Quolification31", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8Quolification3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8sw", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8sw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer8sw1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer8sw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerKana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerKana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOffice", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOffice1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreQuolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreTel", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO Table21(HousingID, OwnerKana, OwnerName, OwnerMail, OwnerAddress1, " & _
            "OwnerAddress2, RepreQuolification, RepreRegist1, RepreNum1, RepreName, RepreOffice, " & _
            "RepreRegist2, RepreNum2, RepreOfficeName, RepreMail, RepreAddress1, RepreAddress2, RepreTel, " & _
            "Designer1Quolification, Designer1Regist1, Designer1Num1, Designer1Name, Designer1Office, " & _
            "Designer1Regist2, Designer1Num2, Designer1OfficeName, Designer1Mail, Designer1Address1, " & _
            "Designer1Address2, Designer1Tel, Designer1Books, " & _
            "Designer2Quolification, Designer2Regist1, Designer2Num1, Designer2Name, Designer2Office, " & _
            "Designer2Regist2, Designer2Num2, Designer2OfficeName, Designer2Mail, Designer2Address1, " & _
            "Designer2Address2, Designer2Tel, Designer2Books, " & _
            "Designer3Quolification, Designer3Regist1, Designer3Num1, Designer3Name, Designer3Office, " & _
            "Designer3Regist2, Designer3Num2, Designer3OfficeName, Designer3Mail, Designer3Address1, " & _
            "Designer3Address2, Designer3Tel, Designer3Books, " & _
            "Designer4Quolification, Designer4Regist1, Designer4Num1, Designer4Name, Designer4Office, " & _
            "Designer4Regist2, Designer4Num2, Designer4OfficeName, Designer4Mail, Designer4Address1, " & _
            "Designer4Address2, Designer4Tel, Designer4Books, " & _
            "Designer5sw, Designer5Name, Designer5Quolification, Designer6sw, Designer6Name, Designer6Quolification, " & _
            "Designer7sw, Designer7Name1, Designer7Quolification1, Designer7Name2, Designer7Quolification2, " & _
            "Designer7Name3, Designer7Quolification3, Designer8sw, Designer8Name1, Designer8Quolification1, " & _
            "Designer8Name2, Designer8Quolification2, Designer8Name3, Designer8Quolification3) VALUES (" & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerKana", System.Data.OleDb.OleDbType.VarWChar, 64, "OwnerKana"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerName", System.Data.OleDb.OleDbType.VarWChar, 64, "OwnerName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerMail", System.Data.OleDb.OleDbType.VarWChar, 8, "OwnerMail"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "OwnerAddress1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "OwnerAddress2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, "RepreQuolification"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, "RepreRegist1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "RepreNum1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreName", System.Data.OleDb.OleDbType.VarWChar, 20, "RepreName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreOffice", System.Data.OleDb.OleDbType.VarWChar, 4, "RepreOffice"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, "RepreRegist2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "RepreNum2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "RepreOfficeName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreMail", System.Data.OleDb.OleDbType.VarWChar, 8, "RepreMail"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "RepreAddress1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "RepreAddress2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreTel", System.Data.OleDb.OleDbType.VarWChar, 15, "RepreTel"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer1Quolification"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Designer1Regist1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer1Num1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Designer1Name"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer1Office"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer1Regist2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer1Num2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Designer1OfficeName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer1Mail"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer1Address1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Designer1Address2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Designer1Tel"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Designer1Books"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer2Quolification"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Designer2Regist1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer2Num1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Designer2Name"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer2Office"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer2Regist2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer2Num2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Designer2OfficeName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer2Mail"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer2Address1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Designer2Address2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Designer2Tel"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Designer2Books"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer3Quolification"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Designer3Regist1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer3Num1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Designer3Name"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer3Office"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer3Regist2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer3Num2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Designer3OfficeName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer3Mail"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer3Address1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Designer3Address2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Designer3Tel"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer3Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Designer3Books"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer4Quolification"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Designer4Regist1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer4Num1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Designer4Name"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer4Office"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer4Regist2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer4Num2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Designer4OfficeName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer4Mail"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer4Address1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Designer4Address2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Designer4Tel"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer4Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Designer4Books"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer5sw", System.Data.OleDb.OleDbType.SmallInt, 0, "Designer5sw"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer5Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer5Name"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer5Quolification", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer5Quolification"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer6sw", System.Data.OleDb.OleDbType.SmallInt, 0, "Designer6sw"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer6Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer6Name"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer6Quolification", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer6Quolification"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer7sw", System.Data.OleDb.OleDbType.SmallInt, 0, "Designer7sw"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer7Name1", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer7Name1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer7Quolification1", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer7Quolification1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer7Name2", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer7Name2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer7Quolification2", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer7Quolification2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer7Name3", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer7Name3"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer7Quolification3", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer7Quolification3"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer8sw", System.Data.OleDb.OleDbType.SmallInt, 0, "Designer8sw"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer8Name1", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer8Name1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer8Quolification1", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer8Quolification1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer8Name2", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer8Name2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer8Quolification2", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer8Quolification2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer8Name3", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer8Name3"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer8Quolification3", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer8Quolification3"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, HousingID, OwnerKana, OwnerName, OwnerMail, OwnerAddress1, OwnerAddress2, " & _
            "RepreQuolification, RepreRegist1, RepreNum1, RepreName, RepreOffice, RepreRegist2, RepreNum2, " & _
            "RepreOfficeName, RepreMail, RepreAddress1, RepreAddress2, RepreTel, " & _
            "Designer1Quolification, Designer1Regist1, Designer1Num1, Designer1Name, Designer1Office, " & _
            "Designer1Regist2, Designer1Num2, Designer1OfficeName, Designer1Mail, Designer1Address1, " & _
            "Designer1Address2, Designer1Tel, Designer1Books, " & _
            "Designer2Quolification, Designer2Regist1, Designer2Num1, Designer2Name, Designer2Office, " & _
            "Designer2Regist2, Designer2Num2, Designer2OfficeName, Designer2Mail, Designer2Address1, " & _
            "Designer2Address2, Designer2Tel, Designer2Books, " & _
            "Designer3Quolification, Designer3Regist1, Designer3Num1, Designer3Name, Designer3Office, " & _
            "Designer3Regist2, Designer3Num2, Designer3OfficeName, Designer3Mail, Designer3Address1, " & _
            "Designer3Address2, Designer3Tel, Designer3Books, " & _
            "Designer4Quolification, Designer4Regist1, Designer4Num1, Designer4Name, Designer4Office, " & _
            "Designer4Regist2, Designer4Num2, Designer4OfficeName, Designer4Mail, Designer4Address1, " & _
            "Designer4Address2, Designer4Tel, Designer4Books, " & _
            "Designer5sw, Designer5Name, Designer5Quolification, Designer6sw, Designer6Name, Designer6Quolification, " & _
            "Designer7sw, Designer7Name1, Designer7Quolification1, Designer7Name2, Designer7Quolification2, " & _
            "Designer7Name3, Designer7Quolification3, Designer8sw, Designer8Name1, Designer8Quolification1, " & _
            "Designer8Name2, Designer8Quolification2, Designer8Name3, Designer8Quolification3 FROM Table21 ORDER BY HousingID"
        Me.OleDbSelectCommand1.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE Table21 SET HousingID = ?, OwnerKana = ?, OwnerName = ?, OwnerMail = ?, " & _
            "OwnerAddress1 = ?, OwnerAddress2 = ?, RepreQuolification = ?, RepreRegist1 = ?, RepreNum1 = ?, " & _
            "RepreName = ?, RepreOffice = ?, RepreRegist2 = ?, RepreNum2 = ?, RepreOfficeName = ?, " & _
            "RepreMail = ?, RepreAddress1 = ?, RepreAddress2 = ?, RepreTel = ?, " & _
            "Designer1Quolification = ?, Designer1Regist1 = ?, Designer1Num1 = ?, Designer1Name = ?, " & _
            "Designer1Office = ?, Designer1Regist2 = ?, Designer1Num2 = ?, Designer1OfficeName = ?, " & _
            "Designer1Mail = ?, Designer1Address1 = ?, Designer1Address2 = ?, Designer1Tel = ?, Designer1Books = ?, " & _
            "Designer2Quolification = ?, Designer2Regist1 = ?, Designer2Num1 = ?, Designer2Name = ?, " & _
            "Designer2Office = ?, Designer2Regist2 = ?, Designer2Num2 = ?, Designer2OfficeName = ?, " & _
            "Designer2Mail = ?, Designer2Address1 = ?, Designer2Address2 = ?, Designer2Tel = ?, Designer2Books = ?, " & _
            "Designer3Quolification = ?, Designer3Regist1 = ?, Designer3Num1 = ?, Designer3Name = ?, " & _
            "Designer3Office = ?, Designer3Regist2 = ?, Designer3Num2 = ?, Designer3OfficeName = ?, " & _
            "Designer3Mail = ?, Designer3Address1 = ?, Designer3Address2 = ?, Designer3Tel = ?, Designer3Books = ?, " & _
            "Designer4Quolification = ?, Designer4Regist1 = ?, Designer4Num1 = ?, Designer4Name = ?, " & _
            "Designer4Office = ?, Designer4Regist2 = ?, Designer4Num2 = ?, Designer4OfficeName = ?, " & _
            "Designer4Mail = ?, Designer4Address1 = ?, Designer4Address2 = ?, Designer4Tel = ?, Designer4Books = ?, " & _
            "Designer5sw = ?, Designer5Name = ?, Designer5Quolification = ?, " & _
            "Designer6sw = ?, Designer6Name = ?, Designer6Quolification = ?, " & _
            "Designer7sw = ?, Designer7Name1 = ?, Designer7Quolification1 = ?, Designer7Name2 = ?, " & _
            "Designer7Quolification2 = ?, Designer7Name3 = ?, Designer7Quolification3 = ?, " & _
            "Designer8sw = ?, Designer8Name1 = ?, Designer8Quolification1 = ?, Designer8Name2 = ?, " & _
            "Designer8Quolification2 = ?, Designer8Name3 = ?, Designer8Quolification3 = ? WHERE (ID = ?)" & _
            " AND (Designer1Address1 = ? OR ? IS NULL AND Designer1Address1 IS NULL)" & _
            " AND (Designer1Address2 = ? OR ? IS NULL AND Designer1Address2 IS NULL)" & _
            " AND (Designer1Books = ? OR ? IS NULL AND Designer1Books IS NULL)" & _
            " AND (Designer1Mail = ? OR ? IS NULL AND Designer1Mail IS NULL)" & _
            " AND (Designer1Name = ? OR ? IS NULL AND Designer1Name IS NULL)" & _
            " AND (Designer1Num1 = ? OR ? IS NULL AND Designer1Num1 IS NULL)" & _
            " AND (Designer1Num2 = ? OR ? IS NULL AND Designer1Num2 IS NULL)" & _
            " AND (Designer1Office = ? OR ? IS NULL AND Designer1Office IS NULL)" & _
            " AND (Designer1OfficeName = ? OR ? IS NULL AND Designer1OfficeName IS NULL)" & _
            " AND (Designer1Quolification = ? OR ? IS NULL AND Designer1Quolification IS NULL)" & _
            " AND (Designer1Regist1 = ? OR ? IS NULL AND Designer1Regist1 IS NULL)" & _
            " AND (Designer1Regist2 = ? OR ? IS NULL AND Designer1Regist2 IS NULL)" & _
            " AND (Designer1Tel = ? OR ? IS NULL AND Designer1Tel IS NULL)" & _
            " AND (Designer2Address1 = ? OR ? IS NULL AND Designer2Address1 IS NULL)" & _
            " AND (Designer2Address2 = ? OR ? IS NULL AND Designer2Address2 IS NULL)" & _
            " AND (Designer2Books = ? OR ? IS NULL AND Designer2Books IS NULL)" & _
            " AND (Designer2Mail = ? OR ? IS NULL AND Designer2Mail IS NULL)" & _
            " AND (Designer2Name = ? OR ? IS NULL AND Designer2Name IS NULL)" & _
            " AND (Designer2Num1 = ? OR ? IS NULL AND Designer2Num1 IS NULL)" & _
            " AND (Designer2Num2 = ? OR ? IS NULL AND Designer2Num2 IS NULL)" & _
            " AND (Designer2Office = ? OR ? IS NULL AND Designer2Office IS NULL)" & _
            " AND (Designer2OfficeName = ? OR ? IS NULL AND Designer2OfficeName IS NULL)" & _
            " AND (Designer2Quolification = ? OR ? IS NULL AND Designer2Quolification IS NULL)" & _
            " AND (Designer2Regist1 = ? OR ? IS NULL AND Designer2Regist1 IS NULL)" & _
            " AND (Designer2Regist2 = ? OR ? IS NULL AND Designer2Regist2 IS NULL)" & _
            " AND (Designer2Tel = ? OR ? IS NULL AND Designer2Tel IS NULL)" & _
            " AND (Designer3Address1 = ? OR ? IS NULL AND Designer3Address1 IS NULL)" & _
            " AND (Designer3Address2 = ? OR ? IS NULL AND Designer3Address2 IS NULL)" & _
            " AND (Designer3Books = ? OR ? IS NULL AND Designer3Books IS NULL)" & _
            " AND (Designer3Mail = ? OR ? IS NULL AND Designer3Mail IS NULL)" & _
            " AND (Designer3Name = ? OR ? IS NULL AND Designer3Name IS NULL)" & _
            " AND (Designer3Num1 = ? OR ? IS NULL AND Designer3Num1 IS NULL)" & _
            " AND (Designer3Num2 = ? OR ? IS NULL AND Designer3Num2 IS NULL)" & _
            " AND (Designer3Office = ? OR ? IS NULL AND Designer3Office IS NULL)" & _
            " AND (Designer3OfficeName = ? OR ? IS NULL AND Designer3OfficeName IS NULL)" & _
            " AND (Designer3Quolification = ? OR ? IS NULL AND Designer3Quolification IS NULL)" & _
            " AND (Designer3Regist1 = ? OR ? IS NULL AND Designer3Regist1 IS NULL)" & _
            " AND (Designer3Regist2 = ? OR ? IS NULL AND Designer3Regist2 IS NULL)" & _
            " AND (Designer3Tel = ? OR ? IS NULL AND Designer3Tel IS NULL)" & _
            " AND (Designer4Address1 = ? OR ? IS NULL AND Designer4Address1 IS NULL)" & _
            " AND (Designer4Address2 = ? OR ? IS NULL AND Designer4Address2 IS NULL)" & _
            " AND (Designer4Books = ? OR ? IS NULL AND Designer4Books IS NULL)" & _
            " AND (Designer4Mail = ? OR ? IS NULL AND Designer4Mail IS NULL)" & _
            " AND (Designer4Name = ? OR ? IS NULL AND Designer4Name IS NULL)" & _
            " AND (Designer4Num1 = ? OR ? IS NULL AND Designer4Num1 IS NULL)" & _
            " AND (Designer4Num2 = ? OR ? IS NULL AND Designer4Num2 IS NULL)" & _
            " AND (Designer4Office = ? OR ? IS NULL AND Designer4Office IS NULL)" & _
            " AND (Designer4OfficeName = ? OR ? IS NULL AND Designer4OfficeName IS NULL)" & _
            " AND (Designer4Quolification = ? OR ? IS NULL AND Designer4Quolification IS NULL)" & _
            " AND (Designer4Regist1 = ? OR ? IS NULL AND Designer4Regist1 IS NULL)" & _
            " AND (Designer4Regist2 = ? OR ? IS NULL AND Designer4Regist2 IS NULL)" & _
            " AND (Designer4Tel = ? OR ? IS NULL AND Designer4Tel IS NULL)" & _
            " AND (Designer5Name = ? OR ? IS NULL AND Designer5Name IS NULL)" & _
            " AND (Designer5Quolification = ? OR ? IS NULL AND Designer5Quolification IS NULL)" & _
            " AND (Designer5sw = ? OR ? IS NULL AND Designer5sw IS NULL)" & _
            " AND (Designer6Name = ? OR ? IS NULL AND Designer6Name IS NULL)" & _
            " AND (Designer6Quolification = ? OR ? IS NULL AND Designer6Quolification IS NULL)" & _
            " AND (Designer6sw = ? OR ? IS NULL AND Designer6sw IS NULL)" & _
            " AND (Designer7Name1 = ? OR ? IS NULL AND Designer7Name1 IS NULL)" & _
            " AND (Designer7Name2 = ? OR ? IS NULL AND Designer7Name2 IS NULL)" & _
            " AND (Designer7Name3 = ? OR ? IS NULL AND Designer7Name3 IS NULL)" & _
            " AND (Designer7Quolification1 = ? OR ? IS NULL AND Designer7Quolification1 IS NULL)" & _
            " AND (Designer7Quolification2 = ? OR ? IS NULL AND Designer7Quolification2 IS NULL)" & _
            " AND (Designer7Quolification3 = ? OR ? IS NULL AND Designer7Quolification3 IS NULL)" & _
            " AND (Designer7sw = ? OR ? IS NULL AND Designer7sw IS NULL)" & _
            " AND (Designer8Name1 = ? OR ? IS NULL AND Designer8Name1 IS NULL)" & _
            " AND (Designer8Name2 = ? OR ? IS NULL AND Designer8Name2 IS NULL)" & _
            " AND (Designer8Name3 = ? OR ? IS NULL AND Designer8Name3 IS NULL)" & _
            " AND (Designer8Quolification1 = ? OR ? IS NULL AND Designer8Quolification1 IS NULL)" & _
            " AND (Designer8Quolification2 = ? OR ? IS NULL AND Designer8Quolification2 IS NULL)" & _
            " AND (Designer8Quolification3 = ? OR ? IS NULL AND Designer8Quolification3 IS NULL)" & _
            " AND (Designer8sw = ? OR ? IS NULL AND Designer8sw IS NULL)" & _
            " AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL)" & _
            " AND (OwnerAddress1 = ? OR ? IS NULL AND OwnerAddress1 IS NULL)" & _
            " AND (OwnerAddress2 = ? OR ? IS NULL AND OwnerAddress2 IS NULL)" & _
            " AND (OwnerKana = ? OR ? IS NULL AND OwnerKana IS NULL)" & _
            " AND (OwnerMail = ? OR ? IS NULL AND OwnerMail IS NULL)" & _
            " AND (OwnerName = ? OR ? IS NULL AND OwnerName IS NULL)" & _
            " AND (RepreAddress1 = ? OR ? IS NULL AND RepreAddress1 IS NULL)" & _
            " AND (RepreAddress2 = ? OR ? IS NULL AND RepreAddress2 IS NULL)" & _
            " AND (RepreMail = ? OR ? IS NULL AND RepreMail IS NULL)" & _
            " AND (RepreName = ? OR ? IS NULL AND RepreName IS NULL)" & _
            " AND (RepreNum1 = ? OR ? IS NULL AND RepreNum1 IS NULL)" & _
            " AND (RepreNum2 = ? OR ? IS NULL AND RepreNum2 IS NULL)" & _
            " AND (RepreOffice = ? OR ? IS NULL AND RepreOffice IS NULL)" & _
            " AND (RepreOfficeName = ? OR ? IS NULL AND RepreOfficeName IS NULL)" & _
            " AND (RepreQuolification = ? OR ? IS NULL AND RepreQuolification IS NULL)" & _
            " AND (RepreRegist1 = ? OR ? IS NULL AND RepreRegist1 IS NULL)" & _
            " AND (RepreRegist2 = ? OR ? IS NULL AND RepreRegist2 IS NULL)" & _
            " AND (RepreTel = ? OR ? IS NULL AND RepreTel IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerKana", System.Data.OleDb.OleDbType.VarWChar, 64, "OwnerKana"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerName", System.Data.OleDb.OleDbType.VarWChar, 64, "OwnerName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerMail", System.Data.OleDb.OleDbType.VarWChar, 8, "OwnerMail"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "OwnerAddress1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "OwnerAddress2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, "RepreQuolification"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, "RepreRegist1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "RepreNum1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreName", System.Data.OleDb.OleDbType.VarWChar, 20, "RepreName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreOffice", System.Data.OleDb.OleDbType.VarWChar, 4, "RepreOffice"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, "RepreRegist2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "RepreNum2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "RepreOfficeName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreMail", System.Data.OleDb.OleDbType.VarWChar, 8, "RepreMail"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "RepreAddress1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "RepreAddress2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreTel", System.Data.OleDb.OleDbType.VarWChar, 15, "RepreTel"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer1Quolification"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Designer1Regist1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer1Num1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Designer1Name"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer1Office"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer1Regist2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer1Num2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Designer1OfficeName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer1Mail"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer1Address1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Designer1Address2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Designer1Tel"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer1Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Designer1Books"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer2Quolification"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Designer2Regist1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer2Num1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Designer2Name"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Designer2Office"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer2Regist2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Designer2Num2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Designer2OfficeName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer2Mail"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Designer2Address1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Designer2Address2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Designer2Tel"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Designer2Books"))

    End Sub

End Class
