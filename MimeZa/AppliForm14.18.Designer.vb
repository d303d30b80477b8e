Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea64031", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6404", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea64041", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6501", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6501", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea65011", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6501", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6502", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6502", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea65021", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6502", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6503", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6503", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea65031", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6503", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6504", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6504", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea65041", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6504", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Number", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Number", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Number1", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Number", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Other", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Other", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Other1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Other", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand9
        '
        Me.OleDbInsertCommand9.CommandText = "INSERT INTO [Table73-1] (HousingID, [Number], FloorArea4101, FloorArea4102, Floor" & _
            "Area4103, FloorArea4104, FloorArea4105, FloorArea4202, FloorArea4203, FloorArea4" & _
            "204, FloorArea4205, FloorArea4302, FloorArea4303, FloorArea4304, FloorArea4305, " & _
            "FloorArea4402, FloorArea4403, FloorArea4404, FloorArea4405, FloorArea5101, Floor" & _
            "Area5102, FloorArea5103, FloorArea5104, FloorArea5105, FloorArea5202, FloorArea5" & _
            "203, FloorArea5204, FloorArea5205, FloorArea5302, FloorArea5303, FloorArea5304, " & _
            "FloorArea5305, FloorArea5402, FloorArea5403, FloorArea5404, FloorArea5405, Floor" & _
            "Area6101, FloorArea6102, FloorArea6103, FloorArea6104, FloorArea6201, FloorArea6" & _
            "202, FloorArea6203, FloorArea6204, FloorArea6301, FloorArea6302, FloorArea6303, " & _
            "FloorArea6304, FloorArea6401, FloorArea6402, FloorArea6403, FloorArea6404, Floor" & _
            "Area6501, FloorArea6502, FloorArea6503, FloorArea6504, Other, [Note]) VALUES (?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand9.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Number", System.Data.OleDb.OleDbType.[SmallInt], 0, "Number"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4101", System.Data.OleDb.OleDbType.VarWChar, 2, "FloorArea4101"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4102", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea4102"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4103", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea4103"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4104", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4104"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4105", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4105"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4202", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea4202"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4203", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea4203"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4204", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4204"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4205", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4205"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4302", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea4302"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4303", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea4303"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4304", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4304"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4305", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4305"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4402", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea4402"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4403", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea4403"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4404", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4404"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4405", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4405"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5101", System.Data.OleDb.OleDbType.VarWChar, 2, "FloorArea5101"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5102", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea5102"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5103", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea5103"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5104", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea5104"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5105", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea5105"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5202", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea5202"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5203", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea5203"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5204", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea5204"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5205", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea5205"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5302", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea5302"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5303", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea5303"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5304", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea5304"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5305", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea5305"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5402", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea5402"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5403", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea5403"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5404", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea5404"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5405", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea5405"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6101", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea6101"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6102", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea6102"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6103", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6103"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6104", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6104"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6201", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea6201"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6202", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea6202"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6203", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6203"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6204", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6204"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6301", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea6301"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6302", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea6302"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6303", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6303"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6304", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6304"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6401", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea6401"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6402", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea6402"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6403", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6403"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6404", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6404"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6501", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea6501"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6502", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea6502"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6503", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6503"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6504", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6504"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Other", System.Data.OleDb.OleDbType.VarWChar, 80, "Other"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        '
        'OleDbSelectCommand9
        '
        Me.OleDbSelectCommand9.CommandText = "SELECT ID, HousingID, [Number], FloorArea4101, FloorArea4102, FloorArea4103, Floo" & _
            "rArea4104, FloorArea4105, FloorArea4202, FloorArea4203, FloorArea4204, FloorArea" & _
            "4205, FloorArea4302, FloorArea4303, FloorArea4304, FloorArea4305, FloorArea4402," & _
            " FloorArea4403, FloorArea4404, FloorArea4405, FloorArea5101, FloorArea5102, Floo" & _
            "rArea5103, FloorArea5104, FloorArea5105, FloorArea5202, FloorArea5203, FloorArea" & _
            "5204, FloorArea5205, FloorArea5302, FloorArea5303, FloorArea5304, FloorArea5305," & _
            " FloorArea5402, FloorArea5403, FloorArea5404, FloorArea5405, FloorArea6101, Floo" & _
            "rArea6102, FloorArea6103, FloorArea6104, FloorArea6201, FloorArea6202, FloorArea" & _
            "6203, FloorArea6204, FloorArea6301, FloorArea6302, FloorArea6303, FloorArea6304," & _
            " FloorArea6401, FloorArea6402, FloorArea6403, FloorArea6404, FloorArea6501, Floo" & _
            "rArea6502, FloorArea6503, FloorArea6504, Other, [Note] FROM [Table73-1] ORDER BY" & _
            " HousingID, [Number]"
        Me.OleDbSelectCommand9.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand9
        '
        Me.OleDbUpdateCommand9.CommandText = "UPDATE [Table73-1] SET HousingID = ?, [Number] = ?, FloorArea4101 = ?, FloorArea4" & _
            "102 = ?, FloorArea4103 = ?, FloorArea4104 = ?, FloorArea4105 = ?, FloorArea4202 " & _
            "= ?, FloorArea4203 = ?, FloorArea4204 = ?, FloorArea4205 = ?, FloorArea4302 = ?," & _
            " FloorArea4303 = ?, FloorArea4304 = ?, FloorArea4305 = ?, FloorArea4402 = ?, Flo" & _
            "orArea4403 = ?, FloorArea4404 = ?, FloorArea4405 = ?, FloorArea5101 = ?, FloorAr" & _
            "ea5102 = ?, FloorArea5103 = ?, FloorArea5104 = ?, FloorArea5105 = ?, FloorArea52" & _
            "02 = ?, FloorArea5203 = ?, FloorArea5204 = ?, FloorArea5205 = ?, FloorArea5302 =" & _
            " ?, FloorArea5303 = ?, FloorArea5304 = ?, FloorArea5305 = ?, FloorArea5402 = ?, " & _
            "FloorArea5403 = ?, FloorArea5404 = ?, FloorArea5405 = ?, FloorArea6101 = ?, Floo" & _
            "rArea6102 = ?, FloorArea6103 = ?, FloorArea6104 = ?, FloorArea6201 = ?, FloorAre" & _
            "a6202 = ?, FloorArea6203 = ?, FloorArea6204 = ?, FloorArea6301 = ?, FloorArea630" & _
            "2 = ?, FloorArea6303 = ?, FloorArea6304 = ?, FloorArea6401 = ?, FloorArea6402 = " & _
            "?, FloorArea6403 = ?, FloorArea6404 = ?, FloorArea6501 = ?, FloorArea6502 = ?, F" & _
            "loorArea6503 = ?, FloorArea6504 = ?, Other = ?, [Note] = ? WHERE (ID = ?) AND (F" & _
            "loorArea4101 = ? OR ? IS NULL AND FloorArea4101 IS NULL) AND (FloorArea4102 = ? " & _
            "OR ? IS NULL AND FloorArea4102 IS NULL) AND (FloorArea4103 = ? OR ? IS NULL AND " & _
            "FloorArea4103 IS NULL) AND (FloorArea4104 = ? OR ? IS NULL AND FloorArea4104 IS " & _
            "NULL) AND (FloorArea4105 = ? OR ? IS NULL AND FloorArea4105 IS NULL) AND (FloorA" & _
            "rea4202 = ? OR ? IS NULL AND FloorArea4202 IS NULL) AND (FloorArea4203 = ? OR ? " & _
            "IS NULL AND FloorArea4203 IS NULL) AND (FloorArea4204 = ? OR ? IS NULL AND FloorA" & _
            "rea4204 IS NULL) AND (FloorArea4205 = ? OR ? IS NULL AND FloorArea4205 IS NULL) " & _
            "AND (FloorArea4302 = ? OR ? IS NULL AND FloorArea4302 IS NULL) AND (FloorArea4303" & _
            " = ? OR ? IS NULL AND FloorArea4303 IS NULL) AND (FloorArea4304 = ? OR ? IS NULL" & _
            " AND FloorArea4304 IS NULL) AND (FloorArea4305 = ? OR ? IS NULL AND FloorArea4305" & _
            " IS NULL) AND (FloorArea4402 = ? OR ? IS NULL AND FloorArea4402 IS NULL) AND (Flo" & _
            "orArea4403 = ? OR ? IS NULL AND FloorArea4403 IS NULL) AND (FloorArea4404 = ? OR" & _
            " ? IS NULL AND FloorArea4404 IS NULL) AND (FloorArea4405 = ? OR ? IS NULL AND Flo" & _
            "orArea4405 IS NULL) AND (FloorArea5101 = ? OR ? IS NULL AND FloorArea5101 IS NULL) " & _
            "AND (FloorArea5102 = ? OR ? IS NULL AND FloorArea5102 IS NULL) AND (FloorArea510" & _
            "3 = ? OR ? IS NULL AND FloorArea5103 IS NULL) AND (FloorArea5104 = ? OR ? IS NULL" & _
            " AND FloorArea5104 IS NULL) AND (FloorArea5105 = ? OR ? IS NULL AND FloorArea5105" & _
            " IS NULL) AND (FloorArea5202 = ? OR ? IS NULL AND FloorArea5202 IS NULL) AND (Flo" & _
            "orArea5203 = ? OR ? IS NULL AND FloorArea5203 IS NULL) AND (FloorArea5204 = ? OR" & _
            " ? IS NULL AND FloorArea5204 IS NULL) AND (FloorArea5205 = ? OR ? IS NULL AND Flo" & _
            "orArea5205 IS NULL) AND (FloorArea5302 = ? OR ? IS NULL AND FloorArea5302 IS NULL" & _
            ") AND (FloorArea5303 = ? OR ? IS NULL AND FloorArea5303 IS NULL) AND (FloorArea53" & _
            "04 = ? OR ? IS NULL AND FloorArea5304 IS NULL) AND (FloorArea5305 = ? OR ? IS NU" & _
            "LL AND FloorArea5305 IS NULL) AND (FloorArea5402 = ? OR ? IS NULL AND FloorArea54" & _
            "02 IS NULL) AND (FloorArea5403 = ? OR ? IS NULL AND FloorArea5403 IS NULL) AND (F" & _
            "loorArea5404 = ? OR ? IS NULL AND FloorArea5404 IS NULL) AND (FloorArea5405 = ? O" & _
            "R ? IS NULL AND FloorArea5405 IS NULL) AND (FloorArea6101 = ? OR ? IS NULL AND Fl" & _
            "oorArea6101 IS NULL) AND (FloorArea6102 = ? OR ? IS NULL AND FloorArea6102 IS NUL" & _
            "L) AND (FloorArea6103 = ? OR ? IS NULL AND FloorArea6103 IS NULL) AND (FloorArea6" & _
            "104 = ? OR ? IS NULL AND FloorArea6104 IS NULL) AND (FloorArea6201 = ? OR ? IS NU" & _
            "LL AND FloorArea6201 IS NULL) AND (FloorArea6202 = ? OR ? IS NULL AND FloorArea62" & _
            "02 IS NULL) AND (FloorArea6203 = ? OR ? IS NULL AND FloorArea6203 IS NULL) AND (F" & _
            "loorArea6204 = ? OR ? IS NULL AND FloorArea6204 IS NULL) AND (FloorArea6301 = ? O" & _
            "R ? IS NULL AND FloorArea6301 IS NULL) AND (FloorArea6302 = ? OR ? IS NULL AND Fl" & _
            "oorArea6302 IS NULL) AND (FloorArea6303 = ? OR ? IS NULL AND FloorArea6303 IS NUL" & _
            "L) AND (FloorArea6304 = ? OR ? IS NULL AND FloorArea6304 IS NULL) AND (FloorArea6" & _
            "401 = ? OR ? IS NULL AND FloorArea6401 IS NULL) AND (FloorArea6402 = ? OR ? IS NU" & _
            "LL AND FloorArea6402 IS NULL) AND (FloorArea6403 = ? OR ? IS NULL AND FloorArea64" & _
            "03 IS NULL) AND (FloorArea6404 = ? OR ? IS NULL AND FloorArea6404 IS NULL) AND (F" & _
            "loorArea6501 = ? OR ? IS NULL AND FloorArea6501 IS NULL) AND (FloorArea6502 = ? O" & _
            "R ? IS NULL AND FloorArea6502 IS NULL) AND (FloorArea6503 = ? OR ? IS NULL AND Fl" & _
            "oorArea6503 IS NULL) AND (FloorArea6504 = ? OR ? IS NULL AND FloorArea6504 IS NUL" & _
            "L) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND ([Note] = ? OR ? IS" & _
            " NULL AND [Note] IS NULL) AND ([Number] = ? OR ? IS NULL AND [Number] IS NULL) AN" & _
            "D (Other = ? OR ? IS NULL AND Other IS NULL)"
        Me.OleDbUpdateCommand9.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Number", System.Data.OleDb.OleDbType.[SmallInt], 0, "Number"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4101", System.Data.OleDb.OleDbType.VarWChar, 2, "FloorArea4101"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4102", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea4102"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4103", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea4103"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4104", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4104"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4105", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4105"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4202", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea4202"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4203", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea4203"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4204", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4204"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4205", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4205"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4302", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea4302"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4303", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea4303"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4304", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4304"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4305", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4305"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4402", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea4402"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4403", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea4403"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4404", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4404"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4405", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4405"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5101", System.Data.OleDb.OleDbType.VarWChar, 2, "FloorArea5101"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5102", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea5102"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5103", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea5103"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5104", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea5104"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5105", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea5105"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5202", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea5202"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5203", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea5203"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5204", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea5204"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5205", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea5205"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5302", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea5302"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5303", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea5303"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5304", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea5304"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5305", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea5305"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5402", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea5402"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5403", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea5403"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5404", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea5404"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea5405", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea5405"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6101", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea6101"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6102", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea6102"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6103", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6103"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6104", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6104"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6201", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea6201"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6202", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea6202"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6203", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6203"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6204", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6204"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6301", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea6301"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6302", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea6302"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6303", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6303"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6304", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6304"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6401", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea6401"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6402", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea6402"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6403", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6403"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6404", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6404"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6501", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea6501"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6502", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea6502"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6503", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6503"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea6504", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea6504"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Other", System.Data.OleDb.OleDbType.VarWChar, 80, "Other"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4101", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea41011", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4102", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea41021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4103", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea41031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4104", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea41041", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4105", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea41051", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4202", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea42021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4203", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea42031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4204", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea42041", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4205", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea42051", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4302", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea43021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4303", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea43031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4304", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea43041", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4305", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea43051", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4402", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea44021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4403", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea44031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4404", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea44041", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4405", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4405", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea44051", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4405", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea5101", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea51011", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea5102", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea51021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea5103", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea51031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea5104", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea51041", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea5105", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea51051", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea5202", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea52021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea5203", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea52031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea5204", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea52041", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea5205", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea52051", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea5302", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea53021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea5303", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea53031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea5304", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea53041", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea5305", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea53051", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea5402", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea54021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea5403", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea54031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea5404", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea54041", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea5405", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5405", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea54051", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea5405", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6101", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea61011", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6102", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea61021", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6103", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea61031", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6104", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea61041", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6201", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea62011", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6202", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea62021", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6203", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea62031", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6204", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea62041", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6301", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6301", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea63011", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6301", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6302", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea63021", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6303", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea63031", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6304", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea63041", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6401", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6401", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea64011", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6401", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6402", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea64021", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6403", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea64031", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6404", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea64041", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6501", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6501", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea65011", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6501", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6502", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6502", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea65021", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6502", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea6503", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea6503", System.Data.DataRowVersion.Original, Nothing))
    End Sub

End Class
