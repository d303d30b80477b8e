Option Explicit On
Option Strict On

Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.ComboBox312.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox312.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "BonderName"))
        Me.ComboBox312.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox312.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox312.ItemHeight = 13
        Me.ComboBox312.Location = New System.Drawing.Point(208, 332)
        Me.ComboBox312.MaxLength = 6
        Me.ComboBox312.Name = "ComboBox312"
        Me.ComboBox312.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox312.TabIndex = 312
        '
        'Label300item
        '
        Me.Label300item.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Item"))
        Me.Label300item.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label300item.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label300item.Location = New System.Drawing.Point(72, 8)
        Me.Label300item.Name = "Label300item"
        Me.Label300item.Size = New System.Drawing.Size(16, 13)
        Me.Label300item.TabIndex = 0
        Me.Label300item.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox313
        '
        Me.PictureBox313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox313.Location = New System.Drawing.Point(32, 816)
        Me.PictureBox313.Name = "PictureBox313"
        Me.PictureBox313.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox313.TabIndex = 648
        Me.PictureBox313.TabStop = False
        '
        'Label385
        '
        Me.Label385.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label385.Location = New System.Drawing.Point(32, 792)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(88, 20)
        Me.Label385.TabIndex = 0
        Me.Label385.Text = "【12.備　　考】"
        Me.Label385.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label383
        '
        Me.Label383.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label383.Location = New System.Drawing.Point(56, 740)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(184, 20)
        Me.Label383.TabIndex = 0
        Me.Label383.Text = "【ｲ.変更された設計図書の種類】"
        Me.Label383.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label384
        '
        Me.Label384.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label384.Location = New System.Drawing.Point(56, 760)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(96, 20)
        Me.Label384.TabIndex = 0
        Me.Label384.Text = "【ﾛ.変更の概要】"
        Me.Label384.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label382
        '
        Me.Label382.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label382.Location = New System.Drawing.Point(32, 720)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(208, 20)
        Me.Label382.TabIndex = 0
        Me.Label382.Text = "【11.確認以降の軽微な変更の概要】"
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label381
        '
        Me.Label381.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label381.Location = New System.Drawing.Point(112, 688)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(80, 20)
        Me.Label381.TabIndex = 0
        Me.Label381.Text = "予定年月日】"
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label377
        '
        Me.Label377.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label377.Location = New System.Drawing.Point(468, 672)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(32, 20)
        Me.Label377.TabIndex = 0
        Me.Label377.Text = "平成"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label380
        '
        Me.Label380.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label380.Location = New System.Drawing.Point(608, 672)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(28, 20)
        Me.Label380.TabIndex = 0
        Me.Label380.Text = "日)"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label379
        '
        Me.Label379.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label379.Location = New System.Drawing.Point(566, 672)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(16, 20)
        Me.Label379.TabIndex = 0
        Me.Label379.Text = "月"
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label378
        '
        Me.Label378.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label378.Location = New System.Drawing.Point(524, 672)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(16, 20)
        Me.Label378.TabIndex = 0
        Me.Label378.Text = "年"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label373
        '
        Me.Label373.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label373.Location = New System.Drawing.Point(196, 672)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(12, 20)
        Me.Label373.TabIndex = 0
        Me.Label373.Text = "("
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label376
        '
        Me.Label376.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label376.Location = New System.Drawing.Point(388, 672)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(36, 20)
        Me.Label376.TabIndex = 0
        Me.Label376.Text = "日) ("
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label375
        '
        Me.Label375.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label375.Location = New System.Drawing.Point(346, 672)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(16, 20)
        Me.Label375.TabIndex = 0
        Me.Label375.Text = "月"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label374
        '
        Me.Label374.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label374.Location = New System.Drawing.Point(304, 672)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(16, 20)
        Me.Label374.TabIndex = 0
        Me.Label374.Text = "年"
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox339
        '
        Me.ComboBox339.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox339.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox339.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec02Num2"))
        Me.ComboBox339.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox339.Location = New System.Drawing.Point(496, 632)
        Me.ComboBox339.MaxLength = 2
        Me.ComboBox339.Name = "ComboBox339"
        Me.ComboBox339.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox339.TabIndex = 339
        '
        'ComboBox338
        '
        Me.ComboBox338.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox338.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox338.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec02Num1"))
        Me.ComboBox338.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox338.Location = New System.Drawing.Point(280, 632)
        Me.ComboBox338.MaxLength = 2
        Me.ComboBox338.Name = "ComboBox338"
        Me.ComboBox338.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox338.TabIndex = 338
        '
        'Label370
        '
        Me.Label370.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label370.Location = New System.Drawing.Point(544, 632)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(32, 20)
        Me.Label370.TabIndex = 0
        Me.Label370.Text = "回）"
        Me.Label370.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label369
        '
        Me.Label369.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label369.Location = New System.Drawing.Point(464, 632)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(32, 20)
        Me.Label369.TabIndex = 0
        Me.Label369.Text = "（第"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label372
        '
        Me.Label372.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label372.Location = New System.Drawing.Point(56, 672)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(136, 20)
        Me.Label372.TabIndex = 0
        Me.Label372.Text = "【ﾛ.特定工程工事終了"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label371
        '
        Me.Label371.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label371.Location = New System.Drawing.Point(56, 652)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(88, 20)
        Me.Label371.TabIndex = 0
        Me.Label371.Text = "【ｲ.特定工程】"
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label368
        '
        Me.Label368.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label368.Location = New System.Drawing.Point(328, 632)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(32, 20)
        Me.Label368.TabIndex = 0
        Me.Label368.Text = "回）"
        Me.Label368.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label367
        '
        Me.Label367.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label367.Location = New System.Drawing.Point(248, 632)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(32, 20)
        Me.Label367.TabIndex = 0
        Me.Label367.Text = "（第"
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label366
        '
        Me.Label366.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label366.Location = New System.Drawing.Point(32, 632)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(184, 20)
        Me.Label366.TabIndex = 0
        Me.Label366.Text = "【10.今回申請以降の中間検査】"
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button307
        '
        Me.Button307.BackColor = System.Drawing.Color.Silver
        Me.Button307.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button307.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button307.Location = New System.Drawing.Point(408, 652)
        Me.Button307.Name = "Button307"
        Me.Button307.Size = New System.Drawing.Size(40, 20)
        Me.Button307.TabIndex = 0
        Me.Button307.TabStop = False
        Me.Button307.Text = "選択"
        '
        'Button306
        '
        Me.Button306.BackColor = System.Drawing.Color.Silver
        Me.Button306.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button306.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button306.Location = New System.Drawing.Point(168, 652)
        Me.Button306.Name = "Button306"
        Me.Button306.Size = New System.Drawing.Size(40, 20)
        Me.Button306.TabIndex = 0
        Me.Button306.TabStop = False
        Me.Button306.Text = "選択"
        '
        'Label356
        '
        Me.Label356.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label356.Location = New System.Drawing.Point(584, 580)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(8, 20)
        Me.Label356.TabIndex = 0
        Me.Label356.Text = ")"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label351
        '
        Me.Label351.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label351.Location = New System.Drawing.Point(584, 560)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(8, 20)
        Me.Label351.TabIndex = 0
        Me.Label351.Text = ")"
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label354
        '
        Me.Label354.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label354.Location = New System.Drawing.Point(360, 580)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(8, 20)
        Me.Label354.TabIndex = 0
        Me.Label354.Text = ")"
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label355
        '
        Me.Label355.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label355.Location = New System.Drawing.Point(456, 580)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(8, 20)
        Me.Label355.TabIndex = 0
        Me.Label355.Text = "("
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label350
        '
        Me.Label350.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label350.Location = New System.Drawing.Point(456, 560)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(8, 20)
        Me.Label350.TabIndex = 0
        Me.Label350.Text = "("
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label353
        '
        Me.Label353.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label353.Location = New System.Drawing.Point(232, 580)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(8, 20)
        Me.Label353.TabIndex = 0
        Me.Label353.Text = "("
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label349
        '
        Me.Label349.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label349.Location = New System.Drawing.Point(360, 560)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(8, 20)
        Me.Label349.TabIndex = 0
        Me.Label349.Text = ")"
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label348
        '
        Me.Label348.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label348.Location = New System.Drawing.Point(232, 560)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(8, 20)
        Me.Label348.TabIndex = 0
        Me.Label348.Text = "("
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label362
        '
        Me.Label362.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label362.Location = New System.Drawing.Point(468, 600)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(32, 20)
        Me.Label362.TabIndex = 0
        Me.Label362.Text = "平成"
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label365
        '
        Me.Label365.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label365.Location = New System.Drawing.Point(608, 600)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(28, 20)
        Me.Label365.TabIndex = 0
        Me.Label365.Text = "日)"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label364
        '
        Me.Label364.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label364.Location = New System.Drawing.Point(566, 600)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(16, 20)
        Me.Label364.TabIndex = 0
        Me.Label364.Text = "月"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label363
        '
        Me.Label363.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label363.Location = New System.Drawing.Point(524, 600)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(16, 20)
        Me.Label363.TabIndex = 0
        Me.Label363.Text = "年"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label358
        '
        Me.Label358.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label358.Location = New System.Drawing.Point(196, 600)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(12, 20)
        Me.Label358.TabIndex = 0
        Me.Label358.Text = "("
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label361
        '
        Me.Label361.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label361.Location = New System.Drawing.Point(388, 600)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(36, 20)
        Me.Label361.TabIndex = 0
        Me.Label361.Text = "日) ("
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label360
        '
        Me.Label360.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label360.Location = New System.Drawing.Point(346, 600)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(16, 20)
        Me.Label360.TabIndex = 0
        Me.Label360.Text = "月"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label359
        '
        Me.Label359.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label359.Location = New System.Drawing.Point(304, 600)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(16, 20)
        Me.Label359.TabIndex = 0
        Me.Label359.Text = "年"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox325
        '
        Me.ComboBox325.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox325.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox325.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec01Num2"))
        Me.ComboBox325.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox325.Location = New System.Drawing.Point(496, 520)
        Me.ComboBox325.MaxLength = 2
        Me.ComboBox325.Name = "ComboBox325"
        Me.ComboBox325.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox325.TabIndex = 325
        '
        'ComboBox324
        '
        Me.ComboBox324.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox324.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox324.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec01Num1"))
        Me.ComboBox324.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox324.Location = New System.Drawing.Point(280, 520)
        Me.ComboBox324.MaxLength = 2
        Me.ComboBox324.Name = "ComboBox324"
        Me.ComboBox324.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox324.TabIndex = 324
        '
        'Label345
        '
        Me.Label345.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label345.Location = New System.Drawing.Point(544, 520)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(32, 20)
        Me.Label345.TabIndex = 0
        Me.Label345.Text = "回）"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label344
        '
        Me.Label344.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label344.Location = New System.Drawing.Point(464, 520)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(32, 20)
        Me.Label344.TabIndex = 0
        Me.Label344.Text = "（第"
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label352
        '
        Me.Label352.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label352.Location = New System.Drawing.Point(56, 580)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(152, 20)
        Me.Label352.TabIndex = 0
        Me.Label352.Text = "【ﾊ.中間検査合格証番号】"
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label357
        '
        Me.Label357.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label357.Location = New System.Drawing.Point(56, 600)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(96, 20)
        Me.Label357.TabIndex = 0
        Me.Label357.Text = "【ﾆ.交付年月日】"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label346
        '
        Me.Label346.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label346.Location = New System.Drawing.Point(56, 540)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(88, 20)
        Me.Label346.TabIndex = 0
        Me.Label346.Text = "【ｲ.特定工程】"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label347
        '
        Me.Label347.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label347.Location = New System.Drawing.Point(56, 560)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(168, 20)
        Me.Label347.TabIndex = 0
        Me.Label347.Text = "【ﾛ.中間検査合格証交付者】"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label343
        '
        Me.Label343.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label343.Location = New System.Drawing.Point(328, 520)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(32, 20)
        Me.Label343.TabIndex = 0
        Me.Label343.Text = "回）"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label342
        '
        Me.Label342.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label342.Location = New System.Drawing.Point(248, 520)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(32, 20)
        Me.Label342.TabIndex = 0
        Me.Label342.Text = "（第"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label341
        '
        Me.Label341.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label341.Location = New System.Drawing.Point(32, 520)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(176, 20)
        Me.Label341.TabIndex = 0
        Me.Label341.Text = "【9.今回申請以前の中間検査】"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox309
        '
        Me.PictureBox309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox309.Location = New System.Drawing.Point(32, 512)
        Me.PictureBox309.Name = "PictureBox309"
        Me.PictureBox309.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox309.TabIndex = 573
        Me.PictureBox309.TabStop = False
        '
        'Label340
        '
        Me.Label340.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label340.Location = New System.Drawing.Point(294, 488)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(16, 20)
        Me.Label340.TabIndex = 0
        Me.Label340.Text = "㎡"
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label335
        '
        Me.Label335.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label335.Location = New System.Drawing.Point(274, 468)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(32, 20)
        Me.Label335.TabIndex = 0
        Me.Label335.Text = "平成"
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label338
        '
        Me.Label338.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label338.Location = New System.Drawing.Point(426, 468)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(16, 20)
        Me.Label338.TabIndex = 0
        Me.Label338.Text = "日"
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label337
        '
        Me.Label337.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label337.Location = New System.Drawing.Point(380, 468)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(16, 20)
        Me.Label337.TabIndex = 0
        Me.Label337.Text = "月"
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label336
        '
        Me.Label336.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label336.Location = New System.Drawing.Point(334, 468)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(16, 20)
        Me.Label336.TabIndex = 0
        Me.Label336.Text = "年"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label306
        '
        Me.Label306.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "ConstClass"))
        Me.Label306.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label306.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label306.Location = New System.Drawing.Point(560, 192)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(24, 13)
        Me.Label306.TabIndex = 0
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label339
        '
        Me.Label339.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label339.Location = New System.Drawing.Point(56, 488)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(128, 20)
        Me.Label339.TabIndex = 0
        Me.Label339.Text = "【ﾊ.検査対象床面積】"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label333
        '
        Me.Label333.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label333.Location = New System.Drawing.Point(56, 448)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(88, 20)
        Me.Label333.TabIndex = 0
        Me.Label333.Text = "【ｲ.特定工程】"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label334
        '
        Me.Label334.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label334.Location = New System.Drawing.Point(56, 468)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(176, 20)
        Me.Label334.TabIndex = 0
        Me.Label334.Text = "【ﾛ.特定工程工事終了年月日】"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label332
        '
        Me.Label332.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label332.Location = New System.Drawing.Point(32, 428)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(88, 20)
        Me.Label332.TabIndex = 0
        Me.Label332.Text = "【8.特定工程】"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox308
        '
        Me.PictureBox308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox308.Location = New System.Drawing.Point(32, 420)
        Me.PictureBox308.Name = "PictureBox308"
        Me.PictureBox308.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox308.TabIndex = 557
        Me.PictureBox308.TabStop = False
        '
        'Label328
        '
        Me.Label328.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label328.Location = New System.Drawing.Point(258, 396)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(32, 20)
        Me.Label328.TabIndex = 0
        Me.Label328.Text = "平成"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label323
        '
        Me.Label323.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label323.Location = New System.Drawing.Point(258, 364)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(32, 20)
        Me.Label323.TabIndex = 0
        Me.Label323.Text = "平成"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox306
        '
        Me.PictureBox306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox306.Location = New System.Drawing.Point(32, 356)
        Me.PictureBox306.Name = "PictureBox306"
        Me.PictureBox306.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox306.TabIndex = 554
        Me.PictureBox306.TabStop = False
        '
        'Label303
        '
        Me.Label303.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label303.Location = New System.Drawing.Point(32, 64)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(224, 20)
        Me.Label303.TabIndex = 0
        Me.Label303.Text = "【1.建築場所、設置場所又は築造場所】"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label315
        '
        Me.Label315.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label315.Location = New System.Drawing.Point(344, 268)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(16, 20)
        Me.Label315.TabIndex = 0
        Me.Label315.Text = "号"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label314
        '
        Me.Label314.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label314.Location = New System.Drawing.Point(208, 268)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(16, 20)
        Me.Label314.TabIndex = 0
        Me.Label314.Text = "第"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label317
        '
        Me.Label317.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label317.Location = New System.Drawing.Point(258, 300)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(32, 20)
        Me.Label317.TabIndex = 0
        Me.Label317.Text = "平成"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label320
        '
        Me.Label320.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label320.Location = New System.Drawing.Point(410, 300)
        Me.Label320.Name = "Label320"
    End Sub

End Class
