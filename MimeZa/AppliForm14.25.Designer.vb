Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'PictureBox303
        '
        Me.PictureBox303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox303.Location = New System.Drawing.Point(32, 164)
        Me.PictureBox303.Name = "PictureBox303"
        Me.PictureBox303.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox303.TabIndex = 491
        Me.PictureBox303.TabStop = False
        '
        'PictureBox302
        '
        Me.PictureBox302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox302.Location = New System.Drawing.Point(32, 88)
        Me.PictureBox302.Name = "PictureBox302"
        Me.PictureBox302.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox302.TabIndex = 490
        Me.PictureBox302.TabStop = False
        '
        'TextBox301
        '
        Me.TextBox301.BackColor = System.Drawing.Color.White
        Me.TextBox301.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox301.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73, "Number"))
        Me.TextBox301.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox301.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox301.Location = New System.Drawing.Point(144, 64)
        Me.TextBox301.MaxLength = 2
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.ReadOnly = True
        Me.TextBox301.Size = New System.Drawing.Size(32, 20)
        Me.TextBox301.TabIndex = 301
        Me.TextBox301.TabStop = False
        Me.TextBox301.Text = ""
        Me.TextBox301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox301
        '
        Me.PictureBox301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox301.Location = New System.Drawing.Point(32, 56)
        Me.PictureBox301.Name = "PictureBox301"
        Me.PictureBox301.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox301.TabIndex = 489
        Me.PictureBox301.TabStop = False
        '
        'Label304
        '
        Me.Label304.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label304.Location = New System.Drawing.Point(32, 64)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(88, 20)
        Me.Label304.TabIndex = 0
        Me.Label304.Text = "【1.番号】"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label303
        '
        Me.Label303.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label303.Location = New System.Drawing.Point(40, 32)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(192, 20)
        Me.Label303.TabIndex = 0
        Me.Label303.Text = "建築物別概要"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label301.Location = New System.Drawing.Point(320, 8)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(61, 18)
        Me.Label301.TabIndex = 0
        Me.Label301.Text = "(第三面)"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AppliForm14))
        '
        'odaShinsei
        '
        Me.odaShinsei.SelectCommand = Me.OleDbSelectCommand7
        '
        'ocnShinsei
        '
        Me.ocnShinsei.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\ShinSei.mdb"
        '
        'OleDbSelectCommand7
        '
        Me.OleDbSelectCommand7.CommandText = "SELECT ID, Kana, Name, Mail, Address1, Address2, Tel FROM ShareTBL1 ORDER BY Kana"
        Me.OleDbSelectCommand7.Connection = Me.ocnShinsei
        '
        'odaShinsei1
        '
        Me.odaShinsei1.SelectCommand = Me.OleDbSelectCommand8
        '
        'OleDbSelectCommand8
        '
        Me.OleDbSelectCommand8.CommandText = "SELECT ID, Qualification, RegistClass1, RegistNum1, Name, Office, RegistClass2, " & _
            "RegistNum2, OfficeName, Mail, Address1, Address2, Tel, Books FROM ShareTBL2 ORDE" & _
            "R BY Name"
        Me.OleDbSelectCommand8.Connection = Me.ocnShinsei
        '
        'odaShinsei4
        '
        Me.odaShinsei4.SelectCommand = Me.OleDbSelectCommand10
        '
        'OleDbSelectCommand10
        '
        Me.OleDbSelectCommand10.CommandText = "SELECT ID, Name, Name2 FROM ShareTBL5 ORDER BY Name"
        Me.OleDbSelectCommand10.Connection = Me.ocnShinsei
        '
        'odaShinsei9
        '
        Me.odaShinsei9.SelectCommand = Me.OleDbSelectCommand11
        '
        'OleDbSelectCommand11
        '
        Me.OleDbSelectCommand11.CommandText = "SELECT ID, Structure FROM ShareTBL10 ORDER BY Structure"
        Me.OleDbSelectCommand11.Connection = Me.ocnShinsei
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
        Me.Panel0.Controls.Add(Me.Button1)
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
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(520, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "複製"
        Me.Button1.Visible = False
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
        Me.odaShinsei10.SelectCommand = Me.OleDbSelectCommand12
        '
        'OleDbSelectCommand12
        '
        Me.OleDbSelectCommand12.CommandText = "SELECT ID, Mail, Address1, Address2 FROM ShareTBL11 ORDER BY Address1, Address2"
        Me.OleDbSelectCommand12.Connection = Me.ocnShinsei
        '
        'odaShinseikun4
        '
        Me.odaShinseikun4.SelectCommand = Me.OleDbSelectCommand5
        '
        'ocnShinseikun
        '
        Me.ocnShinseikun.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Shinseikun.mdb"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        '
        'DataView4
        '
        Me.DataView4.Table = Me.dsShinseikun.Table4
        '
        'ocnMail
        '
        Me.ocnMail.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Mail.mdb"
        '
        'odaMail
        '
        Me.odaMail.SelectCommand = Me.OleDbCommand3
        '
        'OleDbCommand3
        '
        Me.OleDbCommand3.CommandText = "SELECT 郵便番号, 都道府県, 住所 FROM [郵便番号テーブル]"
        Me.OleDbCommand3.Connection = Me.ocnMail
        '
        'dsMail
        '
        Me.dsMail.DataSetName = "dsMail"
        Me.dsMail.Locale = New System.Globalization.CultureInfo("ja-JP")
        'odaShinseikun71
        '
        Me.odaShinseikun71.DeleteCommand = Me.OleDbDeleteCommand1
        Me.odaShinseikun71.InsertCommand = Me.OleDbInsertCommand1
        Me.odaShinseikun71.SelectCommand = Me.OleDbSelectCommand1
        Me.odaShinseikun71.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table71", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Law10", "Law10"), New System.Data.Common.DataColumnMapping("Law11", "Law11"), New System.Data.Common.DataColumnMapping("Law20", "Law20"), New System.Data.Common.DataColumnMapping("Law21", "Law21"), New System.Data.Common.DataColumnMapping("Law30", "Law30"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Applicant", "Applicant"), New System.Data.Common.DataColumnMapping("Applicant2", "Applicant2"), New System.Data.Common.DataColumnMapping("ApplicantKana", "ApplicantKana"), New System.Data.Common.DataColumnMapping("ApplicantName", "ApplicantName"), New System.Data.Common.DataColumnMapping("ApplicantMail", "ApplicantMail"), New System.Data.Common.DataColumnMapping("ApplicantAddress1", "ApplicantAddress1"), New System.Data.Common.DataColumnMapping("ApplicantAddress2", "ApplicantAddress2"), New System.Data.Common.DataColumnMapping("ApplicantTel", "ApplicantTel"), New System.Data.Common.DataColumnMapping("DesignerQuolification", "DesignerQuolification"), New System.Data.Common.DataColumnMapping("DesignerRegist1", "DesignerRegist1"), New System.Data.Common.DataColumnMapping("DesignerNum1", "DesignerNum1"), New System.Data.Common.DataColumnMapping("DesignerName", "DesignerName"), New System.Data.Common.DataColumnMapping("DesignerOffice", "DesignerOffice"), New System.Data.Common.DataColumnMapping("DesignerRegist2", "DesignerRegist2"), New System.Data.Common.DataColumnMapping("DesignerNum2", "DesignerNum2"), New System.Data.Common.DataColumnMapping("DesignerOfficeName", "DesignerOfficeName"), New System.Data.Common.DataColumnMapping("DesignerMail", "DesignerMail"), New System.Data.Common.DataColumnMapping("DesignerAddress1", "DesignerAddress1"), New System.Data.Common.DataColumnMapping("DesignerAddress2", "DesignerAddress2"), New System.Data.Common.DataColumnMapping("DesignerTel", "DesignerTel")})})
        Me.odaShinseikun71.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM Table71 WHERE (ID = ?) AND (Applicant = ? OR ? IS NULL AND Applicant" & _
            " IS NULL) AND (Applicant2 = ? OR ? IS NULL AND Applicant2 IS NULL) AND (Applican" & _
            "tAddress1 = ? OR ? IS NULL AND ApplicantAddress1 IS NULL) AND (ApplicantAddress2" & _
            " = ? OR ? IS NULL AND ApplicantAddress2 IS NULL) AND (ApplicantKana = ? OR ? IS " & _
            "NULL AND ApplicantKana IS NULL) AND (ApplicantMail = ? OR ? IS NULL AND Applican" & _
            "tMail IS NULL) AND (ApplicantName = ? OR ? IS NULL AND ApplicantName IS NULL) AN" & _
            "D (ApplicantTel = ? OR ? IS NULL AND ApplicantTel IS NULL) AND (DesignerAddress1" & _
            " = ? OR ? IS NULL AND DesignerAddress1 IS NULL) AND (DesignerAddress2 = ? OR ? I" & _
            "S NULL AND DesignerAddress2 IS NULL) AND (DesignerMail = ? OR ? IS NULL AND Desi" & _
            "gnerMail IS NULL) AND (DesignerName = ? OR ? IS NULL AND DesignerName IS NULL) A" & _
            "ND (DesignerNum1 = ? OR ? IS NULL AND DesignerNum1 IS NULL) AND (DesignerNum2 = " & _
            "? OR ? IS NULL AND DesignerNum2 IS NULL) AND (DesignerOffice = ? OR ? IS NULL AN" & _
            "D DesignerOffice IS NULL) AND (DesignerOfficeName = ? OR ? IS NULL AND DesignerO" & _
            "fficeName IS NULL) AND (DesignerQuolification = ? OR ? IS NULL AND DesignerQuoli" & _
            "fication IS NULL) AND (DesignerRegist1 = ? OR ? IS NULL AND DesignerRegist1 IS N" & _
            "ULL) AND (DesignerRegist2 = ? OR ? IS NULL AND DesignerRegist2 IS NULL) AND (Des" & _
            "ignerTel = ? OR ? IS NULL AND DesignerTel IS NULL) AND (Director = ? OR ? IS NUL" & _
            "L AND Director IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) A" & _
            "ND (Law10 = ? OR ? IS NULL AND Law10 IS NULL) AND (Law11 = ? OR ? IS NULL AND La" & _
            "w11 IS NULL) AND (Law20 = ? OR ? IS NULL AND Law20 IS NULL) AND (Law21 = ? OR ? " & _
            "IS NULL AND Law21 IS NULL) AND (Law30 = ? OR ? IS NULL AND Law30 IS NULL) AND (P" & _
            "assesDay = ? OR ? IS NULL AND PassesDay IS NULL) AND (PassesMonth = ? OR ? IS NU" & _
            "LL AND PassesMonth IS NULL) AND (PassesYear = ? OR ? IS NULL AND PassesYear IS N" & _
            "ULL)"
        Me.OleDbDeleteCommand1.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law10", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law101", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law11", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law111", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law20", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law201", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law21", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law21", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law211", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law21", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law30", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law30", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law301", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law30", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO Table71(HousingID, Law10, Law11, Law20, Law21, Law30, Director, Passe" & _
            "sYear, PassesMonth, PassesDay, Applicant, Applicant2, ApplicantKana, ApplicantNa" & _
            "me, ApplicantMail, ApplicantAddress1, ApplicantAddress2, ApplicantTel, DesignerQ" & _
            "uolification, DesignerRegist1, DesignerNum1, DesignerName, DesignerOffice, Design" & _
            "erRegist2, DesignerNum2, DesignerOfficeName, DesignerMail, DesignerAddress1, Desi" & _
            "gnerAddress2, DesignerTel) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law10", System.Data.OleDb.OleDbType.VarWChar, 6, "Law10"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law11", System.Data.OleDb.OleDbType.VarWChar, 6, "Law11"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law20", System.Data.OleDb.OleDbType.VarWChar, 6, "Law20"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law21", System.Data.OleDb.OleDbType.VarWChar, 6, "Law21"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law30", System.Data.OleDb.OleDbType.VarWChar, 6, "Law30"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantKana"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantMail"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantAddress1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ApplicantAddress2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ApplicantTel"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerQuolification"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, "DesignerRegist1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, "DesignerName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerOffice"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerRegist2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "DesignerOfficeName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerMail"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerAddress1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "DesignerAddress2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, "DesignerTel"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, HousingID, Law10, Law11, Law20, Law21, Law30, Director, PassesYear, Pa" & _
            "ssesMonth, PassesDay, Applicant, Applicant2, ApplicantKana, ApplicantName, Appli" & _
            "cantMail, ApplicantAddress1, ApplicantAddress2, ApplicantTel, DesignerQuolificat" & _
            "ion, DesignerRegist1, DesignerNum1, DesignerName, DesignerOffice, DesignerRegist2" & _
            ", DesignerNum2, DesignerOfficeName, DesignerMail, DesignerAddress1, DesignerAddre" & _
            "ss2, DesignerTel FROM Table71 ORDER BY HousingID"
        Me.OleDbSelectCommand1.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE Table71 SET HousingID = ?, Law10 = ?, Law11 = ?, Law20 = ?, Law21 = ?, Law" & _
            "30 = ?, Director = ?, PassesYear = ?, PassesMonth = ?, PassesDay = ?, Applicant " & _
            "= ?, Applicant2 = ?, ApplicantKana = ?, ApplicantName = ?, ApplicantMail = ?, Ap" & _
            "plicantAddress1 = ?, ApplicantAddress2 = ?, ApplicantTel = ?, DesignerQuolificat" & _
            "ion = ?, DesignerRegist1 = ?, DesignerNum1 = ?, DesignerName = ?, DesignerOffice " & _
            "= ?, DesignerRegist2 = ?, DesignerNum2 = ?, DesignerOfficeName = ?, DesignerMail" & _
            " = ?, DesignerAddress1 = ?, DesignerAddress2 = ?, DesignerTel = ? WHERE (ID = ?)" & _
            " AND (Applicant = ? OR ? IS NULL AND Applicant IS NULL) AND (Applicant2 = ? OR ?" & _
            " IS NULL AND Applicant2 IS NULL) AND (ApplicantAddress1 = ? OR ? IS NULL AND App" & _
            "licantAddress1 IS NULL) AND (ApplicantAddress2 = ? OR ? IS NULL AND ApplicantAdd" & _
            "ress2 IS NULL) AND (ApplicantKana = ? OR ? IS NULL AND ApplicantKana IS NULL) AN" & _
            "D (ApplicantMail = ? OR ? IS NULL AND ApplicantMail IS NULL) AND (ApplicantName " & _
            "= ? OR ? IS NULL AND ApplicantName IS NULL) AND (ApplicantTel = ? OR ? IS NULL A" & _
            "ND ApplicantTel IS NULL) AND (DesignerAddress1 = ? OR ? IS NULL AND DesignerAddr" & _
            "ess1 IS NULL) AND (DesignerAddress2 = ? OR ? IS NULL AND DesignerAddress2 IS NUL" & _
            "L) AND (DesignerMail = ? OR ? IS NULL AND DesignerMail IS NULL) AND (DesignerNam" & _
            "e = ? OR ? IS NULL AND DesignerName IS NULL) AND (DesignerNum1 = ? OR ? IS NULL " & _
            "AND DesignerNum1 IS NULL) AND (DesignerNum2 = ? OR ? IS NULL AND DesignerNum2 IS" & _
            " NULL) AND (DesignerOffice = ? OR ? IS NULL AND DesignerOffice IS NULL) AND (Des" & _
            "ignerOfficeName = ? OR ? IS NULL AND DesignerOfficeName IS NULL) AND (DesignerQu" & _
            "olification = ? OR ? IS NULL AND DesignerQuolification IS NULL) AND (DesignerReg" & _
            "ist1 = ? OR ? IS NULL AND DesignerRegist1 IS NULL) AND (DesignerRegist2 = ? OR ?" & _
            " IS NULL AND DesignerRegist2 IS NULL) AND (DesignerTel = ? OR ? IS NULL AND Desi" & _
            "gnerTel IS NULL) AND (Director = ? OR ? IS NULL AND Director IS NULL) AND (Housi" & _
            "ngID = ? OR ? IS NULL AND HousingID IS NULL) AND (Law10 = ? OR ? IS NULL AND Law" & _
            "10 IS NULL) AND (Law11 = ? OR ? IS NULL AND Law11 IS NULL) AND (Law20 = ? OR ? I" & _
            "S NULL AND Law20 IS NULL) AND (Law21 = ? OR ? IS NULL AND Law21 IS NULL) AND (La" & _
            "w30 = ? OR ? IS NULL AND Law30 IS NULL) AND (PassesDay = ? OR ? IS NULL AND Passe" & _
            "sDay IS NULL) AND (PassesMonth = ? OR ? IS NULL AND PassesMonth IS NULL) AND (Pas" & _
            "sesYear = ? OR ? IS NULL AND PassesYear IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law10", System.Data.OleDb.OleDbType.VarWChar, 6, "Law10"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law11", System.Data.OleDb.OleDbType.VarWChar, 6, "Law11"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law20", System.Data.OleDb.OleDbType.VarWChar, 6, "Law20"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law21", System.Data.OleDb.OleDbType.VarWChar, 6, "Law21"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law30", System.Data.OleDb.OleDbType.VarWChar, 6, "Law30"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantKana"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantMail"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantAddress1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ApplicantAddress2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ApplicantTel"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerQuolification"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, "DesignerRegist1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, "DesignerName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerOffice"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerRegist2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "DesignerOfficeName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerMail"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerAddress1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "DesignerAddress2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, "DesignerTel"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law10", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law101", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law11", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law111", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law20", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law201", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law21", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law21", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law211", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law21", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law30", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law30", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law301", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law30", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun72
        '
        Me.odaShinseikun72.DeleteCommand = Me.OleDbDeleteCommand2
        Me.odaShinseikun72.InsertCommand = Me.OleDbInsertCommand2
        Me.odaShinseikun72.SelectCommand = Me.OleDbSelectCommand2
    End Sub

End Class
