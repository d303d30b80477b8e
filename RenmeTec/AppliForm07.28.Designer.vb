Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me.TextBox409.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0203"))
        Me.TextBox409.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox409.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox409.Location = New System.Drawing.Point(298, 217)
        Me.TextBox409.MaxLength = 40
        Me.TextBox409.Multiline = True
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.Size = New System.Drawing.Size(66, 104)
        Me.TextBox409.TabIndex = 409
        Me.TextBox409.Text = ""
        '
        'TextBox408
        '
        Me.TextBox408.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox408.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox408.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0202"))
        Me.TextBox408.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox408.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox408.Location = New System.Drawing.Point(220, 217)
        Me.TextBox408.MaxLength = 40
        Me.TextBox408.Multiline = True
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.Size = New System.Drawing.Size(66, 104)
        Me.TextBox408.TabIndex = 408
        Me.TextBox408.Text = ""
        '
        'TextBox406
        '
        Me.TextBox406.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox406.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox406.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0106"))
        Me.TextBox406.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox406.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox406.Location = New System.Drawing.Point(544, 136)
        Me.TextBox406.MaxLength = 30
        Me.TextBox406.Multiline = True
        Me.TextBox406.Name = "TextBox406"
        Me.TextBox406.Size = New System.Drawing.Size(78, 72)
        Me.TextBox406.TabIndex = 406
        Me.TextBox406.Text = ""
        '
        'TextBox405
        '
        Me.TextBox405.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox405.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox405.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0105"))
        Me.TextBox405.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox405.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox405.Location = New System.Drawing.Point(466, 136)
        Me.TextBox405.MaxLength = 25
        Me.TextBox405.Multiline = True
        Me.TextBox405.Name = "TextBox405"
        Me.TextBox405.Size = New System.Drawing.Size(66, 72)
        Me.TextBox405.TabIndex = 405
        Me.TextBox405.Text = ""
        '
        'TextBox404
        '
        Me.TextBox404.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox404.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox404.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0104"))
        Me.TextBox404.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox404.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox404.Location = New System.Drawing.Point(376, 136)
        Me.TextBox404.MaxLength = 30
        Me.TextBox404.Multiline = True
        Me.TextBox404.Name = "TextBox404"
        Me.TextBox404.Size = New System.Drawing.Size(78, 72)
        Me.TextBox404.TabIndex = 404
        Me.TextBox404.Text = ""
        '
        'TextBox403
        '
        Me.TextBox403.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox403.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox403.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0103"))
        Me.TextBox403.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox403.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox403.Location = New System.Drawing.Point(298, 136)
        Me.TextBox403.MaxLength = 25
        Me.TextBox403.Multiline = True
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox403.Size = New System.Drawing.Size(66, 72)
        Me.TextBox403.TabIndex = 403
        Me.TextBox403.Text = ""
        '
        'TextBox402
        '
        Me.TextBox402.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox402.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox402.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0102"))
        Me.TextBox402.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox402.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox402.Location = New System.Drawing.Point(220, 136)
        Me.TextBox402.MaxLength = 25
        Me.TextBox402.Multiline = True
        Me.TextBox402.Name = "TextBox402"
        Me.TextBox402.Size = New System.Drawing.Size(66, 72)
        Me.TextBox402.TabIndex = 402
        Me.TextBox402.Text = ""
        '
        'TextBox455
        '
        Me.TextBox455.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox455.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox455.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Note"))
        Me.TextBox455.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox455.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox455.Location = New System.Drawing.Point(142, 1014)
        Me.TextBox455.MaxLength = 40
        Me.TextBox455.Name = "TextBox455"
        Me.TextBox455.Size = New System.Drawing.Size(480, 20)
        Me.TextBox455.TabIndex = 455
        Me.TextBox455.Text = ""
        '
        'TextBox449
        '
        Me.TextBox449.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox449.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox449.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0901"))
        Me.TextBox449.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox449.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox449.Location = New System.Drawing.Point(142, 900)
        Me.TextBox449.MaxLength = 40
        Me.TextBox449.Multiline = True
        Me.TextBox449.Name = "TextBox449"
        Me.TextBox449.Size = New System.Drawing.Size(66, 104)
        Me.TextBox449.TabIndex = 449
        Me.TextBox449.Text = ""
        '
        'TextBox413
        '
        Me.TextBox413.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox413.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox413.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0301"))
        Me.TextBox413.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox413.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox413.Location = New System.Drawing.Point(142, 342)
        Me.TextBox413.MaxLength = 40
        Me.TextBox413.Multiline = True
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.Size = New System.Drawing.Size(66, 104)
        Me.TextBox413.TabIndex = 413
        Me.TextBox413.Text = ""
        '
        'TextBox407
        '
        Me.TextBox407.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox407.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox407.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0201"))
        Me.TextBox407.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox407.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox407.Location = New System.Drawing.Point(142, 217)
        Me.TextBox407.MaxLength = 40
        Me.TextBox407.Multiline = True
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.Size = New System.Drawing.Size(66, 104)
        Me.TextBox407.TabIndex = 407
        Me.TextBox407.Text = ""
        '
        'TextBox401
        '
        Me.TextBox401.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox401.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox401.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0101"))
        Me.TextBox401.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox401.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox401.Location = New System.Drawing.Point(142, 136)
        Me.TextBox401.MaxLength = 25
        Me.TextBox401.Multiline = True
        Me.TextBox401.Name = "TextBox401"
        Me.TextBox401.Size = New System.Drawing.Size(66, 72)
        Me.TextBox401.TabIndex = 401
        Me.TextBox401.Text = ""
        '
        'Label401
        '
        Me.Label401.AutoSize = True
        Me.Label401.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label401.Location = New System.Drawing.Point(320, 8)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(61, 18)
        Me.Label401.TabIndex = 0
        Me.Label401.Text = "(第四面)"
        '
        'PictureBox411
        '
        Me.PictureBox411.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox411.Location = New System.Drawing.Point(32, 1038)
        Me.PictureBox411.Name = "PictureBox411"
        Me.PictureBox411.Size = New System.Drawing.Size(596, 1)
        Me.PictureBox411.TabIndex = 0
        Me.PictureBox411.TabStop = False
        '
        'Label408
        '
        Me.Label408.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label408.Location = New System.Drawing.Point(544, 61)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(78, 66)
        Me.Label408.TabIndex = 0
        Me.Label408.Text = "照合結果（不適の場合には建築主に対して行った報告の内容）"
        '
        'Label407
        '
        Me.Label407.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label407.Location = New System.Drawing.Point(466, 61)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(66, 66)
        Me.Label407.TabIndex = 0
        Me.Label407.Text = "照合方法"
        '
        'Label406
        '
        Me.Label406.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label406.Location = New System.Drawing.Point(376, 61)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(78, 66)
        Me.Label406.TabIndex = 0
        Me.Label406.Text = "設計図書の内容について設計者に確認した事項"
        '
        'Label405
        '
        Me.Label405.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label405.Location = New System.Drawing.Point(298, 61)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(66, 66)
        Me.Label405.TabIndex = 0
        Me.Label405.Text = "照合を行った設計図書"
        '
        'Label404
        '
        Me.Label404.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label404.Location = New System.Drawing.Point(220, 61)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(66, 66)
        Me.Label404.TabIndex = 0
        Me.Label404.Text = "照合内容"
        '
        'Label403
        '
        Me.Label403.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label403.Location = New System.Drawing.Point(142, 61)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(66, 66)
        Me.Label403.TabIndex = 0
        Me.Label403.Text = "確認を行った部位、材料の種類等"
        '
        'Label409
        '
        Me.Label409.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label409.Location = New System.Drawing.Point(40, 140)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(96, 56)
        Me.Label409.TabIndex = 0
        Me.Label409.Text = "敷地の形状、高さ、衛生及び安全"
        '
        'PictureBox413
        '
        Me.PictureBox413.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox413.Location = New System.Drawing.Point(138, 56)
        Me.PictureBox413.Name = "PictureBox413"
        Me.PictureBox413.Size = New System.Drawing.Size(1, 982)
        Me.PictureBox413.TabIndex = 0
        Me.PictureBox413.TabStop = False
        '
        'PictureBox419
        '
        Me.PictureBox419.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox419.Location = New System.Drawing.Point(627, 56)
        Me.PictureBox419.Name = "PictureBox419"
        Me.PictureBox419.Size = New System.Drawing.Size(1, 982)
        Me.PictureBox419.TabIndex = 0
        Me.PictureBox419.TabStop = False
        '
        'PictureBox418
        '
        Me.PictureBox418.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox418.Location = New System.Drawing.Point(538, 56)
        Me.PictureBox418.Name = "PictureBox418"
        Me.PictureBox418.Size = New System.Drawing.Size(1, 953)
        Me.PictureBox418.TabIndex = 0
        Me.PictureBox418.TabStop = False
        '
        'PictureBox417
        '
        Me.PictureBox417.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox417.Location = New System.Drawing.Point(460, 56)
        Me.PictureBox417.Name = "PictureBox417"
        Me.PictureBox417.Size = New System.Drawing.Size(1, 953)
        Me.PictureBox417.TabIndex = 0
        Me.PictureBox417.TabStop = False
        '
        'PictureBox416
        '
        Me.PictureBox416.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox416.Location = New System.Drawing.Point(370, 56)
        Me.PictureBox416.Name = "PictureBox416"
        Me.PictureBox416.Size = New System.Drawing.Size(1, 953)
        Me.PictureBox416.TabIndex = 0
        Me.PictureBox416.TabStop = False
        '
        'PictureBox415
        '
        Me.PictureBox415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox415.Location = New System.Drawing.Point(292, 56)
        Me.PictureBox415.Name = "PictureBox415"
        Me.PictureBox415.Size = New System.Drawing.Size(1, 953)
        Me.PictureBox415.TabIndex = 0
        Me.PictureBox415.TabStop = False
        '
        'PictureBox414
        '
        Me.PictureBox414.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox414.Location = New System.Drawing.Point(214, 56)
        Me.PictureBox414.Name = "PictureBox414"
        Me.PictureBox414.Size = New System.Drawing.Size(1, 953)
        Me.PictureBox414.TabIndex = 0
        Me.PictureBox414.TabStop = False
        '
        'PictureBox412
        '
        Me.PictureBox412.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox412.Location = New System.Drawing.Point(32, 56)
        Me.PictureBox412.Name = "PictureBox412"
        Me.PictureBox412.Size = New System.Drawing.Size(1, 982)
        Me.PictureBox412.TabIndex = 0
        Me.PictureBox412.TabStop = False
        '
        'PictureBox410
        '
        Me.PictureBox410.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox410.Location = New System.Drawing.Point(32, 1009)
        Me.PictureBox410.Name = "PictureBox410"
        Me.PictureBox410.Size = New System.Drawing.Size(596, 1)
        Me.PictureBox410.TabIndex = 0
        Me.PictureBox410.TabStop = False
        '
        'PictureBox409
        '
        Me.PictureBox409.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox409.Location = New System.Drawing.Point(32, 895)
        Me.PictureBox409.Name = "PictureBox409"
        Me.PictureBox409.Size = New System.Drawing.Size(596, 1)
        Me.PictureBox409.TabIndex = 0
        Me.PictureBox409.TabStop = False
        '
        'PictureBox408
        '
        Me.PictureBox408.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox408.Location = New System.Drawing.Point(32, 814)
        Me.PictureBox408.Name = "PictureBox408"
        Me.PictureBox408.Size = New System.Drawing.Size(596, 1)
        Me.PictureBox408.TabIndex = 0
        Me.PictureBox408.TabStop = False
        '
        'PictureBox407
        '
        Me.PictureBox407.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox407.Location = New System.Drawing.Point(32, 612)
        Me.PictureBox407.Name = "PictureBox407"
        Me.PictureBox407.Size = New System.Drawing.Size(596, 1)
        Me.PictureBox407.TabIndex = 0
        Me.PictureBox407.TabStop = False
        '
        'PictureBox406
        '
        Me.PictureBox406.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox406.Location = New System.Drawing.Point(32, 531)
        Me.PictureBox406.Name = "PictureBox406"
        Me.PictureBox406.Size = New System.Drawing.Size(596, 1)
        Me.PictureBox406.TabIndex = 0
        Me.PictureBox406.TabStop = False
        '
        'PictureBox405
        '
        Me.PictureBox405.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox405.Location = New System.Drawing.Point(32, 450)
        Me.PictureBox405.Name = "PictureBox405"
        Me.PictureBox405.Size = New System.Drawing.Size(596, 1)
        Me.PictureBox405.TabIndex = 0
        Me.PictureBox405.TabStop = False
        '
        'PictureBox404
        '
        Me.PictureBox404.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox404.Location = New System.Drawing.Point(32, 337)
        Me.PictureBox404.Name = "PictureBox404"
        Me.PictureBox404.Size = New System.Drawing.Size(596, 1)
        Me.PictureBox404.TabIndex = 0
        Me.PictureBox404.TabStop = False
        '
        'PictureBox403
        '
        Me.PictureBox403.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox403.Location = New System.Drawing.Point(32, 212)
        Me.PictureBox403.Name = "PictureBox403"
        Me.PictureBox403.Size = New System.Drawing.Size(596, 1)
        Me.PictureBox403.TabIndex = 0
        Me.PictureBox403.TabStop = False
        '
        'PictureBox402
        '
        Me.PictureBox402.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox402.Location = New System.Drawing.Point(32, 131)
        Me.PictureBox402.Name = "PictureBox402"
        Me.PictureBox402.Size = New System.Drawing.Size(596, 1)
        Me.PictureBox402.TabIndex = 0
        Me.PictureBox402.TabStop = False
        '
        'Label400idx
        '
        Me.Label400idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "HousingID"))
        Me.Label400idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label400idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label400idx.Location = New System.Drawing.Point(32, 8)
        Me.Label400idx.Name = "Label400idx"
        Me.Label400idx.Size = New System.Drawing.Size(16, 13)
        Me.Label400idx.TabIndex = 0
        Me.Label400idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox401
        '
        Me.PictureBox401.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox401.Location = New System.Drawing.Point(32, 56)
        Me.PictureBox401.Name = "PictureBox401"
        Me.PictureBox401.Size = New System.Drawing.Size(596, 1)
        Me.PictureBox401.TabIndex = 0
        Me.PictureBox401.TabStop = False
        '
        'Label402
        '
        Me.Label402.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label402.Location = New System.Drawing.Point(40, 32)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(120, 20)
        Me.Label402.TabIndex = 0
        Me.Label402.Text = "工事監理の状況"
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.odaShinsei1.SelectCommand = Me.OleDbSelectCommand1
        Me.odaShinsei1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, Qualification, RegistClass1, RegistNum1, Name, Office, RegistClass2, " & _
            "RegistNum2, OfficeName, Mail, Address1, Address2, Tel, Books FROM ShareTBL2 ORDER" & _
            " BY Name"
        Me.OleDbSelectCommand1.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand1
        '
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Me.odaShinsei10.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL11", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2")})})
        Me.odaShinsei10.UpdateCommand = Me.OleDbUpdateCommand17
        '
        'OleDbDeleteCommand17
        '
        Me.OleDbDeleteCommand17.CommandText = "DELETE FROM ShareTBL11 WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1" & _
            " IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Mail = ? OR ?" & _
            " IS NULL AND Mail IS NULL)"
        Me.OleDbDeleteCommand17.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand17
        '
        Me.OleDbInsertCommand17.CommandText = "INSERT INTO ShareTBL11(Mail, Address1, Address2) VALUES (?, ?, ?)"
        Me.OleDbInsertCommand17.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbInsertCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbInsertCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        '
        'OleDbSelectCommand17
        '
        Me.OleDbSelectCommand17.CommandText = "SELECT ID, Mail, Address1, Address2 FROM ShareTBL11 ORDER BY Address1, Address2"
        Me.OleDbSelectCommand17.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand17
        '
        Me.OleDbUpdateCommand17.CommandText = "UPDATE ShareTBL11 SET Mail = ?, Address1 = ?, Address2 = ? WHERE (ID = ?) AND (Add" & _
            "ress1 = ? OR ? IS NULL AND Address1 IS NULL) AND (Address2 = ? OR ? IS NULL AND " & _
            "Address2 IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL)"
        Me.OleDbUpdateCommand17.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun31
        '
        Me.odaShinseikun31.DeleteCommand = Me.OleDbDeleteCommand5
        Me.odaShinseikun31.InsertCommand = Me.OleDbInsertCommand5
        Me.odaShinseikun31.SelectCommand = Me.OleDbSelectCommand5
        Me.odaShinseikun31.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table31", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Applicant", "Applicant"), New System.Data.Common.DataColumnMapping("Applicant2", "Applicant2"), New System.Data.Common.DataColumnMapping("SuperName", "SuperName"), New System.Data.Common.DataColumnMapping("SuperName2", "SuperName2"), New System.Data.Common.DataColumnMapping("Item", "Item")})})
        Me.odaShinseikun31.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'OleDbDeleteCommand5
        '
        Me.OleDbDeleteCommand5.CommandText = "DELETE FROM Table31 WHERE (ID = ?) AND (Applicant = ? OR ? IS NULL AND Applicant " & _
            "IS NULL) AND (Applicant2 = ? OR ? IS NULL AND Applicant2 IS NULL) AND (Director " & _
            "= ? OR ? IS NULL AND Director IS NULL) AND (HousingID = ? OR ? IS NULL AND Housi" & _
            "ngID IS NULL) AND (Item = ? OR ? IS NULL AND Item IS NULL) AND (PassesDay = ? OR" & _
            " ? IS NULL AND PassesDay IS NULL) AND (PassesMonth = ? OR ? IS NULL AND PassesMo" & _
            "nth IS NULL) AND (PassesYear = ? OR ? IS NULL AND PassesYear IS NULL) AND (SuperN" & _
            "ame = ? OR ? IS NULL AND SuperName IS NULL) AND (SuperName2 = ? OR ? IS NULL AND" & _
            " SuperName2 IS NULL)"
        Me.OleDbDeleteCommand5.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName2", System.Data.DataRowVersion.Original, Nothing))
        '
        'ocnShinseikun
        '
        Me.ocnShinseikun.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Shinseikun.mdb"
        '
        'OleDbInsertCommand5
        '
        Me.OleDbInsertCommand5.CommandText = "INSERT INTO Table31(HousingID, Director, PassesYear, PassesMonth, PassesDay, Appl" & _
            "icant, Applicant2, SuperName, SuperName2, Item) VALUES (?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?)"
        Me.OleDbInsertCommand5.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperName", System.Data.OleDb.OleDbType.VarWChar, 64, "SuperName"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperName2", System.Data.OleDb.OleDbType.VarWChar, 64, "SuperName2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT ID, HousingID, Director, PassesYear, PassesMonth, PassesDay, Applicant, Ap" & _
            "plicant2, SuperName, SuperName2, Item FROM Table31 ORDER BY HousingID, Item"
        Me.OleDbSelectCommand5.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand5
        '
        Me.OleDbUpdateCommand5.CommandText = "UPDATE Table31 SET HousingID = ?, Director = ?, PassesYear = ?, PassesMonth = ?, P" & _
            "assesDay = ?, Applicant = ?, Applicant2 = ?, SuperName = ?, SuperName2 = ?, Item " & _
            "= ? WHERE (ID = ?) AND (Applicant = ? OR ? IS NULL AND Applicant IS NULL) AND (Ap" & _
            "plicant2 = ? OR ? IS NULL AND Applicant2 IS NULL) AND (Director = ? OR ? IS NULL " & _
            "AND Director IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND " & _
            "(Item = ? OR ? IS NULL AND Item IS NULL) AND (PassesDay = ? OR ? IS NULL AND Pass" & _
            "esDay IS NULL) AND (PassesMonth = ? OR ? IS NULL AND PassesMonth IS NULL) AND (Pa" & _
            "ssesYear = ? OR ? IS NULL AND PassesYear IS NULL) AND (SuperName = ? OR ? IS NULL" & _
            " AND SuperName IS NULL) AND (SuperName2 = ? OR ? IS NULL AND SuperName2 IS NULL)"
        Me.OleDbUpdateCommand5.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperName", System.Data.OleDb.OleDbType.VarWChar, 64, "SuperName"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperName2", System.Data.OleDb.OleDbType.VarWChar, 64, "SuperName2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName2", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun32
        '
        Me.odaShinseikun32.DeleteCommand = Me.OleDbDeleteCommand6
        Me.odaShinseikun32.InsertCommand = Me.OleDbInsertCommand6
        Me.odaShinseikun32.SelectCommand = Me.OleDbSelectCommand6
        Me.odaShinseikun32.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table32", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Item", "Item"), New System.Data.Common.DataColumnMapping("OwnerKana", "OwnerKana"), New System.Data.Common.DataColumnMapping("OwnerName", "OwnerName"), New System.Data.Common.DataColumnMapping("OwnerMail", "OwnerMail"), New System.Data.Common.DataColumnMapping("OwnerAddress1", "OwnerAddress1"), New System.Data.Common.DataColumnMapping("OwnerAddress2", "OwnerAddress2"), New System.Data.Common.DataColumnMapping("OwnerTel", "OwnerTel"), New System.Data.Common.DataColumnMapping("RepreQuolification", "RepreQuolification"), New System.Data.Common.DataColumnMapping("RepreRegist1", "RepreRegist1"), New System.Data.Common.DataColumnMapping("RepreNum1", "RepreNum1"), New System.Data.Common.DataColumnMapping("RepreName", "RepreName"), New System.Data.Common.DataColumnMapping("RepreOffice", "RepreOffice"), New System.Data.Common.DataColumnMapping("RepreRegist2", "RepreRegist2"), New System.Data.Common.DataColumnMapping("RepreNum2", "RepreNum2"), New System.Data.Common.DataColumnMapping("RepreOfficeName", "RepreOfficeName"), New System.Data.Common.DataColumnMapping("RepreMail", "RepreMail"), New System.Data.Common.DataColumnMapping("RepreAddress1", "RepreAddress1"), New System.Data.Common.DataColumnMapping("RepreAddress2", "RepreAddress2"), New System.Data.Common.DataColumnMapping("RepreTel", "RepreTel"), New System.Data.Common.DataColumnMapping("Designer1Quolification", "Designer1Quolification"), New System.Data.Common.DataColumnMapping("Designer1Regist1", "Designer1Regist1"), New System.Data.Common.DataColumnMapping("Designer1Num1", "Designer1Num1"), New System.Data.Common.DataColumnMapping("Designer1Name", "Designer1Name"), New System.Data.Common.DataColumnMapping("Designer1Office", "Designer1Office"), New System.Data.Common.DataColumnMapping("Designer1Regist2", "Designer1Regist2"), New System.Data.Common.DataColumnMapping("Designer1Num2", "Designer1Num2"), New System.Data.Common.DataColumnMapping("Designer1OfficeName", "Designer1OfficeName"), New System.Data.Common.DataColumnMapping("Designer1Mail", "Designer1Mail"), New System.Data.Common.DataColumnMapping("Designer1Address1", "Designer1Address1"), New System.Data.Common.DataColumnMapping("Designer1Address2", "Designer1Address2"), New System.Data.Common.DataColumnMapping("Designer1Tel", "Designer1Tel"), New System.Data.Common.DataColumnMapping("Designer1Books", "Designer1Books"), New System.Data.Common.DataColumnMapping("Designer2Quolification", "Designer2Quolification"), New System.Data.Common.DataColumnMapping("Designer2Regist1", "Designer2Regist1"), New System.Data.Common.DataColumnMapping("Designer2Num1", "Designer2Num1"), New System.Data.Common.DataColumnMapping("Designer2Name", "Designer2Name"), New System.Data.Common.DataColumnMapping("Designer2Office", "Designer2Office"), New System.Data.Common.DataColumnMapping("Designer2Regist2", "Designer2Regist2"), New System.Data.Common.DataColumnMapping("Designer2Num2", "Designer2Num2"), New System.Data.Common.DataColumnMapping("Designer2OfficeName", "Designer2OfficeName"), New System.Data.Common.DataColumnMapping("Designer2Mail", "Designer2Mail"), New System.Data.Common.DataColumnMapping("Designer2Address1", "Designer2Address1"), New System.Data.Common.DataColumnMapping("Designer2Address2", "Designer2Address2"), New System.Data.Common.DataColumnMapping("Designer2Tel", "Designer2Tel"), New System.Data.Common.DataColumnMapping("Designer2Books", "Designer2Books"), New System.Data.Common.DataColumnMapping("Designer3Quolification", "Designer3Quolification"), New System.Data.Common.DataColumnMapping("Designer3Regist1", "Designer3Regist1"), New System.Data.Common.DataColumnMapping("Designer3Num1", "Designer3Num1"), New System.Data.Common.DataColumnMapping("Designer3Name", "Designer3Name"), New System.Data.Common.DataColumnMapping("Designer3Office", "Designer3Office"), New System.Data.Common.DataColumnMapping("Designer3Regist2", "Designer3Regist2"), New System.Data.Common.DataColumnMapping("Designer3Num2", "Designer3Num2"), New System.Data.Common.DataColumnMapping("Designer3OfficeName", "Designer3OfficeName"), New System.Data.Common.DataColumnMapping("Designer3Mail", "Designer3Mail"), New System.Data.Common.DataColumnMapping("Designer3Address1", "Designer3Address1"), New System.Data.Common.DataColumnMapping("Designer3Address2", "Designer3Address2"), New System.Data.Common.DataColumnMapping("Designer3Tel", "Designer3Tel"), New System.Data.Common.DataColumnMapping("Designer3Books", "Designer3Books"), New System.Data.Common.DataColumnMapping("Designer4Quolification", "Designer4Quolification"), New System.Data.Common.DataColumnMapping("Designer4Regist1", "Designer4Regist1"), New System.Data.Common.DataColumnMapping("Designer4Num1", "Designer4Num1"), New System.Data.Common.DataColumnMapping("Designer4Name", "Designer4Name"), New System.Data.Common.DataColumnMapping("Designer4Office", "Designer4Office"), New System.Data.Common.DataColumnMapping("Designer4Regist2", "Designer4Regist2"), New System.Data.Common.DataColumnMapping("Designer4Num2", "Designer4Num2"), New System.Data.Common.DataColumnMapping("Designer4OfficeName", "Designer4OfficeName"), New System.Data.Common.DataColumnMapping("Designer4Mail", "Designer4Mail"), New System.Data.Common.DataColumnMapping("Designer4Address1", "Designer4Address1"), New System.Data.Common.DataColumnMapping("Designer4Address2", "Designer4Address2"), New System.Data.Common.DataColumnMapping("Designer4Tel", "Designer4Tel"), New System.Data.Common.DataColumnMapping("Designer4Books", "Designer4Books")})})
        Me.odaShinseikun32.UpdateCommand = Me.OleDbUpdateCommand6
        '
        'OleDbDeleteCommand6
        '
        Me.OleDbDeleteCommand6.CommandText = "DELETE FROM Table32 WHERE (ID = ?) AND (Designer1Address1 = ? OR ? IS NULL AND " & _
            "Designer1Address1 IS NULL) AND (Designer1Address2 = ? OR ? IS NULL AND Designer1" & _
            "Address2 IS NULL) AND (Designer1Books = ? OR ? IS NULL AND Designer1Books IS NUL" & _
            "L) AND (Designer1Mail = ? OR ? IS NULL AND Designer1Mail IS NULL) AND (Designer1" & _
            "Name = ? OR ? IS NULL AND Designer1Name IS NULL) AND (Designer1Num1 = ? OR ? IS" & _
            " NULL AND Designer1Num1 IS NULL) AND (Designer1Num2 = ? OR ? IS NULL AND Designe" & _
            "r1Num2 IS NULL) AND (Designer1Office = ? OR ? IS NULL AND Designer1Office IS NUL" & _
            "L) AND (Designer1OfficeName = ? OR ? IS NULL AND Designer1OfficeName IS NULL) AND" & _
            " (Designer1Quolification = ? OR ? IS NULL AND Designer1Quolification IS NULL) AND" & _
            " (Designer1Regist1 = ? OR ? IS NULL AND Designer1Regist1 IS NULL) AND (Designer1" & _
            "Regist2 = ? OR ? IS NULL AND Designer1Regist2 IS NULL) AND (Designer1Tel = ? OR " & _
            "? IS NULL AND Designer1Tel IS NULL) AND (Designer2Address1 = ? OR ? IS NULL AND D" & _
            "esigner2Address1 IS NULL) AND (Designer2Address2 = ? OR ? IS NULL AND Designer2A" & _
            "ddress2 IS NULL) AND (Designer2Books = ? OR ? IS NULL AND Designer2Books IS NULL" & _
            ") AND (Designer2Mail = ? OR ? IS NULL AND Designer2Mail IS NULL) AND (Designer2Na" & _
            "me = ? OR ? IS NULL AND Designer2Name IS NULL) AND (Designer2Num1 = ? OR ? IS NUL" & _
            "L AND Designer2Num1 IS NULL) AND (Designer2Num2 = ? OR ? IS NULL AND Designer2Nu" & _
            "m2 IS NULL) AND (Designer2Office = ? OR ? IS NULL AND Designer2Office IS NULL) AN" & _
            "D (Designer2OfficeName = ? OR ? IS NULL AND Designer2OfficeName IS NULL) AND (Desi" & _
            "gner2Quolification = ? OR ? IS NULL AND Designer2Quolification IS NULL) AND (Desi" & _
            "gner2Regist1 = ? OR ? IS NULL AND Designer2Regist1 IS NULL) AND (Designer2Regist2" & _
            " = ? OR ? IS NULL AND Designer2Regist2 IS NULL) AND (Designer2Tel = ? OR ? IS NUL" & _
            "L AND Designer2Tel IS NULL) AND (Designer3Address1 = ? OR ? IS NULL AND Designer3" & _
            "Address1 IS NULL) AND (Designer3Address2 = ? OR ? IS NULL AND Designer3Address2 I" & _
            "S NULL) AND (Designer3Books = ? OR ? IS NULL AND Designer3Books IS NULL) AND (Des" & _
            "igner3Mail = ? OR ? IS NULL AND Designer3Mail IS NULL) AND (Designer3Name = ? OR " & _
            "? IS NULL AND Designer3Name IS NULL) AND (Designer3Num1 = ? OR ? IS NULL AND Desi" & _
            "gner3Num1 IS NULL) AND (Designer3Num2 = ? OR ? IS NULL AND Designer3Num2 IS NULL)" & _
            " AND (Designer3Office = ? OR ? IS NULL AND Designer3Office IS NULL) AND (Designer" & _
            "3OfficeName = ? OR ? IS NULL AND Designer3OfficeName IS NULL) AND (Designer3Quoli" & _
            "fication = ? OR ? IS NULL AND Designer3Quolification IS NULL) AND (Designer3Regis" & _
            "t1 = ? OR ? IS NULL AND Designer3Regist1 IS NULL) AND (Designer3Regist2 = ? OR ? " & _
            "IS NULL AND Designer3Regist2 IS NULL) AND (Designer3Tel = ? OR ? IS NULL AND Desi" & _
            "gner3Tel IS NULL) AND (Designer4Address1 = ? OR ? IS NULL AND Designer4Address1 I" & _
            "S NULL) AND (Designer4Address2 = ? OR ? IS NULL AND Designer4Address2 IS NULL) AN" & _
            "D (Designer4Books = ? OR ? IS NULL AND Designer4Books IS NULL) AND (Designer4Mail" & _
            " = ? OR ? IS NULL AND Designer4Mail IS NULL) AND (Designer4Name = ? OR ? IS NULL " & _
            "AND Designer4Name IS NULL) AND (Designer4Num1 = ? OR ? IS NULL AND Designer4Num1 " & _
            "IS NULL) AND (Designer4Num2 = ? OR ? IS NULL AND Designer4Num2 IS NULL) AND (Desi" & _
            "gner4Office = ? OR ? IS NULL AND Designer4Office IS NULL) AND (Designer4OfficeNam" & _
            "e = ? OR ? IS NULL AND Designer4OfficeName IS NULL) AND (Designer4Quolification = " & _
            "? OR ? IS NULL AND Designer4Quolification IS NULL) AND (Designer4Regist1 = ? OR ?" & _
            " IS NULL AND Designer4Regist1 IS NULL) AND (Designer4Regist2 = ? OR ? IS NULL AND" & _
            " Designer4Regist2 IS NULL) AND (Designer4Tel = ? OR ? IS NULL AND Designer4Tel IS" & _
            " NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Item = ? OR ? " & _
            "IS NULL AND Item IS NULL) AND (OwnerAddress1 = ? OR ? IS NULL AND OwnerAddress1 I" & _
            "S NULL) AND (OwnerAddress2 = ? OR ? IS NULL AND OwnerAddress2 IS NULL) AND (OwnerK" & _
            "ana = ? OR ? IS NULL AND OwnerKana IS NULL) AND (OwnerMail = ? OR ? IS NULL AND Ow" & _
            "nerMail IS NULL) AND (OwnerName = ? OR ? IS NULL AND OwnerName IS NULL) AND (Owner" & _
            "Tel = ? OR ? IS NULL AND OwnerTel IS NULL) AND (RepreAddress1 = ? OR ? IS NULL AND" & _
            " RepreAddress1 IS NULL) AND (RepreAddress2 = ? OR ? IS NULL AND RepreAddress2 IS N" & _
            "ULL) AND (RepreMail = ? OR ? IS NULL AND RepreMail IS NULL) AND (RepreName = ? OR " & _
            "? IS NULL AND RepreName IS NULL) AND (RepreNum1 = ? OR ? IS NULL AND RepreNum1 IS " & _
            "NULL) AND (RepreNum2 = ? OR ? IS NULL AND RepreNum2 IS NULL) AND (RepreOffice = ? " & _
            "OR ? IS NULL AND RepreOffice IS NULL) AND (RepreOfficeName = ? OR ? IS NULL AND Re" & _
            "preOfficeName IS NULL) AND (RepreQuolification = ? OR ? IS NULL AND RepreQuolifica" & _
            "tion IS NULL) AND (RepreRegist1 = ? OR ? IS NULL AND RepreRegist1 IS NULL) AND (Re" & _
            "preRegist2 = ? OR ? IS NULL AND RepreRegist2 IS NULL) AND (RepreTel = ? OR ? IS N" & _
            "ULL AND RepreTel IS NULL)"
        Me.OleDbDeleteCommand6.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer3Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer3Regist2", System.Data.DataRowVersion.Original, Nothing))
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()

        '
        'odaShinseikun34
        '
        Me.odaShinseikun34.DeleteCommand = Me.OleDbDeleteCommand12
        Me.odaShinseikun34.InsertCommand = Me.OleDbInsertCommand12
        Me.odaShinseikun34.SelectCommand = Me.OleDbSelectCommand12
        Me.odaShinseikun34.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table34", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Item", "Item"), New System.Data.Common.DataColumnMapping("Situation0101", "Situation0101"), New System.Data.Common.DataColumnMapping("Situation0102", "Situation0102"), New System.Data.Common.DataColumnMapping("Situation0103", "Situation0103"), New System.Data.Common.DataColumnMapping("Situation0104", "Situation0104"), New System.Data.Common.DataColumnMapping("Situation0105", "Situation0105"), New System.Data.Common.DataColumnMapping("Situation0106", "Situation0106"), New System.Data.Common.DataColumnMapping("Situation0201", "Situation0201"), New System.Data.Common.DataColumnMapping("Situation0202", "Situation0202"), New System.Data.Common.DataColumnMapping("Situation0203", "Situation0203"), New System.Data.Common.DataColumnMapping("Situation0204", "Situation0204"), New System.Data.Common.DataColumnMapping("Situation0205", "Situation0205"), New System.Data.Common.DataColumnMapping("Situation0206", "Situation0206"), New System.Data.Common.DataColumnMapping("Situation0301", "Situation0301"), New System.Data.Common.DataColumnMapping("Situation0302", "Situation0302"), New System.Data.Common.DataColumnMapping("Situation0303", "Situation0303"), New System.Data.Common.DataColumnMapping("Situation0304", "Situation0304"), New System.Data.Common.DataColumnMapping("Situation0305", "Situation0305"), New System.Data.Common.DataColumnMapping("Situation0306", "Situation0306")})})
        Me.odaShinseikun34.UpdateCommand = Me.OleDbUpdateCommand12
        '
        'OleDbDeleteCommand12
        '
        Me.OleDbDeleteCommand12.CommandText = "DELETE FROM Table34 WHERE (ID = ?) AND (HousingID = ? OR ? IS NULL AND HousingID" &
            " IS NULL) AND (Item = ? OR ? IS NULL AND Item IS NULL) AND (Situation0101 = ? OR" &
            " ? IS NULL AND Situation0101 IS NULL) AND (Situation0102 = ? OR ? IS NULL AND Si" &
            "tuation0102 IS NULL) AND (Situation0103 = ? OR ? IS NULL AND Situation0103 IS NU" &
            "LL) AND (Situation0104 = ? OR ? IS NULL AND Situation0104 IS NULL) AND (Situatio" &
            "n0105 = ? OR ? IS NULL AND Situation0105 IS NULL) AND (Situation0106 = ? OR ? IS " &
            "NULL AND Situation0106 IS NULL) AND (Situation0201 = ? OR ? IS NULL AND Situatio" &
            "n0201 IS NULL) AND (Situation0202 = ? OR ? IS NULL AND Situation0202 IS NULL) AND" &
            " (Situation0203 = ? OR ? IS NULL AND Situation0203 IS NULL) AND (Situation0204 =" &
            " ? OR ? IS NULL AND Situation0204 IS NULL) AND (Situation0205 = ? OR ? IS NULL A" &
            "ND Situation0205 IS NULL) AND (Situation0206 = ? OR ? IS NULL AND Situation0206 " &
            "IS NULL) AND (Situation0301 = ? OR ? IS NULL AND Situation0301 IS NULL) AND (Situ" &
            "ation0302 = ? OR ? IS NULL AND Situation0302 IS NULL) AND (Situation0303 = ? OR ?" &
            " IS NULL AND Situation0303 IS NULL) AND (Situation0304 = ? OR ? IS NULL AND Situ" &
            "ation0304 IS NULL) AND (Situation0305 = ? OR ? IS NULL AND Situation0305 IS NULL)" &
            " AND (Situation0306 = ? OR ? IS NULL AND Situation0306 IS NULL)"
        Me.OleDbDeleteCommand12.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0101", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0102", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0103", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0104", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0105", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0106", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0106", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0106", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0201", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0202", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0203", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0204", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0205", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0206", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0206", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0206", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0301", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0301", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0301", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0302", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0303", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0304", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0305", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0306", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0306", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0306", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand12
        '
        Me.OleDbInsertCommand12.CommandText = "INSERT INTO Table34(HousingID, Item, Situation0101, Situation0102, Situation0103," &
            " Situation0104, Situation0105, Situation0106, Situation0201, Situation0202, Situa" &
            "tion0203, Situation0204, Situation0205, Situation0206, Situation0301, Situation0" &
            "302, Situation0303, Situation0304, Situation0305, Situation0306) VALUES (?, ?, ?," &
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand12.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0101", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0101"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0102", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0102"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0103", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0103"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0104", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0104"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0105", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0105"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0106", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0106"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0201", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0201"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0202", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0202"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0203", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0203"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0204", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0204"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0205", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0205"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0206", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0206"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0301", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0301"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0302", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0302"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0303", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0303"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0304", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0304"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0305", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0305"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0306", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0306"))
        '
        'OleDbSelectCommand12
        '
        Me.OleDbSelectCommand12.CommandText = "SELECT ID, HousingID, Item, Situation0101, Situation0102, Situation0103, Situatio" &
            "n0104, Situation0105, Situation0106, Situation0201, Situation0202, Situation0203," &
            " Situation0204, Situation0205, Situation0206, Situation0301, Situation0302, Situa" &
            "tion0303, Situation0304, Situation0305, Situation0306 FROM Table34 ORDER BY Housi" &
            "ngID, Item"
        Me.OleDbSelectCommand12.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand12
        '
        Me.OleDbUpdateCommand12.CommandText = "UPDATE Table34 SET HousingID = ?, Item = ?, Situation0101 = ?, Situation0102 = ?," &
            " Situation0103 = ?, Situation0104 = ?, Situation0105 = ?, Situation0106 = ?, Sit" &
            "uation0201 = ?, Situation0202 = ?, Situation0203 = ?, Situation0204 = ?, Situatio" &
            "n0205 = ?, Situation0206 = ?, Situation0301 = ?, Situation0302 = ?, Situation0303" &
            " = ?, Situation0304 = ?, Situation0305 = ?, Situation0306 = ? WHERE (ID = ?) AND " &
            "(HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Item = ? OR ? IS NULL AN" &
            "D Item IS NULL) AND (Situation0101 = ? OR ? IS NULL AND Situation0101 IS NULL) AN" &
            "D (Situation0102 = ? OR ? IS NULL AND Situation0102 IS NULL) AND (Situation0103 =" &
            " ? OR ? IS NULL AND Situation0103 IS NULL) AND (Situation0104 = ? OR ? IS NULL AN" &
            "D Situation0104 IS NULL) AND (Situation0105 = ? OR ? IS NULL AND Situation0105 IS" &
            " NULL) AND (Situation0106 = ? OR ? IS NULL AND Situation0106 IS NULL) AND (Situat" &
            "ion0201 = ? OR ? IS NULL AND Situation0201 IS NULL) AND (Situation0202 = ? OR ? I" &
            "S NULL AND Situation0202 IS NULL) AND (Situation0203 = ? OR ? IS NULL AND Situati" &
            "on0203 IS NULL) AND (Situation0204 = ? OR ? IS NULL AND Situation0204 IS NULL) AN" &
            "D (Situation0205 = ? OR ? IS NULL AND Situation0205 IS NULL) AND (Situation0206 =" &
            " ? OR ? IS NULL AND Situation0206 IS NULL) AND (Situation0301 = ? OR ? IS NULL AN" &
            "D Situation0301 IS NULL) AND (Situation0302 = ? OR ? IS NULL AND Situation0302 IS" &
            " NULL) AND (Situation0303 = ? OR ? IS NULL AND Situation0303 IS NULL) AND (Situat" &
            "ion0304 = ? OR ? IS NULL AND Situation0304 IS NULL) AND (Situation0305 = ? OR ? I" &
            "S NULL AND Situation0305 IS NULL) AND (Situation0306 = ? OR ? IS NULL AND Situati" &
            "on0306 IS NULL)"
        Me.OleDbUpdateCommand12.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0101", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0101"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0102", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0102"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0103", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0103"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0104", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0104"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0105", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0105"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0106", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0106"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0201", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0201"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0202", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0202"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0203", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0203"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0204", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0204"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0205", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0205"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0206", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0206"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0301", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0301"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0302", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0302"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0303", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0303"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0304", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0304"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0305", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0305"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0306", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0306"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0101", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0102", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0103", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0104", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0105", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0106", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0106", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0106", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0201", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0202", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0203", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0204", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0205", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0206", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0206", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0206", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0301", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0301", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0301", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0302", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0303", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0304", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0305", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0306", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0306", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0306", System.Data.DataRowVersion.Original, Nothing))
        '
        'ComboBox1000
        '
        Me.ComboBox1000.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox1000.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox1000.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1000.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox1000.Location = New System.Drawing.Point(144, 5)
        Me.ComboBox1000.Name = "ComboBox1000"
        Me.ComboBox1000.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox1000.TabIndex = 0
        Me.ComboBox1000.TabStop = False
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
        '
        'OleDbCommand3
        '
        Me.OleDbCommand3.CommandText = "SELECT 郵便番号, 都道府県, 住所 FROM [郵便番号テーブル]"
        Me.OleDbCommand3.Connection = Me.ocnMail
        '
        'DataView2_1
        '
        Me.DataView2_1.Table = Me.dsShinseikun._Table2_1
        '
        'DataView2_2
        '
        Me.DataView2_2.Table = Me.dsShinseikun._Table2_2
        '
        'odaShinseikun32_1
        '
        Me.odaShinseikun32_1.DeleteCommand = Me.OleDbDeleteCommand18
        Me.odaShinseikun32_1.InsertCommand = Me.OleDbInsertCommand18
        Me.odaShinseikun32_1.SelectCommand = Me.OleDbSelectCommand18
        Me.odaShinseikun32_1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table32-1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Item", "Item"), New System.Data.Common.DataColumnMapping("Super1Quolification", "Super1Quolification"), New System.Data.Common.DataColumnMapping("Super1Regist1", "Super1Regist1"), New System.Data.Common.DataColumnMapping("Super1Num1", "Super1Num1"), New System.Data.Common.DataColumnMapping("Super1Name", "Super1Name"), New System.Data.Common.DataColumnMapping("Super1Office", "Super1Office"), New System.Data.Common.DataColumnMapping("Super1Regist2", "Super1Regist2"), New System.Data.Common.DataColumnMapping("Super1Num2", "Super1Num2"), New System.Data.Common.DataColumnMapping("Super1OfficeName", "Super1OfficeName"), New System.Data.Common.DataColumnMapping("Super1Mail", "Super1Mail"), New System.Data.Common.DataColumnMapping("Super1Address1", "Super1Address1"), New System.Data.Common.DataColumnMapping("Super1Address2", "Super1Address2"), New System.Data.Common.DataColumnMapping("Super1Tel", "Super1Tel"), New System.Data.Common.DataColumnMapping("Super1Books", "Super1Books"), New System.Data.Common.DataColumnMapping("Super2Quolification", "Super2Quolification"), New System.Data.Common.DataColumnMapping("Super2Regist1", "Super2Regist1"), New System.Data.Common.DataColumnMapping("Super2Num1", "Super2Num1"), New System.Data.Common.DataColumnMapping("Super2Name", "Super2Name"), New System.Data.Common.DataColumnMapping("Super2Office", "Super2Office"), New System.Data.Common.DataColumnMapping("Super2Regist2", "Super2Regist2"), New System.Data.Common.DataColumnMapping("Super2Num2", "Super2Num2"), New System.Data.Common.DataColumnMapping("Super2OfficeName", "Super2OfficeName"), New System.Data.Common.DataColumnMapping("Super2Mail", "Super2Mail"), New System.Data.Common.DataColumnMapping("Super2Address1", "Super2Address1"), New System.Data.Common.DataColumnMapping("Super2Address2", "Super2Address2"), New System.Data.Common.DataColumnMapping("Super2Tel", "Super2Tel"), New System.Data.Common.DataColumnMapping("Super2Books", "Super2Books"), New System.Data.Common.DataColumnMapping("Super3Quolification", "Super3Quolification"), New System.Data.Common.DataColumnMapping("Super3Regist1", "Super3Regist1"), New System.Data.Common.DataColumnMapping("Super3Num1", "Super3Num1"), New System.Data.Common.DataColumnMapping("Super3Name", "Super3Name"), New System.Data.Common.DataColumnMapping("Super3Office", "Super3Office"), New System.Data.Common.DataColumnMapping("Super3Regist2", "Super3Regist2"), New System.Data.Common.DataColumnMapping("Super3Num2", "Super3Num2"), New System.Data.Common.DataColumnMapping("Super3OfficeName", "Super3OfficeName"), New System.Data.Common.DataColumnMapping("Super3Mail", "Super3Mail"), New System.Data.Common.DataColumnMapping("Super3Address1", "Super3Address1"), New System.Data.Common.DataColumnMapping("Super3Address2", "Super3Address2"), New System.Data.Common.DataColumnMapping("Super3Tel", "Super3Tel"), New System.Data.Common.DataColumnMapping("Super3Books", "Super3Books"), New System.Data.Common.DataColumnMapping("Super4Quolification", "Super4Quolification"), New System.Data.Common.DataColumnMapping("Super4Regist1", "Super4Regist1"), New System.Data.Common.DataColumnMapping("Super4Num1", "Super4Num1"), New System.Data.Common.DataColumnMapping("Super4Name", "Super4Name"), New System.Data.Common.DataColumnMapping("Super4Office", "Super4Office"), New System.Data.Common.DataColumnMapping("Super4Regist2", "Super4Regist2"), New System.Data.Common.DataColumnMapping("Super4Num2", "Super4Num2"), New System.Data.Common.DataColumnMapping("Super4OfficeName", "Super4OfficeName"), New System.Data.Common.DataColumnMapping("Super4Mail", "Super4Mail"), New System.Data.Common.DataColumnMapping("Super4Address1", "Super4Address1"), New System.Data.Common.DataColumnMapping("Super4Address2", "Super4Address2"), New System.Data.Common.DataColumnMapping("Super4Tel", "Super4Tel"), New System.Data.Common.DataColumnMapping("Super4Books", "Super4Books"), New System.Data.Common.DataColumnMapping("Equip1Name", "Equip1Name"), New System.Data.Common.DataColumnMapping("Equip1OfficeName", "Equip1OfficeName"), New System.Data.Common.DataColumnMapping("Equip1Mail", "Equip1Mail"), New System.Data.Common.DataColumnMapping("Equip1Address1", "Equip1Address1"), New System.Data.Common.DataColumnMapping("Equip1Address2", "Equip1Address2"), New System.Data.Common.DataColumnMapping("Equip1Tel", "Equip1Tel"), New System.Data.Common.DataColumnMapping("Equip1Num", "Equip1Num"), New System.Data.Common.DataColumnMapping("Equip1Books", "Equip1Books")})})
        Me.odaShinseikun32_1.UpdateCommand = Me.OleDbUpdateCommand18
        '
        'OleDbDeleteCommand18
        '
        Me.OleDbDeleteCommand18.CommandText = "DELETE FROM [Table32-1] WHERE (ID = ?) AND (Equip1Address1 = ? OR ? IS NULL AND E" & _
            "quip1Address1 IS NULL) AND (Equip1Address2 = ? OR ? IS NULL AND Equip1Address2 I" & _
            "S NULL) AND (Equip1Books = ? OR ? IS NULL AND Equip1Books IS NULL) AND (Equip1Ma" & _
            "il = ? OR ? IS NULL AND Equip1Mail IS NULL) AND (Equip1Name = ? OR ? IS NULL AND" & _
            " Equip1Name IS NULL) AND (Equip1Num = ? OR ? IS NULL AND Equip1Num IS NULL) AND " & _
            "(Equip1OfficeName = ? OR ? IS NULL AND Equip1OfficeName IS NULL) AND (Equip1Tel =" & _
            " ? OR ? IS NULL AND Equip1Tel IS NULL) AND (HousingID = ? OR ? IS NULL AND Housin" & _
            "gID IS NULL) AND (Item = ? OR ? IS NULL AND Item IS NULL) AND (Super1Address1 = ?" & _
            " OR ? IS NULL AND Super1Address1 IS NULL) AND (Super1Address2 = ? OR ? IS NULL A" & _
            "ND Super1Address2 IS NULL) AND (Super1Books = ? OR ? IS NULL AND Super1Books IS " & _
            "NULL) AND (Super1Mail = ? OR ? IS NULL AND Super1Mail IS NULL) AND (Super1Name =" & _
            " ? OR ? IS NULL AND Super1Name IS NULL) AND (Super1Num1 = ? OR ? IS NULL AND Sup" & _
            "er1Num1 IS NULL) AND (Super1Num2 = ? OR ? IS NULL AND Super1Num2 IS NULL) AND (Su" & _
            "per1Office = ? OR ? IS NULL AND Super1Office IS NULL) AND (Super1OfficeName = ? O" & _
            "R ? IS NULL AND Super1OfficeName IS NULL) AND (Super1Quolification = ? OR ? IS NU" & _
            "LL AND Super1Quolification IS NULL) AND (Super1Regist1 = ? OR ? IS NULL AND Super" & _
            "1Regist1 IS NULL) AND (Super1Regist2 = ? OR ? IS NULL AND Super1Regist2 IS NULL)" & _
            " AND (Super1Tel = ? OR ? IS NULL AND Super1Tel IS NULL) AND (Super2Address1 = ? " & _
            "OR ? IS NULL AND Super2Address1 IS NULL) AND (Super2Address2 = ? OR ? IS NULL AND" & _
            " Super2Address2 IS NULL) AND (Super2Books = ? OR ? IS NULL AND Super2Books IS NUL" & _
            "L) AND (Super2Mail = ? OR ? IS NULL AND Super2Mail IS NULL) AND (Super2Name = ? O" & _
            "R ? IS NULL AND Super2Name IS NULL) AND (Super2Num1 = ? OR ? IS NULL AND Super2Nu" & _
            "m1 IS NULL) AND (Super2Num2 = ? OR ? IS NULL AND Super2Num2 IS NULL) AND (Super2O" & _
            "ffice = ? OR ? IS NULL AND Super2Office IS NULL) AND (Super2OfficeName = ? OR ? I" & _
            "S NULL AND Super2OfficeName IS NULL) AND (Super2Quolification = ? OR ? IS NULL AN" & _
            "D Super2Quolification IS NULL) AND (Super2Regist1 = ? OR ? IS NULL AND Super2Regi" & _
            "st1 IS NULL) AND (Super2Regist2 = ? OR ? IS NULL AND Super2Regist2 IS NULL) AND (" & _
            "Super2Tel = ? OR ? IS NULL AND Super2Tel IS NULL) AND (Super3Address1 = ? OR ? IS" & _
            " NULL AND Super3Address1 IS NULL) AND (Super3Address2 = ? OR ? IS NULL AND Super3" & _
            "Address2 IS NULL) AND (Super3Books = ? OR ? IS NULL AND Super3Books IS NULL) AND " & _
            "(Super3Mail = ? OR ? IS NULL AND Super3Mail IS NULL) AND (Super3Name = ? OR ? IS " & _
            "NULL AND Super3Name IS NULL) AND (Super3Num1 = ? OR ? IS NULL AND Super3Num1 IS N" & _
            "ULL) AND (Super3Num2 = ? OR ? IS NULL AND Super3Num2 IS NULL) AND (Super3Office =" & _
            " ? OR ? IS NULL AND Super3Office IS NULL) AND (Super3OfficeName = ? OR ? IS NULL " & _
            "AND Super3OfficeName IS NULL) AND (Super3Quolification = ? OR ? IS NULL AND Super" & _
            "3Quolification IS NULL) AND (Super3Regist1 = ? OR ? IS NULL AND Super3Regist1 IS " & _
            "NULL) AND (Super3Regist2 = ? OR ? IS NULL AND Super3Regist2 IS NULL) AND (Super3T" & _
            "el = ? OR ? IS NULL AND Super3Tel IS NULL) AND (Super4Address1 = ? OR ? IS NULL A" & _
            "ND Super4Address1 IS NULL) AND (Super4Address2 = ? OR ? IS NULL AND Super4Address" & _
            "2 IS NULL) AND (Super4Books = ? OR ? IS NULL AND Super4Books IS NULL) AND (Super4" & _
            "Mail = ? OR ? IS NULL AND Super4Mail IS NULL) AND (Super4Name = ? OR ? IS NULL AN" & _
            "D Super4Name IS NULL) AND (Super4Num1 = ? OR ? IS NULL AND Super4Num1 IS NULL) AN" & _
            "D (Super4Num2 = ? OR ? IS NULL AND Super4Num2 IS NULL) AND (Super4Office = ? OR ?" & _
            " IS NULL AND Super4Office IS NULL) AND (Super4OfficeName = ? OR ? IS NULL AND Supe" & _
            "r4OfficeName IS NULL) AND (Super4Quolification = ? OR ? IS NULL AND Super4Quolifi" & _
            "cation IS NULL) AND (Super4Regist1 = ? OR ? IS NULL AND Super4Regist1 IS NULL) AN" & _
            "D (Super4Regist2 = ? OR ? IS NULL AND Super4Regist2 IS NULL) AND (Super4Tel = ? O" & _
            "R ? IS NULL AND Super4Tel IS NULL)"
        Me.OleDbDeleteCommand18.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Books", System.Data.DataRowVersion.Original, Nothing))
    End Sub

End Class
