Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Label460item
        '
        Me.Label460item.Size = New System.Drawing.Size(16, 13)
        Me.Label460item.TabIndex = 0
        Me.Label460item.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label450item
        '
        Me.Label450item.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Item"))
        Me.Label450item.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label450item.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label450item.Location = New System.Drawing.Point(112, 8)
        Me.Label450item.Name = "Label450item"
        Me.Label450item.Size = New System.Drawing.Size(16, 13)
        Me.Label450item.TabIndex = 0
        Me.Label450item.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataView34_1
        '
        Me.DataView34_1.Table = Me.dsShinseikun._Table34_1
        '
        'Label400item
        '
        Me.Label400item.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Item"))
        Me.Label400item.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label400item.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label400item.Location = New System.Drawing.Point(56, 8)
        Me.Label400item.Name = "Label400item"
        Me.Label400item.Size = New System.Drawing.Size(16, 13)
        Me.Label400item.TabIndex = 0
        Me.Label400item.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataView34
        '
        Me.DataView34.Table = Me.dsShinseikun.Table34
        '
        'Label460idx
        '
        Me.Label460idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "HousingID"))
        Me.Label460idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label460idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label460idx.Location = New System.Drawing.Point(144, 8)
        Me.Label460idx.Name = "Label460idx"
        Me.Label460idx.Size = New System.Drawing.Size(16, 13)
        Me.Label460idx.TabIndex = 0
        Me.Label460idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label450idx
        '
        Me.Label450idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "HousingID"))
        Me.Label450idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label450idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label450idx.Location = New System.Drawing.Point(88, 8)
        Me.Label450idx.Name = "Label450idx"
        Me.Label450idx.Size = New System.Drawing.Size(16, 13)
        Me.Label450idx.TabIndex = 0
        Me.Label450idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label417
        '
        Me.Label417.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label417.Location = New System.Drawing.Point(40, 1020)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(96, 16)
        Me.Label417.TabIndex = 0
        Me.Label417.Text = "備　　　　　　考"
        '
        'Label416
        '
        Me.Label416.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label416.Location = New System.Drawing.Point(40, 904)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(96, 96)
        Me.Label416.TabIndex = 0
        Me.Label416.Text = "建築設備に用いる材料の種類並びにその照合した内容、構造及び施工状況（区画貫通部の処理状況を" &
    "含む。）"
        '
        'Label415
        '
        Me.Label415.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label415.Location = New System.Drawing.Point(40, 825)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(96, 56)
        Me.Label415.TabIndex = 0
        Me.Label415.Text = "開口部に設ける建具の種類及び大きさ"
        '
        'Label414
        '
        Me.Label414.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label414.Location = New System.Drawing.Point(40, 623)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(96, 88)
        Me.Label414.TabIndex = 0
        Me.Label414.Text = "居室の内装の仕上げに用いる建築材料の種別及び当該建築材料を用いる部分の面積"
        '
        'Label413
        '
        Me.Label413.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label413.Location = New System.Drawing.Point(40, 547)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(96, 56)
        Me.Label413.TabIndex = 0
        Me.Label413.Text = "構造耐力上主要な部分の防錆、防腐及び防蟻措置及び状況"
        '
        'Label412
        '
        Me.Label412.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label412.Location = New System.Drawing.Point(40, 463)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(96, 56)
        Me.Label412.TabIndex = 0
        Me.Label412.Text = "建築物の各部分の位置、形状及び大きさ"
        '
        'Label411
        '
        Me.Label411.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label411.Location = New System.Drawing.Point(40, 351)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(96, 88)
        Me.Label411.TabIndex = 0
        Me.Label411.Text = "主要構造部及び主要構造部以外の構造耐力上主要な部分に用いる材料の接合部分の形状等"
        '
        'Label410
        '
        Me.Label410.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label410.Location = New System.Drawing.Point(40, 223)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(96, 112)
        Me.Label410.TabIndex = 0
        Me.Label410.Text = "主要構造部及び主要構造部以外の構造耐力上主要な部分に用いる材料（接合材料を含む。）の種類、品質、形状" &
    "及び寸法"
        '
        'TextBox454
        '
        Me.TextBox454.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox454.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox454.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0906"))
        Me.TextBox454.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox454.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox454.Location = New System.Drawing.Point(544, 900)
        Me.TextBox454.MaxLength = 48
        Me.TextBox454.Multiline = True
        Me.TextBox454.Name = "TextBox454"
        Me.TextBox454.Size = New System.Drawing.Size(78, 104)
        Me.TextBox454.TabIndex = 454
        Me.TextBox454.Text = ""
        '
        'TextBox453
        '
        Me.TextBox453.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox453.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox453.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0905"))
        Me.TextBox453.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox453.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox453.Location = New System.Drawing.Point(466, 900)
        Me.TextBox453.MaxLength = 40
        Me.TextBox453.Multiline = True
        Me.TextBox453.Name = "TextBox453"
        Me.TextBox453.Size = New System.Drawing.Size(66, 104)
        Me.TextBox453.TabIndex = 453
        Me.TextBox453.Text = ""
        '
        'TextBox452
        '
        Me.TextBox452.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox452.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox452.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0904"))
        Me.TextBox452.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox452.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox452.Location = New System.Drawing.Point(376, 900)
        Me.TextBox452.MaxLength = 48
        Me.TextBox452.Multiline = True
        Me.TextBox452.Name = "TextBox452"
        Me.TextBox452.Size = New System.Drawing.Size(78, 104)
        Me.TextBox452.TabIndex = 452
        Me.TextBox452.Text = ""
        '
        'TextBox451
        '
        Me.TextBox451.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox451.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox451.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0903"))
        Me.TextBox451.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox451.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox451.Location = New System.Drawing.Point(298, 900)
        Me.TextBox451.MaxLength = 40
        Me.TextBox451.Multiline = True
        Me.TextBox451.Name = "TextBox451"
        Me.TextBox451.Size = New System.Drawing.Size(66, 104)
        Me.TextBox451.TabIndex = 451
        Me.TextBox451.Text = ""
        '
        'TextBox450
        '
        Me.TextBox450.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox450.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox450.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0902"))
        Me.TextBox450.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox450.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox450.Location = New System.Drawing.Point(220, 900)
        Me.TextBox450.MaxLength = 40
        Me.TextBox450.Multiline = True
        Me.TextBox450.Name = "TextBox450"
        Me.TextBox450.Size = New System.Drawing.Size(66, 104)
        Me.TextBox450.TabIndex = 450
        Me.TextBox450.Text = ""
        '
        'TextBox448
        '
        Me.TextBox448.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox448.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox448.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0806"))
        Me.TextBox448.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox448.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox448.Location = New System.Drawing.Point(544, 819)
        Me.TextBox448.MaxLength = 30
        Me.TextBox448.Multiline = True
        Me.TextBox448.Name = "TextBox448"
        Me.TextBox448.Size = New System.Drawing.Size(78, 72)
        Me.TextBox448.TabIndex = 448
        Me.TextBox448.Text = ""
        '
        'TextBox447
        '
        Me.TextBox447.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox447.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox447.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0805"))
        Me.TextBox447.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox447.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox447.Location = New System.Drawing.Point(466, 819)
        Me.TextBox447.MaxLength = 25
        Me.TextBox447.Multiline = True
        Me.TextBox447.Name = "TextBox447"
        Me.TextBox447.Size = New System.Drawing.Size(66, 72)
        Me.TextBox447.TabIndex = 447
        Me.TextBox447.Text = ""
        '
        'TextBox446
        '
        Me.TextBox446.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox446.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox446.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0804"))
        Me.TextBox446.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox446.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox446.Location = New System.Drawing.Point(376, 819)
        Me.TextBox446.MaxLength = 30
        Me.TextBox446.Multiline = True
        Me.TextBox446.Name = "TextBox446"
        Me.TextBox446.Size = New System.Drawing.Size(78, 72)
        Me.TextBox446.TabIndex = 446
        Me.TextBox446.Text = ""
        '
        'TextBox445
        '
        Me.TextBox445.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox445.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox445.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0803"))
        Me.TextBox445.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox445.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox445.Location = New System.Drawing.Point(298, 819)
        Me.TextBox445.MaxLength = 25
        Me.TextBox445.Multiline = True
        Me.TextBox445.Name = "TextBox445"
        Me.TextBox445.Size = New System.Drawing.Size(66, 72)
        Me.TextBox445.TabIndex = 445
        Me.TextBox445.Text = ""
        '
        'TextBox444
        '
        Me.TextBox444.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox444.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox444.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0802"))
        Me.TextBox444.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox444.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox444.Location = New System.Drawing.Point(220, 819)
        Me.TextBox444.MaxLength = 25
        Me.TextBox444.Multiline = True
        Me.TextBox444.Name = "TextBox444"
        Me.TextBox444.Size = New System.Drawing.Size(66, 72)
        Me.TextBox444.TabIndex = 444
        Me.TextBox444.Text = ""
        '
        'TextBox443
        '
        Me.TextBox443.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox443.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox443.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0801"))
        Me.TextBox443.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox443.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox443.Location = New System.Drawing.Point(142, 819)
        Me.TextBox443.MaxLength = 25
        Me.TextBox443.Multiline = True
        Me.TextBox443.Name = "TextBox443"
        Me.TextBox443.Size = New System.Drawing.Size(66, 72)
        Me.TextBox443.TabIndex = 443
        Me.TextBox443.Text = ""
        '
        'TextBox436
        '
        Me.TextBox436.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox436.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox436.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0606"))
        Me.TextBox436.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox436.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox436.Location = New System.Drawing.Point(544, 617)
        Me.TextBox436.MaxLength = 42
        Me.TextBox436.Multiline = True
        Me.TextBox436.Name = "TextBox436"
        Me.TextBox436.Size = New System.Drawing.Size(78, 92)
        Me.TextBox436.TabIndex = 436
        Me.TextBox436.Text = ""
        '
        'TextBox435
        '
        Me.TextBox435.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox435.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox435.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0605"))
        Me.TextBox435.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox435.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox435.Location = New System.Drawing.Point(466, 617)
        Me.TextBox435.MaxLength = 35
        Me.TextBox435.Multiline = True
        Me.TextBox435.Name = "TextBox435"
        Me.TextBox435.Size = New System.Drawing.Size(66, 92)
        Me.TextBox435.TabIndex = 435
        Me.TextBox435.Text = ""
        '
        'TextBox434
        '
        Me.TextBox434.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox434.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox434.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0604"))
        Me.TextBox434.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox434.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox434.Location = New System.Drawing.Point(376, 617)
        Me.TextBox434.MaxLength = 42
        Me.TextBox434.Multiline = True
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.Size = New System.Drawing.Size(78, 92)
        Me.TextBox434.TabIndex = 434
        Me.TextBox434.Text = ""
        '
        'TextBox433
        '
        Me.TextBox433.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox433.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox433.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0603"))
        Me.TextBox433.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox433.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox433.Location = New System.Drawing.Point(298, 617)
        Me.TextBox433.MaxLength = 35
        Me.TextBox433.Multiline = True
        Me.TextBox433.Name = "TextBox433"
        Me.TextBox433.Size = New System.Drawing.Size(66, 92)
        Me.TextBox433.TabIndex = 433
        Me.TextBox433.Text = ""
        '
        'TextBox432
        '
        Me.TextBox432.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox432.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox432.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0602"))
        Me.TextBox432.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox432.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox432.Location = New System.Drawing.Point(220, 617)
        Me.TextBox432.MaxLength = 35
        Me.TextBox432.Multiline = True
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox432.Size = New System.Drawing.Size(66, 92)
        Me.TextBox432.TabIndex = 432
        Me.TextBox432.Text = ""
        '
        'TextBox431
        '
        Me.TextBox431.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox431.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox431.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0601"))
        Me.TextBox431.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox431.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox431.Location = New System.Drawing.Point(142, 617)
        Me.TextBox431.MaxLength = 35
        Me.TextBox431.Multiline = True
        Me.TextBox431.Name = "TextBox431"
        Me.TextBox431.Size = New System.Drawing.Size(66, 92)
        Me.TextBox431.TabIndex = 431
        Me.TextBox431.Text = ""
        '
        'TextBox430
        '
        Me.TextBox430.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox430.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox430.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0506"))
        Me.TextBox430.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox430.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox430.Location = New System.Drawing.Point(544, 536)
        Me.TextBox430.MaxLength = 30
        Me.TextBox430.Multiline = True
        Me.TextBox430.Name = "TextBox430"
        Me.TextBox430.Size = New System.Drawing.Size(78, 72)
        Me.TextBox430.TabIndex = 430
        Me.TextBox430.Text = ""
        '
        'TextBox429
        '
        Me.TextBox429.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox429.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox429.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0505"))
        Me.TextBox429.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox429.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox429.Location = New System.Drawing.Point(466, 536)
        Me.TextBox429.MaxLength = 25
        Me.TextBox429.Multiline = True
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.Size = New System.Drawing.Size(66, 72)
        Me.TextBox429.TabIndex = 429
        Me.TextBox429.Text = ""
        '
        'TextBox428
        '
        Me.TextBox428.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox428.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox428.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0504"))
        Me.TextBox428.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox428.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox428.Location = New System.Drawing.Point(376, 536)
        Me.TextBox428.MaxLength = 30
        Me.TextBox428.Multiline = True
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox428.Size = New System.Drawing.Size(78, 72)
        Me.TextBox428.TabIndex = 428
        Me.TextBox428.Text = ""
        '
        'TextBox427
        '
        Me.TextBox427.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox427.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox427.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0503"))
        Me.TextBox427.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox427.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox427.Location = New System.Drawing.Point(298, 536)
        Me.TextBox427.MaxLength = 25
        Me.TextBox427.Multiline = True
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox427.Size = New System.Drawing.Size(66, 72)
        Me.TextBox427.TabIndex = 427
        Me.TextBox427.Text = ""
        '
        'TextBox426
        '
        Me.TextBox426.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox426.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox426.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0502"))
        Me.TextBox426.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox426.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox426.Location = New System.Drawing.Point(220, 536)
        Me.TextBox426.MaxLength = 25
        Me.TextBox426.Multiline = True
        Me.TextBox426.Name = "TextBox426"
        Me.TextBox426.Size = New System.Drawing.Size(66, 72)
        Me.TextBox426.TabIndex = 426
        Me.TextBox426.Text = ""
        '
        'TextBox425
        '
        Me.TextBox425.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox425.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox425.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0501"))
        Me.TextBox425.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox425.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox425.Location = New System.Drawing.Point(142, 536)
        Me.TextBox425.MaxLength = 25
        Me.TextBox425.Multiline = True
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.Size = New System.Drawing.Size(66, 72)
        Me.TextBox425.TabIndex = 425
        Me.TextBox425.Text = ""
        '
        'TextBox424
        '
        Me.TextBox424.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox424.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox424.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0406"))
        Me.TextBox424.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox424.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox424.Location = New System.Drawing.Point(544, 455)
        Me.TextBox424.MaxLength = 30
        Me.TextBox424.Multiline = True
        Me.TextBox424.Name = "TextBox424"
        Me.TextBox424.Size = New System.Drawing.Size(78, 72)
        Me.TextBox424.TabIndex = 424
        Me.TextBox424.Text = ""
        '
        'TextBox423
        '
        Me.TextBox423.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox423.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox423.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0405"))
        Me.TextBox423.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox423.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox423.Location = New System.Drawing.Point(466, 455)
        Me.TextBox423.MaxLength = 25
        Me.TextBox423.Multiline = True
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.Size = New System.Drawing.Size(66, 72)
        Me.TextBox423.TabIndex = 423
        Me.TextBox423.Text = ""
        '
        'TextBox422
        '
        Me.TextBox422.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox422.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox422.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0404"))
        Me.TextBox422.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox422.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox422.Location = New System.Drawing.Point(376, 455)
        Me.TextBox422.MaxLength = 30
        Me.TextBox422.Multiline = True
        Me.TextBox422.Name = "TextBox422"
        Me.TextBox422.Size = New System.Drawing.Size(78, 72)
        Me.TextBox422.TabIndex = 422
        Me.TextBox422.Text = ""
        '
        'TextBox421
        '
        Me.TextBox421.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox421.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox421.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0403"))
        Me.TextBox421.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox421.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox421.Location = New System.Drawing.Point(298, 455)
        Me.TextBox421.MaxLength = 25
        Me.TextBox421.Multiline = True
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.Size = New System.Drawing.Size(66, 72)
        Me.TextBox421.TabIndex = 421
        Me.TextBox421.Text = ""
        '
        'TextBox420
        '
        Me.TextBox420.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox420.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox420.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0402"))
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
        Me.TextBox419.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_1, "Situation0401"))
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
        Me.TextBox418.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0306"))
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
        Me.TextBox417.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0305"))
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
        Me.TextBox416.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0304"))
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
        Me.TextBox415.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0303"))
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
        Me.TextBox414.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0302"))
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
        Me.TextBox412.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0206"))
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
        Me.TextBox411.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0205"))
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
        Me.TextBox410.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34, "Situation0204"))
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
    End Sub

End Class
