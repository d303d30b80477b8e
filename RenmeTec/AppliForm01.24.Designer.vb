Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        '
        'Label546
        '
        Me.Label546.Location = New System.Drawing.Point(412, 780)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(32, 20)
        Me.Label546.TabIndex = 0
        Me.Label546.Text = "）　 （"
        Me.Label546.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label545
        '
        Me.Label545.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label545.Location = New System.Drawing.Point(298, 780)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(32, 20)
        Me.Label545.TabIndex = 0
        Me.Label545.Text = "）　 （"
        Me.Label545.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label543
        '
        Me.Label543.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label543.Location = New System.Drawing.Point(56, 780)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(80, 20)
        Me.Label543.TabIndex = 0
        Me.Label543.Text = "【ｲ.階別】　　（"
        Me.Label543.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label540
        '
        Me.Label540.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label540.Location = New System.Drawing.Point(32, 736)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(224, 20)
        Me.Label540.TabIndex = 0
        Me.Label540.Text = "【10.床面積】　※最上階から記入すること"
        Me.Label540.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox510
        '
        Me.PictureBox510.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox510.Location = New System.Drawing.Point(32, 732)
        Me.PictureBox510.Name = "PictureBox510"
        Me.PictureBox510.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox510.TabIndex = 545
        Me.PictureBox510.TabStop = False
        '
        'TextBox4033
        '
        Me.TextBox4033.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4033.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4033.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "CheckExistenceNum1"))
        Me.TextBox4033.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4033.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4033.Location = New System.Drawing.Point(304, 668)
        Me.TextBox4033.MaxLength = 10
        Me.TextBox4033.Name = "TextBox4033"
        Me.TextBox4033.Size = New System.Drawing.Size(88, 20)
        Me.TextBox4033.TabIndex = 4033
        Me.TextBox4033.Text = ""
        '
        'Label539
        '
        Me.Label539.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label539.Location = New System.Drawing.Point(396, 668)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(16, 20)
        Me.Label539.TabIndex = 0
        Me.Label539.Text = "号"
        Me.Label539.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label538
        '
        Me.Label538.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label538.Location = New System.Drawing.Point(280, 668)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(16, 20)
        Me.Label538.TabIndex = 0
        Me.Label538.Text = "第"
        Me.Label538.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label537
        '
        Me.Label537.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label537.Location = New System.Drawing.Point(64, 668)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(144, 20)
        Me.Label537.TabIndex = 0
        Me.Label537.Text = "型式の認定番号の区分】"
        Me.Label537.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label536
        '
        Me.Label536.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label536.Location = New System.Drawing.Point(56, 648)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(504, 20)
        Me.Label536.TabIndex = 0
        Me.Label536.Text = "【ﾊ.建築基準法施工令第10条第１号又は第２号に掲げる建築物に該当するときは、当該認定"
        Me.Label536.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox4032
        '
        Me.ComboBox4032.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox4032.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox4032.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "CheckExistenceClass"))
        Me.ComboBox4032.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox4032.Location = New System.Drawing.Point(304, 628)
        Me.ComboBox4032.MaxLength = 1
        Me.ComboBox4032.Name = "ComboBox4032"
        Me.ComboBox4032.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox4032.TabIndex = 4032
        '
        'Label535
        '
        Me.Label535.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label535.Location = New System.Drawing.Point(364, 628)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(16, 20)
        Me.Label535.TabIndex = 0
        Me.Label535.Text = "号"
        Me.Label535.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label534
        '
        Me.Label534.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label534.Location = New System.Drawing.Point(280, 628)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(16, 20)
        Me.Label534.TabIndex = 0
        Me.Label534.Text = "第"
        Me.Label534.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label533
        '
        Me.Label533.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label533.Location = New System.Drawing.Point(56, 608)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(424, 20)
        Me.Label533.TabIndex = 0
        Me.Label533.Text = "【ﾛ.適用があるときは、建築基準法施工令第10条各号に掲げる建築物の区分】"
        Me.Label533.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox4031
        '
        Me.CheckBox4031.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4031.Location = New System.Drawing.Point(528, 588)
        Me.CheckBox4031.Name = "CheckBox4031"
        Me.CheckBox4031.Size = New System.Drawing.Size(32, 20)
        Me.CheckBox4031.TabIndex = 4031
        Me.CheckBox4031.TabStop = False
        Me.CheckBox4031.Text = "無"
        '
        'CheckBox4030
        '
        Me.CheckBox4030.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4030.Location = New System.Drawing.Point(480, 588)
        Me.CheckBox4030.Name = "CheckBox4030"
        Me.CheckBox4030.Size = New System.Drawing.Size(32, 20)
        Me.CheckBox4030.TabIndex = 4030
        Me.CheckBox4030.TabStop = False
        Me.CheckBox4030.Text = "有"
        '
        'Label532
        '
        Me.Label532.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label532.Location = New System.Drawing.Point(56, 588)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(400, 20)
        Me.Label532.TabIndex = 0
        Me.Label532.Text = "【ｲ.建築基準法第６条の３第１項の規定による確認の特例の適用の有無】"
        Me.Label532.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label531
        '
        Me.Label531.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label531.Location = New System.Drawing.Point(32, 564)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(96, 20)
        Me.Label531.TabIndex = 0
        Me.Label531.Text = "【9.確認の特例】"
        Me.Label531.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox509
        '
        Me.PictureBox509.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox509.Location = New System.Drawing.Point(32, 556)
        Me.PictureBox509.Name = "PictureBox509"
        Me.PictureBox509.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox509.TabIndex = 527
        Me.PictureBox509.TabStop = False
        '
        'Label655
        '
        Me.Label655.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label655.Location = New System.Drawing.Point(32, 512)
        Me.Label655.Name = "Label655"
        Me.Label655.Size = New System.Drawing.Size(120, 20)
        Me.Label655.TabIndex = 0
        Me.Label655.Text = "【8.建築設備の種類】"
        Me.Label655.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox508
        '
        Me.PictureBox508.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox508.Location = New System.Drawing.Point(32, 508)
        Me.PictureBox508.Name = "PictureBox508"
        Me.PictureBox508.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox508.TabIndex = 524
        Me.PictureBox508.TabStop = False
        '
        'Label528
        '
        Me.Label528.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label528.Location = New System.Drawing.Point(56, 484)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(120, 20)
        Me.Label528.TabIndex = 0
        Me.Label528.Text = "【ﾛ.最高の軒の高さ】"
        Me.Label528.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label525
        '
        Me.Label525.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label525.Location = New System.Drawing.Point(32, 440)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(64, 20)
        Me.Label525.TabIndex = 0
        Me.Label525.Text = "【7.高　さ】"
        Me.Label525.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label526
        '
        Me.Label526.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label526.Location = New System.Drawing.Point(56, 464)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(96, 20)
        Me.Label526.TabIndex = 0
        Me.Label526.Text = "【ｲ.最高の高さ】"
        Me.Label526.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox507
        '
        Me.PictureBox507.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox507.Location = New System.Drawing.Point(32, 436)
        Me.PictureBox507.Name = "PictureBox507"
        Me.PictureBox507.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox507.TabIndex = 518
        Me.PictureBox507.TabStop = False
        '
        'TextBox4025
        '
        Me.TextBox4025.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4025.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4025.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "LayerNumb4"))
        Me.TextBox4025.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4025.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4025.Location = New System.Drawing.Point(240, 412)
        Me.TextBox4025.MaxLength = 2
        Me.TextBox4025.Name = "TextBox4025"
        Me.TextBox4025.Size = New System.Drawing.Size(40, 20)
        Me.TextBox4025.TabIndex = 4025
        Me.TextBox4025.Text = ""
        Me.TextBox4025.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4024
        '
        Me.TextBox4024.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4024.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4024.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "LayerNumb3"))
        Me.TextBox4024.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4024.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4024.Location = New System.Drawing.Point(240, 392)
        Me.TextBox4024.MaxLength = 2
        Me.TextBox4024.Name = "TextBox4024"
        Me.TextBox4024.Size = New System.Drawing.Size(40, 20)
        Me.TextBox4024.TabIndex = 4024
        Me.TextBox4024.Text = ""
        Me.TextBox4024.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label524
        '
        Me.Label524.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label524.Location = New System.Drawing.Point(56, 412)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(160, 20)
        Me.Label524.TabIndex = 0
        Me.Label524.Text = "【ﾆ.地階の倉庫等の階の数】"
        Me.Label524.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label523
        '
        Me.Label523.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label523.Location = New System.Drawing.Point(56, 392)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(152, 20)
        Me.Label523.TabIndex = 0
        Me.Label523.Text = "【ﾊ.昇降機搭等の階の数】"
        Me.Label523.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox4023
        '
        Me.TextBox4023.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4023.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4023.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "LayerNumb2"))
        Me.TextBox4023.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4023.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4023.Location = New System.Drawing.Point(240, 372)
        Me.TextBox4023.MaxLength = 2
        Me.TextBox4023.Name = "TextBox4023"
        Me.TextBox4023.Size = New System.Drawing.Size(40, 20)
        Me.TextBox4023.TabIndex = 4023
        Me.TextBox4023.Text = ""
        Me.TextBox4023.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4022
        '
        Me.TextBox4022.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4022.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4022.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "LayerNumb1"))
        Me.TextBox4022.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4022.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4022.Location = New System.Drawing.Point(240, 352)
        Me.TextBox4022.MaxLength = 2
        Me.TextBox4022.Name = "TextBox4022"
        Me.TextBox4022.Size = New System.Drawing.Size(40, 20)
        Me.TextBox4022.TabIndex = 4022
        Me.TextBox4022.Text = ""
        Me.TextBox4022.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label522
        '
        Me.Label522.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label522.Location = New System.Drawing.Point(56, 372)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(96, 20)
        Me.Label522.TabIndex = 0
        Me.Label522.Text = "【ﾛ.地階の階数】"
        Me.Label522.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label520
        '
        Me.Label520.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label520.Location = New System.Drawing.Point(32, 328)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(64, 20)
        Me.Label520.TabIndex = 0
        Me.Label520.Text = "【6.階　数】"
        Me.Label520.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label521
        '
        Me.Label521.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label521.Location = New System.Drawing.Point(56, 352)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(112, 20)
        Me.Label521.TabIndex = 0
        Me.Label521.Text = "【ｲ.地階を除く階数】"
        Me.Label521.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox506
        '
        Me.PictureBox506.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox506.Location = New System.Drawing.Point(32, 320)
        Me.PictureBox506.Name = "PictureBox506"
        Me.PictureBox506.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox506.TabIndex = 508
        Me.PictureBox506.TabStop = False
        '
        'ComboBox4021
        '
        Me.ComboBox4021.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox4021.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox4021.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "FireResist"))
        Me.ComboBox4021.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox4021.Location = New System.Drawing.Point(144, 296)
        Me.ComboBox4021.MaxLength = 11
        Me.ComboBox4021.Name = "ComboBox4021"
        Me.ComboBox4021.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox4021.TabIndex = 4021
        '
        'Label519
        '
        Me.Label519.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label519.Location = New System.Drawing.Point(32, 296)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(96, 20)
        Me.Label519.TabIndex = 0
        Me.Label519.Text = "【5.耐火建築物】"
        Me.Label519.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox505
        '
        Me.PictureBox505.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox505.Location = New System.Drawing.Point(32, 288)
        Me.PictureBox505.Name = "PictureBox505"
        Me.PictureBox505.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox505.TabIndex = 505
        Me.PictureBox505.TabStop = False
        '
        'ComboBox4019
        '
        Me.ComboBox4019.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox4019.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox4019.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "Structure1"))
        Me.ComboBox4019.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox4019.Location = New System.Drawing.Point(144, 264)
        Me.ComboBox4019.MaxLength = 13
        Me.ComboBox4019.Name = "ComboBox4019"
        Me.ComboBox4019.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox4019.TabIndex = 4019
        '
        'Label517
        '
        Me.Label517.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label517.Location = New System.Drawing.Point(324, 264)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(36, 20)
        Me.Label517.TabIndex = 0
        Me.Label517.Text = "一部"
        Me.Label517.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label516
        '
        Me.Label516.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label516.Location = New System.Drawing.Point(32, 264)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(64, 20)
        Me.Label516.TabIndex = 0
        Me.Label516.Text = "【4.構　造】"
        Me.Label516.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox504
        '
        Me.PictureBox504.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox504.Location = New System.Drawing.Point(32, 256)
        Me.PictureBox504.Name = "PictureBox504"
        Me.PictureBox504.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox504.TabIndex = 492
        Me.PictureBox504.TabStop = False
        '
        'CheckBox4018
        '
        Me.CheckBox4018.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4018.Location = New System.Drawing.Point(504, 232)
        Me.CheckBox4018.Name = "CheckBox4018"
        Me.CheckBox4018.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox4018.TabIndex = 4018
        Me.CheckBox4018.TabStop = False
        Me.CheckBox4018.Text = "大規模の模様替"
        '
        'CheckBox4017
        '
        Me.CheckBox4017.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4017.Location = New System.Drawing.Point(392, 232)
        Me.CheckBox4017.Name = "CheckBox4017"
        Me.CheckBox4017.Size = New System.Drawing.Size(104, 20)
        Me.CheckBox4017.TabIndex = 4017
        Me.CheckBox4017.TabStop = False
        Me.CheckBox4017.Text = "大規模の修繕"
        '
        'CheckBox4016
        '
        Me.CheckBox4016.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4016.Location = New System.Drawing.Point(304, 232)
        Me.CheckBox4016.Name = "CheckBox4016"
        Me.CheckBox4016.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox4016.TabIndex = 4016
        Me.CheckBox4016.TabStop = False
        Me.CheckBox4016.Text = "用途変更"
        '
        'CheckBox4012
        '
        Me.CheckBox4012.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4012.Location = New System.Drawing.Point(48, 232)
        Me.CheckBox4012.Name = "CheckBox4012"
        Me.CheckBox4012.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox4012.TabIndex = 4012
        Me.CheckBox4012.TabStop = False
        Me.CheckBox4012.Text = "新築"
        '
        'CheckBox4015
        '
        Me.CheckBox4015.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4015.Location = New System.Drawing.Point(240, 232)
        Me.CheckBox4015.Name = "CheckBox4015"
        Me.CheckBox4015.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox4015.TabIndex = 4015
        Me.CheckBox4015.TabStop = False
        Me.CheckBox4015.Text = "移転"
        '
        'CheckBox4014
        '
        Me.CheckBox4014.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4014.Location = New System.Drawing.Point(176, 232)
        Me.CheckBox4014.Name = "CheckBox4014"
        Me.CheckBox4014.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox4014.TabIndex = 4014
        Me.CheckBox4014.TabStop = False
        Me.CheckBox4014.Text = "改築"
        '
        'CheckBox4013
        '
        Me.CheckBox4013.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4013.Location = New System.Drawing.Point(112, 232)
        Me.CheckBox4013.Name = "CheckBox4013"
        Me.CheckBox4013.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox4013.TabIndex = 4013
        Me.CheckBox4013.TabStop = False
        Me.CheckBox4013.Text = "増築"
        '
        'Label515
        '
        Me.Label515.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label515.Location = New System.Drawing.Point(32, 208)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(88, 20)
        Me.Label515.TabIndex = 0
        Me.Label515.Text = "【3.工事種別】"
        Me.Label515.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox503
        '
        Me.PictureBox503.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox503.Location = New System.Drawing.Point(32, 200)
        Me.PictureBox503.Name = "PictureBox503"
        Me.PictureBox503.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox503.TabIndex = 490
        Me.PictureBox503.TabStop = False
        '
        'ComboBox4011
        '
        Me.ComboBox4011.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox4011.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox4011.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "UseName5"))
        Me.ComboBox4011.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox4011.Location = New System.Drawing.Point(216, 176)
        Me.ComboBox4011.MaxLength = 19
        Me.ComboBox4011.Name = "ComboBox4011"
        Me.ComboBox4011.Size = New System.Drawing.Size(264, 21)
        Me.ComboBox4011.TabIndex = 4011
        '
        'TextBox4010
        '
        Me.TextBox4010.BackColor = System.Drawing.Color.White
        Me.TextBox4010.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4010.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "UseClass5"))
        Me.TextBox4010.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4010.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4010.Location = New System.Drawing.Point(144, 176)
        Me.TextBox4010.MaxLength = 5
        Me.TextBox4010.Name = "TextBox4010"
        Me.TextBox4010.ReadOnly = True
        Me.TextBox4010.Size = New System.Drawing.Size(48, 20)
        Me.TextBox4010.TabIndex = 4010
        Me.TextBox4010.TabStop = False
        Me.TextBox4010.Text = ""
        Me.TextBox4010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label514
        '
        Me.Label514.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label514.Location = New System.Drawing.Point(196, 176)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(8, 20)
        Me.Label514.TabIndex = 0
        Me.Label514.Text = "）"
        Me.Label514.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label513
        '
        Me.Label513.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label513.Location = New System.Drawing.Point(104, 176)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(40, 20)
        Me.Label513.TabIndex = 0
        Me.Label513.Text = "（区分"
        Me.Label513.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox4009
        '
        Me.ComboBox4009.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox4009.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox4009.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "UseName4"))
        Me.ComboBox4009.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox4009.Location = New System.Drawing.Point(216, 156)
        Me.ComboBox4009.MaxLength = 19
        Me.ComboBox4009.Name = "ComboBox4009"
        Me.ComboBox4009.Size = New System.Drawing.Size(264, 21)
        Me.ComboBox4009.TabIndex = 4009
        '
        'TextBox4008
        '
        Me.TextBox4008.BackColor = System.Drawing.Color.White
        Me.TextBox4008.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4008.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "UseClass4"))
        Me.TextBox4008.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4008.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4008.Location = New System.Drawing.Point(144, 156)
        Me.TextBox4008.MaxLength = 5
        Me.TextBox4008.Name = "TextBox4008"
        Me.TextBox4008.ReadOnly = True
        Me.TextBox4008.Size = New System.Drawing.Size(48, 20)
        Me.TextBox4008.TabIndex = 4008
        Me.TextBox4008.TabStop = False
        Me.TextBox4008.Text = ""
        Me.TextBox4008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label654
        '
        Me.Label654.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label654.Location = New System.Drawing.Point(196, 156)
        Me.Label654.Name = "Label654"
        Me.Label654.Size = New System.Drawing.Size(8, 20)
        Me.Label654.TabIndex = 0
        Me.Label654.Text = "）"
        Me.Label654.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label511
        '
        Me.Label511.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label511.Location = New System.Drawing.Point(104, 156)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(40, 20)
        Me.Label511.TabIndex = 0
        Me.Label511.Text = "（区分"
        Me.Label511.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox4007
        '
        Me.ComboBox4007.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox4007.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox4007.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "UseName3"))
        Me.ComboBox4007.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox4007.Location = New System.Drawing.Point(216, 136)
        Me.ComboBox4007.MaxLength = 19
        Me.ComboBox4007.Name = "ComboBox4007"
        Me.ComboBox4007.Size = New System.Drawing.Size(264, 21)
        Me.ComboBox4007.TabIndex = 4007
        '
        'TextBox4006
        '
        Me.TextBox4006.BackColor = System.Drawing.Color.White
        Me.TextBox4006.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4006.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "UseClass3"))
        Me.TextBox4006.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4006.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4006.Location = New System.Drawing.Point(144, 136)
        Me.TextBox4006.MaxLength = 5
        Me.TextBox4006.Name = "TextBox4006"
        Me.TextBox4006.ReadOnly = True
        Me.TextBox4006.Size = New System.Drawing.Size(48, 20)
        Me.TextBox4006.TabIndex = 4006
        Me.TextBox4006.TabStop = False
        Me.TextBox4006.Text = ""
        Me.TextBox4006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label510
        '
        Me.Label510.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label510.Location = New System.Drawing.Point(196, 136)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(8, 20)
        Me.Label510.TabIndex = 0
        Me.Label510.Text = "）"
        Me.Label510.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label509
        '
        Me.Label509.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label509.Location = New System.Drawing.Point(104, 136)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(40, 20)
        Me.Label509.TabIndex = 0
        Me.Label509.Text = "（区分"
        Me.Label509.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox4005
        '
        Me.ComboBox4005.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox4005.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox4005.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "UseName2"))
        Me.ComboBox4005.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox4005.Location = New System.Drawing.Point(216, 116)
        Me.ComboBox4005.MaxLength = 19
        Me.ComboBox4005.Name = "ComboBox4005"
        Me.ComboBox4005.Size = New System.Drawing.Size(264, 21)
        Me.ComboBox4005.TabIndex = 4005
        '
        'TextBox4004
        '
        Me.TextBox4004.BackColor = System.Drawing.Color.White
        Me.TextBox4004.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4004.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "UseClass2"))
        Me.TextBox4004.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4004.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4004.Location = New System.Drawing.Point(144, 116)
        Me.TextBox4004.MaxLength = 5
        Me.TextBox4004.Name = "TextBox4004"
        Me.TextBox4004.ReadOnly = True
        Me.TextBox4004.Size = New System.Drawing.Size(48, 20)
        Me.TextBox4004.TabIndex = 4004
        Me.TextBox4004.TabStop = False
        Me.TextBox4004.Text = ""
        Me.TextBox4004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label508
        '
        Me.Label508.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label508.Location = New System.Drawing.Point(196, 116)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(8, 20)
        Me.Label508.TabIndex = 0
        Me.Label508.Text = "）"
        Me.Label508.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label507
        '
        Me.Label507.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label507.Location = New System.Drawing.Point(104, 116)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(40, 20)
        Me.Label507.TabIndex = 0
        Me.Label507.Text = "（区分"
        Me.Label507.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox4003
        '
        Me.ComboBox4003.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox4003.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox4003.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "UseName1"))
        Me.ComboBox4003.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox4003.Location = New System.Drawing.Point(216, 96)
        Me.ComboBox4003.MaxLength = 19
        Me.ComboBox4003.Name = "ComboBox4003"
        Me.ComboBox4003.Size = New System.Drawing.Size(264, 21)
        Me.ComboBox4003.TabIndex = 4003
        '
        'TextBox4002
        '
        Me.TextBox4002.BackColor = System.Drawing.Color.White
        Me.TextBox4002.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4002.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "UseClass1"))
        Me.TextBox4002.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4002.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4002.Location = New System.Drawing.Point(144, 96)
        Me.TextBox4002.MaxLength = 5
        Me.TextBox4002.Name = "TextBox4002"
        Me.TextBox4002.ReadOnly = True
        Me.TextBox4002.Size = New System.Drawing.Size(48, 20)
        Me.TextBox4002.TabIndex = 4002
        Me.TextBox4002.TabStop = False
        Me.TextBox4002.Text = ""
        Me.TextBox4002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
