Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports GrapeCity.Win.Input
Partial Public Class AppliForm01
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart14()
		'
		'Label591
		'
		Me.Label591.Size = New System.Drawing.Size(20, 20)
		Me.Label591.TabIndex = 0
		Me.Label591.Text = "棟"
		Me.Label591.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label588
		'
		Me.Label588.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label588.Location = New System.Drawing.Point(266, 748)
		Me.Label588.Name = "Label588"
		Me.Label588.Size = New System.Drawing.Size(14, 20)
		Me.Label588.TabIndex = 0
		Me.Label588.Text = "％"
		Me.Label588.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label590
		'
		Me.Label590.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label590.Location = New System.Drawing.Point(348, 528)
		Me.Label590.Name = "Label590"
		Me.Label590.Size = New System.Drawing.Size(16, 20)
		Me.Label590.TabIndex = 0
		Me.Label590.Text = "㎡"
		Me.Label590.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label589
		'
		Me.Label589.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label589.Location = New System.Drawing.Point(348, 508)
		Me.Label589.Name = "Label589"
		Me.Label589.Size = New System.Drawing.Size(16, 20)
		Me.Label589.TabIndex = 0
		Me.Label589.Text = "㎡"
		Me.Label589.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Button3005
		'
		Me.Button3005.BackColor = System.Drawing.Color.Silver
		Me.Button3005.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button3005.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button3005.Location = New System.Drawing.Point(576, 1124)
		Me.Button3005.Name = "Button3005"
		Me.Button3005.Size = New System.Drawing.Size(40, 20)
		Me.Button3005.TabIndex = 0
		Me.Button3005.TabStop = False
		Me.Button3005.Text = "選択"
		'
		'ComboBox3044
		'
		Me.ComboBox3044.BackColor = System.Drawing.Color.PaleGreen
		Me.ComboBox3044.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox3044.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "MainUseName"))
		Me.ComboBox3044.ImeMode = System.Windows.Forms.ImeMode.On
		Me.ComboBox3044.Location = New System.Drawing.Point(256, 620)
		Me.ComboBox3044.MaxLength = 19
		Me.ComboBox3044.Name = "ComboBox3044"
		Me.ComboBox3044.Size = New System.Drawing.Size(264, 21)
		Me.ComboBox3044.TabIndex = 3044
		'
		'TextBox3043
		'
		Me.TextBox3043.BackColor = System.Drawing.Color.White
		Me.TextBox3043.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox3043.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "MainUseClass"))
		Me.TextBox3043.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox3043.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TextBox3043.Location = New System.Drawing.Point(184, 620)
		Me.TextBox3043.MaxLength = 5
		Me.TextBox3043.Name = "TextBox3043"
		Me.TextBox3043.ReadOnly = True
		Me.TextBox3043.Size = New System.Drawing.Size(48, 20)
		Me.TextBox3043.TabIndex = 0
		Me.TextBox3043.TabStop = False
		Me.TextBox3043.Text = ""
		Me.TextBox3043.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ComboBox3003
		'
		Me.ComboBox3003.BackColor = System.Drawing.Color.PaleGreen
		Me.ComboBox3003.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox3003.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "Address0201"))
		Me.ComboBox3003.ImeMode = System.Windows.Forms.ImeMode.On
		Me.ComboBox3003.Location = New System.Drawing.Point(208, 96)
		Me.ComboBox3003.MaxLength = 4
		Me.ComboBox3003.Name = "ComboBox3003"
		Me.ComboBox3003.Size = New System.Drawing.Size(80, 21)
		Me.ComboBox3003.TabIndex = 3003
		'
		'ComboBox3001
		'
		Me.ComboBox3001.BackColor = System.Drawing.Color.PaleGreen
		Me.ComboBox3001.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox3001.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "Address0101"))
		Me.ComboBox3001.ImeMode = System.Windows.Forms.ImeMode.On
		Me.ComboBox3001.Location = New System.Drawing.Point(208, 64)
		Me.ComboBox3001.MaxLength = 4
		Me.ComboBox3001.Name = "ComboBox3001"
		Me.ComboBox3001.Size = New System.Drawing.Size(80, 21)
		Me.ComboBox3001.TabIndex = 3001
		'
		'Button3014
		'
		Me.Button3014.BackColor = System.Drawing.Color.Silver
		Me.Button3014.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button3014.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button3014.Location = New System.Drawing.Point(584, 1380)
		Me.Button3014.Name = "Button3014"
		Me.Button3014.Size = New System.Drawing.Size(40, 20)
		Me.Button3014.TabIndex = 0
		Me.Button3014.TabStop = False
		Me.Button3014.Text = "選択"
		'
		'Button3012
		'
		Me.Button3012.BackColor = System.Drawing.Color.Silver
		Me.Button3012.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button3012.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button3012.Location = New System.Drawing.Point(584, 1360)
		Me.Button3012.Name = "Button3012"
		Me.Button3012.Size = New System.Drawing.Size(40, 20)
		Me.Button3012.TabIndex = 0
		Me.Button3012.TabStop = False
		Me.Button3012.Text = "選択"
		'
		'Button3010
		'
		Me.Button3010.BackColor = System.Drawing.Color.Silver
		Me.Button3010.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button3010.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button3010.Location = New System.Drawing.Point(584, 1340)
		Me.Button3010.Name = "Button3010"
		Me.Button3010.Size = New System.Drawing.Size(40, 20)
		Me.Button3010.TabIndex = 0
		Me.Button3010.TabStop = False
		Me.Button3010.Text = "選択"
		'
		'Button3006
		'
		Me.Button3006.BackColor = System.Drawing.Color.Silver
		Me.Button3006.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button3006.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button3006.Location = New System.Drawing.Point(176, 1212)
		Me.Button3006.Name = "Button3006"
		Me.Button3006.Size = New System.Drawing.Size(40, 20)
		Me.Button3006.TabIndex = 0
		Me.Button3006.TabStop = False
		Me.Button3006.Text = "選択"
		'
		'ComboBox3081
		'
		Me.ComboBox3081.BackColor = System.Drawing.Color.PaleGreen
		Me.ComboBox3081.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox3081.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "BuildingStructure1"))
		Me.ComboBox3081.ImeMode = System.Windows.Forms.ImeMode.On
		Me.ComboBox3081.Location = New System.Drawing.Point(224, 1124)
		Me.ComboBox3081.MaxLength = 13
		Me.ComboBox3081.Name = "ComboBox3081"
		Me.ComboBox3081.Size = New System.Drawing.Size(144, 21)
		Me.ComboBox3081.TabIndex = 3081
		'
		'PictureBox320
		'
		Me.PictureBox320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox320.Location = New System.Drawing.Point(33, 1460)
		Me.PictureBox320.Name = "PictureBox320"
		Me.PictureBox320.Size = New System.Drawing.Size(588, 1)
		Me.PictureBox320.TabIndex = 467
		Me.PictureBox320.TabStop = False
		'
		'TextBox3112
		'
		Me.TextBox3112.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox3112.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox3112.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "Note"))
		Me.TextBox3112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox3112.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox3112.Location = New System.Drawing.Point(225, 1436)
		Me.TextBox3112.MaxLength = 40
		Me.TextBox3112.Name = "TextBox3112"
		Me.TextBox3112.Size = New System.Drawing.Size(376, 20)
		Me.TextBox3112.TabIndex = 3112
		Me.TextBox3112.Text = ""
		'
		'Label428
		'
		Me.Label428.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label428.Location = New System.Drawing.Point(33, 1436)
		Me.Label428.Name = "Label428"
		Me.Label428.Size = New System.Drawing.Size(79, 20)
		Me.Label428.TabIndex = 0
		Me.Label428.Text = "【19.備　　考】"
		Me.Label428.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox319
		'
		Me.PictureBox319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox319.Location = New System.Drawing.Point(32, 1432)
		Me.PictureBox319.Name = "PictureBox319"
		Me.PictureBox319.Size = New System.Drawing.Size(588, 1)
		Me.PictureBox319.TabIndex = 464
		Me.PictureBox319.TabStop = False
		'
		'TextBox3111
		'
		Me.TextBox3111.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox3111.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox3111.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "Other"))
		Me.TextBox3111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox3111.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox3111.Location = New System.Drawing.Point(224, 1408)
		Me.TextBox3111.MaxLength = 40
		Me.TextBox3111.Name = "TextBox3111"
		Me.TextBox3111.Size = New System.Drawing.Size(376, 20)
		Me.TextBox3111.TabIndex = 3111
		Me.TextBox3111.Text = ""
		'
		'Label427
		'
		Me.Label427.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label427.Location = New System.Drawing.Point(32, 1408)
		Me.Label427.Name = "Label427"
		Me.Label427.Size = New System.Drawing.Size(136, 20)
		Me.Label427.TabIndex = 0
		Me.Label427.Text = "【18.その他必要な事項】"
		Me.Label427.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox318
		'
		Me.PictureBox318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox318.Location = New System.Drawing.Point(32, 1404)
		Me.PictureBox318.Name = "PictureBox318"
		Me.PictureBox318.Size = New System.Drawing.Size(588, 1)
		Me.PictureBox318.TabIndex = 461
		Me.PictureBox318.TabStop = False
		'
		'Label426
		'
		Me.Label426.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label426.Location = New System.Drawing.Point(572, 1380)
		Me.Label426.Name = "Label426"
		Me.Label426.Size = New System.Drawing.Size(8, 20)
		Me.Label426.TabIndex = 0
		Me.Label426.Text = "）"
		Me.Label426.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox3110
		'
		Me.TextBox3110.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox3110.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox3110.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SpecDate03Name"))
		Me.TextBox3110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox3110.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox3110.Location = New System.Drawing.Point(372, 1380)
		Me.TextBox3110.MaxLength = 20
		Me.TextBox3110.Name = "TextBox3110"
		Me.TextBox3110.Size = New System.Drawing.Size(200, 20)
		Me.TextBox3110.TabIndex = 3110
		Me.TextBox3110.Text = ""
		'
		'Label422
		'
		Me.Label422.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label422.Location = New System.Drawing.Point(120, 1380)
		Me.Label422.Name = "Label422"
		Me.Label422.Size = New System.Drawing.Size(32, 20)
		Me.Label422.TabIndex = 0
		Me.Label422.Text = "回）"
		Me.Label422.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label425
		'
		Me.Label425.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label425.Location = New System.Drawing.Point(340, 1380)
		Me.Label425.Name = "Label425"
		Me.Label425.Size = New System.Drawing.Size(34, 20)
		Me.Label425.TabIndex = 0
		Me.Label425.Text = "日　（"
		Me.Label425.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label424
		'
		Me.Label424.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label424.Location = New System.Drawing.Point(294, 1380)
		Me.Label424.Name = "Label424"
		Me.Label424.Size = New System.Drawing.Size(16, 20)
		Me.Label424.TabIndex = 0
		Me.Label424.Text = "月"
		Me.Label424.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label423
		'
		Me.Label423.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label423.Location = New System.Drawing.Point(248, 1380)
		Me.Label423.Name = "Label423"
		Me.Label423.Size = New System.Drawing.Size(16, 20)
		Me.Label423.TabIndex = 0
		Me.Label423.Text = "年"
		Me.Label423.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label421
		'
		Me.Label421.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label421.Location = New System.Drawing.Point(56, 1380)
		Me.Label421.Name = "Label421"
		Me.Label421.Size = New System.Drawing.Size(26, 20)
		Me.Label421.TabIndex = 0
		Me.Label421.Text = "（第"
		Me.Label421.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label420
		'
		Me.Label420.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label420.Location = New System.Drawing.Point(572, 1360)
		Me.Label420.Name = "Label420"
		Me.Label420.Size = New System.Drawing.Size(8, 20)
		Me.Label420.TabIndex = 0
		Me.Label420.Text = "）"
		Me.Label420.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox3105
		'
		Me.TextBox3105.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox3105.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox3105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SpecDate02Name"))
		Me.TextBox3105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox3105.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox3105.Location = New System.Drawing.Point(372, 1360)
		Me.TextBox3105.MaxLength = 20
		Me.TextBox3105.Name = "TextBox3105"
		Me.TextBox3105.Size = New System.Drawing.Size(200, 20)
		Me.TextBox3105.TabIndex = 3105
		Me.TextBox3105.Text = ""
		'
		'Label416
		'
		Me.Label416.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label416.Location = New System.Drawing.Point(120, 1360)
		Me.Label416.Name = "Label416"
		Me.Label416.Size = New System.Drawing.Size(32, 20)
		Me.Label416.TabIndex = 0
		Me.Label416.Text = "回）"
		Me.Label416.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label419
		'
		Me.Label419.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label419.Location = New System.Drawing.Point(340, 1360)
		Me.Label419.Name = "Label419"
		Me.Label419.Size = New System.Drawing.Size(34, 20)
		Me.Label419.TabIndex = 0
		Me.Label419.Text = "日　（"
		Me.Label419.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label418
		'
		Me.Label418.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label418.Location = New System.Drawing.Point(294, 1360)
		Me.Label418.Name = "Label418"
		Me.Label418.Size = New System.Drawing.Size(16, 20)
		Me.Label418.TabIndex = 0
		Me.Label418.Text = "月"
		Me.Label418.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label417
		'
		Me.Label417.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label417.Location = New System.Drawing.Point(248, 1360)
		Me.Label417.Name = "Label417"
		Me.Label417.Size = New System.Drawing.Size(16, 20)
		Me.Label417.TabIndex = 0
		Me.Label417.Text = "年"
		Me.Label417.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label415
		'
		Me.Label415.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label415.Location = New System.Drawing.Point(56, 1360)
		Me.Label415.Name = "Label415"
		Me.Label415.Size = New System.Drawing.Size(26, 20)
		Me.Label415.TabIndex = 0
		Me.Label415.Text = "（第"
		Me.Label415.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label414
		'
		Me.Label414.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label414.Location = New System.Drawing.Point(572, 1340)
		Me.Label414.Name = "Label414"
		Me.Label414.Size = New System.Drawing.Size(8, 20)
		Me.Label414.TabIndex = 0
		Me.Label414.Text = "）"
		Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox3100
		'
		Me.TextBox3100.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox3100.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox3100.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SpecDate01Name"))
		Me.TextBox3100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox3100.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox3100.Location = New System.Drawing.Point(372, 1340)
		Me.TextBox3100.MaxLength = 20
		Me.TextBox3100.Name = "TextBox3100"
		Me.TextBox3100.Size = New System.Drawing.Size(200, 20)
		Me.TextBox3100.TabIndex = 3100
		Me.TextBox3100.Text = ""
		'
		'Label410
		'
		Me.Label410.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label410.Location = New System.Drawing.Point(120, 1340)
		Me.Label410.Name = "Label410"
		Me.Label410.Size = New System.Drawing.Size(32, 20)
		Me.Label410.TabIndex = 0
		Me.Label410.Text = "回）"
		Me.Label410.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label413
		'
		Me.Label413.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label413.Location = New System.Drawing.Point(340, 1340)
		Me.Label413.Name = "Label413"
		Me.Label413.Size = New System.Drawing.Size(34, 20)
		Me.Label413.TabIndex = 0
		Me.Label413.Text = "日　（"
		Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label412
		'
		Me.Label412.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label412.Location = New System.Drawing.Point(294, 1340)
		Me.Label412.Name = "Label412"
		Me.Label412.Size = New System.Drawing.Size(16, 20)
		Me.Label412.TabIndex = 0
		Me.Label412.Text = "月"
		Me.Label412.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label411
		'
		Me.Label411.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label411.Location = New System.Drawing.Point(248, 1340)
		Me.Label411.Name = "Label411"
		Me.Label411.Size = New System.Drawing.Size(16, 20)
		Me.Label411.TabIndex = 0
		Me.Label411.Text = "年"
		Me.Label411.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label409
		'
		Me.Label409.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label409.Location = New System.Drawing.Point(56, 1340)
		Me.Label409.Name = "Label409"
		Me.Label409.Size = New System.Drawing.Size(26, 20)
		Me.Label409.TabIndex = 0
		Me.Label409.Text = "（第"
		Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label408
		'
		Me.Label408.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label408.Location = New System.Drawing.Point(32, 1316)
		Me.Label408.Name = "Label408"
		Me.Label408.Size = New System.Drawing.Size(208, 20)
		Me.Label408.TabIndex = 0
		Me.Label408.Text = "【17.特定工程工事終了予定年月日】"
		Me.Label408.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox317
		'
		Me.PictureBox317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox317.Location = New System.Drawing.Point(32, 1312)
		Me.PictureBox317.Name = "PictureBox317"
		Me.PictureBox317.Size = New System.Drawing.Size(588, 1)
		Me.PictureBox317.TabIndex = 426
		Me.PictureBox317.TabStop = False
		'
		'Label407
		'
		Me.Label407.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label407.Location = New System.Drawing.Point(400, 1288)
		Me.Label407.Name = "Label407"
		Me.Label407.Size = New System.Drawing.Size(16, 20)
		Me.Label407.TabIndex = 0
		Me.Label407.Text = "日"
		Me.Label407.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label406
		'
		Me.Label406.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label406.Location = New System.Drawing.Point(354, 1288)
		Me.Label406.Name = "Label406"
		Me.Label406.Size = New System.Drawing.Size(16, 20)
		Me.Label406.TabIndex = 0
		Me.Label406.Text = "月"
		Me.Label406.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label405
		'
		Me.Label405.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label405.Location = New System.Drawing.Point(308, 1288)
		Me.Label405.Name = "Label405"
		Me.Label405.Size = New System.Drawing.Size(16, 20)
		Me.Label405.TabIndex = 0
		Me.Label405.Text = "年"
		Me.Label405.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label404
		'
		Me.Label404.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label404.Location = New System.Drawing.Point(32, 1288)
		Me.Label404.Name = "Label404"
		Me.Label404.Size = New System.Drawing.Size(160, 20)
		Me.Label404.TabIndex = 0
		Me.Label404.Text = "【16.工事完了予定年月日】"
		Me.Label404.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox316
		'
		Me.PictureBox316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox316.Location = New System.Drawing.Point(32, 1284)
		Me.PictureBox316.Name = "PictureBox316"
		Me.PictureBox316.Size = New System.Drawing.Size(588, 1)
		Me.PictureBox316.TabIndex = 418
		Me.PictureBox316.TabStop = False
		'
		'Label403
		'
		Me.Label403.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label403.Location = New System.Drawing.Point(400, 1260)
		Me.Label403.Name = "Label403"
		Me.Label403.Size = New System.Drawing.Size(16, 20)
		Me.Label403.TabIndex = 0
		Me.Label403.Text = "日"
		Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label402
		'
		Me.Label402.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label402.Location = New System.Drawing.Point(354, 1260)
		Me.Label402.Name = "Label402"
		Me.Label402.Size = New System.Drawing.Size(16, 20)
		Me.Label402.TabIndex = 0
		Me.Label402.Text = "月"
		Me.Label402.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label401
		'
		Me.Label401.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label401.Location = New System.Drawing.Point(308, 1260)
		Me.Label401.Name = "Label401"
		Me.Label401.Size = New System.Drawing.Size(16, 20)
		Me.Label401.TabIndex = 0
		Me.Label401.Text = "年"
		Me.Label401.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label400
		'
		Me.Label400.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label400.Location = New System.Drawing.Point(32, 1260)
		Me.Label400.Name = "Label400"
		Me.Label400.Size = New System.Drawing.Size(160, 20)
		Me.Label400.TabIndex = 0
		Me.Label400.Text = "【15.工事着手予定年月日】"
		Me.Label400.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox315
		'
		Me.PictureBox315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox315.Location = New System.Drawing.Point(32, 1256)
		Me.PictureBox315.Name = "PictureBox315"
		Me.PictureBox315.Size = New System.Drawing.Size(588, 1)
		Me.PictureBox315.TabIndex = 410
		Me.PictureBox315.TabStop = False
		'
		'TextBox3088
		'
		Me.TextBox3088.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox3088.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.TextBox3088.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "Permission"))
		Me.TextBox3088.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox3088.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox3088.Location = New System.Drawing.Point(224, 1212)
		Me.TextBox3088.MaxLength = 40
		Me.TextBox3088.Name = "TextBox3088"
		Me.TextBox3088.Size = New System.Drawing.Size(384, 20)
		Me.TextBox3088.TabIndex = 3088
		Me.TextBox3088.Text = ""
		'
		'Label399
		'
		Me.Label399.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label399.Location = New System.Drawing.Point(32, 1212)
		Me.Label399.Name = "Label399"
		Me.Label399.Size = New System.Drawing.Size(112, 20)
		Me.Label399.TabIndex = 0
		Me.Label399.Text = "【14.許可・認定等】"
		Me.Label399.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox314
		'
		Me.PictureBox314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox314.Location = New System.Drawing.Point(32, 1208)
		Me.PictureBox314.Name = "PictureBox314"
		Me.PictureBox314.Size = New System.Drawing.Size(588, 1)
		Me.PictureBox314.TabIndex = 407
		Me.PictureBox314.TabStop = False
		'
		'CheckBox3087
		'
		Me.CheckBox3087.Cursor = System.Windows.Forms.Cursors.Hand
		Me.CheckBox3087.Location = New System.Drawing.Point(424, 1184)
		Me.CheckBox3087.Name = "CheckBox3087"
		Me.CheckBox3087.Size = New System.Drawing.Size(144, 20)
		Me.CheckBox3087.TabIndex = 3087
		Me.CheckBox3087.TabStop = False
		Me.CheckBox3087.Text = "北側高さ制限不適用"
		'
		'CheckBox3086
		'
		Me.CheckBox3086.Cursor = System.Windows.Forms.Cursors.Hand
		Me.CheckBox3086.Location = New System.Drawing.Point(264, 1184)
		Me.CheckBox3086.Name = "CheckBox3086"
		Me.CheckBox3086.Size = New System.Drawing.Size(144, 20)
		Me.CheckBox3086.TabIndex = 3086
		Me.CheckBox3086.TabStop = False
		Me.CheckBox3086.Text = "隣地高さ制限不適用"
		'
		'CheckBox3085
		'
		Me.CheckBox3085.Cursor = System.Windows.Forms.Cursors.Hand
		Me.CheckBox3085.Location = New System.Drawing.Point(104, 1184)
		Me.CheckBox3085.Name = "CheckBox3085"
		Me.CheckBox3085.Size = New System.Drawing.Size(144, 20)
		Me.CheckBox3085.TabIndex = 3085
		Me.CheckBox3085.TabStop = False
		Me.CheckBox3085.Text = "道路高さ制限不適用"
		'
		'Label398
		'
		Me.Label398.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label398.Location = New System.Drawing.Point(56, 1164)
		Me.Label398.Name = "Label398"
		Me.Label398.Size = New System.Drawing.Size(192, 20)
		Me.Label398.TabIndex = 0
		Me.Label398.Text = "【ﾎ.適用があるときは、特例の区分】"
		Me.Label398.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'CheckBox3084
		'
		Me.CheckBox3084.Cursor = System.Windows.Forms.Cursors.Hand
		Me.CheckBox3084.Location = New System.Drawing.Point(472, 1144)
		Me.CheckBox3084.Name = "CheckBox3084"
		Me.CheckBox3084.Size = New System.Drawing.Size(32, 20)
		Me.CheckBox3084.TabIndex = 3084
		Me.CheckBox3084.TabStop = False
		Me.CheckBox3084.Text = "無"
		'
		'CheckBox3083
		'
		Me.CheckBox3083.Cursor = System.Windows.Forms.Cursors.Hand
		Me.CheckBox3083.Location = New System.Drawing.Point(416, 1144)
		Me.CheckBox3083.Name = "CheckBox3083"
		Me.CheckBox3083.Size = New System.Drawing.Size(32, 20)
		Me.CheckBox3083.TabIndex = 3083
		Me.CheckBox3083.TabStop = False
		Me.CheckBox3083.Text = "有"
		'
		'Label397
		'
		Me.Label397.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label397.Location = New System.Drawing.Point(56, 1144)
		Me.Label397.Name = "Label397"
		Me.Label397.Size = New System.Drawing.Size(352, 20)
		Me.Label397.TabIndex = 0
		Me.Label397.Text = "【ﾆ.建築基準法第５６条第７項の規定による特例の適用の有無】"
		Me.Label397.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label395
		'
		Me.Label395.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label395.Location = New System.Drawing.Point(400, 1124)
		Me.Label395.Name = "Label395"
		Me.Label395.Size = New System.Drawing.Size(32, 20)
		Me.Label395.TabIndex = 0
		Me.Label395.Text = "一部"
		Me.Label395.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label394
		'
		Me.Label394.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label394.Location = New System.Drawing.Point(56, 1124)
		Me.Label394.Name = "Label394"
		Me.Label394.Size = New System.Drawing.Size(80, 20)
		Me.Label394.TabIndex = 0
		Me.Label394.Text = "【ﾊ.構　　造】"
		Me.Label394.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label393
		'
		Me.Label393.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label393.Location = New System.Drawing.Point(444, 1104)
		Me.Label393.Name = "Label393"
		Me.Label393.Size = New System.Drawing.Size(8, 20)
		Me.Label393.TabIndex = 0
		Me.Label393.Text = "）"
		Me.Label393.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label392
		'
		Me.Label392.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label392.Location = New System.Drawing.Point(320, 1104)
		Me.Label392.Name = "Label392"
		Me.Label392.Size = New System.Drawing.Size(28, 20)
		Me.Label392.TabIndex = 0
		Me.Label392.Text = "）  （"
		Me.Label392.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label391
		'
		Me.Label391.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label391.Location = New System.Drawing.Point(164, 1104)
		Me.Label391.Name = "Label391"
		Me.Label391.Size = New System.Drawing.Size(64, 20)
		Me.Label391.TabIndex = 0
		Me.Label391.Text = "地下     （"
		Me.Label391.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label390
		'
		Me.Label390.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label390.Location = New System.Drawing.Point(444, 1084)
		Me.Label390.Name = "Label390"
		Me.Label390.Size = New System.Drawing.Size(8, 20)
		Me.Label390.TabIndex = 0
		Me.Label390.Text = "）"
		Me.Label390.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label389
		'
		Me.Label389.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label389.Location = New System.Drawing.Point(320, 1084)
		Me.Label389.Name = "Label389"
		Me.Label389.Size = New System.Drawing.Size(28, 20)
		Me.Label389.TabIndex = 0
		Me.Label389.Text = "）  （"
		Me.Label389.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label388
		'
		Me.Label388.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label388.Location = New System.Drawing.Point(56, 1084)
		Me.Label388.Name = "Label388"
		Me.Label388.Size = New System.Drawing.Size(168, 20)
		Me.Label388.TabIndex = 0
	End Sub
#End Region
End Class
