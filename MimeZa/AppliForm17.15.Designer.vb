Imports System.Data.OleDb

Partial Public Class AppliForm17
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.Label415.Location = New System.Drawing.Point(276, 80)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(12, 20)
        Me.Label415.TabIndex = 0
        Me.Label415.Text = "（"
        Me.Label415.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label414.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label414.Location = New System.Drawing.Point(318, 60)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(8, 20)
        Me.Label414.TabIndex = 0
        Me.Label414.Text = "）"
        Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox452.BackColor = System.Drawing.Color.White
        Me.TextBox452.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox452.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox452.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox452.Location = New System.Drawing.Point(288, 60)
        Me.TextBox452.MaxLength = 5
        Me.TextBox452.Name = "TextBox452"
        Me.TextBox452.ReadOnly = True
        Me.TextBox452.Size = New System.Drawing.Size(30, 20)
        Me.TextBox452.TabIndex = 0
        Me.TextBox452.TabStop = False
        Me.TextBox452.Text = ""
        Me.TextBox452.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label413.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label413.Location = New System.Drawing.Point(276, 40)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(12, 20)
        Me.Label413.TabIndex = 0
        Me.Label413.Text = "（"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ComboBox461.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox461.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox461.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox461.Location = New System.Drawing.Point(328, 40)
        Me.ComboBox461.MaxLength = 15
        Me.ComboBox461.Name = "ComboBox461"
        Me.ComboBox461.Size = New System.Drawing.Size(264, 21)
        Me.ComboBox461.TabIndex = 461
        Me.TextBox451.BackColor = System.Drawing.Color.White
        Me.TextBox451.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox451.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox451.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox451.Location = New System.Drawing.Point(288, 40)
        Me.TextBox451.MaxLength = 5
        Me.TextBox451.Name = "TextBox451"
        Me.TextBox451.ReadOnly = True
        Me.TextBox451.Size = New System.Drawing.Size(30, 20)
        Me.TextBox451.TabIndex = 0
        Me.TextBox451.TabStop = False
        Me.TextBox451.Text = ""
        Me.TextBox451.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label411.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label411.Location = New System.Drawing.Point(318, 40)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(8, 20)
        Me.Label411.TabIndex = 0
        Me.Label411.Text = "）"
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label410.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label410.Location = New System.Drawing.Point(318, 80)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(8, 20)
        Me.Label410.TabIndex = 0
        Me.Label410.Text = "）"
        Me.Label410.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label408.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label408.Location = New System.Drawing.Point(32, 240)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(168, 20)
        Me.Label408.TabIndex = 0
        Me.Label408.Text = "【7.建築物の床面積の合計】"
        Me.Label408.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label407.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label407.Location = New System.Drawing.Point(336, 240)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(32, 20)
        Me.Label407.TabIndex = 0
        Me.Label407.Text = "㎡"
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label424.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label424.Location = New System.Drawing.Point(32, 40)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(96, 20)
        Me.Label424.TabIndex = 0
        Me.Label424.Text = "【1.主要用途】"
        Me.Label424.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label423.AutoSize = True
        Me.Label423.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label423.Location = New System.Drawing.Point(320, 8)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(61, 18)
        Me.Label423.TabIndex = 0
        Me.Label423.Text = "(第四面)"
        Me.Label409.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView29, "UseKind"))
        Me.Label409.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label409.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label409.Location = New System.Drawing.Point(8, 212)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(16, 16)
        Me.Label409.TabIndex = 0
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label404.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView29, "MainUseClass3"))
        Me.Label404.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label404.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label404.Location = New System.Drawing.Point(80, 64)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(16, 16)
        Me.Label404.TabIndex = 0
        Me.Label404.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label403.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView29, "MainUseClass2"))
        Me.Label403.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label403.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label403.Location = New System.Drawing.Point(56, 64)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(16, 16)
        Me.Label403.TabIndex = 0
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label402.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView29, "MainUseClass1"))
        Me.Label402.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label402.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label402.Location = New System.Drawing.Point(32, 64)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(16, 16)
        Me.Label402.TabIndex = 0
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label401.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView29, "MainUseNum"))
        Me.Label401.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label401.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label401.Location = New System.Drawing.Point(8, 40)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(16, 16)
        Me.Label401.TabIndex = 0
        Me.Label401.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox408.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox408.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox408.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView29, "ResidenceNumber"))
        Me.TextBox408.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox408.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox408.Location = New System.Drawing.Point(168, 184)
        Me.TextBox408.MaxLength = 4
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.Size = New System.Drawing.Size(32, 20)
        Me.TextBox408.TabIndex = 478
        Me.TextBox408.Text = ""
        Me.TextBox408.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CheckBox4021.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4021.Location = New System.Drawing.Point(144, 136)
        Me.CheckBox4021.Name = "CheckBox4021"
        Me.CheckBox4021.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox4021.TabIndex = 4021
        Me.CheckBox4021.TabStop = False
        Me.CheckBox4021.Text = "(1)木造"
        Me.CheckBox4022.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4022.Location = New System.Drawing.Point(248, 136)
        Me.CheckBox4022.Name = "CheckBox4022"
        Me.CheckBox4022.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox4022.TabIndex = 4022
        Me.CheckBox4022.TabStop = False
        Me.CheckBox4022.Text = "(2)その他"
        Me.Button402.BackColor = System.Drawing.Color.Silver
        Me.Button402.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button402.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button402.Location = New System.Drawing.Point(593, 80)
        Me.Button402.Name = "Button402"
        Me.Button402.Size = New System.Drawing.Size(38, 20)
        Me.Button402.TabIndex = 0
        Me.Button402.TabStop = False
        Me.Button402.Text = "選択"
        Me.Button401.BackColor = System.Drawing.Color.Silver
        Me.Button401.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button401.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button401.Location = New System.Drawing.Point(593, 60)
        Me.Button401.Name = "Button401"
        Me.Button401.Size = New System.Drawing.Size(38, 20)
        Me.Button401.TabIndex = 0
        Me.Button401.TabStop = False
        Me.Button401.Text = "選択"
        Me.CheckBox4003.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4003.Location = New System.Drawing.Point(144, 80)
        Me.CheckBox4003.Name = "CheckBox4003"
        Me.CheckBox4003.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox4003.TabIndex = 4003
        Me.CheckBox4003.TabStop = False
        Me.CheckBox4003.Text = "(3)産業専用"
        Me.CheckBox4002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4002.Location = New System.Drawing.Point(144, 60)
        Me.CheckBox4002.Name = "CheckBox4002"
        Me.CheckBox4002.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox4002.TabIndex = 4002
        Me.CheckBox4002.TabStop = False
        Me.CheckBox4002.Text = "(2)居住産業併用"
        Me.CheckBox4001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4001.Location = New System.Drawing.Point(144, 40)
        Me.CheckBox4001.Name = "CheckBox4001"
        Me.CheckBox4001.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox4001.TabIndex = 4001
        Me.CheckBox4001.TabStop = False
        Me.CheckBox4001.Text = "(1)居住専用"
        Me.CheckBox4033.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4033.Location = New System.Drawing.Point(344, 212)
        Me.CheckBox4033.Name = "CheckBox4033"
        Me.CheckBox4033.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox4033.TabIndex = 4033
        Me.CheckBox4033.TabStop = False
        Me.CheckBox4033.Text = "(3)給与住宅"
        Me.CheckBox4011.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4011.Location = New System.Drawing.Point(144, 108)
        Me.CheckBox4011.Name = "CheckBox4011"
        Me.CheckBox4011.Size = New System.Drawing.Size(192, 20)
        Me.CheckBox4011.TabIndex = 4011
        Me.CheckBox4011.TabStop = False
        Me.CheckBox4011.Text = "(1)老朽して危険があるため"
        Me.CheckBox4032.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4032.Location = New System.Drawing.Point(256, 212)
        Me.CheckBox4032.Name = "CheckBox4032"
        Me.CheckBox4032.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox4032.TabIndex = 4032
        Me.CheckBox4032.TabStop = False
        Me.CheckBox4032.Text = "(2)貸家"
        Me.CheckBox4031.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4031.Location = New System.Drawing.Point(168, 212)
        Me.CheckBox4031.Name = "CheckBox4031"
        Me.CheckBox4031.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox4031.TabIndex = 4031
        Me.CheckBox4031.TabStop = False
        Me.CheckBox4031.Text = "(1)持家"
        Me.CheckBox4012.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4012.Location = New System.Drawing.Point(344, 108)
        Me.CheckBox4012.Name = "CheckBox4012"
        Me.CheckBox4012.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox4012.TabIndex = 4012
        Me.CheckBox4012.TabStop = False
        Me.CheckBox4012.Text = "(2)その他"
        Me.PictureBox502.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox502.Location = New System.Drawing.Point(32, 100)
        Me.PictureBox502.Name = "PictureBox502"
        Me.PictureBox502.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox502.TabIndex = 402
        Me.PictureBox502.TabStop = False
        Me.PictureBox501.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox501.Location = New System.Drawing.Point(32, 32)
        Me.PictureBox501.Name = "PictureBox501"
        Me.PictureBox501.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox501.TabIndex = 401
        Me.PictureBox501.TabStop = False
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AppliForm17))
        '
        'ocnShinsei
        '
        Me.ocnShinsei.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\ShinSei.mdb"
        '
        'odaShinsei4
        '
        Me.odaShinsei4.DeleteCommand = Me.OleDbDeleteCommand6
        Me.odaShinsei4.InsertCommand = Me.OleDbInsertCommand6
        Me.odaShinsei4.SelectCommand = Me.OleDbSelectCommand6
        Me.odaShinsei4.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL5", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Name2", "Name2")})})
        Me.odaShinsei4.UpdateCommand = Me.OleDbUpdateCommand6
        '
        'OleDbDeleteCommand6
        '
        Me.OleDbDeleteCommand6.CommandText = "DELETE FROM ShareTBL5 WHERE (ID = ?) AND (Name = ? OR ? IS NULL AND Name IS NULL)" & _
            " AND (Name2 = ? OR ? IS NULL AND Name2 IS NULL)"
        Me.OleDbDeleteCommand6.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name2", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand6
        '
        Me.OleDbInsertCommand6.CommandText = "INSERT INTO ShareTBL5(Name, Name2) VALUES (?, ?)"
        Me.OleDbInsertCommand6.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Name"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name2", System.Data.OleDb.OleDbType.VarWChar, 64, "Name2"))
        '
        'OleDbSelectCommand6
        '
        Me.OleDbSelectCommand6.CommandText = "SELECT ID, Name, Name2 FROM ShareTBL5 ORDER BY Name"
        Me.OleDbSelectCommand6.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand6
        '
        Me.OleDbUpdateCommand6.CommandText = "UPDATE ShareTBL5 SET Name = ?, Name2 = ? WHERE (ID = ?) AND (Name = ? OR ? IS NUL" & _
            "L AND Name IS NULL) AND (Name2 = ? OR ? IS NULL AND Name2 IS NULL)"
        Me.OleDbUpdateCommand6.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Name"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name2", System.Data.OleDb.OleDbType.VarWChar, 64, "Name2"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name2", System.Data.DataRowVersion.Original, Nothing))
        '
        'Button11
        '
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.Location = New System.Drawing.Point(4, 9)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(23, 22)
        Me.Button11.TabIndex = 11
        Me.Button11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button11, "申請書の印刷プレビュー")
        '
        'Button12
        '
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.Location = New System.Drawing.Point(29, 9)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(23, 22)
        Me.Button12.TabIndex = 12
        Me.Button12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button12, "申請書の印刷")
        '
        'Button13
        '
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.Location = New System.Drawing.Point(54, 9)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(23, 22)
        Me.Button13.TabIndex = 13
        Me.Button13.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button13, "ＦＤの作成")
        '
        'Button14
        '
        Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
        Me.Button14.Location = New System.Drawing.Point(79, 9)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(23, 22)
        Me.Button14.TabIndex = 14
        Me.Button14.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button14, "ヘルプ")
        '
        'Button15
        '
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.Location = New System.Drawing.Point(104, 9)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(23, 22)
        Me.Button15.TabIndex = 15
        Me.Button15.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button15, "閉じる")
        '
        'Panel0
        '
        Me.Panel0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel0.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel0.Controls.Add(Me.Button5)
        Me.Panel0.Controls.Add(Me.Button1)
        Me.Panel0.Controls.Add(Me.Button4)
        Me.Panel0.Controls.Add(Me.Button3)
        Me.Panel0.Controls.Add(Me.Label001)
        Me.Panel0.Location = New System.Drawing.Point(0, 30)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(672, 30)
        Me.Panel0.TabIndex = 0
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Silver
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(512, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(48, 23)
        Me.Button5.TabIndex = 0
        Me.Button5.TabStop = False
        Me.Button5.Text = "棟削除"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(512, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "参照"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Silver
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(616, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 23)
        Me.Button4.TabIndex = 0
        Me.Button4.TabStop = False
        Me.Button4.Text = "クリア"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(568, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.TabStop = False
        Me.Button3.Text = "削除"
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
        'TextBox002
        '
        Me.TextBox002.BackColor = System.Drawing.Color.White
        Me.TextBox002.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox002.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox002.Location = New System.Drawing.Point(438, 5)
        Me.TextBox002.Name = "TextBox002"
        Me.TextBox002.ReadOnly = True
        Me.TextBox002.Size = New System.Drawing.Size(40, 20)
        Me.TextBox002.TabIndex = 0
        Me.TextBox002.TabStop = False
        Me.TextBox002.Text = ""
        Me.TextBox002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button004
        '
        Me.Button004.BackColor = System.Drawing.Color.Silver
        Me.Button004.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button004.Image = CType(resources.GetObject("Button004.Image"), System.Drawing.Image)
        Me.Button004.Location = New System.Drawing.Point(478, 5)
        Me.Button004.Name = "Button004"
        Me.Button004.Size = New System.Drawing.Size(20, 20)
        Me.Button004.TabIndex = 0
        Me.Button004.TabStop = False
        '
        'Button003
        '
        Me.Button003.BackColor = System.Drawing.Color.Silver
        Me.Button003.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button003.Image = CType(resources.GetObject("Button003.Image"), System.Drawing.Image)
        Me.Button003.Location = New System.Drawing.Point(418, 5)
        Me.Button003.Name = "Button003"
        Me.Button003.Size = New System.Drawing.Size(20, 20)
        Me.Button003.TabIndex = 0
        Me.Button003.TabStop = False
        '
        'Button002
        '
        Me.Button002.BackColor = System.Drawing.Color.Silver
        Me.Button002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button002.Image = CType(resources.GetObject("Button002.Image"), System.Drawing.Image)
        Me.Button002.Location = New System.Drawing.Point(376, 5)
        Me.Button002.Name = "Button002"
        Me.Button002.Size = New System.Drawing.Size(20, 20)
        Me.Button002.TabIndex = 0
        Me.Button002.TabStop = False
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
        Me.Button001.Image = CType(resources.GetObject("Button001.Image"), System.Drawing.Image)
        Me.Button001.Location = New System.Drawing.Point(300, 5)
        Me.Button001.Name = "Button001"
        Me.Button001.Size = New System.Drawing.Size(20, 20)
        Me.Button001.TabIndex = 0
        Me.Button001.TabStop = False
        '
        'odaShinsei10
        '
        Me.odaShinsei10.DeleteCommand = Me.OleDbDeleteCommand12
        Me.odaShinsei10.InsertCommand = Me.OleDbInsertCommand12
        Me.odaShinsei10.SelectCommand = Me.OleDbSelectCommand12
        Me.odaShinsei10.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL11", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2")})})
        Me.odaShinsei10.UpdateCommand = Me.OleDbUpdateCommand12
        '
        'OleDbDeleteCommand12
        '
        Me.OleDbDeleteCommand12.CommandText = "DELETE FROM ShareTBL11 WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1" & _
            " IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Mail = ? OR " & _
            "? IS NULL AND Mail IS NULL)"
        Me.OleDbDeleteCommand12.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand12
        '
        Me.OleDbInsertCommand12.CommandText = "INSERT INTO ShareTBL11(Mail, Address1, Address2) VALUES (?, ?, ?)"
        Me.OleDbInsertCommand12.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        '
        'OleDbSelectCommand12
        '
        Me.OleDbSelectCommand12.CommandText = "SELECT ID, Mail, Address1, Address2 FROM ShareTBL11 ORDER BY Address1, Address2"
        Me.OleDbSelectCommand12.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand12
        '
        Me.OleDbUpdateCommand12.CommandText = "UPDATE ShareTBL11 SET Mail = ?, Address1 = ?, Address2 = ? WHERE (ID = ?) AND (Ad" & _
            "dress1 = ? OR ? IS NULL AND Address1 IS NULL) AND (Address2 = ? OR ? IS NULL AND" & _
            " Address2 IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL)"
        Me.OleDbUpdateCommand12.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun26
        '
        Me.odaShinseikun26.DeleteCommand = Me.OleDbDeleteCommand2
        Me.odaShinseikun26.InsertCommand = Me.OleDbInsertCommand2
        Me.odaShinseikun26.SelectCommand = Me.OleDbSelectCommand2
        Me.odaShinseikun26.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table26", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("OwnerName", "OwnerName"), New System.Data.Common.DataColumnMapping("OwnerMail", "OwnerMail"), New System.Data.Common.DataColumnMapping("OwnerAddress1", "OwnerAddress1"), New System.Data.Common.DataColumnMapping("OwnerAddress2", "OwnerAddress2"), New System.Data.Common.DataColumnMapping("OwnerTel", "OwnerTel"), New System.Data.Common.DataColumnMapping("ConstName", "ConstName"), New System.Data.Common.DataColumnMapping("ConstOfficeName", "ConstOfficeName"), New System.Data.Common.DataColumnMapping("ConstMail", "ConstMail"), New System.Data.Common.DataColumnMapping("ConstAddress1", "ConstAddress1"), New System.Data.Common.DataColumnMapping("ConstAddress2", "ConstAddress2"), New System.Data.Common.DataColumnMapping("ConstTel", "ConstTel"), New System.Data.Common.DataColumnMapping("SuperName", "SuperName"), New System.Data.Common.DataColumnMapping("SuperOfficeName", "SuperOfficeName"), New System.Data.Common.DataColumnMapping("SuperMail", "SuperMail"), New System.Data.Common.DataColumnMapping("SuperAddress1", "SuperAddress1"), New System.Data.Common.DataColumnMapping("SuperAddress2", "SuperAddress2"), New System.Data.Common.DataColumnMapping("SuperTel", "SuperTel"), New System.Data.Common.DataColumnMapping("BondNumber", "BondNumber"), New System.Data.Common.DataColumnMapping("BondDateYear", "BondDateYear"), New System.Data.Common.DataColumnMapping("BondDateMonth", "BondDateMonth"), New System.Data.Common.DataColumnMapping("BondDateDay", "BondDateDay"), New System.Data.Common.DataColumnMapping("BonderName", "BonderName"), New System.Data.Common.DataColumnMapping("RemovalName", "RemovalName"), New System.Data.Common.DataColumnMapping("RemovalOfficeName", "RemovalOfficeName"), New System.Data.Common.DataColumnMapping("RemovalMail", "RemovalMail"), New System.Data.Common.DataColumnMapping("RemovalAddress1", "RemovalAddress1"), New System.Data.Common.DataColumnMapping("RemovalAddress2", "RemovalAddress2"), New System.Data.Common.DataColumnMapping("RemovalTel", "RemovalTel"), New System.Data.Common.DataColumnMapping("RemovelApplication", "RemovelApplication")})})
        Me.odaShinseikun26.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM Table26 WHERE (ID = ?) AND (BondDateDay = ? OR ? IS NULL AND BondDate" & _
            "Day IS NULL) AND (BondDateMonth = ? OR ? IS NULL AND BondDateMonth IS NULL) AND " & _
            "(BondDateYear = ? OR ? IS NULL AND BondDateYear IS NULL) AND (BondNumber = ? OR " & _
            "? IS NULL AND BondNumber IS NULL) AND (BonderName = ? OR ? IS NULL AND BonderNam" & _
            "e IS NULL) AND (ConstAddress1 = ? OR ? IS NULL AND ConstAddress1 IS NULL) AND (C" & _
            "onstAddress2 = ? OR ? IS NULL AND ConstAddress2 IS NULL) AND (ConstMail = ? OR ?" & _
            " IS NULL AND ConstMail IS NULL) AND (ConstName = ? OR ? IS NULL AND ConstName IS " & _
            "NULL) AND (ConstOfficeName = ? OR ? IS NULL AND ConstOfficeName IS NULL) AND (Co" & _
            "nstTel = ? OR ? IS NULL AND ConstTel IS NULL) AND (Director = ? OR ? IS NULL AND " & _
            "Director IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Own" & _
            "erAddress1 = ? OR ? IS NULL AND OwnerAddress1 IS NULL) AND (OwnerAddress2 = ? OR" & _
            " ? IS NULL AND OwnerAddress2 IS NULL) AND (OwnerMail = ? OR ? IS NULL AND OwnerM" & _
            "ail IS NULL) AND (OwnerName = ? OR ? IS NULL AND OwnerName IS NULL) AND (OwnerTe" & _
            "l = ? OR ? IS NULL AND OwnerTel IS NULL) AND (PassesDay = ? OR ? IS NULL AND Pass" & _
            "esDay IS NULL) AND (PassesMonth = ? OR ? IS NULL AND PassesMonth IS NULL) AND (Pa" & _
            "ssesYear = ? OR ? IS NULL AND PassesYear IS NULL) AND (RemovalAddress1 = ? OR ? I" & _
            "S NULL AND RemovalAddress1 IS NULL) AND (RemovalAddress2 = ? OR ? IS NULL AND Rem" & _
            "ovalAddress2 IS NULL) AND (RemovalMail = ? OR ? IS NULL AND RemovalMail IS NULL) " & _
            "AND (RemovalName = ? OR ? IS NULL AND RemovalName IS NULL) AND (RemovalOfficeName" & _
            " = ? OR ? IS NULL AND RemovalOfficeName IS NULL) AND (RemovalTel = ? OR ? IS NULL" & _
            " AND RemovalTel IS NULL) AND (RemovelApplication = ? OR ? IS NULL AND RemovelAppl" & _
            "ication IS NULL) AND (SuperAddress1 = ? OR ? IS NULL AND SuperAddress1 IS NULL) A" & _
            "ND (SuperAddress2 = ? OR ? IS NULL AND SuperAddress2 IS NULL) AND (SuperMail = ? " & _
            "OR ? IS NULL AND SuperMail IS NULL) AND (SuperName = ? OR ? IS NULL AND SuperName" & _
            " IS NULL) AND (SuperOfficeName = ? OR ? IS NULL AND SuperOfficeName IS NULL) AND " & _
            "(SuperTel = ? OR ? IS NULL AND SuperTel IS NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNumber1", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BonderName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BonderName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BonderName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovelApplication", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovelApplication", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovelApplication1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovelApplication", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperTel", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO Table26(HousingID, PassesYear, PassesMonth, PassesDay, Director, OwnerName, OwnerMail, OwnerAddress1, OwnerAddress2, OwnerTel, ConstName, ConstOfficeName, ConstMail, ConstAddress1, ConstAddress2, ConstTel, SuperName, SuperOfficeName, SuperMail, SuperAddress1, SuperAddress2, SuperTel, BondNumber, BondDateYear, BondDateMonth, BondDateDay, BonderName, RemovalName, RemovalOfficeName, RemovalMail, RemovalAddress1, RemovalAddress2, RemovalTel, RemovelApplication) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerName", System.Data.OleDb.OleDbType.VarWChar, 64, "OwnerName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerMail", System.Data.OleDb.OleDbType.VarWChar, 8, "OwnerMail"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "OwnerAddress1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "OwnerAddress2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerTel", System.Data.OleDb.OleDbType.VarWChar, 15, "OwnerTel"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, "ConstName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "ConstOfficeName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstMail"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstAddress1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ConstAddress2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ConstTel"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperName", System.Data.OleDb.OleDbType.VarWChar, 20, "SuperName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "SuperOfficeName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperMail", System.Data.OleDb.OleDbType.VarWChar, 8, "SuperMail"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "SuperAddress1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "SuperAddress2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperTel", System.Data.OleDb.OleDbType.VarWChar, 15, "SuperTel"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, "BondNumber"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateYear"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateMonth"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateDay"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, "BonderName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RemovalName", System.Data.OleDb.OleDbType.VarWChar, 20, "RemovalName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RemovalOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "RemovalOfficeName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RemovalMail", System.Data.OleDb.OleDbType.VarWChar, 8, "RemovalMail"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RemovalAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "RemovalAddress1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RemovalAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "RemovalAddress2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RemovalTel", System.Data.OleDb.OleDbType.VarWChar, 15, "RemovalTel"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RemovelApplication", System.Data.OleDb.OleDbType.SmallInt, 0, "RemovelApplication"))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT ID, HousingID, PassesYear, PassesMonth, PassesDay, Director, OwnerName, OwnerMail, OwnerAddress1, OwnerAddress2, OwnerTel, ConstName, ConstOfficeName, ConstMail, ConstAddress1, ConstAddress2, ConstTel, SuperName, SuperOfficeName, SuperMail, SuperAddress1, SuperAddress2, SuperTel, BondNumber, BondDateYear, BondDateMonth, BondDateDay, BonderName, RemovalName, RemovalOfficeName, RemovalMail, RemovalAddress1, RemovalAddress2, RemovalTel, RemovelApplication FROM Table26 ORDER BY HousingID"
        Me.OleDbSelectCommand2.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE Table26 SET HousingID = ?, PassesYear = ?, PassesMonth = ?, PassesDay = ?, Director = ?, OwnerName = ?, OwnerMail = ?, OwnerAddress1 = ?, OwnerAddress2 = ?, OwnerTel = ?, ConstName = ?, ConstOfficeName = ?, ConstMail = ?, ConstAddress1 = ?, ConstAddress2 = ?, ConstTel = ?, SuperName = ?, SuperOfficeName = ?, SuperMail = ?, SuperAddress1 = ?, SuperAddress2 = ?, SuperTel = ?, BondNumber = ?, BondDateYear = ?, BondDateMonth = ?, BondDateDay = ?, BonderName = ?, RemovalName = ?, RemovalOfficeName = ?, RemovalMail = ?, RemovalAddress1 = ?, RemovalAddress2 = ?, RemovalTel = ?, RemovelApplication = ? WHERE (ID = ?) AND (BondDateDay = ? OR ? IS NULL AND BondDateDay IS NULL) AND (BondDateMonth = ? OR ? IS NULL AND BondDateMonth IS NULL) AND (BondDateYear = ? OR ? IS NULL AND BondDateYear IS NULL) AND (BondNumber = ? OR ? IS NULL AND BondNumber IS NULL) AND (BonderName = ? OR ? IS NULL AND BonderName IS NULL) AND (ConstAddress1 = ? OR ? IS NULL AND ConstAddress1 IS NULL) AND (ConstAddress2 = ? OR ? IS NULL AND ConstAddress2 IS NULL) AND (ConstMail = ? OR ? IS NULL AND ConstMail IS NULL) AND (ConstName = ? OR ? IS NULL AND ConstName IS NULL) AND (ConstOfficeName = ? OR ? IS NULL AND ConstOfficeName IS NULL) AND (ConstTel = ? OR ? IS NULL AND ConstTel IS NULL) AND (Director = ? OR ? IS NULL AND Director IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (OwnerAddress1 = ? OR ? IS NULL AND OwnerAddress1 IS NULL) AND (OwnerAddress2 = ? OR ? IS NULL AND OwnerAddress2 IS NULL) AND (OwnerMail = ? OR ? IS NULL AND OwnerMail IS NULL) AND (OwnerName = ? OR ? IS NULL AND OwnerName IS NULL) AND (OwnerTel = ? OR ? IS NULL AND OwnerTel IS NULL) AND (PassesDay = ? OR ? IS NULL AND PassesDay IS NULL) AND (PassesMonth = ? OR ? IS NULL AND PassesMonth IS NULL) AND (PassesYear = ? OR ? IS NULL AND PassesYear IS NULL) AND (RemovalAddress1 = ? OR ? IS NULL AND RemovalAddress1 IS NULL) AND (RemovalAddress2 = ? OR ? IS NULL AND RemovalAddress2 IS NULL) AND (RemovalMail = ? OR ? IS NULL AND RemovalMail IS NULL) AND (RemovalName = ? OR ? IS NULL AND RemovalName IS NULL) AND (RemovalOfficeName = ? OR ? IS NULL AND RemovalOfficeName IS NULL) AND (RemovalTel = ? OR ? IS NULL AND RemovalTel IS NULL) AND (RemovelApplication = ? OR ? IS NULL AND RemovelApplication IS NULL) AND (SuperAddress1 = ? OR ? IS NULL AND SuperAddress1 IS NULL) AND (SuperAddress2 = ? OR ? IS NULL AND SuperAddress2 IS NULL) AND (SuperMail = ? OR ? IS NULL AND SuperMail IS NULL) AND (SuperName = ? OR ? IS NULL AND SuperName IS NULL) AND (SuperOfficeName = ? OR ? IS NULL AND SuperOfficeName IS NULL) AND (SuperTel = ? OR ? IS NULL AND SuperTel IS NULL)"
        Me.OleDbUpdateCommand2.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerName", System.Data.OleDb.OleDbType.VarWChar, 64, "OwnerName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerMail", System.Data.OleDb.OleDbType.VarWChar, 8, "OwnerMail"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "OwnerAddress1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "OwnerAddress2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerTel", System.Data.OleDb.OleDbType.VarWChar, 15, "OwnerTel"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, "ConstName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "ConstOfficeName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstMail"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstAddress1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ConstAddress2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ConstTel"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperName", System.Data.OleDb.OleDbType.VarWChar, 20, "SuperName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "SuperOfficeName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperMail", System.Data.OleDb.OleDbType.VarWChar, 8, "SuperMail"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "SuperAddress1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "SuperAddress2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperTel", System.Data.OleDb.OleDbType.VarWChar, 15, "SuperTel"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, "BondNumber"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateYear"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateMonth"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateDay"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, "BonderName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RemovalName", System.Data.OleDb.OleDbType.VarWChar, 20, "RemovalName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RemovalOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "RemovalOfficeName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RemovalMail", System.Data.OleDb.OleDbType.VarWChar, 8, "RemovalMail"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RemovalAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "RemovalAddress1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RemovalAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "RemovalAddress2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RemovalTel", System.Data.OleDb.OleDbType.VarWChar, 15, "RemovalTel"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RemovelApplication", System.Data.OleDb.OleDbType.SmallInt, 0, "RemovelApplication"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNumber1", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BonderName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BonderName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BonderName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovelApplication", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovelApplication", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovelApplication1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovelApplication", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperTel", System.Data.DataRowVersion.Original, Nothing))
        '
        'ocnShinseikun
        '
        Me.ocnShinseikun.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Shinseikun.mdb"
        '
        'odaShinseikun27
        '
        Me.odaShinseikun27.DeleteCommand = Me.OleDbDeleteCommand5
        Me.odaShinseikun27.InsertCommand = Me.OleDbInsertCommand5
        Me.odaShinseikun27.SelectCommand = Me.OleDbSelectCommand5
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住所1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_都道府県", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_都道府県1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県", System.Data.DataRowVersion.Original, Nothing))
        '
        'ocnMail
        '
        Me.ocnMail.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Mail.mdb"
        '
        'OleDbCommand2
        '
        Me.OleDbCommand2.CommandText = "INSERT INTO [郵便番号テーブル] (郵便番号, 都道府県, 住所) VALUES (?, ?, ?)"
        Me.OleDbCommand2.Connection = Me.ocnMail
        Me.OleDbCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, "郵便番号"))
        Me.OleDbCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("都道府県", System.Data.OleDb.OleDbType.VarWChar, 8, "都道府県"))
        Me.OleDbCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("住所", System.Data.OleDb.OleDbType.VarWChar, 40, "住所"))
        '
        'OleDbCommand3
        '
        Me.OleDbCommand3.CommandText = "SELECT 郵便番号, 都道府県, 住所 FROM [郵便番号テーブル]"
        Me.OleDbCommand3.Connection = Me.ocnMail
        '
        'OleDbCommand4
        '
        Me.OleDbCommand4.CommandText = "UPDATE [郵便番号テーブル] SET 郵便番号 = ?, 都道府県 = ?, 住所 = ? WHERE (郵便番号 = ?) AND (住所 = ? OR ? IS NULL AND 住所 IS NULL) AND (都道府県 = ? OR ? IS NULL AND 都道府県 IS NULL)"
        Me.OleDbCommand4.Connection = Me.ocnMail
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, "郵便番号"))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("都道府県", System.Data.OleDb.OleDbType.VarWChar, 8, "都道府県"))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住所", System.Data.OleDb.OleDbType.VarWChar, 40, "住所"))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "郵便番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住所", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住所1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_都道府県", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_都道府県1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県", System.Data.DataRowVersion.Original, Nothing))
        '
        'dsMail
        '
        Me.dsMail.DataSetName = "dsMail"
        Me.dsMail.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'odaShinseikun2
        '
        Me.odaShinseikun2.DeleteCommand = Me.OleDbDeleteCommand1
        Me.odaShinseikun2.InsertCommand = Me.OleDbInsertCommand1
        Me.odaShinseikun2.SelectCommand = Me.OleDbSelectCommand1
        Me.odaShinseikun2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("OwnerKana", "OwnerKana"), New System.Data.Common.DataColumnMapping("OwnerName", "OwnerName"), New System.Data.Common.DataColumnMapping("OwnerMail", "OwnerMail"), New System.Data.Common.DataColumnMapping("OwnerAddress1", "OwnerAddress1"), New System.Data.Common.DataColumnMapping("OwnerAddress2", "OwnerAddress2"), New System.Data.Common.DataColumnMapping("OwnerTel", "OwnerTel"), New System.Data.Common.DataColumnMapping("RepreQuolification", "RepreQuolification"), New System.Data.Common.DataColumnMapping("RepreRegist1", "RepreRegist1"), New System.Data.Common.DataColumnMapping("RepreNum1", "RepreNum1"), New System.Data.Common.DataColumnMapping("RepreName", "RepreName"), New System.Data.Common.DataColumnMapping("RepreOffice", "RepreOffice"), New System.Data.Common.DataColumnMapping("RepreRegist2", "RepreRegist2"), New System.Data.Common.DataColumnMapping("RepreNum2", "RepreNum2"), New System.Data.Common.DataColumnMapping("RepreOfficeName", "RepreOfficeName"), New System.Data.Common.DataColumnMapping("RepreMail", "RepreMail"), New System.Data.Common.DataColumnMapping("RepreAddress1", "RepreAddress1"), New System.Data.Common.DataColumnMapping("RepreAddress2", "RepreAddress2"), New System.Data.Common.DataColumnMapping("RepreTel", "RepreTel"), New System.Data.Common.DataColumnMapping("Designer1Quolification", "Designer1Quolification"), New System.Data.Common.DataColumnMapping("Designer1Regist1", "Designer1Regist1"), New System.Data.Common.DataColumnMapping("Designer1Num1", "Designer1Num1"), New System.Data.Common.DataColumnMapping("Designer1Name", "Designer1Name"), New System.Data.Common.DataColumnMapping("Designer1Office", "Designer1Office"), New System.Data.Common.DataColumnMapping("Designer1Regist2", "Designer1Regist2"), New System.Data.Common.DataColumnMapping("Designer1Num2", "Designer1Num2"), New System.Data.Common.DataColumnMapping("Designer1OfficeName", "Designer1OfficeName"), New System.Data.Common.DataColumnMapping("Designer1Mail", "Designer1Mail"), New System.Data.Common.DataColumnMapping("Designer1Address1", "Designer1Address1"), New System.Data.Common.DataColumnMapping("Designer1Address2", "Designer1Address2"), New System.Data.Common.DataColumnMapping("Designer1Tel", "Designer1Tel"), New System.Data.Common.DataColumnMapping("Designer1Books", "Designer1Books"), New System.Data.Common.DataColumnMapping("Designer2Quolification", "Designer2Quolification"), New System.Data.Common.DataColumnMapping("Designer2Regist1", "Designer2Regist1"), New System.Data.Common.DataColumnMapping("Designer2Num1", "Designer2Num1"), New System.Data.Common.DataColumnMapping("Designer2Name", "Designer2Name"), New System.Data.Common.DataColumnMapping("Designer2Office", "Designer2Office"), New System.Data.Common.DataColumnMapping("Designer2Regist2", "Designer2Regist2"), New System.Data.Common.DataColumnMapping("Designer2Num2", "Designer2Num2"), New System.Data.Common.DataColumnMapping("Designer2OfficeName", "Designer2OfficeName"), New System.Data.Common.DataColumnMapping("Designer2Mail", "Designer2Mail"), New System.Data.Common.DataColumnMapping("Designer2Address1", "Designer2Address1"), New System.Data.Common.DataColumnMapping("Designer2Address2", "Designer2Address2"), New System.Data.Common.DataColumnMapping("Designer2Tel", "Designer2Tel"), New System.Data.Common.DataColumnMapping("Designer2Books", "Designer2Books"), New System.Data.Common.DataColumnMapping("Designer3Quolification", "Designer3Quolification"), New System.Data.Common.DataColumnMapping("Designer3Regist1", "Designer3Regist1"), New System.Data.Common.DataColumnMapping("Designer3Num1", "Designer3Num1"), New System.Data.Common.DataColumnMapping("Designer3Name", "Designer3Name"), New System.Data.Common.DataColumnMapping("Designer3Office", "Designer3Office"), New System.Data.Common.DataColumnMapping("Designer3Regist2", "Designer3Regist2"), New System.Data.Common.DataColumnMapping("Designer3Num2", "Designer3Num2"), New System.Data.Common.DataColumnMapping("Designer3OfficeName", "Designer3OfficeName"), New System.Data.Common.DataColumnMapping("Designer3Mail", "Designer3Mail"), New System.Data.Common.DataColumnMapping("Designer3Address1", "Designer3Address1"), New System.Data.Common.DataColumnMapping("Designer3Address2", "Designer3Address2"), New System.Data.Common.DataColumnMapping("Designer3Tel", "Designer3Tel"), New System.Data.Common.DataColumnMapping("Designer3Books", "Designer3Books"), New System.Data.Common.DataColumnMapping("Designer4Quolification", "Designer4Quolification"), New System.Data.Common.DataColumnMapping("Designer4Regist1", "Designer4Regist1"), New System.Data.Common.DataColumnMapping("Designer4Num1", "Designer4Num1"), New System.Data.Common.DataColumnMapping("Designer4Name", "Designer4Name"), New System.Data.Common.DataColumnMapping("Designer4Office", "Designer4Office"), New System.Data.Common.DataColumnMapping("Designer4Regist2", "Designer4Regist2"), New System.Data.Common.DataColumnMapping("Designer4Num2", "Designer4Num2"), New System.Data.Common.DataColumnMapping("Designer4OfficeName", "Designer4OfficeName"), New System.Data.Common.DataColumnMapping("Designer4Mail", "Designer4Mail"), New System.Data.Common.DataColumnMapping("Designer4Address1", "Designer4Address1"), New System.Data.Common.DataColumnMapping("Designer4Address2", "Designer4Address2"), New System.Data.Common.DataColumnMapping("Designer4Tel", "Designer4Tel"), New System.Data.Common.DataColumnMapping("Designer4Books", "Designer4Books"), New System.Data.Common.DataColumnMapping("Designer5sw", "Designer5sw"), New System.Data.Common.DataColumnMapping("Designer5Name", "Designer5Name"), New System.Data.Common.DataColumnMapping("Designer5Quolification", "Designer5Quolification"), New System.Data.Common.DataColumnMapping("Designer6sw", "Designer6sw"), New System.Data.Common.DataColumnMapping("Designer6Name", "Designer6Name"), New System.Data.Common.DataColumnMapping("Designer6Quolification", "Designer6Quolification"), New System.Data.Common.DataColumnMapping("Designer7sw", "Designer7sw"), New System.Data.Common.DataColumnMapping("Designer7Name1", "Designer7Name1"), New System.Data.Common.DataColumnMapping("Designer7Quolification1", "Designer7Quolification1"), New System.Data.Common.DataColumnMapping("Designer7Name2", "Designer7Name2"), New System.Data.Common.DataColumnMapping("Designer7Quolification2", "Designer7Quolification2"), New System.Data.Common.DataColumnMapping("Designer7Name3", "Designer7Name3"), New System.Data.Common.DataColumnMapping("Designer7Quolification3", "Designer7Quolification3"), New System.Data.Common.DataColumnMapping("Designer8sw", "Designer8sw"), New System.Data.Common.DataColumnMapping("Designer8Name1", "Designer8Name1"), New System.Data.Common.DataColumnMapping("Designer8Quolification1", "Designer8Quolification1"), New System.Data.Common.DataColumnMapping("Designer8Name2", "Designer8Name2"), New System.Data.Common.DataColumnMapping("Designer8Quolification2", "Designer8Quolification2"), New System.Data.Common.DataColumnMapping("Designer8Name3", "Designer8Name3"), New System.Data.Common.DataColumnMapping("Designer8Quolification3", "Designer8Quolification3")})})
        Me.odaShinseikun2.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM Table2 WHERE (ID = ?) AND (Designer1Address1 = ? OR ? IS NULL AND De" & _
            "signer1Address1 IS NULL) AND (Designer1Address2 = ? OR ? IS NULL AND Designer1A" & _
            "ddress2 IS NULL) AND (Designer1Books = ? OR ? IS NULL AND Designer1Books IS NUL" & _
            "L) AND (Designer1Mail = ? OR ? IS NULL AND Designer1Mail IS NULL) AND (Designer1" & _
            "Name = ? OR ? IS NULL AND Designer1Name IS NULL) AND (Designer1Num1 = ? OR ? IS" & _
            " NULL AND Designer1Num1 IS NULL) AND (Designer1Num2 = ? OR ? IS NULL AND Designe" & _
            "r1Num2 IS NULL) AND (Designer1Office = ? OR ? IS NULL AND Designer1Office IS NUL" & _
            "L) AND (Designer1OfficeName = ? OR ? IS NULL AND Designer1OfficeName IS NULL) AND" & _
            " (Designer1Quolification = ? OR ? IS NULL AND Designer1Quolification IS NULL) AND" & _
            " (Designer1Regist1 = ? OR ? IS NULL AND Designer1Regist1 IS NULL) AND (Designer1R" & _
            "egist2 = ? OR ? IS NULL AND Designer1Regist2 IS NULL) AND (Designer1Tel = ? OR ?" & _
            " IS NULL AND Designer1Tel IS NULL) AND (Designer2Address1 = ? OR ? IS NULL AND De" & _
            "signer2Address1 IS NULL) AND (Designer2Address2 = ? OR ? IS NULL AND Designer2Ad" & _
            "dress2 IS NULL) AND (Designer2Books = ? OR ? IS NULL AND Designer2Books IS NULL)" & _
            " AND (Designer2Mail = ? OR ? IS NULL AND Designer2Mail IS NULL) AND (Designer2Nam" & _
            "e = ? OR ? IS NULL AND Designer2Name IS NULL) AND (Designer2Num1 = ? OR ? IS NULL" & _
            " AND Designer2Num1 IS NULL) AND (Designer2Num2 = ? OR ? IS NULL AND Designer2Num2" & _
            " IS NULL) AND (Designer2Office = ? OR ? IS NULL AND Designer2Office IS NULL) AND " & _
            "(Designer2OfficeName = ? OR ? IS NULL AND Designer2OfficeName IS NULL) AND (Desig" & _
            "ner2Quolification = ? OR ? IS NULL AND Designer2Quolification IS NULL) AND (Desig" & _
            "ner2Regist1 = ? OR ? IS NULL AND Designer2Regist1 IS NULL) AND (Designer2Regist2" & _
            " = ? OR ? IS NULL AND Designer2Regist2 IS NULL) AND (Designer2Tel = ? OR ? IS NUL" & _
            "L AND Designer2Tel IS NULL) AND (Designer3Address1 = ? OR ? IS NULL AND Designer3" & _
            "Address1 IS NULL) AND (Designer3Address2 = ? OR ? IS NULL AND Designer3Address2 " & _
            "IS NULL) AND (Designer3Books = ? OR ? IS NULL AND Designer3Books IS NULL) AND (De" & _
            "signer3Mail = ? OR ? IS NULL AND Designer3Mail IS NULL) AND (Designer3Name = ? OR" & _
            " ? IS NULL AND Designer3Name IS NULL) AND (Designer3Num1 = ? OR ? IS NULL AND Des" & _
            "igner3Num1 IS NULL) AND (Designer3Num2 = ? OR ? IS NULL AND Designer3Num2 IS NULL" & _
            ") AND (Designer3Office = ? OR ? IS NULL AND Designer3Office IS NULL) AND (Designe" & _
            "r3OfficeName = ? OR ? IS NULL AND Designer3OfficeName IS NULL) AND (Designer3Quol" & _
            "ification = ? OR ? IS NULL AND Designer3Quolification IS NULL) AND (Designer3Regis" & _
            "t1 = ? OR ? IS NULL AND Designer3Regist1 IS NULL) AND (Designer3Regist2 = ? OR ? " & _
            "IS NULL AND Designer3Regist2 IS NULL) AND (Designer3Tel = ? OR ? IS NULL AND Desig" & _
            "ner3Tel IS NULL) AND (Designer4Address1 = ? OR ? IS NULL AND Designer4Address1 IS" & _
            " NULL) AND (Designer4Address2 = ? OR ? IS NULL AND Designer4Address2 IS NULL) AND" & _
            " (Designer4Books = ? OR ? IS NULL AND Designer4Books IS NULL) AND (Designer4Mail " & _
            "= ? OR ? IS NULL AND Designer4Mail IS NULL) AND (Designer4Name = ? OR ? IS NULL A" & _
            "ND Designer4Name IS NULL) AND (Designer4Num1 = ? OR ? IS NULL AND Designer4Num1 I" & _
            "S NULL) AND (Designer4Num2 = ? OR ? IS NULL AND Designer4Num2 IS NULL) AND (Desig" & _
            "ner4Office = ? OR ? IS NULL AND Designer4Office IS NULL) AND (Designer4OfficeName" & _
            " = ? OR ? IS NULL AND Designer4OfficeName IS NULL) AND (Designer4Quolification = ?" & _
            " OR ? IS NULL AND Designer4Quolification IS NULL) AND (Designer4Regist1 = ? OR ? I" & _
            "S NULL AND Designer4Regist1 IS NULL) AND (Designer4Regist2 = ? OR ? IS NULL AND D" & _
            "esigner4Regist2 IS NULL) AND (Designer4Tel = ? OR ? IS NULL AND Designer4Tel IS NU" & _
            "LL) AND (Designer5Name = ? OR ? IS NULL AND Designer5Name IS NULL) AND (Designer5Q" & _
            "uolification = ? OR ? IS NULL AND Designer5Quolification IS NULL) AND (Designer5sw" & _
            " = ? OR ? IS NULL AND Designer5sw IS NULL) AND (Designer6Name = ? OR ? IS NULL AND" & _
            " Designer6Name IS NULL) AND (Designer6Quolification = ? OR ? IS NULL AND Designer6" & _
            "Quolification IS NULL) AND (Designer6sw = ? OR ? IS NULL AND Designer6sw IS NULL)" & _
            " AND (Designer7Name1 = ? OR ? IS NULL AND Designer7Name1 IS NULL) AND (Designer7Na" & _
            "me2 = ? OR ? IS NULL AND Designer7Name2 IS NULL) AND (Designer7Name3 = ? OR ? IS " & _
            "NULL AND Designer7Name3 IS NULL) AND (Designer7Quolification1 = ? OR ? IS NULL AND" & _
            " Designer7Quolification1 IS NULL) AND (Designer7Quolification2 = ? OR ? IS NULL AN" & _
            "D Designer7Quolification2 IS NULL) AND (Designer7Quolification3 = ? OR ? IS NULL " & _
            "AND Designer7Quolification3 IS NULL) AND (Designer7sw = ? OR ? IS NULL AND Designe" & _
            "r7sw IS NULL) AND (Designer8Name1 = ? OR ? IS NULL AND Designer8Name1 IS NULL) AN" & _
            "D (Designer8Name2 = ? OR ? IS NULL AND Designer8Name2 IS NULL) AND (Designer8Name" & _
            "3 = ? OR ? IS NULL AND Designer8Name3 IS NULL) AND (Designer8Quolification1 = ? OR" & _
            " ? IS NULL AND Designer8Quolification1 IS NULL) AND (Designer8Quolification2 = ? O" & _
            "R ? IS NULL AND Designer8Quolification2 IS NULL) AND (Designer8Quolification3 = ? " & _
            "OR ? IS NULL AND Designer8Quolification3 IS NULL) AND (Designer8sw = ? OR ? IS NUL" & _
            "L AND Designer8sw IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) " & _
            "AND (OwnerAddress1 = ? OR ? IS NULL AND OwnerAddress1 IS NULL) AND (OwnerAddress2" & _
            " = ? OR ? IS NULL AND OwnerAddress2 IS NULL) AND (OwnerKana = ? OR ? IS NULL AND " & _
            "OwnerKana IS NULL) AND (OwnerMail = ? OR ? IS NULL AND OwnerMail IS NULL) AND (Ow" & _
            "nerName = ? OR ? IS NULL AND OwnerName IS NULL) AND (OwnerTel = ? OR ? IS NULL AN" & _
            "D OwnerTel IS NULL) AND (RepreAddress1 = ? OR ? IS NULL AND RepreAddress1 IS NULL" & _
            ") AND (RepreAddress2 = ? OR ? IS NULL AND RepreAddress2 IS NULL) AND (RepreMail =" & _
            " ? OR ? IS NULL AND RepreMail IS NULL) AND (RepreName = ? OR ? IS NULL AND RepreN" & _
            "ame IS NULL) AND (RepreNum1 = ? OR ? IS NULL AND RepreNum1 IS NULL) AND (RepreNum" & _
            "2 = ? OR ? IS NULL AND RepreNum2 IS NULL) AND (RepreOffice = ? OR ? IS NULL AND R" & _
            "epreOffice IS NULL) AND (RepreOfficeName = ? OR ? IS NULL AND RepreOfficeName IS " & _
            "NULL) AND (RepreQuolification = ? OR ? IS NULL AND RepreQuolification IS NULL) AN" & _
            "D (RepreRegist1 = ? OR ? IS NULL AND RepreRegist1 IS NULL) AND (RepreRegist2 = ? " & _
            "OR ? IS NULL AND RepreRegist2 IS NULL) AND (RepreTel = ? OR ? IS NULL AND RepreTel" & _
            " IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer4Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer4Quolification", System.Data.DataRowVersion.Original, Nothing))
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
    End Sub

End Class
