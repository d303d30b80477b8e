Partial Public Class AppliForm06
    Inherits System.Windows.Forms.Form

    '* FormDesigner で必要です。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart24()
        '
        'TextBox3088
        '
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
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(56, 1084)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(168, 20)
        Me.Label114.TabIndex = 0
        Me.Label114.Text = "【ﾛ.階　　数】　　　　 地上     （"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label387
        '
        Me.Label387.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label387.Location = New System.Drawing.Point(444, 1064)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(30, 20)
        Me.Label387.TabIndex = 0
        Me.Label387.Text = "） ｍ"
        Me.Label387.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(320, 1064)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(32, 20)
        Me.Label115.TabIndex = 0
        Me.Label115.Text = "）  （"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(56, 1064)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(168, 20)
        Me.Label116.TabIndex = 0
        Me.Label116.Text = "【ｲ.最高の高さ】　　　　　　　　（"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label433
        '
        Me.Label433.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label433.Location = New System.Drawing.Point(32, 1040)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(432, 20)
        Me.Label433.TabIndex = 0
        Me.Label433.Text = "【13.建築物の高さ等】　　　　　　　（申請に係る建築物）　（他の建築物　　　　 ）"
        Me.Label433.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox313
        '
        Me.PictureBox313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox313.Location = New System.Drawing.Point(32, 1036)
        Me.PictureBox313.Name = "PictureBox313"
        Me.PictureBox313.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox313.TabIndex = 377
        Me.PictureBox313.TabStop = False
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.Location = New System.Drawing.Point(56, 1012)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(200, 20)
        Me.Label117.TabIndex = 0
        Me.Label117.Text = "【ﾛ.同一敷地内の他の建築物の数】"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.Location = New System.Drawing.Point(32, 968)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(104, 20)
        Me.Label118.TabIndex = 0
        Me.Label118.Text = "【12.建築物の数】"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label432
        '
        Me.Label432.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label432.Location = New System.Drawing.Point(56, 992)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(160, 20)
        Me.Label432.TabIndex = 0
        Me.Label432.Text = "【ｲ.申請に係る建築物の数】"
        Me.Label432.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox312
        '
        Me.PictureBox312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox312.Location = New System.Drawing.Point(32, 964)
        Me.PictureBox312.Name = "PictureBox312"
        Me.PictureBox312.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox312.TabIndex = 371
        Me.PictureBox312.TabStop = False
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.Location = New System.Drawing.Point(56, 940)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(72, 20)
        Me.Label119.TabIndex = 0
        Me.Label119.Text = "【ﾄ.容積率】"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(56, 920)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(80, 20)
        Me.Label120.TabIndex = 0
        Me.Label120.Text = "【ﾍ.延べ面積】"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(211, 860)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(8, 20)
        Me.Label121.TabIndex = 0
        Me.Label121.Text = "（"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(536, 900)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(30, 20)
        Me.Label122.TabIndex = 0
        Me.Label122.Text = "） ㎡"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.Location = New System.Drawing.Point(420, 900)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(32, 20)
        Me.Label123.TabIndex = 0
        Me.Label123.Text = "）　 （"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.Location = New System.Drawing.Point(306, 900)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(32, 20)
        Me.Label124.TabIndex = 0
        Me.Label124.Text = "）　 （"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.Location = New System.Drawing.Point(56, 900)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(168, 20)
        Me.Label125.TabIndex = 0
        Me.Label125.Text = "【ﾎ.住宅の部分】　　　　　     （"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(536, 880)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(30, 20)
        Me.Label126.TabIndex = 0
        Me.Label126.Text = "） ㎡"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.Location = New System.Drawing.Point(420, 880)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(32, 20)
        Me.Label127.TabIndex = 0
        Me.Label127.Text = "）　 （"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.Location = New System.Drawing.Point(306, 880)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(32, 20)
        Me.Label128.TabIndex = 0
        Me.Label128.Text = "）　 （"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(56, 880)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(168, 20)
        Me.Label129.TabIndex = 0
        Me.Label129.Text = "【ﾆ.自動車車庫等の部分】　 （"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.Location = New System.Drawing.Point(536, 860)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(30, 20)
        Me.Label130.TabIndex = 0
        Me.Label130.Text = "） ㎡"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.Location = New System.Drawing.Point(420, 860)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(32, 20)
        Me.Label131.TabIndex = 0
        Me.Label131.Text = "）　 （"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.Location = New System.Drawing.Point(306, 860)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(32, 20)
        Me.Label132.TabIndex = 0
        Me.Label132.Text = "）　 （"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.Location = New System.Drawing.Point(56, 840)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(216, 20)
        Me.Label133.TabIndex = 0
        Me.Label133.Text = "【ﾊ.共同住宅の共用の廊下等の部分】"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.Location = New System.Drawing.Point(536, 820)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(30, 20)
        Me.Label134.TabIndex = 0
        Me.Label134.Text = "） ㎡"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(420, 820)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(32, 20)
        Me.Label135.TabIndex = 0
        Me.Label135.Text = "）　 （"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label136.Location = New System.Drawing.Point(306, 820)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(32, 20)
        Me.Label136.TabIndex = 0
        Me.Label136.Text = "）　 （"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label137
        '
        Me.Label137.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label137.Location = New System.Drawing.Point(56, 820)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(168, 20)
        Me.Label137.TabIndex = 0
        Me.Label137.Text = "【ﾛ.地階の住宅の部分】　     （"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Me.Label138.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.Location = New System.Drawing.Point(536, 800)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(30, 20)
        Me.Label138.TabIndex = 0
        Me.Label138.Text = "） ㎡"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.Location = New System.Drawing.Point(420, 800)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(32, 20)
        Me.Label139.TabIndex = 0
        Me.Label139.Text = "）　 （"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label140
        '
        Me.Label140.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label140.Location = New System.Drawing.Point(306, 800)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(32, 20)
        Me.Label140.TabIndex = 0
        Me.Label140.Text = "）　 （"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label141.Location = New System.Drawing.Point(56, 800)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(168, 20)
        Me.Label141.TabIndex = 0
        Me.Label141.Text = "【ｲ.建築物全体】　　　　　　   （"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label142.Location = New System.Drawing.Point(32, 776)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(528, 20)
        Me.Label142.TabIndex = 0
        Me.Label142.Text = "【11.延べ面積】　　　　　　　　　　　（申請部分　      ）　 （申請以外の部分）　 （合計　　　　　　　）"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox311
        '
        Me.PictureBox311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox311.Location = New System.Drawing.Point(32, 772)
        Me.PictureBox311.Name = "PictureBox311"
        Me.PictureBox311.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox311.TabIndex = 329
        Me.PictureBox311.TabStop = False
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label143.Location = New System.Drawing.Point(56, 748)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(80, 20)
        Me.Label143.TabIndex = 0
        Me.Label143.Text = "【ﾛ.建ぺい率】"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.Location = New System.Drawing.Point(496, 728)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(30, 20)
        Me.Label144.TabIndex = 0
        Me.Label144.Text = "） ㎡"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label145
        '
        Me.Label145.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label145.Location = New System.Drawing.Point(382, 728)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(32, 20)
        Me.Label145.TabIndex = 0
        Me.Label145.Text = "）　 （"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label146
        '
        Me.Label146.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label146.Location = New System.Drawing.Point(266, 728)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(32, 20)
        Me.Label146.TabIndex = 0
        Me.Label146.Text = "）　 （"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label147
        '
        Me.Label147.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label147.Location = New System.Drawing.Point(56, 728)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(128, 20)
        Me.Label147.TabIndex = 0
        Me.Label147.Text = "【ｲ.建築面積】　　　　（"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label148
        '
        Me.Label148.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label148.Location = New System.Drawing.Point(32, 704)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(480, 20)
        Me.Label148.TabIndex = 0
        Me.Label148.Text = "【10.建築面積】　　　　　　（申請部分　　     ）　（申請以外の部分）　 （合計　　　　　　　）"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox310
        '
        Me.PictureBox310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox310.Location = New System.Drawing.Point(32, 700)
        Me.PictureBox310.Name = "PictureBox310"
        Me.PictureBox310.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox310.TabIndex = 316
        Me.PictureBox310.TabStop = False
        '
        'CheckBox3051
        '
        Me.CheckBox3051.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3051.Location = New System.Drawing.Point(504, 676)
        Me.CheckBox3051.Name = "CheckBox3051"
        Me.CheckBox3051.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox3051.TabIndex = 3051
        Me.CheckBox3051.TabStop = False
        Me.CheckBox3051.Text = "大規模の模様替"
        '
        'CheckBox3050
        '
        Me.CheckBox3050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3050.Location = New System.Drawing.Point(392, 676)
        Me.CheckBox3050.Name = "CheckBox3050"
        Me.CheckBox3050.Size = New System.Drawing.Size(104, 20)
        Me.CheckBox3050.TabIndex = 3050
        Me.CheckBox3050.TabStop = False
        Me.CheckBox3050.Text = "大規模の修繕"
        '
        'CheckBox3049
        '
        Me.CheckBox3049.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3049.Location = New System.Drawing.Point(304, 676)
        Me.CheckBox3049.Name = "CheckBox3049"
        Me.CheckBox3049.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox3049.TabIndex = 3049
        Me.CheckBox3049.TabStop = False
        Me.CheckBox3049.Text = "用途変更"
        '
        'CheckBox3045
        '
        Me.CheckBox3045.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3045.Location = New System.Drawing.Point(48, 676)
        Me.CheckBox3045.Name = "CheckBox3045"
        Me.CheckBox3045.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox3045.TabIndex = 3045
        Me.CheckBox3045.TabStop = False
        Me.CheckBox3045.Text = "新築"
        '
        'CheckBox3048
        '
        Me.CheckBox3048.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3048.Location = New System.Drawing.Point(240, 676)
        Me.CheckBox3048.Name = "CheckBox3048"
        Me.CheckBox3048.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox3048.TabIndex = 3048
        Me.CheckBox3048.TabStop = False
        Me.CheckBox3048.Text = "移転"
        '
        'CheckBox3047
        '
        Me.CheckBox3047.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3047.Location = New System.Drawing.Point(176, 676)
        Me.CheckBox3047.Name = "CheckBox3047"
        Me.CheckBox3047.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox3047.TabIndex = 3047
        Me.CheckBox3047.TabStop = False
        Me.CheckBox3047.Text = "改築"
        '
        'CheckBox3046
        '
        Me.CheckBox3046.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3046.Location = New System.Drawing.Point(112, 676)
        Me.CheckBox3046.Name = "CheckBox3046"
        Me.CheckBox3046.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox3046.TabIndex = 3046
        Me.CheckBox3046.TabStop = False
        Me.CheckBox3046.Text = "増築"
        '
        'Label149
        '
        Me.Label149.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label149.Location = New System.Drawing.Point(32, 652)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(88, 20)
        Me.Label149.TabIndex = 0
        Me.Label149.Text = "【9.工事種別】"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox309
        '
        Me.PictureBox309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox309.Location = New System.Drawing.Point(32, 644)
        Me.PictureBox309.Name = "PictureBox309"
        Me.PictureBox309.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox309.TabIndex = 307
        Me.PictureBox309.TabStop = False
        '
        'Label500
        '
        Me.Label500.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label500.Location = New System.Drawing.Point(236, 620)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(8, 20)
        Me.Label500.TabIndex = 0
        Me.Label500.Text = "）"
        Me.Label500.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label150
        '
        Me.Label150.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label150.Location = New System.Drawing.Point(144, 620)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(40, 20)
        Me.Label150.TabIndex = 0
        Me.Label150.Text = "（区分"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label151.Location = New System.Drawing.Point(32, 620)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(88, 20)
        Me.Label151.TabIndex = 0
        Me.Label151.Text = "【8.主要用途】"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox308
        '
        Me.PictureBox308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox308.Location = New System.Drawing.Point(32, 612)
        Me.PictureBox308.Name = "PictureBox308"
        Me.PictureBox308.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox308.TabIndex = 301
        Me.PictureBox308.TabStop = False
        '
        'TextBox3042
        '
        Me.TextBox3042.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3042.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3042.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SiteAreaNote"))
        Me.TextBox3042.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3042.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox3042.Location = New System.Drawing.Point(184, 588)
        Me.TextBox3042.MaxLength = 40
        Me.TextBox3042.Name = "TextBox3042"
        Me.TextBox3042.Size = New System.Drawing.Size(376, 20)
        Me.TextBox3042.TabIndex = 3042
        Me.TextBox3042.Text = ""
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label152.Location = New System.Drawing.Point(56, 588)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(80, 20)
        Me.Label152.TabIndex = 0
        Me.Label152.Text = "【ﾁ.備　　考】"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Me.Label153.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label153.Location = New System.Drawing.Point(484, 568)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(16, 20)
        Me.Label153.TabIndex = 0
        Me.Label153.Text = "％"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label154
        '
        Me.Label154.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label154.Location = New System.Drawing.Point(484, 548)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(16, 20)
        Me.Label154.TabIndex = 0
        Me.Label154.Text = "％"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label155
        '
        Me.Label155.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub
End Class
