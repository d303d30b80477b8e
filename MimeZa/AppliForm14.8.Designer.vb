Partial Class AppliForm14
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Label2990
        '
        Me.Label2990.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2990.Location = New System.Drawing.Point(400, 1012)
        Me.Label2990.Name = "Label2990"
        Me.Label2990.Size = New System.Drawing.Size(16, 20)
        Me.Label2990.TabIndex = 0
        Me.Label2990.Text = "日"
        Me.Label2990.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label299
        '
        Me.Label299.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label299.Location = New System.Drawing.Point(354, 1012)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(16, 20)
        Me.Label299.TabIndex = 0
        Me.Label299.Text = "月"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label298
        '
        Me.Label298.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label298.Location = New System.Drawing.Point(308, 1012)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(16, 20)
        Me.Label298.TabIndex = 0
        Me.Label298.Text = "年"
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label297
        '
        Me.Label297.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label297.Location = New System.Drawing.Point(32, 1012)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(160, 20)
        Me.Label297.TabIndex = 0
        Me.Label297.Text = "【13.工事完了予定年月日】"
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox216
        '
        Me.PictureBox216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox216.Location = New System.Drawing.Point(32, 1100)
        Me.PictureBox216.Name = "PictureBox216"
        Me.PictureBox216.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox216.TabIndex = 418
        Me.PictureBox216.TabStop = False
        '
        'Label296
        '
        Me.Label296.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label296.Location = New System.Drawing.Point(400, 980)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(16, 20)
        Me.Label296.TabIndex = 0
        Me.Label296.Text = "日"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label295
        '
        Me.Label295.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label295.Location = New System.Drawing.Point(354, 980)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(16, 20)
        Me.Label295.TabIndex = 0
        Me.Label295.Text = "月"
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label294
        '
        Me.Label294.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label294.Location = New System.Drawing.Point(308, 980)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(16, 20)
        Me.Label294.TabIndex = 0
        Me.Label294.Text = "年"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label293
        '
        Me.Label293.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label293.Location = New System.Drawing.Point(32, 980)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(160, 20)
        Me.Label293.TabIndex = 0
        Me.Label293.Text = "【12.工事着手予定年月日】"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox215
        '
        Me.PictureBox215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox215.Location = New System.Drawing.Point(32, 1068)
        Me.PictureBox215.Name = "PictureBox215"
        Me.PictureBox215.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox215.TabIndex = 410
        Me.PictureBox215.TabStop = False
        '
        'PictureBox214
        '
        Me.PictureBox214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox214.Location = New System.Drawing.Point(32, 1036)
        Me.PictureBox214.Name = "PictureBox214"
        Me.PictureBox214.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox214.TabIndex = 407
        Me.PictureBox214.TabStop = False
        '
        'PictureBox213
        '
        Me.PictureBox213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox213.Location = New System.Drawing.Point(32, 1004)
        Me.PictureBox213.Name = "PictureBox213"
        Me.PictureBox213.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox213.TabIndex = 377
        Me.PictureBox213.TabStop = False
        '
        'TextBox259
        '
        Me.TextBox259.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox259.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox259.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "BuildingOther"))
        Me.TextBox259.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox259.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox259.Location = New System.Drawing.Point(264, 948)
        Me.TextBox259.MaxLength = 2
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New System.Drawing.Size(56, 20)
        Me.TextBox259.TabIndex = 259
        Me.TextBox259.Text = ""
        Me.TextBox259.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox258
        '
        Me.TextBox258.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox258.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox258.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "BuildingNumb"))
        Me.TextBox258.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox258.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox258.Location = New System.Drawing.Point(264, 928)
        Me.TextBox258.MaxLength = 2
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New System.Drawing.Size(56, 20)
        Me.TextBox258.TabIndex = 258
        Me.TextBox258.Text = ""
        Me.TextBox258.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label291
        '
        Me.Label291.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label291.Location = New System.Drawing.Point(56, 948)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(200, 20)
        Me.Label291.TabIndex = 0
        Me.Label291.Text = "【ﾛ.同一敷地内の他の建築物の数】"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label288
        '
        Me.Label288.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label288.Location = New System.Drawing.Point(32, 904)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(104, 20)
        Me.Label288.TabIndex = 0
        Me.Label288.Text = "【11.建築物の数】"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label289
        '
        Me.Label289.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label289.Location = New System.Drawing.Point(56, 928)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(160, 20)
        Me.Label289.TabIndex = 0
        Me.Label289.Text = "【ｲ.申請に係る建築物の数】"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox212
        '
        Me.PictureBox212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox212.Location = New System.Drawing.Point(32, 972)
        Me.PictureBox212.Name = "PictureBox212"
        Me.PictureBox212.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox212.TabIndex = 371
        Me.PictureBox212.TabStop = False
        '
        'Label286
        '
        Me.Label286.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label286.Location = New System.Drawing.Point(56, 872)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(72, 20)
        Me.Label286.TabIndex = 0
        Me.Label286.Text = "【ﾄ.容積率】"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label284
        '
        Me.Label284.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label284.Location = New System.Drawing.Point(56, 852)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(80, 20)
        Me.Label284.TabIndex = 0
        Me.Label284.Text = "【ﾍ.延べ面積】"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label272
        '
        Me.Label272.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label272.Location = New System.Drawing.Point(211, 792)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(8, 20)
        Me.Label272.TabIndex = 0
        Me.Label272.Text = "（"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label283
        '
        Me.Label283.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label283.Location = New System.Drawing.Point(536, 832)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(30, 20)
        Me.Label283.TabIndex = 0
        Me.Label283.Text = "） ㎡"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label282
        '
        Me.Label282.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label282.Location = New System.Drawing.Point(420, 832)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(32, 20)
        Me.Label282.TabIndex = 0
        Me.Label282.Text = "）　 （"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label281
        '
        Me.Label281.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label281.Location = New System.Drawing.Point(306, 832)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(32, 20)
        Me.Label281.TabIndex = 0
        Me.Label281.Text = "）　 （"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label280
        '
        Me.Label280.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label280.Location = New System.Drawing.Point(56, 832)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(168, 20)
        Me.Label280.TabIndex = 0
        Me.Label280.Text = "【ﾎ.住宅の部分】　　　　　     （"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label279
        '
        Me.Label279.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label279.Location = New System.Drawing.Point(536, 812)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(30, 20)
        Me.Label279.TabIndex = 0
        Me.Label279.Text = "） ㎡"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label278
        '
        Me.Label278.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label278.Location = New System.Drawing.Point(420, 812)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(32, 20)
        Me.Label278.TabIndex = 0
        Me.Label278.Text = "）　 （"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label277
        '
        Me.Label277.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label277.Location = New System.Drawing.Point(306, 812)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(32, 20)
        Me.Label277.TabIndex = 0
        Me.Label277.Text = "）　 （"
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label276
        '
        Me.Label276.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label276.Location = New System.Drawing.Point(56, 812)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(168, 20)
        Me.Label276.TabIndex = 0
        Me.Label276.Text = "【ﾆ.自動車車庫等の部分】　 （"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label275
        '
        Me.Label275.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label275.Location = New System.Drawing.Point(536, 792)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(30, 20)
        Me.Label275.TabIndex = 0
        Me.Label275.Text = "） ㎡"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label274
        '
        Me.Label274.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label274.Location = New System.Drawing.Point(420, 792)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(32, 20)
        Me.Label274.TabIndex = 0
        Me.Label274.Text = "）　 （"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label273
        '
        Me.Label273.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label273.Location = New System.Drawing.Point(306, 792)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(32, 20)
        Me.Label273.TabIndex = 0
        Me.Label273.Text = "）　 （"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label271
        '
        Me.Label271.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label271.Location = New System.Drawing.Point(56, 772)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(216, 20)
        Me.Label271.TabIndex = 0
        Me.Label271.Text = "【ﾊ.共同住宅の共用の廊下等の部分】"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label270
        '
        Me.Label270.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label270.Location = New System.Drawing.Point(536, 752)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(30, 20)
        Me.Label270.TabIndex = 0
        Me.Label270.Text = "） ㎡"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label269
        '
        Me.Label269.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label269.Location = New System.Drawing.Point(420, 752)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(32, 20)
        Me.Label269.TabIndex = 0
        Me.Label269.Text = "）　 （"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label268
        '
        Me.Label268.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label268.Location = New System.Drawing.Point(306, 752)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(32, 20)
        Me.Label268.TabIndex = 0
        Me.Label268.Text = "）　 （"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label267
        '
        Me.Label267.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label267.Location = New System.Drawing.Point(56, 752)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(168, 20)
        Me.Label267.TabIndex = 0
        Me.Label267.Text = "【ﾛ.地階の住宅の部分】　     （"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label266
        '
        Me.Label266.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label266.Location = New System.Drawing.Point(536, 732)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(30, 20)
        Me.Label266.TabIndex = 0
        Me.Label266.Text = "） ㎡"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label265
        '
        Me.Label265.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label265.Location = New System.Drawing.Point(420, 732)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(32, 20)
        Me.Label265.TabIndex = 0
        Me.Label265.Text = "）　 （"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label264
        '
        Me.Label264.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label264.Location = New System.Drawing.Point(306, 732)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(32, 20)
        Me.Label264.TabIndex = 0
        Me.Label264.Text = "）　 （"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label263
        '
        Me.Label263.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label263.Location = New System.Drawing.Point(56, 732)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(168, 20)
        Me.Label263.TabIndex = 0
        Me.Label263.Text = "【ｲ.建築物全体】　　　　　　   （"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label262
        '
        Me.Label262.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label262.Location = New System.Drawing.Point(32, 708)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(528, 20)
        Me.Label262.TabIndex = 0
        Me.Label262.Text = "【10.延べ面積】　　　　　　　　　　　（申請部分　      ）　 （申請以外の部分）　 " & _
        "（合計　　　　　　　）"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox211
        '
        Me.PictureBox211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox211.Location = New System.Drawing.Point(32, 896)
        Me.PictureBox211.Name = "PictureBox211"
        Me.PictureBox211.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox211.TabIndex = 329
        Me.PictureBox211.TabStop = False
        '
        'Label260
        '
        Me.Label260.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label260.Location = New System.Drawing.Point(56, 676)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(80, 20)
        Me.Label260.TabIndex = 0
        Me.Label260.Text = "【ﾛ.建ぺい率】"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label259
        '
        Me.Label259.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label259.Location = New System.Drawing.Point(496, 656)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(30, 20)
        Me.Label259.TabIndex = 0
        Me.Label259.Text = "） ㎡"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label258
        '
        Me.Label258.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label258.Location = New System.Drawing.Point(382, 656)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(32, 20)
        Me.Label258.TabIndex = 0
        Me.Label258.Text = "）　 （"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label257
        '
        Me.Label257.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label257.Location = New System.Drawing.Point(266, 656)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(32, 20)
        Me.Label257.TabIndex = 0
        Me.Label257.Text = "）　 （"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label256
        '
        Me.Label256.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label256.Location = New System.Drawing.Point(56, 656)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(128, 20)
        Me.Label256.TabIndex = 0
        Me.Label256.Text = "【ｲ.建築面積】　　　　（"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label255
        '
        Me.Label255.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label255.Location = New System.Drawing.Point(32, 632)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(88, 20)
        Me.Label255.TabIndex = 0
        Me.Label255.Text = "【9.建築面積】"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox210
        '
        Me.PictureBox210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox210.Location = New System.Drawing.Point(32, 700)
        Me.PictureBox210.Name = "PictureBox210"
        Me.PictureBox210.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox210.TabIndex = 316
        Me.PictureBox210.TabStop = False
        '
        'CheckBox1227
        '
        Me.CheckBox1227.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1227.Location = New System.Drawing.Point(504, 600)
        Me.CheckBox1227.Name = "CheckBox1227"
        Me.CheckBox1227.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox1227.TabIndex = 1227
        Me.CheckBox1227.TabStop = False
        Me.CheckBox1227.Text = "大規模の模様替"
        '
        'CheckBox1226
        '
        Me.CheckBox1226.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1226.Location = New System.Drawing.Point(392, 600)
        Me.CheckBox1226.Name = "CheckBox1226"
        Me.CheckBox1226.Size = New System.Drawing.Size(104, 20)
        Me.CheckBox1226.TabIndex = 1226
        Me.CheckBox1226.TabStop = False
        Me.CheckBox1226.Text = "大規模の修繕"
        '
        'CheckBox1225
        '
        Me.CheckBox1225.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1225.Location = New System.Drawing.Point(304, 600)
        Me.CheckBox1225.Name = "CheckBox1225"
        Me.CheckBox1225.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox1225.TabIndex = 1225
        Me.CheckBox1225.TabStop = False
        Me.CheckBox1225.Text = "用途変更"
        '
        'CheckBox1221
        '
        Me.CheckBox1221.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1221.Location = New System.Drawing.Point(48, 600)
        Me.CheckBox1221.Name = "CheckBox1221"
        Me.CheckBox1221.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox1221.TabIndex = 1221
        Me.CheckBox1221.TabStop = False
        Me.CheckBox1221.Text = "新築"
        '
        'CheckBox1224
        '
        Me.CheckBox1224.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1224.Location = New System.Drawing.Point(240, 600)
        Me.CheckBox1224.Name = "CheckBox1224"
        Me.CheckBox1224.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox1224.TabIndex = 1224
        Me.CheckBox1224.TabStop = False
        Me.CheckBox1224.Text = "移転"
        '
        'CheckBox1223
        '
        Me.CheckBox1223.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1223.Location = New System.Drawing.Point(176, 600)
        Me.CheckBox1223.Name = "CheckBox1223"
        Me.CheckBox1223.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox1223.TabIndex = 1223
        Me.CheckBox1223.TabStop = False
        Me.CheckBox1223.Text = "改築"
        '
        'CheckBox1222
        '
        Me.CheckBox1222.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1222.Location = New System.Drawing.Point(112, 600)
        Me.CheckBox1222.Name = "CheckBox1222"
        Me.CheckBox1222.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox1222.TabIndex = 1222
        Me.CheckBox1222.TabStop = False
        Me.CheckBox1222.Text = "増築"
        '
        'Label254
        '
        Me.Label254.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label254.Location = New System.Drawing.Point(32, 576)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(88, 20)
        Me.Label254.TabIndex = 0
        Me.Label254.Text = "【8.工事種別】"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox209
        '
        Me.PictureBox209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox209.Location = New System.Drawing.Point(32, 624)
        Me.PictureBox209.Name = "PictureBox209"
        Me.PictureBox209.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox209.TabIndex = 307
        Me.PictureBox209.TabStop = False
        '
        'Label253
        '
        Me.Label253.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label253.Location = New System.Drawing.Point(236, 544)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(8, 20)
        Me.Label253.TabIndex = 0
        Me.Label253.Text = "）"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label252
        '
        Me.Label252.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label252.Location = New System.Drawing.Point(144, 544)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(40, 20)
        Me.Label252.TabIndex = 0
        Me.Label252.Text = "（区分"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label251
        '
        Me.Label251.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label251.Location = New System.Drawing.Point(32, 544)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(88, 20)
        Me.Label251.TabIndex = 0
        Me.Label251.Text = "【7.主要用途】"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox208
        '
        Me.PictureBox208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox208.Location = New System.Drawing.Point(32, 568)
        Me.PictureBox208.Name = "PictureBox208"
        Me.PictureBox208.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox208.TabIndex = 301
        Me.PictureBox208.TabStop = False
        '
        'TextBox233
        '
        Me.TextBox233.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox233.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox233.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "SiteAreaNote"))
        Me.TextBox233.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox233.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox233.Location = New System.Drawing.Point(184, 512)
        Me.TextBox233.MaxLength = 40
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New System.Drawing.Size(376, 20)
        Me.TextBox233.TabIndex = 233
        Me.TextBox233.Text = ""
        '
        'Label250
        '
        Me.Label250.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label250.Location = New System.Drawing.Point(56, 512)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(80, 20)
        Me.Label250.TabIndex = 0
        Me.Label250.Text = "【ﾁ.備　　考】"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label249
        '
        Me.Label249.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label249.Location = New System.Drawing.Point(484, 492)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(16, 20)
        Me.Label249.TabIndex = 0
        Me.Label249.Text = "％"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label247
        '
        Me.Label247.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label247.Location = New System.Drawing.Point(484, 472)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(16, 20)
        Me.Label247.TabIndex = 0
        Me.Label247.Text = "％"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label248
        '
        Me.Label248.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label248.Location = New System.Drawing.Point(56, 492)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(320, 20)
        Me.Label248.TabIndex = 0
        Me.Label248.Text = "【ﾄ.敷地に建築可能な建築面積を敷地面積で除した数値】"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label246
        '
        Me.Label246.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label246.Location = New System.Drawing.Point(56, 472)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(320, 20)
        Me.Label246.TabIndex = 0
        Me.Label246.Text = "【ﾍ.敷地に建築可能な延べ面積を敷地面積で除した数値】"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label244
        '
        Me.Label244.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label244.Location = New System.Drawing.Point(176, 452)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(32, 20)
        Me.Label244.TabIndex = 0
        Me.Label244.Text = "（2）"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label242
        '
        Me.Label242.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label242.Location = New System.Drawing.Point(56, 432)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(152, 20)
        Me.Label242.TabIndex = 0
        Me.Label242.Text = "【ﾎ.敷地面積の合計】 （1）"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label241
        '
        Me.Label241.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label241.Location = New System.Drawing.Point(610, 412)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(30, 20)
        Me.Label241.TabIndex = 0
        Me.Label241.Text = "） ％"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label240
        '
        Me.Label240.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label240.Location = New System.Drawing.Point(492, 412)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(32, 20)
        Me.Label240.TabIndex = 0
        Me.Label240.Text = "）　 （"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label239
        '
        Me.Label239.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label239.Location = New System.Drawing.Point(374, 412)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(32, 20)
        Me.Label239.TabIndex = 0
        Me.Label239.Text = "）　 （"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label238
        '
        Me.Label238.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label238.Location = New System.Drawing.Point(258, 412)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(32, 20)
        Me.Label238.TabIndex = 0
        Me.Label238.Text = "）　 （"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label237
        '
        Me.Label237.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
