Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports GrapeCity.Win.Input

Partial Public Class AppliForm08
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart21()
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNumber1", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BonderName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BonderName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BonderName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ChangeKind", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ChangeKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ChangeKind1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ChangeKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ChangeOutline", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ChangeOutline", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ChangeOutline1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ChangeOutline", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum2", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum21", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01BondNum1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01BondNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01BondNum11", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01BondNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01BondNum2", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01BondNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01BondNum21", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01BondNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Bonder1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Bonder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Bonder11", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Bonder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Bonder2", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Bonder2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Bonder21", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Bonder2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Day1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Day1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Day11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Day1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Day2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Day2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Day21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Day2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Month1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Month1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Month11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Month1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Month2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Month2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Month21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Month2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Name1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Name1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Name11", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Name1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Name2", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Name21", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Num1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Num11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Num2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Num21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Year1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Year1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Year11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Year1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Year2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Year2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Year21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Year2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand19
        '
        Me.OleDbInsertCommand19.CommandText = "INSERT INTO Table43(HousingID, Item, Address0101, Address0102, Address0201, Addre" &
    "ss0202, CheckExistenceNum1, ConstClass, CheckExistenceNum2, BondNumber, BondDate" &
    "Year, BondDateMonth, BondDateDay, BonderName, StartDateYear, StartDateMonth, Sta" &
    "rtDateDay, CompletDateYear, CompletDateMonth, CompletDateDay, FloorArea, Inspec0" &
    "1Num1, Inspec01Num2, Inspec01Name1, Inspec01Name2, Inspec01Bonder1, Inspec01Bond" &
    "er2, Inspec01BondNum1, Inspec01BondNum2, Inspec01Year1, Inspec01Month1, Inspec0" &
    "1Day1, Inspec01Year2, Inspec01Month2, Inspec01Day2, ChangeKind, ChangeOutline, [" &
    "Note]) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," &
    " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand19.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0201"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0202"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistenceNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "CheckExistenceNum1"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistenceNum2", System.Data.OleDb.OleDbType.VarWChar, 40, "CheckExistenceNum2"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, "BondNumber"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateYear"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateMonth"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateDay"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, "BonderName"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Num1", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Num1"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Num2", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Num2"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Name1", System.Data.OleDb.OleDbType.VarWChar, 40, "Inspec01Name1"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Name2", System.Data.OleDb.OleDbType.VarWChar, 40, "Inspec01Name2"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Bonder1", System.Data.OleDb.OleDbType.VarWChar, 20, "Inspec01Bonder1"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Bonder2", System.Data.OleDb.OleDbType.VarWChar, 20, "Inspec01Bonder2"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01BondNum1", System.Data.OleDb.OleDbType.VarWChar, 30, "Inspec01BondNum1"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01BondNum2", System.Data.OleDb.OleDbType.VarWChar, 30, "Inspec01BondNum2"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Year1", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Year1"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Month1", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Month1"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Day1", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Day1"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Year2", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Year2"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Month2", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Month2"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Day2", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Day2"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ChangeKind", System.Data.OleDb.OleDbType.VarWChar, 30, "ChangeKind"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ChangeOutline", System.Data.OleDb.OleDbType.VarWChar, 80, "ChangeOutline"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        '
        'OleDbSelectCommand19
        '
        Me.OleDbSelectCommand19.CommandText = "SELECT ID, HousingID, Item, Address0101, Address0102, Address0201, Address0202, " &
    "CheckExistenceNum1, ConstClass, CheckExistenceNum2, BondNumber, BondDateYear, Bo" &
    "ndDateMonth, BondDateDay, BonderName, StartDateYear, StartDateMonth, StartDateDa" &
    "y, CompletDateYear, CompletDateMonth, CompletDateDay, FloorArea, Inspec01Num1, I" &
    "nspec01Num2, Inspec01Name1, Inspec01Name2, Inspec01Bonder1, Inspec01Bonder2, Ins" &
    "pec01BondNum1, Inspec01BondNum2, Inspec01Year1, Inspec01Month1, Inspec01Day1, In" &
    "spec01Year2, Inspec01Month2, Inspec01Day2, ChangeKind, ChangeOutline, [Note] FRO" &
    "M Table43 ORDER BY HousingID, Item"
        Me.OleDbSelectCommand19.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand19
        '
        Me.OleDbUpdateCommand19.CommandText = "UPDATE Table43 SET HousingID = ?, Item = ?, Address0101 = ?, Address0102 = ?, Add" &
    "ress0201 = ?, Address0202 = ?, CheckExistenceNum1 = ?, ConstClass = ?, CheckExis" &
    "tenceNum2 = ?, BondNumber = ?, BondDateYear = ?, BondDateMonth = ?, BondDateDay " &
    "= ?, BonderName = ?, StartDateYear = ?, StartDateMonth = ?, StartDateDay = ?, Co" &
    "mpletDateYear = ?, CompletDateMonth = ?, CompletDateDay = ?, FloorArea = ?, Insp" &
    "ec01Num1 = ?, Inspec01Num2 = ?, Inspec01Name1 = ?, Inspec01Name2 = ?, Inspec01Bo" &
    "nder1 = ?, Inspec01Bonder2 = ?, Inspec01BondNum1 = ?, Inspec01BondNum2 = ?, Insp" &
    "ec01Year1 = ?, Inspec01Month1 = ?, Inspec01Day1 = ?, Inspec01Year2 = ?, Inspec01" &
    "Month2 = ?, Inspec01Day2 = ?, ChangeKind = ?, ChangeOutline = ?, [Note] = ? WHER" &
    "E (ID = ?) AND (Address0101 = ? OR ? IS NULL AND Address0101 IS NULL) AND (Addre" &
    "ss0102 = ? OR ? IS NULL AND Address0102 IS NULL) AND (Address0201 = ? OR ? IS NU" &
    "LL AND Address0201 IS NULL) AND (Address0202 = ? OR ? IS NULL AND Address0202 IS" &
    " NULL) AND (BondDateDay = ? OR ? IS NULL AND BondDateDay IS NULL) AND (BondDateM" &
    "onth = ? OR ? IS NULL AND BondDateMonth IS NULL) AND (BondDateYear = ? OR ? IS N" &
    "ULL AND BondDateYear IS NULL) AND (BondNumber = ? OR ? IS NULL AND BondNumber IS" &
    " NULL) AND (BonderName = ? OR ? IS NULL AND BonderName IS NULL) AND (ChangeKind " &
    "= ? OR ? IS NULL AND ChangeKind IS NULL) AND (ChangeOutline = ? OR ? IS NULL AND" &
    " ChangeOutline IS NULL) AND (CheckExistenceNum1 = ? OR ? IS NULL AND CheckExiste" &
    "nceNum1 IS NULL) AND (CheckExistenceNum2 = ? OR ? IS NULL AND CheckExistenceNum2" &
    " IS NULL) AND (CompletDateDay = ? OR ? IS NULL AND CompletDateDay IS NULL) AND (" &
    "CompletDateMonth = ? OR ? IS NULL AND CompletDateMonth IS NULL) AND (CompletDate" &
    "Year = ? OR ? IS NULL AND CompletDateYear IS NULL) AND (ConstClass = ? OR ? IS N" &
    "ULL AND ConstClass IS NULL) AND (FloorArea = ? OR ? IS NULL AND FloorArea IS NUL" &
    "L) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Inspec01BondNum1 " &
    "= ? OR ? IS NULL AND Inspec01BondNum1 IS NULL) AND (Inspec01BondNum2 = ? OR ? IS" &
    " NULL AND Inspec01BondNum2 IS NULL) AND (Inspec01Bonder1 = ? OR ? IS NULL AND In" &
    "spec01Bonder1 IS NULL) AND (Inspec01Bonder2 = ? OR ? IS NULL AND Inspec01Bonder2" &
    " IS NULL) AND (Inspec01Day1 = ? OR ? IS NULL AND Inspec01Day1 IS NULL) AND (Insp" &
    "ec01Day2 = ? OR ? IS NULL AND Inspec01Day2 IS NULL) AND (Inspec01Month1 = ? OR ?" &
    " IS NULL AND Inspec01Month1 IS NULL) AND (Inspec01Month2 = ? OR ? IS NULL AND In" &
    "spec01Month2 IS NULL) AND (Inspec01Name1 = ? OR ? IS NULL AND Inspec01Name1 IS N" &
    "ULL) AND (Inspec01Name2 = ? OR ? IS NULL AND Inspec01Name2 IS NULL) AND (Inspec0" &
    "1Num1 = ? OR ? IS NULL AND Inspec01Num1 IS NULL) AND (Inspec01Num2 = ? OR ? IS N" &
    "ULL AND Inspec01Num2 IS NULL) AND (Inspec01Year1 = ? OR ? IS NULL AND Inspec01Ye" &
    "ar1 IS NULL) AND (Inspec01Year2 = ? OR ? IS NULL AND Inspec01Year2 IS NULL) AND " &
    "(Item = ? OR ? IS NULL AND Item IS NULL) AND ([Note] = ? OR ? IS NULL AND [Note]" &
    " IS NULL) AND (StartDateDay = ? OR ? IS NULL AND StartDateDay IS NULL) AND (Star" &
    "tDateMonth = ? OR ? IS NULL AND StartDateMonth IS NULL) AND (StartDateYear = ? O" &
    "R ? IS NULL AND StartDateYear IS NULL)"
        Me.OleDbUpdateCommand19.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0201"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0202"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistenceNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "CheckExistenceNum1"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistenceNum2", System.Data.OleDb.OleDbType.VarWChar, 40, "CheckExistenceNum2"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, "BondNumber"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateYear"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateMonth"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateDay"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, "BonderName"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Num1", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Num1"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Num2", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Num2"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Name1", System.Data.OleDb.OleDbType.VarWChar, 40, "Inspec01Name1"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Name2", System.Data.OleDb.OleDbType.VarWChar, 40, "Inspec01Name2"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Bonder1", System.Data.OleDb.OleDbType.VarWChar, 20, "Inspec01Bonder1"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Bonder2", System.Data.OleDb.OleDbType.VarWChar, 20, "Inspec01Bonder2"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01BondNum1", System.Data.OleDb.OleDbType.VarWChar, 30, "Inspec01BondNum1"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01BondNum2", System.Data.OleDb.OleDbType.VarWChar, 30, "Inspec01BondNum2"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Year1", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Year1"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Month1", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Month1"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Day1", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Day1"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Year2", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Year2"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Month2", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Month2"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Day2", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Day2"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ChangeKind", System.Data.OleDb.OleDbType.VarWChar, 30, "ChangeKind"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ChangeOutline", System.Data.OleDb.OleDbType.VarWChar, 80, "ChangeOutline"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNumber1", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BonderName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BonderName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BonderName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ChangeKind", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ChangeKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ChangeKind1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ChangeKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ChangeOutline", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ChangeOutline", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ChangeOutline1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ChangeOutline", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum2", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum21", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01BondNum1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01BondNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01BondNum11", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01BondNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01BondNum2", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01BondNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01BondNum21", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01BondNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Bonder1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Bonder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Bonder11", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Bonder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Bonder2", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Bonder2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Bonder21", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Bonder2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Day1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Day1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Day11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Day1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Day2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Day2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Day21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Day2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Month1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Month1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Month11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Month1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Month2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Month2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Month21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Month2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Name1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Name1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Name11", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Name1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Name2", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Name21", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Num1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Num11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Num2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Num21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Year1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Year1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Year11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Year1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Year2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Year2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Year21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Year2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun44
        '
        Me.odaShinseikun44.DeleteCommand = Me.OleDbDeleteCommand16
        Me.odaShinseikun44.InsertCommand = Me.OleDbInsertCommand16
        Me.odaShinseikun44.SelectCommand = Me.OleDbSelectCommand16

    End Sub

#End Region


End Class
