Partial Class DeleteDB2
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart22()
        Me.OleDbDeleteCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Number", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Number", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Number1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Number", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure1", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure11", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure2", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure21", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure2", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand26
        '
        Me.OleDbInsertCommand26.CommandText = "INSERT INTO Table73(HousingID, [Number], ConstClass, Structure1, Structure2, Heig" & _
            "htMax, HeightEavesMax, FloorArea1101, FloorArea1102, FloorArea1103, FloorArea110" & _
            "4, FloorArea1105, FloorArea1202, FloorArea1203, FloorArea1204, FloorArea1205, Fl" & _
            "oorArea1302, FloorArea1303, FloorArea1304, FloorArea1305, FloorArea1402, FloorAr" & _
            "ea1403, FloorArea1404, FloorArea1405, FloorArea2101, FloorArea2102, FloorArea210" & _
            "3, FloorArea2104, FloorArea2105, FloorArea2202, FloorArea2203, FloorArea2204, Fl" & _
            "oorArea2205, FloorArea2302, FloorArea2303, FloorArea2304, FloorArea2305, FloorAr" & _
            "ea2402, FloorArea2403, FloorArea2404, FloorArea2405, FloorArea3101, FloorArea310" & _
            "2, FloorArea3103, FloorArea3104, FloorArea3105, FloorArea3202, FloorArea3203, Fl" & _
            "oorArea3204, FloorArea3205, FloorArea3302, FloorArea3303, FloorArea3304, FloorAr" & _
            "ea3305, FloorArea3402, FloorArea3403, FloorArea3404, FloorArea3405) VALUES (?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand26.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Number", System.Data.OleDb.OleDbType.SmallInt, 0, "Number"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Structure1", System.Data.OleDb.OleDbType.VarWChar, 26, "Structure1"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Structure2", System.Data.OleDb.OleDbType.VarWChar, 26, "Structure2"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("HeightMax", System.Data.OleDb.OleDbType.Double, 0, "HeightMax"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("HeightEavesMax", System.Data.OleDb.OleDbType.Double, 0, "HeightEavesMax"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1101", System.Data.OleDb.OleDbType.VarWChar, 2, "FloorArea1101"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1102", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea1102"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1103", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea1103"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1104", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1104"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1105", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1105"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1202", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea1202"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1203", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea1203"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1204", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1204"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1205", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1205"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1302", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea1302"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1303", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea1303"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1304", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1304"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1305", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1305"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1402", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea1402"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1403", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea1403"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1404", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1404"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1405", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1405"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2101", System.Data.OleDb.OleDbType.VarWChar, 2, "FloorArea2101"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2102", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea2102"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2103", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea2103"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2104", System.Data.OleDb.OleDbType.Double, 0, "FloorArea2104"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2105", System.Data.OleDb.OleDbType.Double, 0, "FloorArea2105"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2202", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea2202"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2203", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea2203"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2204", System.Data.OleDb.OleDbType.Double, 0, "FloorArea2204"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2205", System.Data.OleDb.OleDbType.Double, 0, "FloorArea2205"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2302", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea2302"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2303", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea2303"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2304", System.Data.OleDb.OleDbType.Double, 0, "FloorArea2304"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2305", System.Data.OleDb.OleDbType.Double, 0, "FloorArea2305"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2402", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea2402"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2403", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea2403"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2404", System.Data.OleDb.OleDbType.Double, 0, "FloorArea2404"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2405", System.Data.OleDb.OleDbType.Double, 0, "FloorArea2405"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3101", System.Data.OleDb.OleDbType.VarWChar, 2, "FloorArea3101"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3102", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea3102"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3103", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea3103"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3104", System.Data.OleDb.OleDbType.Double, 0, "FloorArea3104"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3105", System.Data.OleDb.OleDbType.Double, 0, "FloorArea3105"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3202", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea3202"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3203", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea3203"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3204", System.Data.OleDb.OleDbType.Double, 0, "FloorArea3204"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3205", System.Data.OleDb.OleDbType.Double, 0, "FloorArea3205"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3302", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea3302"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3303", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea3303"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3304", System.Data.OleDb.OleDbType.Double, 0, "FloorArea3304"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3305", System.Data.OleDb.OleDbType.Double, 0, "FloorArea3305"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3402", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea3402"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3403", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea3403"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3404", System.Data.OleDb.OleDbType.Double, 0, "FloorArea3404"))
        Me.OleDbInsertCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3405", System.Data.OleDb.OleDbType.Double, 0, "FloorArea3405"))
        '
        'OleDbSelectCommand26
        '
        Me.OleDbSelectCommand26.CommandText = "SELECT ID, HousingID, [Number], ConstClass, Structure1, Structure2, HeightMax, H" & _
            "eightEavesMax, FloorArea1101, FloorArea1102, FloorArea1103, FloorArea1104, Floor" & _
            "Area1105, FloorArea1202, FloorArea1203, FloorArea1204, FloorArea1205, FloorArea1" & _
            "302, FloorArea1303, FloorArea1304, FloorArea1305, FloorArea1402, FloorArea1403, " & _
            "FloorArea1404, FloorArea1405, FloorArea2101, FloorArea2102, FloorArea2103, Floor" & _
            "Area2104, FloorArea2105, FloorArea2202, FloorArea2203, FloorArea2204, FloorArea2" & _
            "205, FloorArea2302, FloorArea2303, FloorArea2304, FloorArea2305, FloorArea2402, " & _
            "FloorArea2403, FloorArea2404, FloorArea2405, FloorArea3101, FloorArea3102, FloorA" & _
            "rea3103, FloorArea3104, FloorArea3105, FloorArea3202, FloorArea3203, FloorArea320" & _
            "4, FloorArea3205, FloorArea3302, FloorArea3303, FloorArea3304, FloorArea3305, Flo" & _
            "orArea3402, FloorArea3403, FloorArea3404, FloorArea3405 FROM Table73 ORDER BY Ho" & _
            "usingID, [Number]"
        Me.OleDbSelectCommand26.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand26
        '
        Me.OleDbUpdateCommand26.CommandText = "UPDATE Table73 SET HousingID = ?, [Number] = ?, ConstClass = ?, Structure1 = ?, S" & _
            "tructure2 = ?, HeightMax = ?, HeightEavesMax = ?, FloorArea1101 = ?, FloorArea11" & _
            "02 = ?, FloorArea1103 = ?, FloorArea1104 = ?, FloorArea1105 = ?, FloorArea1202 =" & _
            " ?, FloorArea1203 = ?, FloorArea1204 = ?, FloorArea1205 = ?, FloorArea1302 = ?, " & _
            "FloorArea1303 = ?, FloorArea1304 = ?, FloorArea1305 = ?, FloorArea1402 = ?, Floo" & _
            "rArea1403 = ?, FloorArea1404 = ?, FloorArea1405 = ?, FloorArea2101 = ?, FloorAre" & _
            "a2102 = ?, FloorArea2103 = ?, FloorArea2104 = ?, FloorArea2105 = ?, FloorArea220" & _
            "2 = ?, FloorArea2203 = ?, FloorArea2204 = ?, FloorArea2205 = ?, FloorArea2302 = " & _
            "?, FloorArea2303 = ?, FloorArea2304 = ?, FloorArea2305 = ?, FloorArea2402 = ?, F" & _
            "loorArea2403 = ?, FloorArea2404 = ?, FloorArea2405 = ?, FloorArea3101 = ?, Floor" & _
            "Area3102 = ?, FloorArea3103 = ?, FloorArea3104 = ?, FloorArea3105 = ?, FloorArea" & _
            "3202 = ?, FloorArea3203 = ?, FloorArea3204 = ?, FloorArea3205 = ?, FloorArea3302" & _
            " = ?, FloorArea3303 = ?, FloorArea3304 = ?, FloorArea3305 = ?, FloorArea3402 = ?," & _
            " FloorArea3403 = ?, FloorArea3404 = ?, FloorArea3405 = ? WHERE (ID = ?) AND (Con" & _
            "stClass = ? OR ? IS NULL AND ConstClass IS NULL) AND (FloorArea1101 = ? OR ? IS " & _
            "NULL AND FloorArea1101 IS NULL) AND (FloorArea1102 = ? OR ? IS NULL AND FloorAre" & _
            "a1102 IS NULL) AND (FloorArea1103 = ? OR ? IS NULL AND FloorArea1103 IS NULL) AN" & _
            "D (FloorArea1104 = ? OR ? IS NULL AND FloorArea1104 IS NULL) AND (FloorArea1105 " & _
            "= ? OR ? IS NULL AND FloorArea1105 IS NULL) AND (FloorArea1202 = ? OR ? IS NULL " & _
            "AND FloorArea1202 IS NULL) AND (FloorArea1203 = ? OR ? IS NULL AND FloorArea1203" & _
            " IS NULL) AND (FloorArea1204 = ? OR ? IS NULL AND FloorArea1204 IS NULL) AND (Fl" & _
            "oorArea1205 = ? OR ? IS NULL AND FloorArea1205 IS NULL) AND (FloorArea1302 = ? O" & _
            "R ? IS NULL AND FloorArea1302 IS NULL) AND (FloorArea1303 = ? OR ? IS NULL AND F" & _
            "loorArea1303 IS NULL) AND (FloorArea1304 = ? OR ? IS NULL AND FloorArea1304 IS N" & _
            "ULL) AND (FloorArea1305 = ? OR ? IS NULL AND FloorArea1305 IS NULL) AND (FloorAr" & _
            "ea1402 = ? OR ? IS NULL AND FloorArea1402 IS NULL) AND (FloorArea1403 = ? OR ? I" & _
            "S NULL AND FloorArea1403 IS NULL) AND (FloorArea1404 = ? OR ? IS NULL AND FloorA" & _
            "rea1404 IS NULL) AND (FloorArea1405 = ? OR ? IS NULL AND FloorArea1405 IS NULL) " & _
            "AND (FloorArea2101 = ? OR ? IS NULL AND FloorArea2101 IS NULL) AND (FloorArea210" & _
            "2 = ? OR ? IS NULL AND FloorArea2102 IS NULL) AND (FloorArea2103 = ? OR ? IS NUL" & _
            "L AND FloorArea2103 IS NULL) AND (FloorArea2104 = ? OR ? IS NULL AND FloorArea21" & _
            "04 IS NULL) AND (FloorArea2105 = ? OR ? IS NULL AND FloorArea2105 IS NULL) AND (" & _
            "FloorArea2202 = ? OR ? IS NULL AND FloorArea2202 IS NULL) AND (FloorArea2203 = ?" & _
            " OR ? IS NULL AND FloorArea2203 IS NULL) AND (FloorArea2204 = ? OR ? IS NULL AND" & _
            " FloorArea2204 IS NULL) AND (FloorArea2205 = ? OR ? IS NULL AND FloorArea2205 IS" & _
            " NULL) AND (FloorArea2302 = ? OR ? IS NULL AND FloorArea2302 IS NULL) AND (Floor" & _
            "Area2303 = ? OR ? IS NULL AND FloorArea2303 IS NULL) AND (FloorArea2304 = ? OR ?" & _
            " IS NULL AND FloorArea2304 IS NULL) AND (FloorArea2305 = ? OR ? IS NULL AND Floo" & _
            "rArea2305 IS NULL) AND (FloorArea2402 = ? OR ? IS NULL AND FloorArea2402 IS NULL" & _
            ") AND (FloorArea2403 = ? OR ? IS NULL AND FloorArea2403 IS NULL) AND (FloorArea2" & _
            "404 = ? OR ? IS NULL AND FloorArea2404 IS NULL) AND (FloorArea2405 = ? OR ? IS N" & _
            "ULL AND FloorArea2405 IS NULL) AND (FloorArea3101 = ? OR ? IS NULL AND FloorArea" & _
            "3101 IS NULL) AND (FloorArea3102 = ? OR ? IS NULL AND FloorArea3102 IS NULL) AND" & _
            " (FloorArea3103 = ? OR ? IS NULL AND FloorArea3103 IS NULL) AND (FloorArea3104 = " & _
            "? OR ? IS NULL AND FloorArea3104 IS NULL) AND (FloorArea3105 = ? OR ? IS NULL AN" & _
            "D FloorArea3105 IS NULL) AND (FloorArea3202 = ? OR ? IS NULL AND FloorArea3202 IS" & _
            " NULL) AND (FloorArea3203 = ? OR ? IS NULL AND FloorArea3203 IS NULL) AND (FloorA" & _
            "rea3204 = ? OR ? IS NULL AND FloorArea3204 IS NULL) AND (FloorArea3205 = ? OR ? " & _
            "IS NULL AND FloorArea3205 IS NULL) AND (FloorArea3302 = ? OR ? IS NULL AND Floor" & _
            "Area3302 IS NULL) AND (FloorArea3303 = ? OR ? IS NULL AND FloorArea3303 IS NULL)" & _
            " AND (FloorArea3304 = ? OR ? IS NULL AND FloorArea3304 IS NULL) AND (FloorArea330" & _
            "5 = ? OR ? IS NULL AND FloorArea3305 IS NULL) AND (FloorArea3402 = ? OR ? IS NUL" & _
            "L AND FloorArea3402 IS NULL) AND (FloorArea3403 = ? OR ? IS NULL AND FloorArea34" & _
            "03 IS NULL) AND (FloorArea3404 = ? OR ? IS NULL AND FloorArea3404 IS NULL) AND (F" & _
            "loorArea3405 = ? OR ? IS NULL AND FloorArea3405 IS NULL) AND (HeightEavesMax = ?" & _
            " OR ? IS NULL AND HeightEavesMax IS NULL) AND (HeightMax = ? OR ? IS NULL AND He" & _
            "ightMax IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND ([Nu" & _
            "mber] = ? OR ? IS NULL AND [Number] IS NULL) AND (Structure1 = ? OR ? IS NULL AN" & _
            "D Structure1 IS NULL) AND (Structure2 = ? OR ? IS NULL AND Structure2 IS NULL)"
        Me.OleDbUpdateCommand26.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Number", System.Data.OleDb.OleDbType.SmallInt, 0, "Number"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Structure1", System.Data.OleDb.OleDbType.VarWChar, 26, "Structure1"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Structure2", System.Data.OleDb.OleDbType.VarWChar, 26, "Structure2"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("HeightMax", System.Data.OleDb.OleDbType.Double, 0, "HeightMax"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("HeightEavesMax", System.Data.OleDb.OleDbType.Double, 0, "HeightEavesMax"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1101", System.Data.OleDb.OleDbType.VarWChar, 2, "FloorArea1101"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1102", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea1102"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1103", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea1103"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1104", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1104"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1105", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1105"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1202", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea1202"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1203", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea1203"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1204", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1204"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1205", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1205"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1302", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea1302"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1303", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea1303"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1304", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1304"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1305", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1305"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1402", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea1402"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1403", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea1403"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1404", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1404"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1405", System.Data.OleDb.OleDbType.Double, 0, "FloorArea1405"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2101", System.Data.OleDb.OleDbType.VarWChar, 2, "FloorArea2101"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2102", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea2102"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2103", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea2103"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2104", System.Data.OleDb.OleDbType.Double, 0, "FloorArea2104"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2105", System.Data.OleDb.OleDbType.Double, 0, "FloorArea2105"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2202", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea2202"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2203", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea2203"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2204", System.Data.OleDb.OleDbType.Double, 0, "FloorArea2204"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2205", System.Data.OleDb.OleDbType.Double, 0, "FloorArea2205"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2302", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea2302"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2303", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea2303"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2304", System.Data.OleDb.OleDbType.Double, 0, "FloorArea2304"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2305", System.Data.OleDb.OleDbType.Double, 0, "FloorArea2305"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2402", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea2402"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2403", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea2403"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2404", System.Data.OleDb.OleDbType.Double, 0, "FloorArea2404"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2405", System.Data.OleDb.OleDbType.Double, 0, "FloorArea2405"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3101", System.Data.OleDb.OleDbType.VarWChar, 2, "FloorArea3101"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3102", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea3102"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3103", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea3103"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3104", System.Data.OleDb.OleDbType.Double, 0, "FloorArea3104"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3105", System.Data.OleDb.OleDbType.Double, 0, "FloorArea3105"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3202", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea3202"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3203", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea3203"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3204", System.Data.OleDb.OleDbType.Double, 0, "FloorArea3204"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3205", System.Data.OleDb.OleDbType.Double, 0, "FloorArea3205"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3302", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea3302"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3303", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea3303"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3304", System.Data.OleDb.OleDbType.Double, 0, "FloorArea3304"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3305", System.Data.OleDb.OleDbType.Double, 0, "FloorArea3305"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3402", System.Data.OleDb.OleDbType.VarWChar, 10, "FloorArea3402"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3403", System.Data.OleDb.OleDbType.VarWChar, 18, "FloorArea3403"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3404", System.Data.OleDb.OleDbType.Double, 0, "FloorArea3404"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3405", System.Data.OleDb.OleDbType.Double, 0, "FloorArea3405"))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1101", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea11011", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1102", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea11021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1103", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea11031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1104", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea11041", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1105", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea11051", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1202", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea12021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1203", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea12031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1204", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea12041", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1205", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea12051", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1302", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea13021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1303", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea13031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1304", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea13041", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1305", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea13051", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1402", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea14021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1403", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea14031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1404", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea14041", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1405", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1405", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea14051", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1405", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2101", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea21011", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2102", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea21021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2103", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea21031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2104", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea21041", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2105", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea21051", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2202", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea22021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2203", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea22031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2204", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea22041", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2205", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea22051", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2302", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea23021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2303", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea23031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2304", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea23041", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2305", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea23051", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2402", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea24021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2403", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea24031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2404", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea24041", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2405", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2405", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea24051", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2405", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3101", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea31011", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3102", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea31021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3103", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea31031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3104", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea31041", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3105", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea31051", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3202", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea32021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3203", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea32031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3204", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea32041", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3205", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea32051", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3302", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea33021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3303", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea33031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3304", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea33041", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3305", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea33051", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3402", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea34021", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3403", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea34031", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3404", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea34041", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3405", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3405", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea34051", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3405", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HeightEavesMax", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HeightEavesMax", System.Data.DataRowVersion.Original, Nothing))
    End Sub

#End Region

End Class
