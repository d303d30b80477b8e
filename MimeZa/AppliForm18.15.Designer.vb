Partial Public Class AppliForm18
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()

        '
        'Label428
        '
        Me.Label428.Location = New System.Drawing.Point(338, 320)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(16, 20)
        Me.Label428.TabIndex = 0
        Me.Label428.Text = "月"
        Me.Label428.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label427
        '
        Me.Label427.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label427.Location = New System.Drawing.Point(286, 320)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(16, 20)
        Me.Label427.TabIndex = 0
        Me.Label427.Text = "年"
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label425
        '
        Me.Label425.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label425.Location = New System.Drawing.Point(32, 320)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(152, 20)
        Me.Label425.TabIndex = 0
        Me.Label425.Text = "【5.確認済証交付年月日】"
        Me.Label425.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox3013
        '
        Me.TextBox3013.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3013.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3013.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "BondNumber"))
        Me.TextBox3013.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3013.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox3013.Location = New System.Drawing.Point(208, 288)
        Me.TextBox3013.MaxLength = 9
        Me.TextBox3013.Name = "TextBox3013"
        Me.TextBox3013.Size = New System.Drawing.Size(104, 20)
        Me.TextBox3013.TabIndex = 3013
        Me.TextBox3013.Text = ""
        '
        'Label424
        '
        Me.Label424.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label424.Location = New System.Drawing.Point(314, 288)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(16, 20)
        Me.Label424.TabIndex = 0
        Me.Label424.Text = "号"
        Me.Label424.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label423
        '
        Me.Label423.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label423.Location = New System.Drawing.Point(184, 288)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(16, 20)
        Me.Label423.TabIndex = 0
        Me.Label423.Text = "第"
        Me.Label423.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label422
        '
        Me.Label422.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label422.Location = New System.Drawing.Point(32, 288)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(112, 20)
        Me.Label422.TabIndex = 0
        Me.Label422.Text = "【4.確認済証番号】"
        Me.Label422.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number3012
        '
        Me.Number3012.BackColor = System.Drawing.Color.LightCyan
        Me.Number3012.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3012.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView83, "BuildingFloorArea"))
        Me.Number3012.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3012.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number3012.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3012.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3012.Location = New System.Drawing.Point(208, 256)
        Me.Number3012.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3012.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3012.Name = "Number3012"
        Me.Number3012.Size = New System.Drawing.Size(80, 20)
        Me.Number3012.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number3012.TabIndex = 3012
        Me.Number3012.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3012.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3012.Value = Nothing
        '
        'Label620
        '
        Me.Label620.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label620.Location = New System.Drawing.Point(290, 256)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(16, 20)
        Me.Label620.TabIndex = 0
        Me.Label620.Text = "㎡"
        Me.Label620.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label612
        '
        Me.Label612.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label612.Location = New System.Drawing.Point(56, 256)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(112, 20)
        Me.Label612.TabIndex = 0
        Me.Label612.Text = "【ﾆ.床面積の合計】"
        Me.Label612.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label391
        '
        Me.Label391.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label391.Location = New System.Drawing.Point(348, 236)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(32, 20)
        Me.Label391.TabIndex = 0
        Me.Label391.Text = "地下"
        Me.Label391.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label388
        '
        Me.Label388.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label388.Location = New System.Drawing.Point(56, 236)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(144, 20)
        Me.Label388.TabIndex = 0
        Me.Label388.Text = "【ﾊ.階　　数】　　　　 地上"
        Me.Label388.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3203
        '
        Me.Button3203.BackColor = System.Drawing.Color.Silver
        Me.Button3203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3203.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3203.Location = New System.Drawing.Point(528, 216)
        Me.Button3203.Name = "Button3203"
        Me.Button3203.Size = New System.Drawing.Size(40, 20)
        Me.Button3203.TabIndex = 0
        Me.Button3203.TabStop = False
        Me.Button3203.Text = "選択"
        '
        'Label517
        '
        Me.Label517.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label517.Location = New System.Drawing.Point(348, 216)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(36, 20)
        Me.Label517.TabIndex = 0
        Me.Label517.Text = "一部"
        Me.Label517.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label516
        '
        Me.Label516.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label516.Location = New System.Drawing.Point(56, 216)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(80, 20)
        Me.Label516.TabIndex = 0
        Me.Label516.Text = "【ﾛ.構　　造】"
        Me.Label516.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(56, 196)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(80, 20)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "【ｲ.用　　途】"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox3006
        '
        Me.ComboBox3006.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3006.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3006.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "BuildingNumber"))
        Me.ComboBox3006.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox3006.Location = New System.Drawing.Point(248, 172)
        Me.ComboBox3006.MaxLength = 2
        Me.ComboBox3006.Name = "ComboBox3006"
        Me.ComboBox3006.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox3006.TabIndex = 3006
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(316, 172)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(8, 20)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "）"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(208, 172)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(40, 20)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "（番号"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(32, 172)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(168, 20)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "【3.届出に係る建築物の概要】"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox5.Location = New System.Drawing.Point(32, 164)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox5.TabIndex = 2398
        Me.PictureBox5.TabStop = False
        '
        'ComboBox3005
        '
        Me.ComboBox3005.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3005.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3005.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "SiteAreaUse"))
        Me.ComboBox3005.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox3005.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3005.Location = New System.Drawing.Point(208, 140)
        Me.ComboBox3005.MaxLength = 6
        Me.ComboBox3005.Name = "ComboBox3005"
        Me.ComboBox3005.Size = New System.Drawing.Size(88, 20)
        Me.ComboBox3005.TabIndex = 3005
        '
        'Label846
        '
        Me.Label846.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label846.Location = New System.Drawing.Point(32, 140)
        Me.Label846.Name = "Label846"
        Me.Label846.Size = New System.Drawing.Size(88, 20)
        Me.Label846.TabIndex = 0
        Me.Label846.Text = "【2.用途地域】"
        Me.Label846.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox3004
        '
        Me.TextBox3004.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3004.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3004.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "Address0202"))
        Me.TextBox3004.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3004.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox3004.Location = New System.Drawing.Point(296, 108)
        Me.TextBox3004.MaxLength = 50
        Me.TextBox3004.Name = "TextBox3004"
        Me.TextBox3004.Size = New System.Drawing.Size(312, 20)
        Me.TextBox3004.TabIndex = 3004
        Me.TextBox3004.Text = ""
        '
        'TextBox3002
        '
        Me.TextBox3002.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3002.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3002.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "Address0102"))
        Me.TextBox3002.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3002.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox3002.Location = New System.Drawing.Point(296, 88)
        Me.TextBox3002.MaxLength = 50
        Me.TextBox3002.Name = "TextBox3002"
        Me.TextBox3002.Size = New System.Drawing.Size(312, 20)
        Me.TextBox3002.TabIndex = 3002
        Me.TextBox3002.Text = ""
        '
        'Button3202
        '
        Me.Button3202.BackColor = System.Drawing.Color.Silver
        Me.Button3202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3202.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3202.Location = New System.Drawing.Point(168, 108)
        Me.Button3202.Name = "Button3202"
        Me.Button3202.Size = New System.Drawing.Size(40, 20)
        Me.Button3202.TabIndex = 0
        Me.Button3202.TabStop = False
        Me.Button3202.Text = "選択"
        '
        'Button3201
        '
        Me.Button3201.BackColor = System.Drawing.Color.Silver
        Me.Button3201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3201.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3201.Location = New System.Drawing.Point(168, 88)
        Me.Button3201.Name = "Button3201"
        Me.Button3201.Size = New System.Drawing.Size(40, 20)
        Me.Button3201.TabIndex = 0
        Me.Button3201.TabStop = False
        Me.Button3201.Text = "選択"
        '
        'Label433
        '
        Me.Label433.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label433.Location = New System.Drawing.Point(56, 108)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(88, 20)
        Me.Label433.TabIndex = 0
        Me.Label433.Text = "【ﾛ.住居表示】"
        Me.Label433.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox3003
        '
        Me.ComboBox3003.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3003.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3003.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "Address0201"))
        Me.ComboBox3003.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox3003.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3003.ItemHeight = 13
        Me.ComboBox3003.Location = New System.Drawing.Point(208, 108)
        Me.ComboBox3003.MaxLength = 4
        Me.ComboBox3003.Name = "ComboBox3003"
        Me.ComboBox3003.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox3003.TabIndex = 3003
        '
        'Label432
        '
        Me.Label432.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label432.Location = New System.Drawing.Point(56, 88)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(88, 20)
        Me.Label432.TabIndex = 0
        Me.Label432.Text = "【ｲ.地名地番】"
        Me.Label432.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox3001
        '
        Me.ComboBox3001.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3001.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3001.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "Address0101"))
        Me.ComboBox3001.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox3001.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3001.ItemHeight = 13
        Me.ComboBox3001.Location = New System.Drawing.Point(208, 88)
        Me.ComboBox3001.MaxLength = 4
        Me.ComboBox3001.Name = "ComboBox3001"
        Me.ComboBox3001.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox3001.TabIndex = 3001
        '
        'Label431
        '
        Me.Label431.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label431.Location = New System.Drawing.Point(32, 64)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(88, 20)
        Me.Label431.TabIndex = 0
        Me.Label431.Text = "【1.建築場所】"
        Me.Label431.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(40, 32)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(136, 20)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "届出に係る工事の概要"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3206
        '
        Me.Button3206.BackColor = System.Drawing.Color.Silver
        Me.Button3206.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3206.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3206.Location = New System.Drawing.Point(184, 416)
        Me.Button3206.Name = "Button3206"
        Me.Button3206.Size = New System.Drawing.Size(37, 20)
        Me.Button3206.TabIndex = 0
        Me.Button3206.TabStop = False
        Me.Button3206.Text = "選択"
        '
        'Button3205
        '
        Me.Button3205.BackColor = System.Drawing.Color.Silver
        Me.Button3205.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3205.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3205.Location = New System.Drawing.Point(184, 384)
        Me.Button3205.Name = "Button3205"
        Me.Button3205.Size = New System.Drawing.Size(37, 20)
        Me.Button3205.TabIndex = 0
        Me.Button3205.TabStop = False
        Me.Button3205.Text = "選択"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(226, 416)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "平成"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(226, 384)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "平成"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox3023
        '
        Me.TextBox3023.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3023.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3023.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "CompletDateDay"))
        Me.TextBox3023.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3023.Location = New System.Drawing.Point(364, 416)
        Me.TextBox3023.Name = "TextBox3023"
        Me.TextBox3023.Size = New System.Drawing.Size(26, 20)
        Me.TextBox3023.TabIndex = 3023
        Me.TextBox3023.Text = ""
        Me.TextBox3023.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3022
        '
        Me.TextBox3022.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3022.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3022.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "CompletDateMonth"))
        Me.TextBox3022.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3022.Location = New System.Drawing.Point(312, 416)
        Me.TextBox3022.Name = "TextBox3022"
        Me.TextBox3022.Size = New System.Drawing.Size(26, 20)
        Me.TextBox3022.TabIndex = 3022
        Me.TextBox3022.Text = ""
        Me.TextBox3022.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3021
        '
        Me.TextBox3021.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3021.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3021.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "CompletDateYear"))
        Me.TextBox3021.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3021.Location = New System.Drawing.Point(260, 416)
        Me.TextBox3021.Name = "TextBox3021"
        Me.TextBox3021.Size = New System.Drawing.Size(26, 20)
        Me.TextBox3021.TabIndex = 3021
        Me.TextBox3021.Text = ""
        Me.TextBox3021.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3020
        '
        Me.TextBox3020.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3020.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3020.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "StartDateDay"))
        Me.TextBox3020.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3020.Location = New System.Drawing.Point(364, 384)
        Me.TextBox3020.Name = "TextBox3020"
        Me.TextBox3020.Size = New System.Drawing.Size(26, 20)
        Me.TextBox3020.TabIndex = 3020
        Me.TextBox3020.Text = ""
        Me.TextBox3020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3019
        '
        Me.TextBox3019.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3019.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3019.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "StartDateMonth"))
        Me.TextBox3019.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3019.Location = New System.Drawing.Point(312, 384)
        Me.TextBox3019.Name = "TextBox3019"
        Me.TextBox3019.Size = New System.Drawing.Size(26, 20)
        Me.TextBox3019.TabIndex = 3019
        Me.TextBox3019.Text = ""
        Me.TextBox3019.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3018
        '
        Me.TextBox3018.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3018.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3018.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "StartDateYear"))
        Me.TextBox3018.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3018.Location = New System.Drawing.Point(260, 384)
        Me.TextBox3018.Name = "TextBox3018"
        Me.TextBox3018.Size = New System.Drawing.Size(26, 20)
        Me.TextBox3018.TabIndex = 3018
        Me.TextBox3018.Text = ""
        Me.TextBox3018.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3026
        '
        Me.TextBox3026.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3026.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3026.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "Note"))
        Me.TextBox3026.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3026.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox3026.Location = New System.Drawing.Point(208, 524)
        Me.TextBox3026.MaxLength = 40
        Me.TextBox3026.Name = "TextBox3026"
        Me.TextBox3026.Size = New System.Drawing.Size(376, 20)
        Me.TextBox3026.TabIndex = 3026
        Me.TextBox3026.Text = ""
        '
        'Label247
        '
        Me.Label247.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label247.Location = New System.Drawing.Point(390, 416)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(16, 20)
        Me.Label247.TabIndex = 0
        Me.Label247.Text = "日"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label246
        '
        Me.Label246.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label246.Location = New System.Drawing.Point(338, 416)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(16, 20)
        Me.Label246.TabIndex = 0
        Me.Label246.Text = "月"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label245
        '
        Me.Label245.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label245.Location = New System.Drawing.Point(286, 416)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(16, 20)
        Me.Label245.TabIndex = 0
        Me.Label245.Text = "年"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label243
        '
        Me.Label243.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label243.Location = New System.Drawing.Point(390, 384)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(16, 20)
        Me.Label243.TabIndex = 0
        Me.Label243.Text = "日"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label242
        '
        Me.Label242.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label242.Location = New System.Drawing.Point(338, 384)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(16, 20)
        Me.Label242.TabIndex = 0
        Me.Label242.Text = "月"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label241
        '
        Me.Label241.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label241.Location = New System.Drawing.Point(286, 384)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(16, 20)
        Me.Label241.TabIndex = 0
        Me.Label241.Text = "年"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label244
        '
        Me.Label244.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label244.Location = New System.Drawing.Point(32, 416)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(128, 20)
        Me.Label244.TabIndex = 0
        Me.Label244.Text = "【8.工事完了年月日】"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label240
        '
        Me.Label240.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label240.Location = New System.Drawing.Point(32, 384)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(128, 20)
        Me.Label240.TabIndex = 0
        Me.Label240.Text = "【7.工事着手年月日】"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3000idx
        '
        Me.Label3000idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "HousingID"))
        Me.Label3000idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3000idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label3000idx.Location = New System.Drawing.Point(32, 8)
        Me.Label3000idx.Name = "Label3000idx"
        Me.Label3000idx.Size = New System.Drawing.Size(16, 13)
        Me.Label3000idx.TabIndex = 0
        Me.Label3000idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(320, 8)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(61, 20)
        Me.Label201.TabIndex = 0
        Me.Label201.Text = "(第三面)"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label275
        '
        Me.Label275.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label275.Location = New System.Drawing.Point(32, 524)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(80, 20)
        Me.Label275.TabIndex = 0
        Me.Label275.Text = "【10.備　　考】"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox209
        '
        Me.PictureBox209.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox209.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox209.Location = New System.Drawing.Point(32, 516)
        Me.PictureBox209.Name = "PictureBox209"
        Me.PictureBox209.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox209.TabIndex = 535
        Me.PictureBox209.TabStop = False
        '
        'PictureBox208
        '
        Me.PictureBox208.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox208.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox208.Location = New System.Drawing.Point(32, 440)
        Me.PictureBox208.Name = "PictureBox208"
        Me.PictureBox208.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox208.TabIndex = 521
        Me.PictureBox208.TabStop = False
        '
        'PictureBox210
        '
        Me.PictureBox210.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox210.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox210.Location = New System.Drawing.Point(32, 548)
        Me.PictureBox210.Name = "PictureBox210"
        Me.PictureBox210.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox210.TabIndex = 340
        Me.PictureBox210.TabStop = False
        '
        'PictureBox207
        '
        Me.PictureBox207.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox207.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox207.Location = New System.Drawing.Point(32, 408)
        Me.PictureBox207.Name = "PictureBox207"
        Me.PictureBox207.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox207.TabIndex = 317
        Me.PictureBox207.TabStop = False
        '
        'PictureBox206
        '
        Me.PictureBox206.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox206.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox206.Location = New System.Drawing.Point(32, 376)
        Me.PictureBox206.Name = "PictureBox206"
        Me.PictureBox206.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox206.TabIndex = 288
        Me.PictureBox206.TabStop = False
        '
        'PictureBox205
        '
        Me.PictureBox205.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox205.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox205.Location = New System.Drawing.Point(32, 344)
        Me.PictureBox205.Name = "PictureBox205"
        Me.PictureBox205.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox205.TabIndex = 278
        Me.PictureBox205.TabStop = False
        '
        'PictureBox204
        '
        Me.PictureBox204.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox204.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox204.Location = New System.Drawing.Point(32, 312)
        Me.PictureBox204.Name = "PictureBox204"
        Me.PictureBox204.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox204.TabIndex = 245
        Me.PictureBox204.TabStop = False
        '
        'PictureBox203
        '
        Me.PictureBox203.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox203.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox203.Location = New System.Drawing.Point(32, 280)
        Me.PictureBox203.Name = "PictureBox203"
        Me.PictureBox203.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox203.TabIndex = 215
        Me.PictureBox203.TabStop = False
        '
        'PictureBox202
        '
        Me.PictureBox202.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox202.Location = New System.Drawing.Point(32, 132)
        Me.PictureBox202.Name = "PictureBox202"

    End Sub

End Class
