Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports GrapeCity.Win.Input

Partial Public Class AppliForm15
	Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart2()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AppliForm15))
		'     'OleDbDeleteCommand8
		OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure", System.Data.DataRowVersion.Original, Nothing))
		OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure1", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure", System.Data.DataRowVersion.Original, Nothing))
		'     'OleDbInsertCommand8
		OleDbInsertCommand8.CommandText = "INSERT INTO ShareTBL10(Structure) VALUES (?)"
		OleDbInsertCommand8.Connection = Me.ocnShinsei
		OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Structure", System.Data.OleDb.OleDbType.VarWChar, 26, "Structure"))
		'     'OleDbSelectCommand8
		OleDbSelectCommand8.CommandText = "SELECT ID, Structure FROM ShareTBL10 ORDER BY Structure"
		OleDbSelectCommand8.Connection = Me.ocnShinsei
		'     'OleDbUpdateCommand8
		OleDbUpdateCommand8.CommandText = "UPDATE ShareTBL10 SET Structure = ? WHERE (ID = ?) AND (Structure = ? OR ? IS NU" &
	"LL AND Structure IS NULL)"
		OleDbUpdateCommand8.Connection = Me.ocnShinsei
		OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Structure", System.Data.OleDb.OleDbType.VarWChar, 26, "Structure"))
		OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure", System.Data.DataRowVersion.Original, Nothing))
		OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure1", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure", System.Data.DataRowVersion.Original, Nothing))
		'     'Button11
		Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
		Me.Button11.Location = New System.Drawing.Point(4, 9)
		Me.Button11.Name = "Button11"
		Me.Button11.Size = New System.Drawing.Size(23, 22)
		Me.Button11.TabIndex = 11
		Me.Button11.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Button11, "申請書の印刷プレビュー")
		'     'Button12
		Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
		Me.Button12.Location = New System.Drawing.Point(29, 9)
		Me.Button12.Name = "Button12"
		Me.Button12.Size = New System.Drawing.Size(23, 22)
		Me.Button12.TabIndex = 12
		Me.Button12.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Button12, "申請書の印刷")
		'     'Button13
		Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
		Me.Button13.Location = New System.Drawing.Point(54, 9)
		Me.Button13.Name = "Button13"
		Me.Button13.Size = New System.Drawing.Size(23, 22)
		Me.Button13.TabIndex = 13
		Me.Button13.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Button13, "ＦＤの作成")
		'     'Button14
		Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
		Me.Button14.Location = New System.Drawing.Point(79, 9)
		Me.Button14.Name = "Button14"
		Me.Button14.Size = New System.Drawing.Size(23, 22)
		Me.Button14.TabIndex = 14
		Me.Button14.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Button14, "ヘルプ")
		'     'Button15
		Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
		Me.Button15.Location = New System.Drawing.Point(104, 9)
		Me.Button15.Name = "Button15"
		Me.Button15.Size = New System.Drawing.Size(23, 22)
		Me.Button15.TabIndex = 15
		Me.Button15.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Button15, "閉じる")
		'     'Panel0
		Me.Panel0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
				Or System.Windows.Forms.AnchorStyles.Left) _
				Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.Panel0.BackColor = System.Drawing.Color.AliceBlue
		Me.Panel0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Panel0.Controls.Add(Me.Button3)
		Me.Panel0.Controls.Add(Me.Button2)
		Me.Panel0.Controls.Add(Me.Label001)
		Me.Panel0.Controls.Add(Me.Button7)
		Me.Panel0.Location = New System.Drawing.Point(0, 30)
		Me.Panel0.Name = "Panel0"
		Me.Panel0.Size = New System.Drawing.Size(672, 30)
		Me.Panel0.TabIndex = 0
		'     'Button3
		Me.Button3.BackColor = System.Drawing.Color.Silver
		Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button3.Location = New System.Drawing.Point(616, 2)
		Me.Button3.Name = "Button3"
		Me.Button3.Size = New System.Drawing.Size(40, 23)
		Me.Button3.TabIndex = 0
		Me.Button3.TabStop = False
		Me.Button3.Text = "クリア"
		'     'Button2
		Me.Button2.BackColor = System.Drawing.Color.Silver
		Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button2.Location = New System.Drawing.Point(568, 2)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(40, 23)
		Me.Button2.TabIndex = 0
		Me.Button2.TabStop = False
		Me.Button2.Text = "削除"
		'     'Label001
		Me.Label001.AutoSize = True
		Me.Label001.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label001.Location = New System.Drawing.Point(24, 5)
		Me.Label001.Name = "Label001"
		Me.Label001.Size = New System.Drawing.Size(0, 18)
		Me.Label001.TabIndex = 0
		'     'Button7
		Me.Button7.BackColor = System.Drawing.Color.Silver
		Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button7.Location = New System.Drawing.Point(520, 2)
		Me.Button7.Name = "Button7"
		Me.Button7.Size = New System.Drawing.Size(40, 23)
		Me.Button7.TabIndex = 0
		Me.Button7.TabStop = False
		Me.Button7.Text = "参照"
		'     'Button002
		Me.Button002.BackColor = System.Drawing.Color.Silver
		Me.Button002.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button002.Image = CType(resources.GetObject("Button002.Image"), System.Drawing.Image)
		Me.Button002.Location = New System.Drawing.Point(376, 5)
		Me.Button002.Name = "Button002"
		Me.Button002.Size = New System.Drawing.Size(20, 20)
		Me.Button002.TabIndex = 0
		Me.Button002.TabStop = False
		'     'TextBox001
		Me.TextBox001.BackColor = System.Drawing.Color.White
		Me.TextBox001.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.TextBox001.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox001.Location = New System.Drawing.Point(320, 5)
		Me.TextBox001.Name = "TextBox001"
		Me.TextBox001.ReadOnly = True
		Me.TextBox001.Size = New System.Drawing.Size(56, 20)
		Me.TextBox001.TabIndex = 0
		Me.TextBox001.TabStop = False
		Me.TextBox001.Text = ""
		Me.TextBox001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'     'Button001
		Me.Button001.BackColor = System.Drawing.Color.Silver
		Me.Button001.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button001.Image = CType(resources.GetObject("Button001.Image"), System.Drawing.Image)
		Me.Button001.Location = New System.Drawing.Point(300, 5)
		Me.Button001.Name = "Button001"
		Me.Button001.Size = New System.Drawing.Size(20, 20)
		Me.Button001.TabIndex = 0
		Me.Button001.TabStop = False
		'     'odaShinsei10
		Me.odaShinsei10.DeleteCommand = Me.OleDbDeleteCommand9
		Me.odaShinsei10.InsertCommand = Me.OleDbInsertCommand9
		Me.odaShinsei10.SelectCommand = Me.OleDbSelectCommand9
		Me.odaShinsei10.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL11", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2")})})
		Me.odaShinsei10.UpdateCommand = Me.OleDbUpdateCommand9
		'     'OleDbDeleteCommand9
		Me.OleDbDeleteCommand9.CommandText = "DELETE FROM ShareTBL11 WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address" &
	"1 IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Mail = ? OR" &
	" ? IS NULL AND Mail IS NULL)"
		Me.OleDbDeleteCommand9.Connection = Me.ocnShinsei
		Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
		'     'OleDbInsertCommand9
		Me.OleDbInsertCommand9.CommandText = "INSERT INTO ShareTBL11(Mail, Address1, Address2) VALUES (?, ?, ?)"
		Me.OleDbInsertCommand9.Connection = Me.ocnShinsei
		Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
		Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
		Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
		'     'OleDbSelectCommand9
		Me.OleDbSelectCommand9.CommandText = "SELECT ID, Mail, Address1, Address2 FROM ShareTBL11 ORDER BY Address1, Address2"
		Me.OleDbSelectCommand9.Connection = Me.ocnShinsei
		'     'OleDbUpdateCommand9
		Me.OleDbUpdateCommand9.CommandText = "UPDATE ShareTBL11 SET Mail = ?, Address1 = ?, Address2 = ? WHERE (ID = ?) AND (A" &
	"ddress1 = ? OR ? IS NULL AND Address1 IS NULL) AND (Address2 = ? OR ? IS NULL AN" &
	"D Address2 IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL)"
		Me.OleDbUpdateCommand9.Connection = Me.ocnShinsei
		Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
		Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
		Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
		Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
		'     'odaShinseikun3
		Me.odaShinseikun3.DeleteCommand = Me.OleDbDeleteCommand4
		Me.odaShinseikun3.InsertCommand = Me.OleDbInsertCommand4
		Me.odaShinseikun3.SelectCommand = Me.OleDbSelectCommand4
		Me.odaShinseikun3.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table3", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Address0101", "Address0101"), New System.Data.Common.DataColumnMapping("Address0102", "Address0102"), New System.Data.Common.DataColumnMapping("Address0201", "Address0201"), New System.Data.Common.DataColumnMapping("Address0202", "Address0202"), New System.Data.Common.DataColumnMapping("CityPlan", "CityPlan"), New System.Data.Common.DataColumnMapping("Fire", "Fire"), New System.Data.Common.DataColumnMapping("OtherAddress", "OtherAddress"), New System.Data.Common.DataColumnMapping("LoadWidth", "LoadWidth"), New System.Data.Common.DataColumnMapping("LoadLength", "LoadLength"), New System.Data.Common.DataColumnMapping("SiteArea0101", "SiteArea0101"), New System.Data.Common.DataColumnMapping("SiteArea0102", "SiteArea0102"), New System.Data.Common.DataColumnMapping("SiteArea0103", "SiteArea0103"), New System.Data.Common.DataColumnMapping("SiteArea0104", "SiteArea0104"), New System.Data.Common.DataColumnMapping("SiteArea0201", "SiteArea0201"), New System.Data.Common.DataColumnMapping("SiteArea0202", "SiteArea0202"), New System.Data.Common.DataColumnMapping("SiteArea0203", "SiteArea0203"), New System.Data.Common.DataColumnMapping("SiteArea0204", "SiteArea0204"), New System.Data.Common.DataColumnMapping("SiteAreaUse01", "SiteAreaUse01"), New System.Data.Common.DataColumnMapping("SiteAreaUse02", "SiteAreaUse02"), New System.Data.Common.DataColumnMapping("SiteAreaUse03", "SiteAreaUse03"), New System.Data.Common.DataColumnMapping("SiteAreaUse04", "SiteAreaUse04"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity1", "SiteAreaCapacity1"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity2", "SiteAreaCapacity2"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity3", "SiteAreaCapacity3"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity4", "SiteAreaCapacity4"), New System.Data.Common.DataColumnMapping("SiteAreaRatio1", "SiteAreaRatio1"), New System.Data.Common.DataColumnMapping("SiteAreaRatio2", "SiteAreaRatio2"), New System.Data.Common.DataColumnMapping("SiteAreaRatio3", "SiteAreaRatio3"), New System.Data.Common.DataColumnMapping("SiteAreaRatio4", "SiteAreaRatio4"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity", "SiteAreaCapacity"), New System.Data.Common.DataColumnMapping("SiteAreaRatio", "SiteAreaRatio"), New System.Data.Common.DataColumnMapping("SiteAreaNote", "SiteAreaNote"), New System.Data.Common.DataColumnMapping("MainUseClass", "MainUseClass"), New System.Data.Common.DataColumnMapping("MainUseName", "MainUseName"), New System.Data.Common.DataColumnMapping("ConstClass", "ConstClass"), New System.Data.Common.DataColumnMapping("ConstAreaArea1", "ConstAreaArea1"), New System.Data.Common.DataColumnMapping("ConstAreaArea2", "ConstAreaArea2"), New System.Data.Common.DataColumnMapping("TotalAreaAll1", "TotalAreaAll1"), New System.Data.Common.DataColumnMapping("TotalAreaAll2", "TotalAreaAll2"), New System.Data.Common.DataColumnMapping("TotalAreaUnder1", "TotalAreaUnder1"), New System.Data.Common.DataColumnMapping("TotalAreaUnder2", "TotalAreaUnder2"), New System.Data.Common.DataColumnMapping("TotalAreaCommon1", "TotalAreaCommon1"), New System.Data.Common.DataColumnMapping("TotalAreaCommon2", "TotalAreaCommon2"), New System.Data.Common.DataColumnMapping("TotalAreaGarage1", "TotalAreaGarage1"), New System.Data.Common.DataColumnMapping("TotalAreaGarage2", "TotalAreaGarage2"), New System.Data.Common.DataColumnMapping("TotalAreaResidence1", "TotalAreaResidence1"), New System.Data.Common.DataColumnMapping("TotalAreaResidence2", "TotalAreaResidence2"), New System.Data.Common.DataColumnMapping("BuildingNumb", "BuildingNumb"), New System.Data.Common.DataColumnMapping("BuildingOther", "BuildingOther"), New System.Data.Common.DataColumnMapping("BuildingHeight1", "BuildingHeight1"), New System.Data.Common.DataColumnMapping("BuildingHeight2", "BuildingHeight2"), New System.Data.Common.DataColumnMapping("BuildingLayer0101", "BuildingLayer0101"), New System.Data.Common.DataColumnMapping("BuildingLayer0102", "BuildingLayer0102"), New System.Data.Common.DataColumnMapping("BuildingLayer0201", "BuildingLayer0201"), New System.Data.Common.DataColumnMapping("BuildingLayer0202", "BuildingLayer0202"), New System.Data.Common.DataColumnMapping("BuildingStructure1", "BuildingStructure1"), New System.Data.Common.DataColumnMapping("BuildingStructure2", "BuildingStructure2"), New System.Data.Common.DataColumnMapping("SpecialCase", "SpecialCase"), New System.Data.Common.DataColumnMapping("SpecialCaseClass", "SpecialCaseClass"), New System.Data.Common.DataColumnMapping("Permission", "Permission"), New System.Data.Common.DataColumnMapping("Permission2", "Permission2"), New System.Data.Common.DataColumnMapping("StartDateYear", "StartDateYear"), New System.Data.Common.DataColumnMapping("StartDateMonth", "StartDateMonth"), New System.Data.Common.DataColumnMapping("StartDateDay", "StartDateDay"), New System.Data.Common.DataColumnMapping("CompletDateYear", "CompletDateYear"), New System.Data.Common.DataColumnMapping("CompletDateMonth", "CompletDateMonth"), New System.Data.Common.DataColumnMapping("CompletDateDay", "CompletDateDay"), New System.Data.Common.DataColumnMapping("SpecDate01Num", "SpecDate01Num"), New System.Data.Common.DataColumnMapping("SpecDate01Year", "SpecDate01Year"), New System.Data.Common.DataColumnMapping("SpecDate01Month", "SpecDate01Month"), New System.Data.Common.DataColumnMapping("SpecDate01Day", "SpecDate01Day"), New System.Data.Common.DataColumnMapping("SpecDate01Name", "SpecDate01Name"), New System.Data.Common.DataColumnMapping("SpecDate02Num", "SpecDate02Num"), New System.Data.Common.DataColumnMapping("SpecDate02Year", "SpecDate02Year"), New System.Data.Common.DataColumnMapping("SpecDate02Month", "SpecDate02Month"), New System.Data.Common.DataColumnMapping("SpecDate02Day", "SpecDate02Day"), New System.Data.Common.DataColumnMapping("SpecDate02Name", "SpecDate02Name"), New System.Data.Common.DataColumnMapping("SpecDate03Num", "SpecDate03Num"), New System.Data.Common.DataColumnMapping("SpecDate03Year", "SpecDate03Year"), New System.Data.Common.DataColumnMapping("SpecDate03Month", "SpecDate03Month"), New System.Data.Common.DataColumnMapping("SpecDate03Day", "SpecDate03Day"), New System.Data.Common.DataColumnMapping("SpecDate03Name", "SpecDate03Name"), New System.Data.Common.DataColumnMapping("Other", "Other"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("Fire4", "Fire4"), New System.Data.Common.DataColumnMapping("Fire4Name", "Fire4Name")})})
		Me.odaShinseikun3.UpdateCommand = Me.OleDbUpdateCommand4
		'     'OleDbDeleteCommand4
		Me.OleDbDeleteCommand4.CommandText = "DELETE FROM Table3 WHERE (ID = ?) AND (Address0101 = ? OR ? IS NULL AND Address0" &
	"101 IS NULL) AND (Address0102 = ? OR ? IS NULL AND Address0102 IS NULL) AND (Add" &
	"ress0201 = ? OR ? IS NULL AND Address0201 IS NULL) AND (Address0202 = ? OR ? IS " &
	"NULL AND Address0202 IS NULL) AND (BuildingHeight1 = ? OR ? IS NULL AND Building" &
	"Height1 IS NULL) AND (BuildingHeight2 = ? OR ? IS NULL AND BuildingHeight2 IS NU" &
	"LL) AND (BuildingLayer0101 = ? OR ? IS NULL AND BuildingLayer0101 IS NULL) AND (" &
	"BuildingLayer0102 = ? OR ? IS NULL AND BuildingLayer0102 IS NULL) AND (BuildingL" &
	"ayer0201 = ? OR ? IS NULL AND BuildingLayer0201 IS NULL) AND (BuildingLayer0202 " &
	"= ? OR ? IS NULL AND BuildingLayer0202 IS NULL) AND (BuildingNumb = ? OR ? IS NU" &
	"LL AND BuildingNumb IS NULL) AND (BuildingOther = ? OR ? IS NULL AND BuildingOth" &
	"er IS NULL) AND (BuildingStructure1 = ? OR ? IS NULL AND BuildingStructure1 IS N" &
	"ULL) AND (BuildingStructure2 = ? OR ? IS NULL AND BuildingStructure2 IS NULL) AN" &
	"D (CityPlan = ? OR ? IS NULL AND CityPlan IS NULL) AND (CompletDateDay = ? OR ? " &
	"IS NULL AND CompletDateDay IS NULL) AND (CompletDateMonth = ? OR ? IS NULL AND C" &
	"ompletDateMonth IS NULL) AND (CompletDateYear = ? OR ? IS NULL AND CompletDateYe" &
	"ar IS NULL) AND (ConstAreaArea1 = ? OR ? IS NULL AND ConstAreaArea1 IS NULL) AND" &
	" (ConstAreaArea2 = ? OR ? IS NULL AND ConstAreaArea2 IS NULL) AND (ConstClass = " &
	"? OR ? IS NULL AND ConstClass IS NULL) AND (Fire = ? OR ? IS NULL AND Fire IS NU" &
	"LL) AND (Fire4 = ? OR ? IS NULL AND Fire4 IS NULL) AND (Fire4Name = ? OR ? IS NU" &
	"LL AND Fire4Name IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL)" &
	" AND (LoadLength = ? OR ? IS NULL AND LoadLength IS NULL) AND (LoadWidth = ? OR " &
	"? IS NULL AND LoadWidth IS NULL) AND (MainUseClass = ? OR ? IS NULL AND MainUseC" &
	"lass IS NULL) AND (MainUseName = ? OR ? IS NULL AND MainUseName IS NULL) AND ([N" &
	"ote] = ? OR ? IS NULL AND [Note] IS NULL) AND (Other = ? OR ? IS NULL AND Other " &
	"IS NULL) AND (OtherAddress = ? OR ? IS NULL AND OtherAddress IS NULL) AND (Permi" &
	"ssion = ? OR ? IS NULL AND Permission IS NULL) AND (Permission2 = ? OR ? IS NULL" &
	" AND Permission2 IS NULL) AND (SiteArea0101 = ? OR ? IS NULL AND SiteArea0101 IS" &
	" NULL) AND (SiteArea0102 = ? OR ? IS NULL AND SiteArea0102 IS NULL) AND (SiteAre" &
	"a0103 = ? OR ? IS NULL AND SiteArea0103 IS NULL) AND (SiteArea0104 = ? OR ? IS N" &
	"ULL AND SiteArea0104 IS NULL) AND (SiteArea0201 = ? OR ? IS NULL AND SiteArea020" &
	"1 IS NULL) AND (SiteArea0202 = ? OR ? IS NULL AND SiteArea0202 IS NULL) AND (Sit" &
	"eArea0203 = ? OR ? IS NULL AND SiteArea0203 IS NULL) AND (SiteArea0204 = ? OR ? " &
	"IS NULL AND SiteArea0204 IS NULL) AND (SiteAreaCapacity = ? OR ? IS NULL AND Site" &
	"AreaCapacity IS NULL) AND (SiteAreaCapacity1 = ? OR ? IS NULL AND SiteAreaCapaci" &
	"ty1 IS NULL) AND (SiteAreaCapacity2 = ? OR ? IS NULL AND SiteAreaCapacity2 IS NU" &
	"LL) AND (SiteAreaCapacity3 = ? OR ? IS NULL AND SiteAreaCapacity3 IS NULL) AND (" &
	"SiteAreaCapacity4 = ? OR ? IS NULL AND SiteAreaCapacity4 IS NULL) AND (SiteAreaN" &
	"ote = ? OR ? IS NULL AND SiteAreaNote IS NULL) AND (SiteAreaRatio = ? OR ? IS NU" &
	"LL AND SiteAreaRatio IS NULL) AND (SiteAreaRatio1 = ? OR ? IS NULL AND SiteAreaR" &
	"atio1 IS NULL) AND (SiteAreaRatio2 = ? OR ? IS NULL AND SiteAreaRatio2 IS NULL) " &
	"AND (SiteAreaRatio3 = ? OR ? IS NULL AND SiteAreaRatio3 IS NULL) AND (SiteAreaRa" &
	"tio4 = ? OR ? IS NULL AND SiteAreaRatio4 IS NULL) AND (SiteAreaUse01 = ? OR ? IS" &
	" NULL AND SiteAreaUse01 IS NULL) AND (SiteAreaUse02 = ? OR ? IS NULL AND SiteAre" &
	"aUse02 IS NULL) AND (SiteAreaUse03 = ? OR ? IS NULL AND SiteAreaUse03 IS NULL) A" &
	"ND (SiteAreaUse04 = ? OR ? IS NULL AND SiteAreaUse04 IS NULL) AND (SpecDate01Day" &
	" = ? OR ? IS NULL AND SpecDate01Day IS NULL) AND (SpecDate01Month = ? OR ? IS NU" &
	"LL AND SpecDate01Month IS NULL) AND (SpecDate01Name = ? OR ? IS NULL AND SpecDat" &
	"e01Name IS NULL) AND (SpecDate01Num = ? OR ? IS NULL AND SpecDate01Num IS NULL) " &
	"AND (SpecDate01Year = ? OR ? IS NULL AND SpecDate01Year IS NULL) AND (SpecDate02" &
	"Day = ? OR ? IS NULL AND SpecDate02Day IS NULL) AND (SpecDate02Month = ? OR ? IS" &
	" NULL AND SpecDate02Month IS NULL) AND (SpecDate02Name = ? OR ? IS NULL AND Spec" &
	"Date02Name IS NULL) AND (SpecDate02Num = ? OR ? IS NULL AND SpecDate02Num IS NUL" &
	"L) AND (SpecDate02Year = ? OR ? IS NULL AND SpecDate02Year IS NULL) AND (SpecDat" &
	"e03Day = ? OR ? IS NULL AND SpecDate03Day IS NULL) AND (SpecDate03Month = ? OR ?" &
	" IS NULL AND SpecDate03Month IS NULL) AND (SpecDate03Name = ? OR ? IS NULL AND S" &
	"pecDate03Name IS NULL) AND (SpecDate03Num = ? OR ? IS NULL AND SpecDate03Num IS " &
	"NULL) AND (SpecDate03Year = ? OR ? IS NULL AND SpecDate03Year IS NULL) AND (Spec" &
	"ialCase = ? OR ? IS NULL AND SpecialCase IS NULL) AND (SpecialCaseClass = ? OR ?" &
	" IS NULL AND SpecialCaseClass IS NULL) AND (StartDateDay = ? OR ? IS NULL AND St" &
	"artDateDay IS NULL) AND (StartDateMonth = ? OR ? IS NULL AND StartDateMonth IS N" &
	"ULL) AND (StartDateYear = ? OR ? IS NULL AND StartDateYear IS NULL) AND (TotalAr" &
	"eaAll1 = ? OR ? IS NULL AND TotalAreaAll1 IS NULL) AND (TotalAreaAll2 = ? OR ? I" &
	"S NULL AND TotalAreaAll2 IS NULL) AND (TotalAreaCommon1 = ? OR ? IS NULL AND Tot" &
	"alAreaCommon1 IS NULL) AND (TotalAreaCommon2 = ? OR ? IS NULL AND TotalAreaCommo" &
	"n2 IS NULL) AND (TotalAreaGarage1 = ? OR ? IS NULL AND TotalAreaGarage1 IS NULL)" &
	" AND (TotalAreaGarage2 = ? OR ? IS NULL AND TotalAreaGarage2 IS NULL) AND (TotalA" &
	"reaResidence1 = ? OR ? IS NULL AND TotalAreaResidence1 IS NULL) AND (TotalAreaRe" &
	"sidence2 = ? OR ? IS NULL AND TotalAreaResidence2 IS NULL) AND (TotalAreaUnder1 " &
	"= ? OR ? IS NULL AND TotalAreaUnder1 IS NULL) AND (TotalAreaUnder2 = ? OR ? IS N" &
	"ULL AND TotalAreaUnder2 IS NULL)"
		Me.OleDbDeleteCommand4.Connection = Me.ocnShinseikun
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0101", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0101", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer01011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0101", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0102", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0102", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer01021", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0102", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0201", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0201", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer02011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0201", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0202", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0202", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer02021", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0202", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNumb", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNumb", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNumb1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNumb", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingOther", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingOther", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingOther1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingOther", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure1", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure11", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure2", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure21", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CityPlan", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CityPlan1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CityPlan", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire41", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4Name", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4Name1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadLength", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadLength", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadLength1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadLength", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadWidth", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadWidth", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadWidth1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadWidth", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseName", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseName1", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Other", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Other", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Other1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Other", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OtherAddress", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OtherAddress", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OtherAddress1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OtherAddress", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Permission", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Permission", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Permission1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Permission", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Permission2", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Permission2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Permission21", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Permission2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0101", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0101", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea01011", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0101", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0102", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0102", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea01021", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0102", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0103", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0103", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea01031", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0103", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0104", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0104", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea01041", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0104", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0201", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0201", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea02011", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0201", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0202", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0202", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea02021", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0202", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0203", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0203", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea02031", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0203", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0204", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0204", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea02041", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0204", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity", System.Data.DataRowVersion.Original, Nothing))
	End Sub
#End Region
End Class
