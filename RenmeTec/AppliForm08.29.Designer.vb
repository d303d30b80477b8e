Partial Public Class AppliForm08
    Inherits System.Windows.Forms.Form
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me.TextBox420.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44_1, "Situation0402"))
        Me.TextBox420.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox420.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox420.Location = New System.Drawing.Point(220, 455)
        Me.TextBox420.MaxLength = 25
        Me.TextBox420.Multiline = True
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.Size = New System.Drawing.Size(66, 72)
        Me.TextBox420.TabIndex = 420
        Me.TextBox420.Text = ""
        '
        'TextBox419
        '
        Me.TextBox419.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox419.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox419.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44_1, "Situation0401"))
        Me.TextBox419.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox419.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox419.Location = New System.Drawing.Point(142, 455)
        Me.TextBox419.MaxLength = 25
        Me.TextBox419.Multiline = True
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.Size = New System.Drawing.Size(66, 72)
        Me.TextBox419.TabIndex = 419
        Me.TextBox419.Text = ""
        '
        'TextBox418
        '
        Me.TextBox418.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox418.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox418.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0306"))
        Me.TextBox418.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox418.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox418.Location = New System.Drawing.Point(544, 342)
        Me.TextBox418.MaxLength = 48
        Me.TextBox418.Multiline = True
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox418.Size = New System.Drawing.Size(78, 104)
        Me.TextBox418.TabIndex = 418
        Me.TextBox418.Text = ""
        '
        'TextBox417
        '
        Me.TextBox417.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox417.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox417.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0305"))
        Me.TextBox417.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox417.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox417.Location = New System.Drawing.Point(466, 342)
        Me.TextBox417.MaxLength = 40
        Me.TextBox417.Multiline = True
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox417.Size = New System.Drawing.Size(66, 104)
        Me.TextBox417.TabIndex = 417
        Me.TextBox417.Text = ""
        '
        'TextBox416
        '
        Me.TextBox416.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox416.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox416.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0304"))
        Me.TextBox416.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox416.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox416.Location = New System.Drawing.Point(376, 342)
        Me.TextBox416.MaxLength = 48
        Me.TextBox416.Multiline = True
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.Size = New System.Drawing.Size(78, 104)
        Me.TextBox416.TabIndex = 416
        Me.TextBox416.Text = ""
        '
        'TextBox415
        '
        Me.TextBox415.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox415.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox415.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0303"))
        Me.TextBox415.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox415.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox415.Location = New System.Drawing.Point(298, 342)
        Me.TextBox415.MaxLength = 40
        Me.TextBox415.Multiline = True
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.Size = New System.Drawing.Size(66, 104)
        Me.TextBox415.TabIndex = 415
        Me.TextBox415.Text = ""
        '
        'TextBox414
        '
        Me.TextBox414.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox414.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox414.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0302"))
        Me.TextBox414.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox414.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox414.Location = New System.Drawing.Point(220, 342)
        Me.TextBox414.MaxLength = 40
        Me.TextBox414.Multiline = True
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.Size = New System.Drawing.Size(66, 104)
        Me.TextBox414.TabIndex = 414
        Me.TextBox414.Text = ""
        '
        'TextBox412
        '
        Me.TextBox412.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox412.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox412.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0206"))
        Me.TextBox412.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox412.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox412.Location = New System.Drawing.Point(544, 217)
        Me.TextBox412.MaxLength = 48
        Me.TextBox412.Multiline = True
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.Size = New System.Drawing.Size(78, 104)
        Me.TextBox412.TabIndex = 412
        Me.TextBox412.Text = ""
        '
        'TextBox411
        '
        Me.TextBox411.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox411.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox411.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0205"))
        Me.TextBox411.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox411.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox411.Location = New System.Drawing.Point(466, 217)
        Me.TextBox411.MaxLength = 40
        Me.TextBox411.Multiline = True
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.Size = New System.Drawing.Size(66, 104)
        Me.TextBox411.TabIndex = 411
        Me.TextBox411.Text = ""
        '
        'TextBox410
        '
        Me.TextBox410.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox410.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox410.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0204"))
        Me.TextBox410.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox410.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox410.Location = New System.Drawing.Point(376, 217)
        Me.TextBox410.MaxLength = 48
        Me.TextBox410.Multiline = True
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox410.Size = New System.Drawing.Size(78, 104)
        Me.TextBox410.TabIndex = 410
        Me.TextBox410.Text = ""
        '
        'TextBox409
        '
        Me.TextBox409.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox409.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox409.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0203"))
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
        Me.TextBox408.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0202"))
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
        Me.TextBox406.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0106"))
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
        Me.TextBox405.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0105"))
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
        Me.TextBox404.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0104"))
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
        Me.TextBox403.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0103"))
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
        Me.TextBox402.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0102"))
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
        Me.TextBox455.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44_2, "Note"))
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
        Me.TextBox449.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44_2, "Situation0901"))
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
        Me.TextBox413.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0301"))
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
        Me.TextBox407.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0201"))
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
        Me.TextBox401.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "Situation0101"))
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
        Me.Label400idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView44, "HousingID"))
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
        Me.odaShinsei.DeleteCommand = Me.OleDbDeleteCommand7
        Me.odaShinsei.InsertCommand = Me.OleDbInsertCommand7
        Me.odaShinsei.SelectCommand = Me.OleDbSelectCommand7
        Me.odaShinsei.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Kana", "Kana"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2"), New System.Data.Common.DataColumnMapping("Tel", "Tel")})})
        Me.odaShinsei.UpdateCommand = Me.OleDbUpdateCommand7
        '
        'OleDbDeleteCommand7
        '
        Me.OleDbDeleteCommand7.CommandText = "DELETE FROM ShareTBL1 WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1 " & _
            "IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Kana = ? OR ?" & _
            " IS NULL AND Kana IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL) AND (Nam" & _
            "e = ? OR ? IS NULL AND Name IS NULL) AND (Tel = ? OR ? IS NULL AND Tel IS NULL)"
        Me.OleDbDeleteCommand7.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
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
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AppliForm08))
        '
        'OleDbInsertCommand15
        '
        Me.OleDbInsertCommand15.CommandText = "INSERT INTO ShareTBL9(Process) VALUES (?)"
        Me.OleDbInsertCommand15.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Process", System.Data.OleDb.OleDbType.VarWChar, 40, "Process"))
        '
        'OleDbSelectCommand15
        '
        Me.OleDbSelectCommand15.CommandText = "SELECT ID, Process FROM ShareTBL9 ORDER BY Process"
        Me.OleDbSelectCommand15.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand15
        '
        Me.OleDbUpdateCommand15.CommandText = "UPDATE ShareTBL9 SET Process = ? WHERE (ID = ?) AND (Process = ? OR ? IS NULL AND" & _
            " Process IS NULL)"
        Me.OleDbUpdateCommand15.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Process", System.Data.OleDb.OleDbType.VarWChar, 40, "Process"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Process", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Process", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Process1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Process", System.Data.DataRowVersion.Original, Nothing))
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
        Me.Panel0.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel0.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel0.Controls.Add(Me.Button1)
        Me.Panel0.Controls.Add(Me.Button4)
        Me.Panel0.Controls.Add(Me.Button3)
        Me.Panel0.Controls.Add(Me.Label001)
        Me.Panel0.Controls.Add(Me.Button5)
        Me.Panel0.Location = New System.Drawing.Point(0, 30)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(672, 30)
        Me.Panel0.TabIndex = 0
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
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Silver
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(472, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(40, 23)
        Me.Button5.TabIndex = 0
        Me.Button5.TabStop = False
        Me.Button5.Text = "参照"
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
        Me.odaShinsei10.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL11", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2")})})
        Me.odaShinsei10.UpdateCommand = Me.OleDbUpdateCommand17
        Me.odaShinsei10.DeleteCommand = Me.OleDbDeleteCommand17
        Me.odaShinsei10.InsertCommand = Me.OleDbInsertCommand17
        Me.odaShinsei10.SelectCommand = Me.OleDbSelectCommand17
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
        'Panel20
        '
        Me.Panel20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel20.AutoScroll = True
        Me.Panel20.AutoScrollMinSize = New System.Drawing.Size(0, 2920)
        Me.Panel20.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.Label2000_2item)
        Me.Panel20.Controls.Add(Me.Label2000_1item)
        Me.Panel20.Controls.Add(Me.Label2000item)
        Me.Panel20.Controls.Add(Me.Label2000_2idx)
        Me.Panel20.Controls.Add(Me.Label2000_1idx)
        Me.Panel20.Controls.Add(Me.Label2000idx)
        Me.Panel20.Controls.Add(Me.TextBox2122)
        Me.Panel20.Controls.Add(Me.Label123)
        Me.Panel20.Controls.Add(Me.Label124)
        Me.Panel20.Controls.Add(Me.Mask2118)
        Me.Panel20.Controls.Add(Me.TextBox2121)
        Me.Panel20.Controls.Add(Me.TextBox2117)
        Me.Panel20.Controls.Add(Me.TextBox2113)
        Me.Panel20.Controls.Add(Me.ComboBox2115)
        Me.Panel20.Controls.Add(Me.ComboBox2111)
        Me.Panel20.Controls.Add(Me.ComboBox2114)
        Me.Panel20.Controls.Add(Me.ComboBox2110)
        Me.Panel20.Controls.Add(Me.ComboBox2119)
        Me.Panel20.Controls.Add(Me.TextBox2120)
        Me.Panel20.Controls.Add(Me.Label125)
        Me.Panel20.Controls.Add(Me.TextBox2116)
        Me.Panel20.Controls.Add(Me.Label126)
        Me.Panel20.Controls.Add(Me.Label127)
        Me.Panel20.Controls.Add(Me.Label128)
        Me.Panel20.Controls.Add(Me.TextBox2112)
        Me.Panel20.Controls.Add(Me.Label129)
        Me.Panel20.Controls.Add(Me.Label130)
        Me.Panel20.Controls.Add(Me.Button2314)
        Me.Panel20.Controls.Add(Me.PictureBox10)
        Me.Panel20.Controls.Add(Me.Label131)
        Me.Panel20.Controls.Add(Me.Label132)
        Me.Panel20.Controls.Add(Me.Label133)
        Me.Panel20.Controls.Add(Me.Label134)
        Me.Panel20.Controls.Add(Me.Label135)
        Me.Panel20.Controls.Add(Me.Label136)
        Me.Panel20.Controls.Add(Me.TextBox2109)
        Me.Panel20.Controls.Add(Me.Label95)
        Me.Panel20.Controls.Add(Me.Label96)
        Me.Panel20.Controls.Add(Me.Mask2105)
        Me.Panel20.Controls.Add(Me.TextBox2108)
        Me.Panel20.Controls.Add(Me.TextBox2104)
        Me.Panel20.Controls.Add(Me.TextBox2100)
        Me.Panel20.Controls.Add(Me.ComboBox2102)
        Me.Panel20.Controls.Add(Me.ComboBox2098)
        Me.Panel20.Controls.Add(Me.ComboBox2101)
        Me.Panel20.Controls.Add(Me.ComboBox2097)
        Me.Panel20.Controls.Add(Me.ComboBox2106)
        Me.Panel20.Controls.Add(Me.TextBox2107)
        Me.Panel20.Controls.Add(Me.Label97)
        Me.Panel20.Controls.Add(Me.TextBox2103)
        Me.Panel20.Controls.Add(Me.Label98)
        Me.Panel20.Controls.Add(Me.Label99)
        Me.Panel20.Controls.Add(Me.Label100)
        Me.Panel20.Controls.Add(Me.TextBox2099)
        Me.Panel20.Controls.Add(Me.Label3)
        Me.Panel20.Controls.Add(Me.Label4)
        Me.Panel20.Controls.Add(Me.Button2313)
        Me.Panel20.Controls.Add(Me.PictureBox9)
        Me.Panel20.Controls.Add(Me.Label5)
        Me.Panel20.Controls.Add(Me.Label118)
        Me.Panel20.Controls.Add(Me.Label119)
        Me.Panel20.Controls.Add(Me.Label120)
        Me.Panel20.Controls.Add(Me.Label121)
        Me.Panel20.Controls.Add(Me.Label122)
        Me.Panel20.Controls.Add(Me.TextBox2096)
        Me.Panel20.Controls.Add(Me.Label81)
        Me.Panel20.Controls.Add(Me.Label82)
        Me.Panel20.Controls.Add(Me.Mask2092)
        Me.Panel20.Controls.Add(Me.TextBox2095)
        Me.Panel20.Controls.Add(Me.TextBox2091)
        Me.Panel20.Controls.Add(Me.TextBox2087)
        Me.Panel20.Controls.Add(Me.ComboBox2089)
        Me.Panel20.Controls.Add(Me.ComboBox2085)
        Me.Panel20.Controls.Add(Me.ComboBox2088)
        Me.Panel20.Controls.Add(Me.ComboBox2084)
        Me.Panel20.Controls.Add(Me.ComboBox2093)
        Me.Panel20.Controls.Add(Me.TextBox2094)
        Me.Panel20.Controls.Add(Me.Label83)
        Me.Panel20.Controls.Add(Me.TextBox2090)
        Me.Panel20.Controls.Add(Me.Label84)
        Me.Panel20.Controls.Add(Me.Label85)
        Me.Panel20.Controls.Add(Me.Label86)
        Me.Panel20.Controls.Add(Me.TextBox2086)
        Me.Panel20.Controls.Add(Me.Label87)
        Me.Panel20.Controls.Add(Me.Label88)
        Me.Panel20.Controls.Add(Me.Button2312)
        Me.Panel20.Controls.Add(Me.PictureBox8)
        Me.Panel20.Controls.Add(Me.Label89)
        Me.Panel20.Controls.Add(Me.Label90)
        Me.Panel20.Controls.Add(Me.Label91)
        Me.Panel20.Controls.Add(Me.Label92)
        Me.Panel20.Controls.Add(Me.Label93)
        Me.Panel20.Controls.Add(Me.Label94)
        Me.Panel20.Controls.Add(Me.TextBox2083)
        Me.Panel20.Controls.Add(Me.Label80)
        Me.Panel20.Controls.Add(Me.Label79)
        Me.Panel20.Controls.Add(Me.Button2310)
        Me.Panel20.Controls.Add(Me.Label71)
        Me.Panel20.Controls.Add(Me.TextBox2154)
        Me.Panel20.Controls.Add(Me.Label72)
        Me.Panel20.Controls.Add(Me.Label73)
        Me.Panel20.Controls.Add(Me.Mask2149)
        Me.Panel20.Controls.Add(Me.TextBox2152)
        Me.Panel20.Controls.Add(Me.ComboBox2150)
        Me.Panel20.Controls.Add(Me.PictureBox7)
        Me.Panel20.Controls.Add(Me.TextBox2151)
        Me.Panel20.Controls.Add(Me.TextBox2148)
        Me.Panel20.Controls.Add(Me.TextBox2147)
        Me.Panel20.Controls.Add(Me.Label74)
        Me.Panel20.Controls.Add(Me.Label75)
        Me.Panel20.Controls.Add(Me.Label76)
        Me.Panel20.Controls.Add(Me.Label77)
        Me.Panel20.Controls.Add(Me.Label78)
        Me.Panel20.Controls.Add(Me.TextBox2153)
        Me.Panel20.Controls.Add(Me.Button2309)
        Me.Panel20.Controls.Add(Me.Label63)
        Me.Panel20.Controls.Add(Me.TextBox2146)
        Me.Panel20.Controls.Add(Me.Label64)
        Me.Panel20.Controls.Add(Me.Label65)
        Me.Panel20.Controls.Add(Me.Mask2141)
        Me.Panel20.Controls.Add(Me.TextBox2144)
        Me.Panel20.Controls.Add(Me.ComboBox2142)
        Me.Panel20.Controls.Add(Me.PictureBox6)
        Me.Panel20.Controls.Add(Me.TextBox2143)
        Me.Panel20.Controls.Add(Me.TextBox2140)
        Me.Panel20.Controls.Add(Me.TextBox2139)
        Me.Panel20.Controls.Add(Me.Label66)
        Me.Panel20.Controls.Add(Me.Label67)
        Me.Panel20.Controls.Add(Me.Label68)
        Me.Panel20.Controls.Add(Me.Label69)
        Me.Panel20.Controls.Add(Me.Label70)
        Me.Panel20.Controls.Add(Me.TextBox2145)
        Me.Panel20.Controls.Add(Me.Button2308)
        Me.Panel20.Controls.Add(Me.Label55)
        Me.Panel20.Controls.Add(Me.TextBox2138)
        Me.Panel20.Controls.Add(Me.Label56)
        Me.Panel20.Controls.Add(Me.Label57)
        Me.Panel20.Controls.Add(Me.Mask2133)
        Me.Panel20.Controls.Add(Me.TextBox2136)
        Me.Panel20.Controls.Add(Me.ComboBox2134)
        Me.Panel20.Controls.Add(Me.PictureBox5)
        Me.Panel20.Controls.Add(Me.TextBox2135)
        Me.Panel20.Controls.Add(Me.TextBox2132)
        Me.Panel20.Controls.Add(Me.TextBox2131)
        Me.Panel20.Controls.Add(Me.Label58)
        Me.Panel20.Controls.Add(Me.Label59)
        Me.Panel20.Controls.Add(Me.Label60)
        Me.Panel20.Controls.Add(Me.Label61)
        Me.Panel20.Controls.Add(Me.Label62)
        Me.Panel20.Controls.Add(Me.TextBox2137)
        Me.Panel20.Controls.Add(Me.Button2307)
        Me.Panel20.Controls.Add(Me.Button2306)
        Me.Panel20.Controls.Add(Me.Button2305)
        Me.Panel20.Controls.Add(Me.Label54)
        Me.Panel20.Controls.Add(Me.Label53)
        Me.Panel20.Controls.Add(Me.Button2304)
        Me.Panel20.Controls.Add(Me.Label52)
        Me.Panel20.Controls.Add(Me.TextBox2130)
        Me.Panel20.Controls.Add(Me.Label51)
        Me.Panel20.Controls.Add(Me.Label50)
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
        Me.Panel20.Controls.Add(Me.Mask2159)
        Me.Panel20.Controls.Add(Me.Mask2079)
        Me.Panel20.Controls.Add(Me.Mask2125)
        Me.Panel20.Controls.Add(Me.Mask2027)
        Me.Panel20.Controls.Add(Me.Mask2015)
        Me.Panel20.Controls.Add(Me.Mask2003)
        Me.Panel20.Controls.Add(Me.Edit2001)
        Me.Panel20.Controls.Add(Me.ListBox2231)
        Me.Panel20.Controls.Add(Me.ListBox2241)
        Me.Panel20.Controls.Add(Me.ListBox2211)
        Me.Panel20.Controls.Add(Me.ListBox2201)
        Me.Panel20.Controls.Add(Me.Button2316)
        Me.Panel20.Controls.Add(Me.TextBox2162)
        Me.Panel20.Controls.Add(Me.TextBox2158)
        Me.Panel20.Controls.Add(Me.TextBox2082)
        Me.Panel20.Controls.Add(Me.TextBox2078)
        Me.Panel20.Controls.Add(Me.TextBox2074)
        Me.Panel20.Controls.Add(Me.TextBox2128)
        Me.Panel20.Controls.Add(Me.TextBox2030)
        Me.Panel20.Controls.Add(Me.TextBox2026)
        Me.Panel20.Controls.Add(Me.TextBox2022)
        Me.Panel20.Controls.Add(Me.TextBox2018)
        Me.Panel20.Controls.Add(Me.TextBox2014)
        Me.Panel20.Controls.Add(Me.TextBox2010)
        Me.Panel20.Controls.Add(Me.TextBox2006)
        Me.Panel20.Controls.Add(Me.ComboBox2156)
        Me.Panel20.Controls.Add(Me.ComboBox2076)
        Me.Panel20.Controls.Add(Me.ComboBox2024)
        Me.Panel20.Controls.Add(Me.ComboBox2012)
        Me.Panel20.Controls.Add(Me.ComboBox2072)
        Me.Panel20.Controls.Add(Me.ComboBox2020)
        Me.Panel20.Controls.Add(Me.ComboBox2008)
        Me.Panel20.Controls.Add(Me.ComboBox2075)
        Me.Panel20.Controls.Add(Me.ComboBox2023)
        Me.Panel20.Controls.Add(Me.ComboBox2011)
        Me.Panel20.Controls.Add(Me.ComboBox2071)
        Me.Panel20.Controls.Add(Me.ComboBox2019)
        Me.Panel20.Controls.Add(Me.ComboBox2007)
        Me.Panel20.Controls.Add(Me.ComboBox2160)
        Me.Panel20.Controls.Add(Me.ComboBox2080)
        Me.Panel20.Controls.Add(Me.ComboBox2126)
        Me.Panel20.Controls.Add(Me.ComboBox2028)
        Me.Panel20.Controls.Add(Me.ComboBox2016)
        Me.Panel20.Controls.Add(Me.ComboBox2004)
        Me.Panel20.Controls.Add(Me.PictureBox208)
        Me.Panel20.Controls.Add(Me.TextBox2163)
        Me.Panel20.Controls.Add(Me.Label269)
        Me.Panel20.Controls.Add(Me.Label264)
        Me.Panel20.Controls.Add(Me.TextBox2161)
        Me.Panel20.Controls.Add(Me.Label265)
        Me.Panel20.Controls.Add(Me.TextBox2157)
        Me.Panel20.Controls.Add(Me.Label263)
        Me.Panel20.Controls.Add(Me.TextBox2155)
        Me.Panel20.Controls.Add(Me.Button2315)
        Me.Panel20.Controls.Add(Me.PictureBox207)
        Me.Panel20.Controls.Add(Me.Label262)
        Me.Panel20.Controls.Add(Me.Label268)
        Me.Panel20.Controls.Add(Me.Label267)
        Me.Panel20.Controls.Add(Me.Label266)
        Me.Panel20.Controls.Add(Me.Label261)
        Me.Panel20.Controls.Add(Me.Label260)
        Me.Panel20.Controls.Add(Me.TextBox2081)
        Me.Panel20.Controls.Add(Me.Label256)
        Me.Panel20.Controls.Add(Me.TextBox2077)
        Me.Panel20.Controls.Add(Me.Label254)
        Me.Panel20.Controls.Add(Me.Label253)
        Me.Panel20.Controls.Add(Me.Label250)
        Me.Panel20.Controls.Add(Me.TextBox2073)
        Me.Panel20.Controls.Add(Me.Label248)
        Me.Panel20.Controls.Add(Me.Label247)
        Me.Panel20.Controls.Add(Me.Button2311)
        Me.Panel20.Controls.Add(Me.PictureBox206)
        Me.Panel20.Controls.Add(Me.Label252)
        Me.Panel20.Controls.Add(Me.Label259)
        Me.Panel20.Controls.Add(Me.Label258)
        Me.Panel20.Controls.Add(Me.Label257)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart15()
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 20)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "号"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2038
        '
        Me.TextBox2038.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2038.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2038.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42, "Designer2Num2"))
        Me.TextBox2038.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2038.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2038.Location = New System.Drawing.Point(512, 656)
        Me.TextBox2038.MaxLength = 10
        Me.TextBox2038.Name = "TextBox2038"
        Me.TextBox2038.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2038.TabIndex = 2038
        Me.TextBox2038.Text = ""
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(440, 656)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 20)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "知事登録第"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(268, 656)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 20)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "建築士事務所"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2035
        '
        Me.TextBox2035.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2035.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2035.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42, "Designer2Name"))
        Me.TextBox2035.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2035.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2035.Location = New System.Drawing.Point(208, 636)
        Me.TextBox2035.MaxLength = 10
        Me.TextBox2035.Name = "TextBox2035"
        Me.TextBox2035.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2035.TabIndex = 2035
        Me.TextBox2035.Text = ""
        '
        'TextBox2034
        '
        Me.TextBox2034.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2034.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2034.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42, "Designer2Num1"))
        Me.TextBox2034.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2034.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2034.Location = New System.Drawing.Point(512, 616)
        Me.TextBox2034.MaxLength = 10
        Me.TextBox2034.Name = "TextBox2034"
        Me.TextBox2034.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2034.TabIndex = 2034
        Me.TextBox2034.Text = ""
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(466, 616)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 20)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "登録第"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(268, 616)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 20)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "建築士"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(48, 592)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 20)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "(その他の設計者１) "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(32, 780)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox2.TabIndex = 245
        Me.PictureBox2.TabStop = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(56, 656)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 20)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "【ﾊ.建築士事務所名】"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(56, 736)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 20)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "【ﾍ.電話番号】"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(56, 716)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 20)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "【ﾎ.所在地】"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(56, 696)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 20)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "【ﾆ.郵便番号】"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(56, 636)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 20)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "【ﾛ.氏　　名】"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(56, 616)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 20)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "【ｲ.資　　格】"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2039
        '
        Me.TextBox2039.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2039.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2039.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42, "Designer2OfficeName"))
        Me.TextBox2039.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2039.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2039.Location = New System.Drawing.Point(208, 676)
        Me.TextBox2039.MaxLength = 30
        Me.TextBox2039.Name = "TextBox2039"
        Me.TextBox2039.Size = New System.Drawing.Size(408, 20)
        Me.TextBox2039.TabIndex = 2039
        Me.TextBox2039.Text = ""
        '
        'ComboBox2037
        '
        Me.ComboBox2037.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2037.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2037.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42, "Designer2Regist2"))
        Me.ComboBox2037.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2037.Location = New System.Drawing.Point(360, 656)
        Me.ComboBox2037.MaxLength = 4
        Me.ComboBox2037.Name = "ComboBox2037"
        Me.ComboBox2037.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2037.TabIndex = 2037
        '
        'ComboBox2033
        '
        Me.ComboBox2033.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2033.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2033.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42, "Designer2Regist1"))
        Me.ComboBox2033.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2033.Location = New System.Drawing.Point(360, 616)
        Me.ComboBox2033.MaxLength = 6
        Me.ComboBox2033.Name = "ComboBox2033"
        Me.ComboBox2033.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2033.TabIndex = 2033
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(596, 616)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 20)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "号"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2036
        '
        Me.ComboBox2036.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2036.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2036.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42, "Designer2Office"))
        Me.ComboBox2036.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2036.Location = New System.Drawing.Point(208, 656)
        Me.ComboBox2036.MaxLength = 2
        Me.ComboBox2036.Name = "ComboBox2036"
        Me.ComboBox2036.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2036.TabIndex = 2036
        '
        'TextBox2044
        '
        Me.TextBox2044.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2044.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2044.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42, "Designer2Books"))
        Me.TextBox2044.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2044.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2044.Location = New System.Drawing.Point(208, 756)
        Me.TextBox2044.MaxLength = 40
        Me.TextBox2044.Name = "TextBox2044"
        Me.TextBox2044.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2044.TabIndex = 2044
        Me.TextBox2044.Text = ""
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(56, 756)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(128, 20)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "【ﾄ.作成した設計図書】"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2032
        '
        Me.ComboBox2032.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2032.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2032.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42, "Designer2Quolification"))
        Me.ComboBox2032.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2032.Location = New System.Drawing.Point(208, 616)
        Me.ComboBox2032.MaxLength = 2
        Me.ComboBox2032.Name = "ComboBox2032"
        Me.ComboBox2032.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2032.TabIndex = 2032
        '
        'TextBox2043
        '
        Me.TextBox2043.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2043.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2043.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42, "Designer2Tel"))
        Me.TextBox2043.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2043.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2043.Location = New System.Drawing.Point(208, 736)
        Me.TextBox2043.MaxLength = 15
        Me.TextBox2043.Name = "TextBox2043"
        Me.TextBox2043.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2043.TabIndex = 2043
        Me.TextBox2043.Text = ""
        '
        'ComboBox2041
        '
        Me.ComboBox2041.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2041.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2041.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42, "Designer2Address1"))
        Me.ComboBox2041.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2041.Location = New System.Drawing.Point(208, 716)
        Me.ComboBox2041.MaxLength = 4
        Me.ComboBox2041.Name = "ComboBox2041"
        Me.ComboBox2041.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2041.TabIndex = 2041
        '
        'Mask2
        '
        Me.Mask2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2.Location = New System.Drawing.Point(208, 321)
        Me.Mask2.Name = "Mask2"
        Me.Mask2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2.Size = New System.Drawing.Size(72, 20)
        Me.Mask2.TabIndex = 227
        Me.Mask2.Value = ""
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(56, 326)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(88, 20)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "【ﾎ.電話番号】"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2129
        '
        Me.TextBox2129.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2129.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2129.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_1, "Equip1Num"))
        Me.TextBox2129.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2129.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2129.Location = New System.Drawing.Point(208, 2128)
        Me.TextBox2129.MaxLength = 20
        Me.TextBox2129.Name = "TextBox2129"
        Me.TextBox2129.Size = New System.Drawing.Size(152, 20)
        Me.TextBox2129.TabIndex = 2129
        Me.TextBox2129.Text = ""
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(56, 326)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(88, 20)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "【ﾎ.電話番号】"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odaShinseikun41
        '
        Me.odaShinseikun41.DeleteCommand = Me.OleDbDeleteCommand20
        Me.odaShinseikun41.InsertCommand = Me.OleDbInsertCommand20
        Me.odaShinseikun41.SelectCommand = Me.OleDbSelectCommand20
        Me.odaShinseikun41.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table41", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Applicant", "Applicant"), New System.Data.Common.DataColumnMapping("Applicant2", "Applicant2"), New System.Data.Common.DataColumnMapping("SuperName", "SuperName"), New System.Data.Common.DataColumnMapping("SuperName2", "SuperName2"), New System.Data.Common.DataColumnMapping("Item", "Item")})})
        Me.odaShinseikun41.UpdateCommand = Me.OleDbUpdateCommand20
        '
        'OleDbDeleteCommand20
        '
        Me.OleDbDeleteCommand20.CommandText = "DELETE FROM Table41 WHERE (ID = ?) AND (Applicant = ? OR ? IS NULL AND Applicant " & _
            "IS NULL) AND (Applicant2 = ? OR ? IS NULL AND Applicant2 IS NULL) AND (Director " & _
            "= ? OR ? IS NULL AND Director IS NULL) AND (HousingID = ? OR ? IS NULL AND Housi" & _
            "ngID IS NULL) AND (Item = ? OR ? IS NULL AND Item IS NULL) AND (PassesDay = ? OR" & _
            " ? IS NULL AND PassesDay IS NULL) AND (PassesMonth = ? OR ? IS NULL AND PassesMo" & _
            "nth IS NULL) AND (PassesYear = ? OR ? IS NULL AND PassesYear IS NULL) AND (Super" & _
            "Name = ? OR ? IS NULL AND SuperName IS NULL) AND (SuperName2 = ? OR ? IS NULL A" & _
            "ND SuperName2 IS NULL)"
        Me.OleDbDeleteCommand20.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName2", System.Data.DataRowVersion.Original, Nothing))
        '
        'ocnShinseikun
        '
        Me.ocnShinseikun.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Shinseikun.mdb"
        '
        'OleDbInsertCommand20
        '
        Me.OleDbInsertCommand20.CommandText = "INSERT INTO Table41(HousingID, Director, PassesYear, PassesMonth, PassesDay, Appl" & _
            "icant, Applicant2, SuperName, SuperName2, Item) VALUES (?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?)"
        Me.OleDbInsertCommand20.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperName", System.Data.OleDb.OleDbType.VarWChar, 64, "SuperName"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperName2", System.Data.OleDb.OleDbType.VarWChar, 64, "SuperName2"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        '
        'OleDbSelectCommand20
        '
        Me.OleDbSelectCommand20.CommandText = "SELECT ID, HousingID, Director, PassesYear, PassesMonth, PassesDay, Applicant, Ap" & _
            "plicant2, SuperName, SuperName2, Item FROM Table41 ORDER BY HousingID, Item"
        Me.OleDbSelectCommand20.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand20
        '
        Me.OleDbUpdateCommand20.CommandText = "UPDATE Table41 SET HousingID = ?, Director = ?, PassesYear = ?, PassesMonth = ?, " & _
            "PassesDay = ?, Applicant = ?, Applicant2 = ?, SuperName = ?, SuperName2 = ?, Ite" & _
            "m = ? WHERE (ID = ?) AND (Applicant = ? OR ? IS NULL AND Applicant IS NULL) AND " & _
            "(Applicant2 = ? OR ? IS NULL AND Applicant2 IS NULL) AND (Director = ? OR ? IS N" & _
            "ULL AND Director IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL)" & _
            " AND (Item = ? OR ? IS NULL AND Item IS NULL) AND (PassesDay = ? OR ? IS NULL AN" & _
            "D PassesDay IS NULL) AND (PassesMonth = ? OR ? IS NULL AND PassesMonth IS NULL) " & _
            "AND (PassesYear = ? OR ? IS NULL AND PassesYear IS NULL) AND (SuperName = ? OR ?" & _
            " IS NULL AND SuperName IS NULL) AND (SuperName2 = ? OR ? IS NULL AND SuperName2 " & _
            "IS NULL)"
        Me.OleDbUpdateCommand20.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperName", System.Data.OleDb.OleDbType.VarWChar, 64, "SuperName"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("SuperName2", System.Data.OleDb.OleDbType.VarWChar, 64, "SuperName2"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SuperName21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuperName2", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun42
        '
        Me.odaShinseikun42.DeleteCommand = Me.OleDbDeleteCommand5
        Me.odaShinseikun42.InsertCommand = Me.OleDbInsertCommand5
        Me.odaShinseikun42.SelectCommand = Me.OleDbSelectCommand5
        Me.odaShinseikun42.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table42", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Item", "Item"), New System.Data.Common.DataColumnMapping("OwnerKana", "OwnerKana"), New System.Data.Common.DataColumnMapping("OwnerName", "OwnerName"), New System.Data.Common.DataColumnMapping("OwnerMail", "OwnerMail"), New System.Data.Common.DataColumnMapping("OwnerAddress1", "OwnerAddress1"), New System.Data.Common.DataColumnMapping("OwnerAddress2", "OwnerAddress2"), New System.Data.Common.DataColumnMapping("OwnerTel", "OwnerTel"), New System.Data.Common.DataColumnMapping("RepreQuolification", "RepreQuolification"), New System.Data.Common.DataColumnMapping("RepreRegist1", "RepreRegist1"), New System.Data.Common.DataColumnMapping("RepreNum1", "RepreNum1"), New System.Data.Common.DataColumnMapping("RepreName", "RepreName"), New System.Data.Common.DataColumnMapping("RepreOffice", "RepreOffice"), New System.Data.Common.DataColumnMapping("RepreRegist2", "RepreRegist2"), New System.Data.Common.DataColumnMapping("RepreNum2", "RepreNum2"), New System.Data.Common.DataColumnMapping("RepreOfficeName", "RepreOfficeName"), New System.Data.Common.DataColumnMapping("RepreMail", "RepreMail"), New System.Data.Common.DataColumnMapping("RepreAddress1", "RepreAddress1"), New System.Data.Common.DataColumnMapping("RepreAddress2", "RepreAddress2"), New System.Data.Common.DataColumnMapping("RepreTel", "RepreTel"), New System.Data.Common.DataColumnMapping("Designer1Quolification", "Designer1Quolification"), New System.Data.Common.DataColumnMapping("Designer1Regist1", "Designer1Regist1"), New System.Data.Common.DataColumnMapping("Designer1Num1", "Designer1Num1"), New System.Data.Common.DataColumnMapping("Designer1Name", "Designer1Name"), New System.Data.Common.DataColumnMapping("Designer1Office", "Designer1Office"), New System.Data.Common.DataColumnMapping("Designer1Regist2", "Designer1Regist2"), New System.Data.Common.DataColumnMapping("Designer1Num2", "Designer1Num2"), New System.Data.Common.DataColumnMapping("Designer1OfficeName", "Designer1OfficeName"), New System.Data.Common.DataColumnMapping("Designer1Mail", "Designer1Mail"), New System.Data.Common.DataColumnMapping("Designer1Address1", "Designer1Address1"), New System.Data.Common.DataColumnMapping("Designer1Address2", "Designer1Address2"), New System.Data.Common.DataColumnMapping("Designer1Tel", "Designer1Tel"), New System.Data.Common.DataColumnMapping("Designer1Books", "Designer1Books"), New System.Data.Common.DataColumnMapping("Designer2Quolification", "Designer2Quolification"), New System.Data.Common.DataColumnMapping("Designer2Regist1", "Designer2Regist1"), New System.Data.Common.DataColumnMapping("Designer2Num1", "Designer2Num1"), New System.Data.Common.DataColumnMapping("Designer2Name", "Designer2Name"), New System.Data.Common.DataColumnMapping("Designer2Office", "Designer2Office"), New System.Data.Common.DataColumnMapping("Designer2Regist2", "Designer2Regist2"), New System.Data.Common.DataColumnMapping("Designer2Num2", "Designer2Num2"), New System.Data.Common.DataColumnMapping("Designer2OfficeName", "Designer2OfficeName"), New System.Data.Common.DataColumnMapping("Designer2Mail", "Designer2Mail"), New System.Data.Common.DataColumnMapping("Designer2Address1", "Designer2Address1"), New System.Data.Common.DataColumnMapping("Designer2Address2", "Designer2Address2"), New System.Data.Common.DataColumnMapping("Designer2Tel", "Designer2Tel"), New System.Data.Common.DataColumnMapping("Designer2Books", "Designer2Books"), New System.Data.Common.DataColumnMapping("Designer3Quolification", "Designer3Quolification"), New System.Data.Common.DataColumnMapping("Designer3Regist1", "Designer3Regist1"), New System.Data.Common.DataColumnMapping("Designer3Num1", "Designer3Num1"), New System.Data.Common.DataColumnMapping("Designer3Name", "Designer3Name"), New System.Data.Common.DataColumnMapping("Designer3Office", "Designer3Office"), New System.Data.Common.DataColumnMapping("Designer3Regist2", "Designer3Regist2"), New System.Data.Common.DataColumnMapping("Designer3Num2", "Designer3Num2"), New System.Data.Common.DataColumnMapping("Designer3OfficeName", "Designer3OfficeName"), New System.Data.Common.DataColumnMapping("Designer3Mail", "Designer3Mail"), New System.Data.Common.DataColumnMapping("Designer3Address1", "Designer3Address1"), New System.Data.Common.DataColumnMapping("Designer3Address2", "Designer3Address2"), New System.Data.Common.DataColumnMapping("Designer3Tel", "Designer3Tel"), New System.Data.Common.DataColumnMapping("Designer3Books", "Designer3Books"), New System.Data.Common.DataColumnMapping("Designer4Quolification", "Designer4Quolification"), New System.Data.Common.DataColumnMapping("Designer4Regist1", "Designer4Regist1"), New System.Data.Common.DataColumnMapping("Designer4Num1", "Designer4Num1"), New System.Data.Common.DataColumnMapping("Designer4Name", "Designer4Name"), New System.Data.Common.DataColumnMapping("Designer4Office", "Designer4Office"), New System.Data.Common.DataColumnMapping("Designer4Regist2", "Designer4Regist2"), New System.Data.Common.DataColumnMapping("Designer4Num2", "Designer4Num2"), New System.Data.Common.DataColumnMapping("Designer4OfficeName", "Designer4OfficeName"), New System.Data.Common.DataColumnMapping("Designer4Mail", "Designer4Mail"), New System.Data.Common.DataColumnMapping("Designer4Address1", "Designer4Address1"), New System.Data.Common.DataColumnMapping("Designer4Address2", "Designer4Address2"), New System.Data.Common.DataColumnMapping("Designer4Tel", "Designer4Tel"), New System.Data.Common.DataColumnMapping("Designer4Books", "Designer4Books")})})
        Me.odaShinseikun42.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'OleDbDeleteCommand5
        '
        Me.OleDbDeleteCommand5.CommandText = "DELETE FROM Table42 WHERE (ID = ?) AND (Designer1Address1 = ? OR ? IS NULL AND De" & _
            "signer1Address1 IS NULL) AND (Designer1Address2 = ? OR ? IS NULL AND Designer1Ad" & _
            "dress2 IS NULL) AND (Designer1Books = ? OR ? IS NULL AND Designer1Books IS NULL)" & _
            " AND (Designer1Mail = ? OR ? IS NULL AND Designer1Mail IS NULL) AND (Designer1Na" & _
            "me = ? OR ? IS NULL AND Designer1Name IS NULL) AND (Designer1Num1 = ? OR ? IS NU" & _
            "LL AND Designer1Num1 IS NULL) AND (Designer1Num2 = ? OR ? IS NULL AND Designer1N" & _
            "um2 IS NULL) AND (Designer1Office = ? OR ? IS NULL AND Designer1Office IS NULL) " & _
            "AND (Designer1OfficeName = ? OR ? IS NULL AND Designer1OfficeName IS NULL) AND (" & _
            "Designer1Quolification = ? OR ? IS NULL AND Designer1Quolification IS NULL) AND " & _
            "(Designer1Regist1 = ? OR ? IS NULL AND Designer1Regist1 IS NULL) AND (Designer1R" & _
            "egist2 = ? OR ? IS NULL AND Designer1Regist2 IS NULL) AND (Designer1Tel = ? OR ?" & _
            " IS NULL AND Designer1Tel IS NULL) AND (Designer2Address1 = ? OR ? IS NULL AND D" & _
            "esigner2Address1 IS NULL) AND (Designer2Address2 = ? OR ? IS NULL AND Designer2A" & _
            "ddress2 IS NULL) AND (Designer2Books = ? OR ? IS NULL AND Designer2Books IS NULL" & _
            ") AND (Designer2Mail = ? OR ? IS NULL AND Designer2Mail IS NULL) AND (Designer2Na" & _
            "me = ? OR ? IS NULL AND Designer2Name IS NULL) AND (Designer2Num1 = ? OR ? IS NU" & _
            "LL AND Designer2Num1 IS NULL) AND (Designer2Num2 = ? OR ? IS NULL AND Designer2N" & _
            "um2 IS NULL) AND (Designer2Office = ? OR ? IS NULL AND Designer2Office IS NULL) " & _
            "AND (Designer2OfficeName = ? OR ? IS NULL AND Designer2OfficeName IS NULL) AND (" & _
            "Designer2Quolification = ? OR ? IS NULL AND Designer2Quolification IS NULL) AND " & _
            "(Designer2Regist1 = ? OR ? IS NULL AND Designer2Regist1 IS NULL) AND (Designer2R" & _
            "egist2 = ? OR ? IS NULL AND Designer2Regist2 IS NULL) AND (Designer2Tel = ? OR ?" & _
            " IS NULL AND Designer2Tel IS NULL) AND (Designer3Address1 = ? OR ? IS NULL AND D" & _
            "esigner3Address1 IS NULL) AND (Designer3Address2 = ? OR ? IS NULL AND Designer3A" & _
            "ddress2 IS NULL) AND (Designer3Books = ? OR ? IS NULL AND Designer3Books IS NULL" & _
            ") AND (Designer3Mail = ? OR ? IS NULL AND Designer3Mail IS NULL) AND (Designer3Na" & _
            "me = ? OR ? IS NULL AND Designer3Name IS NULL) AND (Designer3Num1 = ? OR ? IS NU" & _
            "LL AND Designer3Num1 IS NULL) AND (Designer3Num2 = ? OR ? IS NULL AND Designer3N" & _
            "um2 IS NULL) AND (Designer3Office = ? OR ? IS NULL AND Designer3Office IS NULL) " & _
            "AND (Designer3OfficeName = ? OR ? IS NULL AND Designer3OfficeName IS NULL) AND (" & _
            "Designer3Quolification = ? OR ? IS NULL AND Designer3Quolification IS NULL) AND " & _
            "(Designer3Regist1 = ? OR ? IS NULL AND Designer3Regist1 IS NULL) AND (Designer3R" & _
            "egist2 = ? OR ? IS NULL AND Designer3Regist2 IS NULL) AND (Designer3Tel = ? OR ?" & _
            " IS NULL AND Designer3Tel IS NULL) AND (Designer4Address1 = ? OR ? IS NULL AND D" & _
            "esigner4Address1 IS NULL) AND (Designer4Address2 = ? OR ? IS NULL AND Designer4A" & _
            "ddress2 IS NULL) AND (Designer4Books = ? OR ? IS NULL AND Designer4Books IS NULL" & _
            ") AND (Designer4Mail = ? OR ? IS NULL AND Designer4Mail IS NULL) AND (Designer4Na" & _
            "me = ? OR ? IS NULL AND Designer4Name IS NULL) AND (Designer4Num1 = ? OR ? IS NU" & _
            "LL AND Designer4Num1 IS NULL) AND (Designer4Num2 = ? OR ? IS NULL AND Designer4N" & _
            "um2 IS NULL) AND (Designer4Office = ? OR ? IS NULL AND Designer4Office IS NULL) " & _
            "AND (Designer4OfficeName = ? OR ? IS NULL AND Designer4OfficeName IS NULL) AND (" & _
            "Designer4Quolification = ? OR ? IS NULL AND Designer4Quolification IS NULL) AND " & _
            "(Designer4Regist1 = ? OR ? IS NULL AND Designer4Regist1 IS NULL) AND (Designer4R" & _
            "egist2 = ? OR ? IS NULL AND Designer4Regist2 IS NULL) AND (Designer4Tel = ? OR ?" & _
            " IS NULL AND Designer4Tel IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID" & _
            " IS NULL) AND (Item = ? OR ? IS NULL AND Item IS NULL) AND (OwnerAddress1 = ? OR" & _
            " ? IS NULL AND OwnerAddress1 IS NULL) AND (OwnerAddress2 = ? OR ? IS NULL AND Ow" & _
            "nerAddress2 IS NULL) AND (OwnerKana = ? OR ? IS NULL AND OwnerKana IS NULL) AND " & _
            "(OwnerMail = ? OR ? IS NULL AND OwnerMail IS NULL) AND (OwnerName = ? OR ? IS NU" & _
            "LL AND OwnerName IS NULL) AND (OwnerTel = ? OR ? IS NULL AND OwnerTel IS NULL) AN" & _
            "D (RepreAddress1 = ? OR ? IS NULL AND RepreAddress1 IS NULL) AND (RepreAddress2 " & _
            "= ? OR ? IS NULL AND RepreAddress2 IS NULL) AND (RepreMail = ? OR ? IS NULL AND " & _
            "RepreMail IS NULL) AND (RepreName = ? OR ? IS NULL AND RepreName IS NULL) AND (R" & _
            "epreNum1 = ? OR ? IS NULL AND RepreNum1 IS NULL) AND (RepreNum2 = ? OR ? IS NULL" & _
            " AND RepreNum2 IS NULL) AND (RepreOffice = ? OR ? IS NULL AND RepreOffice IS NULL" & _
            ") AND (RepreOfficeName = ? OR ? IS NULL AND RepreOfficeName IS NULL) AND (RepreQu" & _
            "olification = ? OR ? IS NULL AND RepreQuolification IS NULL) AND (RepreRegist1 = " & _
            "? OR ? IS NULL AND RepreRegist1 IS NULL) AND (RepreRegist2 = ? OR ? IS NULL AND " & _
            "RepreRegist2 IS NULL) AND (RepreTel = ? OR ? IS NULL AND RepreTel IS NULL)"
        Me.OleDbDeleteCommand5.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
    End Sub
End Class
