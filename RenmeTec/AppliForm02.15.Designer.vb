Option Strict Off
Option Explicit On

Partial Public Class AppliForm02
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Kana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Kana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        '
        'ocnShinsei
        '
        Me.ocnShinsei.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\ShinSei.mdb"
        '
        'OleDbInsertCommand7
        '
        Me.OleDbInsertCommand7.CommandText = "INSERT INTO ShareTBL1(Kana, Name, Mail, Address1, Address2, Tel) VALUES (?, ?, ?," & _
            " ?, ?, ?)"
        Me.OleDbInsertCommand7.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Kana", System.Data.OleDb.OleDbType.VarWChar, 64, "Kana"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Name"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Tel"))
        '
        'OleDbSelectCommand7
        '
        Me.OleDbSelectCommand7.CommandText = "SELECT ID, Kana, Name, Mail, Address1, Address2, Tel FROM ShareTBL1 ORDER BY Kana"
        Me.OleDbSelectCommand7.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand7
        '
        Me.OleDbUpdateCommand7.CommandText = "UPDATE ShareTBL1 SET Kana = ?, Name = ?, Mail = ?, Address1 = ?, Address2 = ?, Te" & _
            "l = ? WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1 IS NULL) AND (A" & _
            "ddress2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Kana = ? OR ? IS NULL AND K" & _
            "ana IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL) AND (Name = ? OR ? IS " & _
            "NULL AND Name IS NULL) AND (Tel = ? OR ? IS NULL AND Tel IS NULL)"
        Me.OleDbUpdateCommand7.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Kana", System.Data.OleDb.OleDbType.VarWChar, 64, "Kana"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Name"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Tel"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Kana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Kana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinsei1
        '
        Me.odaShinsei1.SelectCommand = Me.OleDbSelectCommand5
        Me.odaShinsei1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Qualification", "Qualification"), New System.Data.Common.DataColumnMapping("RegistClass1", "RegistClass1"), New System.Data.Common.DataColumnMapping("RegistNum1", "RegistNum1"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Office", "Office"), New System.Data.Common.DataColumnMapping("RegistClass2", "RegistClass2"), New System.Data.Common.DataColumnMapping("RegistNum2", "RegistNum2"), New System.Data.Common.DataColumnMapping("OfficeName", "OfficeName"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2"), New System.Data.Common.DataColumnMapping("Tel", "Tel"), New System.Data.Common.DataColumnMapping("Books", "Books")})})
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT ID, Qualification, RegistClass1, RegistNum1, Name, Office, RegistClass2, " & _
            "RegistNum2, OfficeName, Mail, Address1, Address2, Tel, Books FROM ShareTBL2 ORDE" & _
            "R BY Name"
        Me.OleDbSelectCommand5.Connection = Me.ocnShinsei
        '
        'odaShinsei3
        '
        Me.odaShinsei3.SelectCommand = Me.OleDbSelectCommand10
        Me.odaShinsei3.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL4", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("PermissionClass", "PermissionClass"), New System.Data.Common.DataColumnMapping("RegistNum", "RegistNum"), New System.Data.Common.DataColumnMapping("OfficeName", "OfficeName"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2"), New System.Data.Common.DataColumnMapping("Tel", "Tel")})})
        '
        'OleDbSelectCommand10
        '
        Me.OleDbSelectCommand10.CommandText = "SELECT ID, Name, PermissionClass, RegistNum, OfficeName, Mail, Address1, Address2" & _
            ", Tel FROM ShareTBL4 ORDER BY Name"
        Me.OleDbSelectCommand10.Connection = Me.ocnShinsei
        '
        'odaShinsei4
        '
        Me.odaShinsei4.SelectCommand = Me.OleDbSelectCommand6
        Me.odaShinsei4.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL5", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Name2", "Name2")})})
        '
        'OleDbSelectCommand6
        '
        Me.OleDbSelectCommand6.CommandText = "SELECT ID, Name, Name2 FROM ShareTBL5 ORDER BY Name"
        Me.OleDbSelectCommand6.Connection = Me.ocnShinsei
        '
        'odaShinsei5
        '
        Me.odaShinsei5.SelectCommand = Me.OleDbSelectCommand12
        Me.odaShinsei5.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL6", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Permission", "Permission"), New System.Data.Common.DataColumnMapping("Permission2", "Permission2")})})
        '
        'OleDbSelectCommand12
        '
        Me.OleDbSelectCommand12.CommandText = "SELECT ID, Permission, Permission2 FROM ShareTBL6 ORDER BY Permission"
        Me.OleDbSelectCommand12.Connection = Me.ocnShinsei
        '
        'odaShinsei6
        '
        Me.odaShinsei6.SelectCommand = Me.OleDbSelectCommand13
        Me.odaShinsei6.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL7", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Roof", "Roof")})})
        '
        'OleDbSelectCommand13
        '
        Me.OleDbSelectCommand13.CommandText = "SELECT ID, Roof FROM ShareTBL7 ORDER BY Roof"
        Me.OleDbSelectCommand13.Connection = Me.ocnShinsei
        '
        'odaShinsei7
        '
        Me.odaShinsei7.SelectCommand = Me.OleDbSelectCommand14
        Me.odaShinsei7.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL8", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Wall", "Wall")})})
        '
        'OleDbSelectCommand14
        '
        Me.OleDbSelectCommand14.CommandText = "SELECT ID, Wall FROM ShareTBL8 ORDER BY Wall"
        Me.OleDbSelectCommand14.Connection = Me.ocnShinsei
        '
        'odaShinsei8
        '
        Me.odaShinsei8.SelectCommand = Me.OleDbSelectCommand15
        Me.odaShinsei8.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL9", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Process", "Process")})})
        '
        'OleDbSelectCommand15
        '
        Me.OleDbSelectCommand15.CommandText = "SELECT ID, Process FROM ShareTBL9 ORDER BY Process"
        Me.OleDbSelectCommand15.Connection = Me.ocnShinsei
        '
        'odaShinsei9
        '
        Me.odaShinsei9.SelectCommand = Me.OleDbSelectCommand16
        Me.odaShinsei9.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL10", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Structure", "Structure")})})
        '
        'OleDbSelectCommand16
        '
        Me.OleDbSelectCommand16.CommandText = "SELECT ID, Structure FROM ShareTBL10 ORDER BY Structure"
        Me.OleDbSelectCommand16.Connection = Me.ocnShinsei
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(4, 9)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(23, 22)
        Me.Button11.TabIndex = 11
        Me.Button11.TabStop = False
        Me.Button11.Text = "表"
        Me.ToolTip1.SetToolTip(Me.Button11, "申請書の印刷プレビュー")
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(29, 9)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(23, 22)
        Me.Button12.TabIndex = 12
        Me.Button12.TabStop = False
        Me.Button12.Text = "印"
        Me.ToolTip1.SetToolTip(Me.Button12, "申請書の印刷")
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(54, 9)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(23, 22)
        Me.Button13.TabIndex = 13
        Me.Button13.TabStop = False
        Me.Button13.Text = "Ｆ"
        Me.ToolTip1.SetToolTip(Me.Button13, "ＦＤの作成")
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(79, 9)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(23, 22)
        Me.Button14.TabIndex = 14
        Me.Button14.TabStop = False
        Me.Button14.Text = "？"
        Me.ToolTip1.SetToolTip(Me.Button14, "ヘルプ")
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(104, 9)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(23, 22)
        Me.Button15.TabIndex = 15
        Me.Button15.TabStop = False
        Me.Button15.Text = "×"
        Me.ToolTip1.SetToolTip(Me.Button15, "閉じる")
        '
        'Panel0
        '
        Me.Panel0.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel0.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel0.Controls.Add(Me.Button4)
        Me.Panel0.Controls.Add(Me.Button2)
        Me.Panel0.Controls.Add(Me.Button1)
        Me.Panel0.Controls.Add(Me.Label001)
        Me.Panel0.Location = New System.Drawing.Point(0, 30)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(672, 30)
        Me.Panel0.TabIndex = 0
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Silver
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(520, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 23)
        Me.Button4.TabIndex = 0
        Me.Button4.TabStop = False
        Me.Button4.Text = "参照"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Silver
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(616, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.TabStop = False
        Me.Button2.Text = "クリア"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(568, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "削除"
        '
        'Label001
        '
        Me.Label001.AutoSize = True
        Me.Label001.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label001.Location = New System.Drawing.Point(24, 5)
        Me.Label001.Name = "Label001"
        Me.Label001.Size = New System.Drawing.Size(0, 18)
        Me.Label001.TabIndex = 0
        '
        'Button002
        '
        Me.Button002.BackColor = System.Drawing.Color.Silver
        Me.Button002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button002.Location = New System.Drawing.Point(376, 5)
        Me.Button002.Name = "Button002"
        Me.Button002.Size = New System.Drawing.Size(20, 20)
        Me.Button002.TabIndex = 0
        Me.Button002.TabStop = False
        Me.Button002.Text = "▶"
        '
        'TextBox001
        '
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
        '
        'Button001
        '
        Me.Button001.BackColor = System.Drawing.Color.Silver
        Me.Button001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button001.Location = New System.Drawing.Point(300, 5)
        Me.Button001.Name = "Button001"
        Me.Button001.Size = New System.Drawing.Size(20, 20)
        Me.Button001.TabIndex = 0
        Me.Button001.TabStop = False
        Me.Button001.Text = "◀"
        '
        'odaShinsei10
        '
        Me.odaShinsei10.SelectCommand = Me.OleDbSelectCommand17
        Me.odaShinsei10.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL11", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2")})})
        '
        'OleDbSelectCommand17
        '
        Me.OleDbSelectCommand17.CommandText = "SELECT ID, Mail, Address1, Address2 FROM ShareTBL11 ORDER BY Address1, Address2"
        Me.OleDbSelectCommand17.Connection = Me.ocnShinsei
        '
        'ocnShinseikun
        '
        Me.ocnShinseikun.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Shinseikun.mdb"
        '
        'odaShinseikun1
        '
        Me.odaShinseikun1.SelectCommand = Me.OleDbSelectCommand2
        Me.odaShinseikun1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Applicant", "Applicant"), New System.Data.Common.DataColumnMapping("Applicant2", "Applicant2"), New System.Data.Common.DataColumnMapping("Designer", "Designer"), New System.Data.Common.DataColumnMapping("Designer2", "Designer2")})})
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT ID, HousingID, Director, PassesYear, PassesMonth, PassesDay, Applicant, Ap" & _
            "plicant2, Designer, Designer2 FROM Table1 ORDER BY HousingID"
        Me.OleDbSelectCommand2.Connection = Me.ocnShinseikun
        '
        'DataView1
        '
        Me.DataView1.Table = Me.dsShinseikun.Table1
        '
        'DataView2
        '
        Me.DataView2.Table = Me.dsShinseikun.Table2
        '
        'DataView3
        '
        Me.DataView3.Table = Me.dsShinseikun.Table3
        '
        'dsMail
        '
        Me.dsMail.DataSetName = "dsMail"
        Me.dsMail.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'ocnMail
        '
        Me.ocnMail.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Mail.mdb"
        '
        'odaMail
        '
        Me.odaMail.SelectCommand = Me.OleDbCommand3
        Me.odaMail.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "郵便番号テーブル", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("郵便番号", "郵便番号"), New System.Data.Common.DataColumnMapping("都道府県", "都道府県"), New System.Data.Common.DataColumnMapping("住所", "住所")})})
        '
        'OleDbCommand3
        '
        Me.OleDbCommand3.CommandText = "SELECT 郵便番号, 住所, 都道府県 FROM [郵便番号テーブル]"
        Me.OleDbCommand3.Connection = Me.ocnMail
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'Panel20
        '
        Me.Panel20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel20.AutoScroll = True
        Me.Panel20.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.TextBox2107)
        Me.Panel20.Controls.Add(Me.Label144)
        Me.Panel20.Controls.Add(Me.TextBox2087)
        Me.Panel20.Controls.Add(Me.TextBox2090)
        Me.Panel20.Controls.Add(Me.TextBox2089)
        Me.Panel20.Controls.Add(Me.TextBox2088)
        Me.Panel20.Controls.Add(Me.TextBox2084)
        Me.Panel20.Controls.Add(Me.Label3)
        Me.Panel20.Controls.Add(Me.Label4)
        Me.Panel20.Controls.Add(Me.Label5)
        Me.Panel20.Controls.Add(Me.ComboBox2086)
        Me.Panel20.Controls.Add(Me.ComboBox2085)
        Me.Panel20.Controls.Add(Me.Label51)
        Me.Panel20.Controls.Add(Me.Label52)
        Me.Panel20.Controls.Add(Me.Label55)
        Me.Panel20.Controls.Add(Me.Label56)
        Me.Panel20.Controls.Add(Me.Label59)
        Me.Panel20.Controls.Add(Me.Label140)
        Me.Panel20.Controls.Add(Me.Label141)
        Me.Panel20.Controls.Add(Me.Label142)
        Me.Panel20.Controls.Add(Me.Label143)
        Me.Panel20.Controls.Add(Me.Edit2081)
        Me.Panel20.Controls.Add(Me.TextBox2083)
        Me.Panel20.Controls.Add(Me.TextBox2082)
        Me.Panel20.Controls.Add(Me.TextBox2080)
        Me.Panel20.Controls.Add(Me.Button2309)
        Me.Panel20.Controls.Add(Me.ComboBox2079)
        Me.Panel20.Controls.Add(Me.Label60)
        Me.Panel20.Controls.Add(Me.Label61)
        Me.Panel20.Controls.Add(Me.Label62)
        Me.Panel20.Controls.Add(Me.Label138)
        Me.Panel20.Controls.Add(Me.Label139)
        Me.Panel20.Controls.Add(Me.MonthCalendar2001)
        Me.Panel20.Controls.Add(Me.ListBox2261)
        Me.Panel20.Controls.Add(Me.ListBox2271)
        Me.Panel20.Controls.Add(Me.Button2314)
        Me.Panel20.Controls.Add(Me.Button2312)
        Me.Panel20.Controls.Add(Me.Label63)
        Me.Panel20.Controls.Add(Me.Label64)
        Me.Panel20.Controls.Add(Me.Button2311)
        Me.Panel20.Controls.Add(Me.Button2310)
        Me.Panel20.Controls.Add(Me.TextBox2105)
        Me.Panel20.Controls.Add(Me.TextBox2104)
        Me.Panel20.Controls.Add(Me.TextBox2103)
        Me.Panel20.Controls.Add(Me.TextBox2100)
        Me.Panel20.Controls.Add(Me.TextBox2099)
        Me.Panel20.Controls.Add(Me.TextBox2098)
        Me.Panel20.Controls.Add(Me.TextBox2096)
        Me.Panel20.Controls.Add(Me.TextBox2095)
        Me.Panel20.Controls.Add(Me.TextBox2094)
        Me.Panel20.Controls.Add(Me.TextBox2093)
        Me.Panel20.Controls.Add(Me.TextBox2092)
        Me.Panel20.Controls.Add(Me.TextBox2091)
        Me.Panel20.Controls.Add(Me.TextBox2106)
        Me.Panel20.Controls.Add(Me.TextBox2101)
        Me.Panel20.Controls.Add(Me.Label65)
        Me.Panel20.Controls.Add(Me.Label66)
        Me.Panel20.Controls.Add(Me.Label67)
        Me.Panel20.Controls.Add(Me.PictureBox6)
        Me.Panel20.Controls.Add(Me.Label68)
        Me.Panel20.Controls.Add(Me.Label69)
        Me.Panel20.Controls.Add(Me.ComboBox2102)
        Me.Panel20.Controls.Add(Me.ComboBox2097)
        Me.Panel20.Controls.Add(Me.Button2315)
        Me.Panel20.Controls.Add(Me.Button2313)
        Me.Panel20.Controls.Add(Me.Label70)
        Me.Panel20.Controls.Add(Me.Label71)
        Me.Panel20.Controls.Add(Me.Label72)
        Me.Panel20.Controls.Add(Me.Label73)
        Me.Panel20.Controls.Add(Me.Label74)
        Me.Panel20.Controls.Add(Me.Label75)
        Me.Panel20.Controls.Add(Me.Label76)
        Me.Panel20.Controls.Add(Me.Label77)
        Me.Panel20.Controls.Add(Me.Label78)
        Me.Panel20.Controls.Add(Me.Label79)
        Me.Panel20.Controls.Add(Me.Label80)
        Me.Panel20.Controls.Add(Me.PictureBox7)
        Me.Panel20.Controls.Add(Me.Label81)
        Me.Panel20.Controls.Add(Me.Label82)
        Me.Panel20.Controls.Add(Me.Label83)
        Me.Panel20.Controls.Add(Me.Label84)
        Me.Panel20.Controls.Add(Me.PictureBox8)
        Me.Panel20.Controls.Add(Me.Label85)
        Me.Panel20.Controls.Add(Me.Label86)
        Me.Panel20.Controls.Add(Me.Label87)
        Me.Panel20.Controls.Add(Me.Label88)
        Me.Panel20.Controls.Add(Me.PictureBox9)
        Me.Panel20.Controls.Add(Me.PictureBox10)
        Me.Panel20.Controls.Add(Me.PictureBox5)
        Me.Panel20.Controls.Add(Me.Label2000_1idx)
        Me.Panel20.Controls.Add(Me.Label2000idx)
        Me.Panel20.Controls.Add(Me.Button2306)
        Me.Panel20.Controls.Add(Me.Button2305)
        Me.Panel20.Controls.Add(Me.Label54)
        Me.Panel20.Controls.Add(Me.Label53)
        Me.Panel20.Controls.Add(Me.Button2304)
        Me.Panel20.Controls.Add(Me.Mask2066)
        Me.Panel20.Controls.Add(Me.TextBox2068)
        Me.Panel20.Controls.Add(Me.Label35)
        Me.Panel20.Controls.Add(Me.TextBox2064)
        Me.Panel20.Controls.Add(Me.Label36)
        Me.Panel20.Controls.Add(Me.Label37)
        Me.Panel20.Controls.Add(Me.TextBox2061)
        Me.Panel20.Controls.Add(Me.TextBox2060)
        Me.Panel20.Controls.Add(Me.Label38)
        Me.Panel20.Controls.Add(Me.Label39)
        Me.Panel20.Controls.Add(Me.PictureBox4)
        Me.Panel20.Controls.Add(Me.Label40)
        Me.Panel20.Controls.Add(Me.Label41)
        Me.Panel20.Controls.Add(Me.Label42)
        Me.Panel20.Controls.Add(Me.Label43)
        Me.Panel20.Controls.Add(Me.Label44)
        Me.Panel20.Controls.Add(Me.Label45)
        Me.Panel20.Controls.Add(Me.TextBox2065)
        Me.Panel20.Controls.Add(Me.ComboBox2063)
        Me.Panel20.Controls.Add(Me.ComboBox2059)
        Me.Panel20.Controls.Add(Me.Label46)
        Me.Panel20.Controls.Add(Me.ComboBox2062)
        Me.Panel20.Controls.Add(Me.TextBox2070)
        Me.Panel20.Controls.Add(Me.Label47)
        Me.Panel20.Controls.Add(Me.ComboBox2058)
        Me.Panel20.Controls.Add(Me.TextBox2069)
        Me.Panel20.Controls.Add(Me.ComboBox2067)
        Me.Panel20.Controls.Add(Me.Mask2053)
        Me.Panel20.Controls.Add(Me.TextBox2055)
        Me.Panel20.Controls.Add(Me.Label22)
        Me.Panel20.Controls.Add(Me.TextBox2051)
        Me.Panel20.Controls.Add(Me.Label23)
        Me.Panel20.Controls.Add(Me.Label24)
        Me.Panel20.Controls.Add(Me.TextBox2048)
        Me.Panel20.Controls.Add(Me.TextBox2047)
        Me.Panel20.Controls.Add(Me.Label25)
        Me.Panel20.Controls.Add(Me.Label26)
        Me.Panel20.Controls.Add(Me.PictureBox3)
        Me.Panel20.Controls.Add(Me.Label27)
        Me.Panel20.Controls.Add(Me.Label28)
        Me.Panel20.Controls.Add(Me.Label29)
        Me.Panel20.Controls.Add(Me.Label30)
        Me.Panel20.Controls.Add(Me.Label31)
        Me.Panel20.Controls.Add(Me.Label32)
        Me.Panel20.Controls.Add(Me.TextBox2052)
        Me.Panel20.Controls.Add(Me.ComboBox2050)
        Me.Panel20.Controls.Add(Me.ComboBox2046)
        Me.Panel20.Controls.Add(Me.Label33)
        Me.Panel20.Controls.Add(Me.ComboBox2049)
        Me.Panel20.Controls.Add(Me.TextBox2057)
        Me.Panel20.Controls.Add(Me.Label34)
        Me.Panel20.Controls.Add(Me.ComboBox2045)
        Me.Panel20.Controls.Add(Me.TextBox2056)
        Me.Panel20.Controls.Add(Me.ComboBox2054)
        Me.Panel20.Controls.Add(Me.Mask2040)
        Me.Panel20.Controls.Add(Me.TextBox2031)
        Me.Panel20.Controls.Add(Me.Label7)
        Me.Panel20.Controls.Add(Me.Label6)
        Me.Panel20.Controls.Add(Me.Mask2075)
        Me.Panel20.Controls.Add(Me.Mask2027)
        Me.Panel20.Controls.Add(Me.Mask2015)
        Me.Panel20.Controls.Add(Me.Mask2003)
        Me.Panel20.Controls.Add(Me.Edit2001)
        Me.Panel20.Controls.Add(Me.ListBox2241)
        Me.Panel20.Controls.Add(Me.ListBox2211)
        Me.Panel20.Controls.Add(Me.ListBox2201)
        Me.Panel20.Controls.Add(Me.Button2308)
        Me.Panel20.Controls.Add(Me.TextBox2078)
        Me.Panel20.Controls.Add(Me.TextBox2074)
        Me.Panel20.Controls.Add(Me.TextBox2030)
        Me.Panel20.Controls.Add(Me.TextBox2026)
        Me.Panel20.Controls.Add(Me.TextBox2022)
        Me.Panel20.Controls.Add(Me.TextBox2018)
        Me.Panel20.Controls.Add(Me.TextBox2014)
        Me.Panel20.Controls.Add(Me.TextBox2010)
        Me.Panel20.Controls.Add(Me.TextBox2006)
        Me.Panel20.Controls.Add(Me.ComboBox2072)
        Me.Panel20.Controls.Add(Me.ComboBox2024)
        Me.Panel20.Controls.Add(Me.ComboBox2012)
        Me.Panel20.Controls.Add(Me.ComboBox2020)
        Me.Panel20.Controls.Add(Me.ComboBox2008)
        Me.Panel20.Controls.Add(Me.ComboBox2023)
        Me.Panel20.Controls.Add(Me.ComboBox2011)
        Me.Panel20.Controls.Add(Me.ComboBox2019)
        Me.Panel20.Controls.Add(Me.ComboBox2007)
        Me.Panel20.Controls.Add(Me.ComboBox2076)
        Me.Panel20.Controls.Add(Me.ComboBox2028)
        Me.Panel20.Controls.Add(Me.ComboBox2016)
        Me.Panel20.Controls.Add(Me.ComboBox2004)
        Me.Panel20.Controls.Add(Me.Label8)
        Me.Panel20.Controls.Add(Me.TextBox2077)
        Me.Panel20.Controls.Add(Me.Label9)
        Me.Panel20.Controls.Add(Me.TextBox2073)
        Me.Panel20.Controls.Add(Me.Label10)
        Me.Panel20.Controls.Add(Me.TextBox2071)
        Me.Panel20.Controls.Add(Me.Button2307)
        Me.Panel20.Controls.Add(Me.PictureBox2)
        Me.Panel20.Controls.Add(Me.Label11)
        Me.Panel20.Controls.Add(Me.Label12)
        Me.Panel20.Controls.Add(Me.Label13)
        Me.Panel20.Controls.Add(Me.Label14)
        Me.Panel20.Controls.Add(Me.Label15)
        Me.Panel20.Controls.Add(Me.Label16)
        Me.Panel20.Controls.Add(Me.TextBox2029)
        Me.Panel20.Controls.Add(Me.Label17)
        Me.Panel20.Controls.Add(Me.TextBox2025)
        Me.Panel20.Controls.Add(Me.Label18)
        Me.Panel20.Controls.Add(Me.Label19)
        Me.Panel20.Controls.Add(Me.Label20)
        Me.Panel20.Controls.Add(Me.TextBox2021)
        Me.Panel20.Controls.Add(Me.Label21)
        Me.Panel20.Controls.Add(Me.Label48)
        Me.Panel20.Controls.Add(Me.Button2303)
        Me.Panel20.Controls.Add(Me.PictureBox11)
        Me.Panel20.Controls.Add(Me.Label49)
        Me.Panel20.Controls.Add(Me.Label50)
        Me.Panel20.Controls.Add(Me.Label57)
        Me.Panel20.Controls.Add(Me.Label58)
        Me.Panel20.Controls.Add(Me.Label90)
        Me.Panel20.Controls.Add(Me.Label91)
        Me.Panel20.Controls.Add(Me.Label92)
        Me.Panel20.Controls.Add(Me.TextBox2017)
        Me.Panel20.Controls.Add(Me.Label93)
        Me.Panel20.Controls.Add(Me.TextBox2013)
        Me.Panel20.Controls.Add(Me.Label94)
        Me.Panel20.Controls.Add(Me.Label95)
        Me.Panel20.Controls.Add(Me.Label96)
        Me.Panel20.Controls.Add(Me.TextBox2009)
        Me.Panel20.Controls.Add(Me.Label97)
        Me.Panel20.Controls.Add(Me.Label98)
        Me.Panel20.Controls.Add(Me.Button2302)
        Me.Panel20.Controls.Add(Me.PictureBox12)
        Me.Panel20.Controls.Add(Me.Label99)
        Me.Panel20.Controls.Add(Me.Label100)
        Me.Panel20.Controls.Add(Me.Label113)
        Me.Panel20.Controls.Add(Me.Label114)
        Me.Panel20.Controls.Add(Me.Label115)
    End Sub

#End Region

End Class
