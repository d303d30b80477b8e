Partial Public Class PrintForm09
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea07011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0701", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0702", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0702", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea07021", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0702", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0703", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0703", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea07031", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0703", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0801", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0801", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea08011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0801", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0802", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0802", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea08021", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0802", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0803", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0803", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea08031", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0803", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0901", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0901", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea09011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0901", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0902", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0902", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea09021", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0902", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0903", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0903", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea09031", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0903", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1001", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1001", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea10011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1001", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1002", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1002", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea10021", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1002", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1003", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1003", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea10031", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1003", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorHeight", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorHeight1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HeightEavesMax", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HeightEavesMax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HeightEavesMax1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HeightEavesMax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HeightMax", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HeightMax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HeightMax1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HeightMax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LayerNumb1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LayerNumb1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LayerNumb11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LayerNumb1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LayerNumb2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LayerNumb2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LayerNumb21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LayerNumb2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LayerNumb3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LayerNumb3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LayerNumb31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LayerNumb3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LayerNumb4", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LayerNumb4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LayerNumb41", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LayerNumb4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Number", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Number", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Number1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Number", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Other", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Other", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Other1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Other", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RestRoom", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RestRoom", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RestRoom1", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RestRoom", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Roof", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Roof", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Roof1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Roof", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure1", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure11", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure2", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure21", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass3", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass31", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass4", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass41", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass5", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass51", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName1", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName11", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName2", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName21", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName3", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName31", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName4", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName41", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName5", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName51", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Wall", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Wall", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Wall1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Wall", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand5
        '
        Me.OleDbInsertCommand5.CommandText = "INSERT INTO Table4(HousingID, [Number], UseClass1, UseName1, UseClass2, UseName2," & _
                                             " UseClass3, UseName3, UseClass4, UseName4, UseClass5, UseName5, ConstClass, Struc" & _
                                             "ture1, Structure2, FireResist, LayerNumb1, LayerNumb2, LayerNumb3, LayerNumb4, He" & _
                                             "ightMax, HeightEavesMax, EquipmentKind1, EquipmentKind2, CheckExistence, CheckExi" & _
                                             "stenceClass, CheckExistenceNum1, CheckExistenceNum2, FloorArea0101, FloorArea0102" & _
                                             ", FloorArea0103, FloorArea0201, FloorArea0202, FloorArea0203, FloorArea0301, Floo" & _
                                             "rArea0302, FloorArea0303, FloorArea0401, FloorArea0402, FloorArea0403, FloorArea0" & _
                                             "501, FloorArea0502, FloorArea0503, FloorArea0601, FloorArea0602, FloorArea0603, F" & _
                                             "loorArea0701, FloorArea0702, FloorArea0703, FloorArea0801, FloorArea0802, FloorAr" & _
                                             "ea0803, FloorArea0901, FloorArea0902, FloorArea0903, FloorArea1001, FloorArea1002" & _
                                             ", FloorArea1003, Roof, Wall, Eaves, FloorHeight, RestRoom, Other, [Note]) VALUES " & _
                                             "(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
                                             " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                                             "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand5.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Number", System.Data.OleDb.OleDbType.SmallInt, 0, "Number"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass1", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName1", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass2", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName2", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass3", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass3"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName3", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName3"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass4", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass4"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName4", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName4"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass5", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass5"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName5", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName5"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Structure1", System.Data.OleDb.OleDbType.VarWChar, 26, "Structure1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Structure2", System.Data.OleDb.OleDbType.VarWChar, 26, "Structure2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FireResist", System.Data.OleDb.OleDbType.VarWChar, 22, "FireResist"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("LayerNumb1", System.Data.OleDb.OleDbType.SmallInt, 0, "LayerNumb1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("LayerNumb2", System.Data.OleDb.OleDbType.SmallInt, 0, "LayerNumb2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("LayerNumb3", System.Data.OleDb.OleDbType.SmallInt, 0, "LayerNumb3"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("LayerNumb4", System.Data.OleDb.OleDbType.SmallInt, 0, "LayerNumb4"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("HeightMax", System.Data.OleDb.OleDbType.Double, 0, "HeightMax"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("HeightEavesMax", System.Data.OleDb.OleDbType.Double, 0, "HeightEavesMax"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("EquipmentKind1", System.Data.OleDb.OleDbType.VarWChar, 40, "EquipmentKind1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("EquipmentKind2", System.Data.OleDb.OleDbType.VarWChar, 60, "EquipmentKind2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistence", System.Data.OleDb.OleDbType.SmallInt, 0, "CheckExistence"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistenceClass", System.Data.OleDb.OleDbType.VarWChar, 2, "CheckExistenceClass"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistenceNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "CheckExistenceNum1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistenceNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "CheckExistenceNum2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0101", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0101"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0102", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0102"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0103", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0103"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0201", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0201"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0202", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0202"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0203", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0203"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0301", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0301"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0302", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0302"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0303", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0303"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0401", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0401"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0402", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0402"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0403", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0403"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0501", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0501"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0502", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0502"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0503", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0503"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0601", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0601"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0602", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0602"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0603", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0603"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0701", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0701"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0702", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0702"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0703", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0703"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0801", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0801"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0802", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0802"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0803", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0803"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0901", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0901"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0902", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0902"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0903", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0903"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1001", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea1001"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1002", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1002"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1003", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1003"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Roof", System.Data.OleDb.OleDbType.VarWChar, 40, "Roof"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Wall", System.Data.OleDb.OleDbType.VarWChar, 40, "Wall"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Eaves", System.Data.OleDb.OleDbType.VarWChar, 40, "Eaves"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorHeight", System.Data.OleDb.OleDbType.Double, 0, "FloorHeight"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("RestRoom", System.Data.OleDb.OleDbType.VarWChar, 16, "RestRoom"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Other", System.Data.OleDb.OleDbType.VarWChar, 80, "Other"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT ID, HousingID, [Number], UseClass1, UseName1, UseClass2, UseName2, UseCla" & _
                                             "ss3, UseName3, UseClass4, UseName4, UseClass5, UseName5, ConstClass, Structure1, " & _
                                             "Structure2, FireResist, LayerNumb1, LayerNumb2, LayerNumb3, LayerNumb4, HeightMax" & _
                                             ", HeightEavesMax, EquipmentKind1, EquipmentKind2, CheckExistence, CheckExistenceC" & _
                                             "lass, CheckExistenceNum1, CheckExistenceNum2, FloorArea0101, FloorArea0102, Floor" & _
                                             "Area0103, FloorArea0201, FloorArea0202, FloorArea0203, FloorArea0301, FloorArea03" & _
                                             "02, FloorArea0303, FloorArea0401, FloorArea0402, FloorArea0403, FloorArea0501, Fl" & _
                                             "oorArea0502, FloorArea0503, FloorArea0601, FloorArea0602, FloorArea0603, FloorAre" & _
                                             "a0701, FloorArea0702, FloorArea0703, FloorArea0801, FloorArea0802, FloorArea0803," & _
                                             " FloorArea0901, FloorArea0902, FloorArea0903, FloorArea1001, FloorArea1002, Floor" & _
                                             "Area1003, Roof, Wall, Eaves, FloorHeight, RestRoom, Other, [Note] FROM Table4 ORD" & _
                                             "ER BY HousingID, [Number]"
        Me.OleDbSelectCommand5.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand5
        '
        Me.OleDbUpdateCommand5.CommandText = "UPDATE Table4 SET HousingID = ?, [Number] = ?, UseClass1 = ?, UseName1 = ?, UseCl" & _
                                             "ass2 = ?, UseName2 = ?, UseClass3 = ?, UseName3 = ?, UseClass4 = ?, UseName4 = ?," & _
                                             " UseClass5 = ?, UseName5 = ?, ConstClass = ?, Structure1 = ?, Structure2 = ?, Fir" & _
                                             "eResist = ?, LayerNumb1 = ?, LayerNumb2 = ?, LayerNumb3 = ?, LayerNumb4 = ?, Heig" & _
                                             "htMax = ?, HeightEavesMax = ?, EquipmentKind1 = ?, EquipmentKind2 = ?, CheckExist" & _
                                             "ence = ?, CheckExistenceClass = ?, CheckExistenceNum1 = ?, CheckExistenceNum2 = ?" & _
                                             ", FloorArea0101 = ?, FloorArea0102 = ?, FloorArea0103 = ?, FloorArea0201 = ?, Flo" & _
                                             "orArea0202 = ?, FloorArea0203 = ?, FloorArea0301 = ?, FloorArea0302 = ?, FloorAre" & _
                                             "a0303 = ?, FloorArea0401 = ?, FloorArea0402 = ?, FloorArea0403 = ?, FloorArea0501" & _
                                             " = ?, FloorArea0502 = ?, FloorArea0503 = ?, FloorArea0601 = ?, FloorArea0602 = ?," & _
                                             " FloorArea0603 = ?, FloorArea0701 = ?, FloorArea0702 = ?, FloorArea0703 = ?, Floo" & _
                                             "rArea0801 = ?, FloorArea0802 = ?, FloorArea0803 = ?, FloorArea0901 = ?, FloorArea" & _
                                             "0902 = ?, FloorArea0903 = ?, FloorArea1001 = ?, FloorArea1002 = ?, FloorArea1003 " & _
                                             "= ?, Roof = ?, Wall = ?, Eaves = ?, FloorHeight = ?, RestRoom = ?, Other = ?, [Not" & _
                                             "e] = ? WHERE (ID = ?) AND (CheckExistence = ? OR ? IS NULL AND CheckExistence IS " & _
                                             "NULL) AND (CheckExistenceClass = ? OR ? IS NULL AND CheckExistenceClass IS NULL) " & _
                                             "AND (CheckExistenceNum1 = ? OR ? IS NULL AND CheckExistenceNum1 IS NULL) AND (Che" & _
                                             "ckExistenceNum2 = ? OR ? IS NULL AND CheckExistenceNum2 IS NULL) AND (ConstClass " & _
                                             "= ? OR ? IS NULL AND ConstClass IS NULL) AND (Eaves = ? OR ? IS NULL AND Eaves IS" & _
                                             " NULL) AND (EquipmentKind1 = ? OR ? IS NULL AND EquipmentKind1 IS NULL) AND (Equi" & _
                                             "pmentKind2 = ? OR ? IS NULL AND EquipmentKind2 IS NULL) AND (FireResist = ? OR ?" & _
                                             " IS NULL AND FireResist IS NULL) AND (FloorArea0101 = ? OR ? IS NULL AND FloorArea" & _
                                             "0101 IS NULL) AND (FloorArea0102 = ? OR ? IS NULL AND FloorArea0102 IS NULL) AND " & _
                                             "(FloorArea0103 = ? OR ? IS NULL AND FloorArea0103 IS NULL) AND (FloorArea0201 = ?" & _
                                             " OR ? IS NULL AND FloorArea0201 IS NULL) AND (FloorArea0202 = ? OR ? IS NULL AND " & _
                                             "FloorArea0202 IS NULL) AND (FloorArea0203 = ? OR ? IS NULL AND FloorArea0203 IS N" & _
                                             "ULL) AND (FloorArea0301 = ? OR ? IS NULL AND FloorArea0301 IS NULL) AND (FloorAre" & _
                                             "a0302 = ? OR ? IS NULL AND FloorArea0302 IS NULL) AND (FloorArea0303 = ? OR ? IS " & _
                                             "NULL AND FloorArea0303 IS NULL) AND (FloorArea0401 = ? OR ? IS NULL AND FloorArea" & _
                                             "0401 IS NULL) AND (FloorArea0402 = ? OR ? IS NULL AND FloorArea0402 IS NULL) AND " & _
                                             "(FloorArea0403 = ? OR ? IS NULL AND FloorArea0403 IS NULL) AND (FloorArea0501 = ?" & _
                                             " OR ? IS NULL AND FloorArea0501 IS NULL) AND (FloorArea0502 = ? OR ? IS NULL AND " & _
                                             "FloorArea0502 IS NULL) AND (FloorArea0503 = ? OR ? IS NULL AND FloorArea0503 IS N" & _
                                             "ULL) AND (FloorArea0601 = ? OR ? IS NULL AND FloorArea0601 IS NULL) AND (FloorAre" & _
                                             "a0602 = ? OR ? IS NULL AND FloorArea0602 IS NULL) AND (FloorArea0603 = ? OR ? IS " & _
                                             "NULL AND FloorArea0603 IS NULL) AND (FloorArea0701 = ? OR ? IS NULL AND FloorArea" & _
                                             "0701 IS NULL) AND (FloorArea0702 = ? OR ? IS NULL AND FloorArea0702 IS NULL) AND " & _
                                             "(FloorArea0703 = ? OR ? IS NULL AND FloorArea0703 IS NULL) AND (FloorArea0801 = ?" & _
                                             " OR ? IS NULL AND FloorArea0801 IS NULL) AND (FloorArea0802 = ? OR ? IS NULL AND " & _
                                             "FloorArea0802 IS NULL) AND (FloorArea0803 = ? OR ? IS NULL AND FloorArea0803 IS N" & _
                                             "ULL) AND (FloorArea0901 = ? OR ? IS NULL AND FloorArea0901 IS NULL) AND (FloorAre" & _
                                             "a0902 = ? OR ? IS NULL AND FloorArea0902 IS NULL) AND (FloorArea0903 = ? OR ? IS " & _
                                             "NULL AND FloorArea0903 IS NULL) AND (FloorArea1001 = ? OR ? IS NULL AND FloorArea" & _
                                             "1001 IS NULL) AND (FloorArea1002 = ? OR ? IS NULL AND FloorArea1002 IS NULL) AND " & _
                                             "(FloorArea1003 = ? OR ? IS NULL AND FloorArea1003 IS NULL) AND (FloorHeight = ? O" & _
                                             "R ? IS NULL AND FloorHeight IS NULL) AND (HeightEavesMax = ? OR ? IS NULL AND Hei" & _
                                             "ghtEavesMax IS NULL) AND (HeightMax = ? OR ? IS NULL AND HeightMax IS NULL) AND (" & _
                                             "HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (LayerNumb1 = ? OR ? IS NUL" & _
                                             "L AND LayerNumb1 IS NULL) AND (LayerNumb2 = ? OR ? IS NULL AND LayerNumb2 IS NULL" & _
                                             ") AND (LayerNumb3 = ? OR ? IS NULL AND LayerNumb3 IS NULL) AND (LayerNumb4 = ? OR" & _
                                             " ? IS NULL AND LayerNumb4 IS NULL) AND ([Note] = ? OR ? IS NULL AND [Note] IS NUL" & _
                                             "L) AND ([Number] = ? OR ? IS NULL AND [Number] IS NULL) AND (Other = ? OR ? IS NU" & _
                                             "LL AND Other IS NULL) AND (RestRoom = ? OR ? IS NULL AND RestRoom IS NULL) AND (R" & _
                                             "oof = ? OR ? IS NULL AND Roof IS NULL) AND (Structure1 = ? OR ? IS NULL AND Struc" & _
                                             "ture1 IS NULL) AND (Structure2 = ? OR ? IS NULL AND Structure2 IS NULL) AND (Use" & _
                                             "Class1 = ? OR ? IS NULL AND UseClass1 IS NULL) AND (UseClass2 = ? OR ? IS NULL AN" & _
                                             "D UseClass2 IS NULL) AND (UseClass3 = ? OR ? IS NULL AND UseClass3 IS NULL) AND (" & _
                                             "UseClass4 = ? OR ? IS NULL AND UseClass4 IS NULL) AND (UseClass5 = ? OR ? IS NULL" & _
                                             " AND UseClass5 IS NULL) AND (UseName1 = ? OR ? IS NULL AND UseName1 IS NULL) AND " & _
                                             "(UseName2 = ? OR ? IS NULL AND UseName2 IS NULL) AND (UseName3 = ? OR ? IS NULL A" & _
                                             "ND UseName3 IS NULL) AND (UseName4 = ? OR ? IS NULL AND UseName4 IS NULL) AND (Us" & _
                                             "eName5 = ? OR ? IS NULL AND UseName5 IS NULL) AND (Wall = ? OR ? IS NULL AND Wall " & _
                                             "IS NULL)"
        Me.OleDbUpdateCommand5.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Number", System.Data.OleDb.OleDbType.SmallInt, 0, "Number"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass1", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName1", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass2", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName2", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass3", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass3"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName3", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName3"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass4", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass4"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName4", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName4"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass5", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass5"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName5", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName5"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Structure1", System.Data.OleDb.OleDbType.VarWChar, 26, "Structure1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Structure2", System.Data.OleDb.OleDbType.VarWChar, 26, "Structure2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FireResist", System.Data.OleDb.OleDbType.VarWChar, 22, "FireResist"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("LayerNumb1", System.Data.OleDb.OleDbType.SmallInt, 0, "LayerNumb1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("LayerNumb2", System.Data.OleDb.OleDbType.SmallInt, 0, "LayerNumb2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("LayerNumb3", System.Data.OleDb.OleDbType.SmallInt, 0, "LayerNumb3"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("LayerNumb4", System.Data.OleDb.OleDbType.SmallInt, 0, "LayerNumb4"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("HeightMax", System.Data.OleDb.OleDbType.Double, 0, "HeightMax"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("HeightEavesMax", System.Data.OleDb.OleDbType.Double, 0, "HeightEavesMax"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("EquipmentKind1", System.Data.OleDb.OleDbType.VarWChar, 40, "EquipmentKind1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("EquipmentKind2", System.Data.OleDb.OleDbType.VarWChar, 60, "EquipmentKind2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistence", System.Data.OleDb.OleDbType.SmallInt, 0, "CheckExistence"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistenceClass", System.Data.OleDb.OleDbType.VarWChar, 2, "CheckExistenceClass"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistenceNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "CheckExistenceNum1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistenceNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "CheckExistenceNum2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0101", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0101"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0102", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0102"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0103", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0103"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0201", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0201"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0202", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0202"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0203", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0203"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0301", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0301"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0302", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0302"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0303", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0303"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0401", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0401"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0402", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0402"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0403", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0403"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0501", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0501"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0502", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0502"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0503", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0503"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0601", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0601"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0602", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0602"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0603", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0603"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0701", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0701"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0702", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0702"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0703", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0703"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0801", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0801"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0802", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0802"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0803", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0803"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0901", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea0901"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0902", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0902"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea0903", System.Data.OleDb.OleDbType.Double, 0, "FloorArea0903"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1001", System.Data.OleDb.OleDbType.SmallInt, 0, "FloorArea1001"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1002", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1002"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1003", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1003"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Roof", System.Data.OleDb.OleDbType.VarWChar, 40, "Roof"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Wall", System.Data.OleDb.OleDbType.VarWChar, 40, "Wall"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Eaves", System.Data.OleDb.OleDbType.VarWChar, 40, "Eaves"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorHeight", System.Data.OleDb.OleDbType.Double, 0, "FloorHeight"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("RestRoom", System.Data.OleDb.OleDbType.VarWChar, 16, "RestRoom"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Other", System.Data.OleDb.OleDbType.VarWChar, 80, "Other"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistence", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistence", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistence1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistence", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceClass", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceClass1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Eaves", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Eaves", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Eaves1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Eaves", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EquipmentKind1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EquipmentKind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EquipmentKind11", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EquipmentKind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EquipmentKind2", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EquipmentKind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EquipmentKind21", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EquipmentKind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FireResist", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FireResist", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FireResist1", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FireResist", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0101", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea01011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0102", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea01021", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0103", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea01031", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0201", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea02011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0202", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea02021", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0203", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea02031", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0203", System.Data.DataRowVersion.Original, Nothing))

    End Sub
End Class
