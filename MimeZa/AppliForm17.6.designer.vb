Partial Public Class AppliForm17
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label267
        '
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label266
        '
        Me.Label266.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label266.Location = New System.Drawing.Point(556, 1006)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(32, 20)
        Me.Label266.TabIndex = 0
        Me.Label266.Text = "㎡）"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label265
        '
        Me.Label265.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label265.Location = New System.Drawing.Point(448, 1006)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(14, 20)
        Me.Label265.TabIndex = 0
        Me.Label265.Text = "（"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label264
        '
        Me.Label264.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label264.Location = New System.Drawing.Point(428, 1006)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(32, 20)
        Me.Label264.TabIndex = 0
        Me.Label264.Text = "㎡）"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label263
        '
        Me.Label263.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label263.Location = New System.Drawing.Point(320, 1006)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(14, 20)
        Me.Label263.TabIndex = 0
        Me.Label263.Text = "（"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label262
        '
        Me.Label262.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label262.Location = New System.Drawing.Point(300, 1006)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(32, 20)
        Me.Label262.TabIndex = 0
        Me.Label262.Text = "㎡）"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label261
        '
        Me.Label261.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label261.Location = New System.Drawing.Point(192, 1006)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(14, 20)
        Me.Label261.TabIndex = 0
        Me.Label261.Text = "（"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label260
        '
        Me.Label260.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label260.Location = New System.Drawing.Point(56, 986)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(176, 20)
        Me.Label260.TabIndex = 0
        Me.Label260.Text = "【ﾆ.工事部分の床面積の合計】"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox2216
        '
        Me.CheckBox2216.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2216.Location = New System.Drawing.Point(472, 962)
        Me.CheckBox2216.Name = "CheckBox2216"
        Me.CheckBox2216.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox2216.TabIndex = 2216
        Me.CheckBox2216.TabStop = False
        Me.CheckBox2216.Text = "(6)その他"
        '
        'CheckBox2215
        '
        Me.CheckBox2215.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2215.Location = New System.Drawing.Point(472, 942)
        Me.CheckBox2215.Name = "CheckBox2215"
        Me.CheckBox2215.Size = New System.Drawing.Size(128, 20)
        Me.CheckBox2215.TabIndex = 2215
        Me.CheckBox2215.TabStop = False
        Me.CheckBox2215.Text = "(5)ｺﾝｸﾘｰﾄﾌﾞﾛｯｸ造"
        '
        'CheckBox2214
        '
        Me.CheckBox2214.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2214.Location = New System.Drawing.Point(472, 922)
        Me.CheckBox2214.Name = "CheckBox2214"
        Me.CheckBox2214.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox2214.TabIndex = 2214
        Me.CheckBox2214.TabStop = False
        Me.CheckBox2214.Text = "(4)鉄骨造"
        '
        'CheckBox2213
        '
        Me.CheckBox2213.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2213.Location = New System.Drawing.Point(472, 902)
        Me.CheckBox2213.Name = "CheckBox2213"
        Me.CheckBox2213.Size = New System.Drawing.Size(128, 20)
        Me.CheckBox2213.TabIndex = 2213
        Me.CheckBox2213.TabStop = False
        Me.CheckBox2213.Text = "(3)鉄筋ｺﾝｸﾘｰﾄ造"
        '
        'CheckBox2212
        '
        Me.CheckBox2212.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2212.Location = New System.Drawing.Point(472, 882)
        Me.CheckBox2212.Name = "CheckBox2212"
        Me.CheckBox2212.Size = New System.Drawing.Size(152, 20)
        Me.CheckBox2212.TabIndex = 2212
        Me.CheckBox2212.TabStop = False
        Me.CheckBox2212.Text = "(2)鉄骨鉄筋ｺﾝｸﾘｰﾄ造"
        '
        'CheckBox2211
        '
        Me.CheckBox2211.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2211.Location = New System.Drawing.Point(472, 862)
        Me.CheckBox2211.Name = "CheckBox2211"
        Me.CheckBox2211.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox2211.TabIndex = 2211
        Me.CheckBox2211.TabStop = False
        Me.CheckBox2211.Text = "(1)木造"
        '
        'CheckBox2206
        '
        Me.CheckBox2206.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2206.Location = New System.Drawing.Point(320, 962)
        Me.CheckBox2206.Name = "CheckBox2206"
        Me.CheckBox2206.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox2206.TabIndex = 2206
        Me.CheckBox2206.TabStop = False
        Me.CheckBox2206.Text = "(6)その他"
        '
        'CheckBox2205
        '
        Me.CheckBox2205.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2205.Location = New System.Drawing.Point(320, 942)
        Me.CheckBox2205.Name = "CheckBox2205"
        Me.CheckBox2205.Size = New System.Drawing.Size(128, 20)
        Me.CheckBox2205.TabIndex = 2205
        Me.CheckBox2205.TabStop = False
        Me.CheckBox2205.Text = "(5)ｺﾝｸﾘｰﾄﾌﾞﾛｯｸ造"
        '
        'CheckBox2204
        '
        Me.CheckBox2204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2204.Location = New System.Drawing.Point(320, 922)
        Me.CheckBox2204.Name = "CheckBox2204"
        Me.CheckBox2204.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox2204.TabIndex = 2204
        Me.CheckBox2204.TabStop = False
        Me.CheckBox2204.Text = "(4)鉄骨造"
        '
        'CheckBox2203
        '
        Me.CheckBox2203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2203.Location = New System.Drawing.Point(320, 902)
        Me.CheckBox2203.Name = "CheckBox2203"
        Me.CheckBox2203.Size = New System.Drawing.Size(128, 20)
        Me.CheckBox2203.TabIndex = 2203
        Me.CheckBox2203.TabStop = False
        Me.CheckBox2203.Text = "(3)鉄筋ｺﾝｸﾘｰﾄ造"
        '
        'CheckBox2202
        '
        Me.CheckBox2202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2202.Location = New System.Drawing.Point(320, 882)
        Me.CheckBox2202.Name = "CheckBox2202"
        Me.CheckBox2202.Size = New System.Drawing.Size(152, 20)
        Me.CheckBox2202.TabIndex = 2202
        Me.CheckBox2202.TabStop = False
        Me.CheckBox2202.Text = "(2)鉄骨鉄筋ｺﾝｸﾘｰﾄ造"
        '
        'CheckBox2201
        '
        Me.CheckBox2201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2201.Location = New System.Drawing.Point(320, 862)
        Me.CheckBox2201.Name = "CheckBox2201"
        Me.CheckBox2201.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox2201.TabIndex = 2201
        Me.CheckBox2201.TabStop = False
        Me.CheckBox2201.Text = "(1)木造"
        '
        'CheckBox2196
        '
        Me.CheckBox2196.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2196.Location = New System.Drawing.Point(168, 962)
        Me.CheckBox2196.Name = "CheckBox2196"
        Me.CheckBox2196.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox2196.TabIndex = 2196
        Me.CheckBox2196.TabStop = False
        Me.CheckBox2196.Text = "(6)その他"
        '
        'CheckBox2195
        '
        Me.CheckBox2195.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2195.Location = New System.Drawing.Point(168, 942)
        Me.CheckBox2195.Name = "CheckBox2195"
        Me.CheckBox2195.Size = New System.Drawing.Size(128, 20)
        Me.CheckBox2195.TabIndex = 2195
        Me.CheckBox2195.TabStop = False
        Me.CheckBox2195.Text = "(5)ｺﾝｸﾘｰﾄﾌﾞﾛｯｸ造"
        '
        'CheckBox2194
        '
        Me.CheckBox2194.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2194.Location = New System.Drawing.Point(168, 922)
        Me.CheckBox2194.Name = "CheckBox2194"
        Me.CheckBox2194.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox2194.TabIndex = 2194
        Me.CheckBox2194.TabStop = False
        Me.CheckBox2194.Text = "(4)鉄骨造"
        '
        'CheckBox2193
        '
        Me.CheckBox2193.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2193.Location = New System.Drawing.Point(168, 902)
        Me.CheckBox2193.Name = "CheckBox2193"
        Me.CheckBox2193.Size = New System.Drawing.Size(128, 20)
        Me.CheckBox2193.TabIndex = 2193
        Me.CheckBox2193.TabStop = False
        Me.CheckBox2193.Text = "(3)鉄筋ｺﾝｸﾘｰﾄ造"
        '
        'CheckBox2192
        '
        Me.CheckBox2192.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2192.Location = New System.Drawing.Point(168, 882)
        Me.CheckBox2192.Name = "CheckBox2192"
        Me.CheckBox2192.Size = New System.Drawing.Size(152, 20)
        Me.CheckBox2192.TabIndex = 2192
        Me.CheckBox2192.TabStop = False
        Me.CheckBox2192.Text = "(2)鉄骨鉄筋ｺﾝｸﾘｰﾄ造"
        '
        'Label259
        '
        Me.Label259.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label259.Location = New System.Drawing.Point(56, 838)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(128, 20)
        Me.Label259.TabIndex = 0
        Me.Label259.Text = "【ﾊ.工事部分の構造】"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox2191
        '
        Me.CheckBox2191.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2191.Location = New System.Drawing.Point(168, 862)
        Me.CheckBox2191.Name = "CheckBox2191"
        Me.CheckBox2191.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox2191.TabIndex = 2191
        Me.CheckBox2191.TabStop = False
        Me.CheckBox2191.Text = "(1)木造"
        '
        'CheckBox2187
        '
        Me.CheckBox2187.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2187.Location = New System.Drawing.Point(472, 814)
        Me.CheckBox2187.Name = "CheckBox2187"
        Me.CheckBox2187.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox2187.TabIndex = 2187
        Me.CheckBox2187.TabStop = False
        Me.CheckBox2187.Text = "(9)その他"
        '
        'CheckBox2186
        '
        Me.CheckBox2186.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2186.Location = New System.Drawing.Point(472, 794)
        Me.CheckBox2186.Name = "CheckBox2186"
        Me.CheckBox2186.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox2186.TabIndex = 2186
        Me.CheckBox2186.TabStop = False
        Me.CheckBox2186.Text = "(6)病院、診療所"
        '
        'CheckBox2185
        '
        Me.CheckBox2185.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2185.Location = New System.Drawing.Point(472, 774)
        Me.CheckBox2185.Name = "CheckBox2185"
        Me.CheckBox2185.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox2185.TabIndex = 2185
        Me.CheckBox2185.TabStop = False
        Me.CheckBox2185.Text = "(5)学校"
        '
        'CheckBox2184
        '
        Me.CheckBox2184.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2184.Location = New System.Drawing.Point(472, 754)
        Me.CheckBox2184.Name = "CheckBox2184"
        Me.CheckBox2184.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox2184.TabIndex = 2184
        Me.CheckBox2184.TabStop = False
        Me.CheckBox2184.Text = "(4)倉庫"
        '
        'CheckBox2183
        '
        Me.CheckBox2183.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2183.Location = New System.Drawing.Point(472, 734)
        Me.CheckBox2183.Name = "CheckBox2183"
        Me.CheckBox2183.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox2183.TabIndex = 2183
        Me.CheckBox2183.TabStop = False
        Me.CheckBox2183.Text = "(3)工場、作業場"
        '
        'CheckBox2182
        '
        Me.CheckBox2182.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox2182.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2182.Location = New System.Drawing.Point(472, 700)
        Me.CheckBox2182.Name = "CheckBox2182"
        Me.CheckBox2182.Size = New System.Drawing.Size(120, 32)
        Me.CheckBox2182.TabIndex = 2182
        Me.CheckBox2182.TabStop = False
        Me.CheckBox2182.Text = "(2)物品販売業を営む店舗等"
        Me.CheckBox2182.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'CheckBox2181
        '
        Me.CheckBox2181.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2181.Location = New System.Drawing.Point(472, 680)
        Me.CheckBox2181.Name = "CheckBox2181"
        Me.CheckBox2181.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox2181.TabIndex = 2181
        Me.CheckBox2181.TabStop = False
        Me.CheckBox2181.Text = "(1)事務所等"
        '
        'CheckBox2177
        '
        Me.CheckBox2177.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2177.Location = New System.Drawing.Point(320, 814)
        Me.CheckBox2177.Name = "CheckBox2177"
        Me.CheckBox2177.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox2177.TabIndex = 2177
        Me.CheckBox2177.TabStop = False
        Me.CheckBox2177.Text = "(9)その他"
        '
        'CheckBox2176
        '
        Me.CheckBox2176.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2176.Location = New System.Drawing.Point(320, 794)
        Me.CheckBox2176.Name = "CheckBox2176"
        Me.CheckBox2176.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox2176.TabIndex = 2176
        Me.CheckBox2176.TabStop = False
        Me.CheckBox2176.Text = "(6)病院、診療所"
        '
        'CheckBox2175
        '
        Me.CheckBox2175.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2175.Location = New System.Drawing.Point(320, 774)
        Me.CheckBox2175.Name = "CheckBox2175"
        Me.CheckBox2175.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox2175.TabIndex = 2175
        Me.CheckBox2175.TabStop = False
        Me.CheckBox2175.Text = "(5)学校"
        '
        'CheckBox2174
        '
        Me.CheckBox2174.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2174.Location = New System.Drawing.Point(320, 754)
        Me.CheckBox2174.Name = "CheckBox2174"
        Me.CheckBox2174.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox2174.TabIndex = 2174
        Me.CheckBox2174.TabStop = False
        Me.CheckBox2174.Text = "(4)倉庫"
        '
        'CheckBox2173
        '
        Me.CheckBox2173.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2173.Location = New System.Drawing.Point(320, 734)
        Me.CheckBox2173.Name = "CheckBox2173"
        Me.CheckBox2173.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox2173.TabIndex = 2173
        Me.CheckBox2173.TabStop = False
        Me.CheckBox2173.Text = "(3)工場、作業場"
        '
        'CheckBox2172
        '
        Me.CheckBox2172.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox2172.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2172.Location = New System.Drawing.Point(320, 700)
        Me.CheckBox2172.Name = "CheckBox2172"
        Me.CheckBox2172.Size = New System.Drawing.Size(120, 32)
        Me.CheckBox2172.TabIndex = 2172
        Me.CheckBox2172.TabStop = False
        Me.CheckBox2172.Text = "(2)物品販売業を営む店舗等"
        Me.CheckBox2172.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'CheckBox2171
        '
        Me.CheckBox2171.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2171.Location = New System.Drawing.Point(320, 680)
        Me.CheckBox2171.Name = "CheckBox2171"
        Me.CheckBox2171.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox2171.TabIndex = 2171
        Me.CheckBox2171.TabStop = False
        Me.CheckBox2171.Text = "(1)事務所等"
        '
        'ComboBox225
        '
        Me.ComboBox225.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox225.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox225.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingUseClass3"))
        Me.ComboBox225.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox225.Location = New System.Drawing.Point(504, 652)
        Me.ComboBox225.MaxLength = 3
        Me.ComboBox225.Name = "ComboBox225"
        Me.ComboBox225.Size = New System.Drawing.Size(72, 21)
        Me.ComboBox225.TabIndex = 225
        '
        'ComboBox224
        '
        Me.ComboBox224.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox224.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox224.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingUseClass2"))
        Me.ComboBox224.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox224.Location = New System.Drawing.Point(352, 652)
        Me.ComboBox224.MaxLength = 3
        Me.ComboBox224.Name = "ComboBox224"
        Me.ComboBox224.Size = New System.Drawing.Size(72, 21)
        Me.ComboBox224.TabIndex = 224
        '
        'CheckBox2167
        '
        Me.CheckBox2167.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2167.Location = New System.Drawing.Point(168, 814)
        Me.CheckBox2167.Name = "CheckBox2167"
        Me.CheckBox2167.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox2167.TabIndex = 2167
        Me.CheckBox2167.TabStop = False
        Me.CheckBox2167.Text = "(9)その他"
        '
        'CheckBox2166
        '
        Me.CheckBox2166.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2166.Location = New System.Drawing.Point(168, 794)
        Me.CheckBox2166.Name = "CheckBox2166"
        Me.CheckBox2166.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox2166.TabIndex = 2166
        Me.CheckBox2166.TabStop = False
        Me.CheckBox2166.Text = "(6)病院、診療所"
        '
        'CheckBox2165
        '
        Me.CheckBox2165.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2165.Location = New System.Drawing.Point(168, 774)
        Me.CheckBox2165.Name = "CheckBox2165"
        Me.CheckBox2165.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox2165.TabIndex = 2165
        Me.CheckBox2165.TabStop = False
        Me.CheckBox2165.Text = "(5)学校"
        '
        'CheckBox2164
        '
        Me.CheckBox2164.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2164.Location = New System.Drawing.Point(168, 754)
        Me.CheckBox2164.Name = "CheckBox2164"
        Me.CheckBox2164.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox2164.TabIndex = 2164
        Me.CheckBox2164.TabStop = False
        Me.CheckBox2164.Text = "(4)倉庫"
        '
        'CheckBox2163
        '
        Me.CheckBox2163.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2163.Location = New System.Drawing.Point(168, 734)
        Me.CheckBox2163.Name = "CheckBox2163"
        Me.CheckBox2163.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox2163.TabIndex = 2163
        Me.CheckBox2163.TabStop = False
        Me.CheckBox2163.Text = "(3)工場、作業場"
        '
        'CheckBox2162
        '
        Me.CheckBox2162.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox2162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2162.Location = New System.Drawing.Point(168, 700)
        Me.CheckBox2162.Name = "CheckBox2162"
        Me.CheckBox2162.Size = New System.Drawing.Size(120, 32)
        Me.CheckBox2162.TabIndex = 2162
        Me.CheckBox2162.TabStop = False
        Me.CheckBox2162.Text = "(2)物品販売業を営む店舗等"
        Me.CheckBox2162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'CheckBox2161
        '
        Me.CheckBox2161.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2161.Location = New System.Drawing.Point(168, 680)
        Me.CheckBox2161.Name = "CheckBox2161"
        Me.CheckBox2161.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox2161.TabIndex = 2161
        Me.CheckBox2161.TabStop = False
        Me.CheckBox2161.Text = "(1)事務所等"
        '
        'ComboBox223
        '
        Me.ComboBox223.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox223.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox223.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingUseClass1"))
        Me.ComboBox223.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox223.Location = New System.Drawing.Point(200, 652)
        Me.ComboBox223.MaxLength = 3
        Me.ComboBox223.Name = "ComboBox223"
        Me.ComboBox223.Size = New System.Drawing.Size(72, 21)
        Me.ComboBox223.TabIndex = 223
        '
        'Label258
        '
        Me.Label258.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label258.Location = New System.Drawing.Point(600, 652)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(8, 20)
        Me.Label258.TabIndex = 0
        Me.Label258.Text = "）"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label256
        '
        Me.Label256.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label256.Location = New System.Drawing.Point(448, 652)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(8, 20)
        Me.Label256.TabIndex = 0
        Me.Label256.Text = "）"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label254
        '
        Me.Label254.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label254.Location = New System.Drawing.Point(296, 652)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(8, 20)
        Me.Label254.TabIndex = 0
        Me.Label254.Text = "）"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label257
        '
        Me.Label257.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label257.Location = New System.Drawing.Point(464, 652)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(14, 20)
        Me.Label257.TabIndex = 0
        Me.Label257.Text = "（"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label255
        '
        Me.Label255.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label255.Location = New System.Drawing.Point(312, 652)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(14, 20)
        Me.Label255.TabIndex = 0
        Me.Label255.Text = "（"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label253
        '
        Me.Label253.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label253.Location = New System.Drawing.Point(160, 652)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(14, 20)
        Me.Label253.TabIndex = 0
        Me.Label253.Text = "（"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox222
        '
        Me.ComboBox222.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox222.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox222.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingNum3"))
        Me.ComboBox222.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox222.Location = New System.Drawing.Point(504, 632)
        Me.ComboBox222.MaxLength = 2
        Me.ComboBox222.Name = "ComboBox222"
        Me.ComboBox222.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox222.TabIndex = 222
        '
        'ComboBox221
        '
        Me.ComboBox221.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox221.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox221.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingNum2"))
        Me.ComboBox221.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox221.Location = New System.Drawing.Point(352, 632)
        Me.ComboBox221.MaxLength = 2
        Me.ComboBox221.Name = "ComboBox221"
        Me.ComboBox221.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox221.TabIndex = 221
        '
        'ComboBox220
        '
        Me.ComboBox220.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox220.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox220.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingNum1"))
        Me.ComboBox220.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox220.Location = New System.Drawing.Point(200, 632)
        Me.ComboBox220.MaxLength = 2
        Me.ComboBox220.Name = "ComboBox220"
        Me.ComboBox220.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox220.TabIndex = 220
        '
        'Label251
        '
        Me.Label251.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label251.Location = New System.Drawing.Point(600, 632)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(8, 20)
        Me.Label251.TabIndex = 0
        Me.Label251.Text = "）"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label249
        '
        Me.Label249.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label249.Location = New System.Drawing.Point(448, 632)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(8, 20)
        Me.Label249.TabIndex = 0
        Me.Label249.Text = "）"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label247
        '
        Me.Label247.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label247.Location = New System.Drawing.Point(296, 632)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(8, 20)
        Me.Label247.TabIndex = 0
        Me.Label247.Text = "）"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label250
        '
        Me.Label250.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label250.Location = New System.Drawing.Point(464, 632)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(14, 20)
        Me.Label250.TabIndex = 0
        Me.Label250.Text = "（"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label248
        '
        Me.Label248.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label248.Location = New System.Drawing.Point(312, 632)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(14, 20)
        Me.Label248.TabIndex = 0
        Me.Label248.Text = "（"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label246
        '
        Me.Label246.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label246.Location = New System.Drawing.Point(160, 632)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(14, 20)
        Me.Label246.TabIndex = 0
        Me.Label246.Text = "（"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label240
        '
        Me.Label240.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label240.Location = New System.Drawing.Point(264, 556)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(14, 20)
        Me.Label240.TabIndex = 0
        Me.Label240.Text = "（"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button203
        '
        Me.Button203.BackColor = System.Drawing.Color.Silver
        Me.Button203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button203.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button203.Location = New System.Drawing.Point(593, 576)
        Me.Button203.Name = "Button203"
        Me.Button203.Size = New System.Drawing.Size(38, 20)
        Me.Button203.TabIndex = 0
        Me.Button203.TabStop = False
        Me.Button203.Text = "選択"
        '
        'Button202
        '
        Me.Button202.BackColor = System.Drawing.Color.Silver
        Me.Button202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button202.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button202.Location = New System.Drawing.Point(593, 556)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(38, 20)
        Me.Button202.TabIndex = 0
        Me.Button202.TabStop = False
        Me.Button202.Text = "選択"
        '
        'TextBox2190
        '
        Me.TextBox2190.BackColor = System.Drawing.Color.White
        Me.TextBox2190.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2190.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2190.Location = New System.Drawing.Point(328, 576)
        Me.TextBox2190.Name = "TextBox2190"
        Me.TextBox2190.ReadOnly = True
        Me.TextBox2190.Size = New System.Drawing.Size(264, 20)
        Me.TextBox2190.TabIndex = 0
        Me.TextBox2190.TabStop = False
        Me.TextBox2190.Text = ""
        '
        'TextBox2180
        '
        Me.TextBox2180.BackColor = System.Drawing.Color.White
        Me.TextBox2180.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2180.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2180.Location = New System.Drawing.Point(328, 556)
        Me.TextBox2180.Name = "TextBox2180"
        Me.TextBox2180.ReadOnly = True
        Me.TextBox2180.Size = New System.Drawing.Size(264, 20)
        Me.TextBox2180.TabIndex = 0
        Me.TextBox2180.TabStop = False
        Me.TextBox2180.Text = ""
        '
        'TextBox219
        '
        Me.TextBox219.BackColor = System.Drawing.Color.White
        Me.TextBox219.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox219.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox219.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox219.Location = New System.Drawing.Point(280, 576)
        Me.TextBox219.MaxLength = 5
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.ReadOnly = True
        Me.TextBox219.Size = New System.Drawing.Size(30, 20)
        Me.TextBox219.TabIndex = 0
        Me.TextBox219.TabStop = False
        Me.TextBox219.Text = ""
        Me.TextBox219.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label243
        '
        Me.Label243.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label243.Location = New System.Drawing.Point(314, 576)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(8, 20)
        Me.Label243.TabIndex = 0
        Me.Label243.Text = "）"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label242
        '
        Me.Label242.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label242.Location = New System.Drawing.Point(264, 576)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(14, 20)
        Me.Label242.TabIndex = 0
        Me.Label242.Text = "（"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
    End Sub

End Class
