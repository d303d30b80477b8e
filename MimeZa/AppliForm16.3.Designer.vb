Partial Public Class AppliForm16
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AppliForm16))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure1", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure", System.Data.DataRowVersion.Original, Nothing))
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
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(616, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.TabStop = False
        Me.Button3.Text = "クリア"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Silver
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(568, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.TabStop = False
        Me.Button2.Text = "削除"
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
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Silver
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Location = New System.Drawing.Point(520, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 23)
        Me.Button7.TabIndex = 0
        Me.Button7.TabStop = False
        Me.Button7.Text = "参照"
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
        Me.odaShinsei10.DeleteCommand = Me.OleDbDeleteCommand9
        Me.odaShinsei10.InsertCommand = Me.OleDbInsertCommand9
        Me.odaShinsei10.SelectCommand = Me.OleDbSelectCommand9
        Me.odaShinsei10.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL11", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2")})})
        Me.odaShinsei10.UpdateCommand = Me.OleDbUpdateCommand9
        '
        'OleDbDeleteCommand9
        '
        Me.OleDbDeleteCommand9.CommandText = "DELETE FROM ShareTBL11 WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1" & _
        " IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Mail = ? OR " & _
        "? IS NULL AND Mail IS NULL)"
        Me.OleDbDeleteCommand9.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand9
        '
        Me.OleDbInsertCommand9.CommandText = "INSERT INTO ShareTBL11(Mail, Address1, Address2) VALUES (?, ?, ?)"
        Me.OleDbInsertCommand9.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        '
        'OleDbSelectCommand9
        '
        Me.OleDbSelectCommand9.CommandText = "SELECT ID, Mail, Address1, Address2 FROM ShareTBL11 ORDER BY Address1, Address2"
        Me.OleDbSelectCommand9.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand9
        '
        Me.OleDbUpdateCommand9.CommandText = "UPDATE ShareTBL11 SET Mail = ?, Address1 = ?, Address2 = ? WHERE (ID = ?) AND (Ad" & _
        "dress1 = ? OR ? IS NULL AND Address1 IS NULL) AND (Address2 = ? OR ? IS NULL AND" & _
        " Address2 IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL)"
        Me.OleDbUpdateCommand9.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        '
        'Panel10
        '
        Me.Panel10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel10.AutoScroll = True
        Me.Panel10.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.TextBox109)
        Me.Panel10.Controls.Add(Me.Button101)
        Me.Panel10.Controls.Add(Me.TextBox107)
        Me.Panel10.Controls.Add(Me.TextBox106)
        Me.Panel10.Controls.Add(Me.TextBox105)
        Me.Panel10.Controls.Add(Me.MonthCalendar1)
        Me.Panel10.Controls.Add(Me.ListBox1511)
        Me.Panel10.Controls.Add(Me.TextBox102)
        Me.Panel10.Controls.Add(Me.Label706)
        Me.Panel10.Controls.Add(Me.TextBox103)
        Me.Panel10.Controls.Add(Me.TextBox101)
        Me.Panel10.Controls.Add(Me.Label708)
        Me.Panel10.Controls.Add(Me.Label705)
        Me.Panel10.Controls.Add(Me.Label707)
        Me.Panel10.Controls.Add(Me.Label701)
        Me.Panel10.Controls.Add(Me.Label714)
        Me.Panel10.Controls.Add(Me.Label713)
        Me.Panel10.Controls.Add(Me.Label712)
        Me.Panel10.Controls.Add(Me.Label100idx)
        Me.Panel10.Controls.Add(Me.Button102)
        Me.Panel10.Controls.Add(Me.TextBox108)
        Me.Panel10.Controls.Add(Me.Label716)
        Me.Panel10.Controls.Add(Me.TextBox104)
        Me.Panel10.Controls.Add(Me.Label715)
        Me.Panel10.Controls.Add(Me.Label711)
        Me.Panel10.Controls.Add(Me.Label710)
        Me.Panel10.Controls.Add(Me.Label709)
        Me.Panel10.Controls.Add(Me.Label704)
        Me.Panel10.Controls.Add(Me.Label703)
        Me.Panel10.Controls.Add(Me.Label702)
        Me.Panel10.DockPadding.Top = 60
        Me.Panel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel10.Location = New System.Drawing.Point(0, 60)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(672, 492)
        Me.Panel10.TabIndex = 10000
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox109.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView76, "Applicant2"))
        Me.TextBox109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox109.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox109.Location = New System.Drawing.Point(240, 292)
        Me.TextBox109.MaxLength = 32
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(320, 20)
        Me.TextBox109.TabIndex = 109
        Me.TextBox109.Text = ""
        '
        'DataView76
        '
        Me.DataView76.Table = Me.dsShinseikun.Table76
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.Silver
        Me.Button101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button101.Location = New System.Drawing.Point(344, 216)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(40, 20)
        Me.Button101.TabIndex = 0
        Me.Button101.TabStop = False
        Me.Button101.Text = "選択"
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView76, "PassesDay"))
        Me.TextBox107.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox107.Location = New System.Drawing.Point(548, 216)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(32, 20)
        Me.TextBox107.TabIndex = 107
        Me.TextBox107.Text = ""
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox106.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView76, "PassesMonth"))
        Me.TextBox106.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox106.Location = New System.Drawing.Point(484, 216)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(32, 20)
        Me.TextBox106.TabIndex = 106
        Me.TextBox106.Text = ""
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView76, "PassesYear"))
        Me.TextBox105.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox105.Location = New System.Drawing.Point(426, 216)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(32, 20)
        Me.TextBox105.TabIndex = 105
        Me.TextBox105.Text = ""
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar1.Location = New System.Drawing.Point(16, 240)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.ScrollChange = 1
        Me.MonthCalendar1.TabIndex = 0
        Me.MonthCalendar1.TabStop = False
        Me.MonthCalendar1.Visible = False
        '
        'ListBox1511
        '
        Me.ListBox1511.ContextMenu = Me.ContextMenu2
        Me.ListBox1511.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1511.DataSource = Me.dsShinsei
        Me.ListBox1511.DisplayMember = "ShareTBL5.Name"
        Me.ListBox1511.Location = New System.Drawing.Point(656, 72)
        Me.ListBox1511.Name = "ListBox1511"
        Me.ListBox1511.Size = New System.Drawing.Size(320, 134)
        Me.ListBox1511.TabIndex = 0
        Me.ListBox1511.TabStop = False
        Me.ListBox1511.Visible = False
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView76, "Law20"))
        Me.TextBox102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox102.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox102.Location = New System.Drawing.Point(408, 112)
        Me.TextBox102.MaxLength = 3
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(40, 20)
        Me.TextBox102.TabIndex = 102
        Me.TextBox102.Text = ""
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label706
        '
        Me.Label706.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label706.Location = New System.Drawing.Point(448, 112)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(16, 20)
        Me.Label706.TabIndex = 0
        Me.Label706.Text = "項"
        Me.Label706.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView76, "Law21"))
        Me.TextBox103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox103.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox103.Location = New System.Drawing.Point(472, 112)
        Me.TextBox103.MaxLength = 3
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(40, 20)
        Me.TextBox103.TabIndex = 103
        Me.TextBox103.Text = ""
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView76, "Law10"))
        Me.TextBox101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox101.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox101.Location = New System.Drawing.Point(336, 112)
        Me.TextBox101.MaxLength = 3
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(40, 20)
        Me.TextBox101.TabIndex = 101
        Me.TextBox101.Text = ""
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label708
        '
        Me.Label708.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label708.Location = New System.Drawing.Point(40, 132)
        Me.Label708.Name = "Label708"
        Me.Label708.Size = New System.Drawing.Size(472, 20)
        Me.Label708.TabIndex = 0
        Me.Label708.Text = "許可を申請します。この申請書及び添付図書に記載の事項は、事実に相違ありません。"
        Me.Label708.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label705
        '
        Me.Label705.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label705.Location = New System.Drawing.Point(376, 112)
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(32, 20)
        Me.Label705.TabIndex = 0
        Me.Label705.Text = "条第"
        Me.Label705.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label707
        '
        Me.Label707.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label707.Location = New System.Drawing.Point(512, 112)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(88, 20)
        Me.Label707.TabIndex = 0
        Me.Label707.Text = "号の規定による"
        Me.Label707.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label701
        '
        Me.Label701.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label701.Location = New System.Drawing.Point(16, 8)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(240, 20)
        Me.Label701.TabIndex = 0
        Me.Label701.Text = "第四十七号様式（第十条の四関係）（Ａ４）"
        Me.Label701.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label714
        '
        Me.Label714.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label714.Location = New System.Drawing.Point(584, 216)
        Me.Label714.Name = "Label714"
        Me.Label714.Size = New System.Drawing.Size(16, 20)
        Me.Label714.TabIndex = 0
        Me.Label714.Text = "日"
        Me.Label714.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label713
        '
        Me.Label713.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label713.Location = New System.Drawing.Point(520, 216)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(16, 20)
        Me.Label713.TabIndex = 0
        Me.Label713.Text = "月"
        Me.Label713.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label712
        '
        Me.Label712.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label712.Location = New System.Drawing.Point(462, 216)
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(16, 20)
        Me.Label712.TabIndex = 0
        Me.Label712.Text = "年"
        Me.Label712.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100idx
        '
        Me.Label100idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView76, "HousingID"))
        Me.Label100idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label100idx.Location = New System.Drawing.Point(40, 48)
        Me.Label100idx.Name = "Label100idx"
        Me.Label100idx.Size = New System.Drawing.Size(16, 13)
        Me.Label100idx.TabIndex = 0
        Me.Label100idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.Silver
        Me.Button102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button102.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button102.Location = New System.Drawing.Point(240, 252)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(40, 20)
        Me.Button102.TabIndex = 0
        Me.Button102.TabStop = False
        Me.Button102.Text = "選択"
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox108.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView76, "Applicant"))
        Me.TextBox108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox108.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox108.Location = New System.Drawing.Point(240, 272)
        Me.TextBox108.MaxLength = 32
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(320, 20)
        Me.TextBox108.TabIndex = 108
        Me.TextBox108.Text = ""
        '
        'Label716
        '
        Me.Label716.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label716.Location = New System.Drawing.Point(584, 272)
        Me.Label716.Name = "Label716"
        Me.Label716.Size = New System.Drawing.Size(16, 20)
        Me.Label716.TabIndex = 0
        Me.Label716.Text = "印"
        Me.Label716.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox104.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView76, "Director"))
        Me.TextBox104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox104.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox104.Location = New System.Drawing.Point(128, 184)
        Me.TextBox104.MaxLength = 10
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(104, 20)
        Me.TextBox104.TabIndex = 104
        Me.TextBox104.Text = ""
        '
        'Label715
        '
        Me.Label715.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label715.Location = New System.Drawing.Point(160, 272)
        Me.Label715.Name = "Label715"
        Me.Label715.Size = New System.Drawing.Size(72, 20)
        Me.Label715.TabIndex = 0
        Me.Label715.Text = "申請者氏名"
        Me.Label715.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label711
        '
        Me.Label711.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label711.Location = New System.Drawing.Point(390, 216)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(32, 20)
        Me.Label711.TabIndex = 0
        Me.Label711.Text = "平成"
        Me.Label711.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label710
        '
        Me.Label710.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label710.Location = New System.Drawing.Point(240, 184)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(18, 20)
        Me.Label710.TabIndex = 0
        Me.Label710.Text = "様"
        Me.Label710.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label709
        '
        Me.Label709.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label709.Location = New System.Drawing.Point(52, 184)
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(72, 20)
        Me.Label709.TabIndex = 0
        Me.Label709.Text = "特定行政庁"
        Me.Label709.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label704
        '
        Me.Label704.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label704.Location = New System.Drawing.Point(52, 112)
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(284, 20)
        Me.Label704.TabIndex = 0
        Me.Label704.Text = "建築基準法第８８条第２項において準用する同法第"
        Me.Label704.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label703
        '
        Me.Label703.AutoSize = True
        Me.Label703.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label703.Location = New System.Drawing.Point(320, 80)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(61, 18)
        Me.Label703.TabIndex = 0
        Me.Label703.Text = "(第一面)"
        '
        'Label702
        '
        Me.Label702.AutoSize = True
        Me.Label702.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label702.Location = New System.Drawing.Point(240, 46)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(203, 24)
        Me.Label702.TabIndex = 0
        Me.Label702.Text = "許可申請書（工作物）"
        '
        'Panel20
        '
        Me.Panel20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel20.AutoScroll = True
        Me.Panel20.AutoScrollMinSize = New System.Drawing.Size(0, 860)
        Me.Panel20.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.TextBox235)
        Me.Panel20.Controls.Add(Me.TextBox234)
        Me.Panel20.Controls.Add(Me.TextBox233)
        Me.Panel20.Controls.Add(Me.Number232)
        Me.Panel20.Controls.Add(Me.Number231)
        Me.Panel20.Controls.Add(Me.Number230)
        Me.Panel20.Controls.Add(Me.Number227)
        Me.Panel20.Controls.Add(Me.Mask215)
        Me.Panel20.Controls.Add(Me.Mask203)
        Me.Panel20.Controls.Add(Me.Edit201)
        Me.Panel20.Controls.Add(Me.Button206)
        Me.Panel20.Controls.Add(Me.Button205)
        Me.Panel20.Controls.Add(Me.TextBox242)
        Me.Panel20.Controls.Add(Me.TextBox241)
        Me.Panel20.Controls.Add(Me.TextBox240)
        Me.Panel20.Controls.Add(Me.TextBox239)
        Me.Panel20.Controls.Add(Me.TextBox238)
        Me.Panel20.Controls.Add(Me.TextBox237)
        Me.Panel20.Controls.Add(Me.MonthCalendar2)
        Me.Panel20.Controls.Add(Me.ListBox2531)
        Me.Panel20.Controls.Add(Me.ListBox2521)
        Me.Panel20.Controls.Add(Me.ListBox2511)
        Me.Panel20.Controls.Add(Me.Label853)
        Me.Panel20.Controls.Add(Me.Label856)
        Me.Panel20.Controls.Add(Me.Label855)
        Me.Panel20.Controls.Add(Me.Label854)
        Me.Panel20.Controls.Add(Me.Label852)
        Me.Panel20.Controls.Add(Me.PictureBox807)
        Me.Panel20.Controls.Add(Me.PictureBox808)
        Me.Panel20.Controls.Add(Me.TextBox243)
        Me.Panel20.Controls.Add(Me.Label848)
        Me.Panel20.Controls.Add(Me.PictureBox806)
        Me.Panel20.Controls.Add(Me.Label851)
        Me.Panel20.Controls.Add(Me.Label850)
        Me.Panel20.Controls.Add(Me.Label849)
        Me.Panel20.Controls.Add(Me.Label847)
        Me.Panel20.Controls.Add(Me.Label857)
        Me.Panel20.Controls.Add(Me.Label844)
        Me.Panel20.Controls.Add(Me.Label842)
        Me.Panel20.Controls.Add(Me.Label837)
        Me.Panel20.Controls.Add(Me.Label838)
        Me.Panel20.Controls.Add(Me.Label845)
        Me.Panel20.Controls.Add(Me.Label841)
        Me.Panel20.Controls.Add(Me.Label840)
        Me.Panel20.Controls.Add(Me.Label839)
        Me.Panel20.Controls.Add(Me.Label843)
        Me.Panel20.Controls.Add(Me.Label836)
        Me.Panel20.Controls.Add(Me.Label835)
        Me.Panel20.Controls.Add(Me.TextBox229)
        Me.Panel20.Controls.Add(Me.Label228)
        Me.Panel20.Controls.Add(Me.Label834)
        Me.Panel20.Controls.Add(Me.CheckBox2604)
        Me.Panel20.Controls.Add(Me.CheckBox2603)
        Me.Panel20.Controls.Add(Me.CheckBox2602)
        Me.Panel20.Controls.Add(Me.CheckBox2601)
        Me.Panel20.Controls.Add(Me.Label833)
        Me.Panel20.Controls.Add(Me.Label832)
        Me.Panel20.Controls.Add(Me.Label831)
        Me.Panel20.Controls.Add(Me.TextBox225)
        Me.Panel20.Controls.Add(Me.Label830)
        Me.Panel20.Controls.Add(Me.ComboBox226)
        Me.Panel20.Controls.Add(Me.Label829)
        Me.Panel20.Controls.Add(Me.Label827)
        Me.Panel20.Controls.Add(Me.TextBox236)
        Me.Panel20.Controls.Add(Me.Label846)
        Me.Panel20.Controls.Add(Me.Label826)
        Me.Panel20.Controls.Add(Me.PictureBox805)
    End Sub

#End Region

End Class
