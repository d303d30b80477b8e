Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart22()
        '
        'Label635
        '
        Me.Label635.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label635.Location = New System.Drawing.Point(588, 360)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(30, 20)
        Me.Label635.TabIndex = 0
        Me.Label635.Text = "） ㎡"
        Me.Label635.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label630
        '
        Me.Label630.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label630.Location = New System.Drawing.Point(588, 340)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(30, 20)
        Me.Label630.TabIndex = 0
        Me.Label630.Text = "） ㎡"
        Me.Label630.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label625
        '
        Me.Label625.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label625.Location = New System.Drawing.Point(588, 320)
        Me.Label625.Name = "Label625"
        Me.Label625.Size = New System.Drawing.Size(30, 20)
        Me.Label625.TabIndex = 0
        Me.Label625.Text = "） ㎡"
        Me.Label625.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label620
        '
        Me.Label620.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label620.Location = New System.Drawing.Point(588, 300)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(30, 20)
        Me.Label620.TabIndex = 0
        Me.Label620.Text = "） ㎡"
        Me.Label620.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox610
        '
        Me.PictureBox610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox610.Location = New System.Drawing.Point(32, 488)
        Me.PictureBox610.Name = "PictureBox610"
        Me.PictureBox610.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox610.TabIndex = 655
        Me.PictureBox610.TabStop = False
        '
        'Label647
        '
        Me.Label647.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label647.Location = New System.Drawing.Point(32, 464)
        Me.Label647.Name = "Label647"
        Me.Label647.Size = New System.Drawing.Size(72, 20)
        Me.Label647.TabIndex = 0
        Me.Label647.Text = "【9.備　考】"
        Me.Label647.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox609
        '
        Me.PictureBox609.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox609.Location = New System.Drawing.Point(32, 456)
        Me.PictureBox609.Name = "PictureBox609"
        Me.PictureBox609.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox609.TabIndex = 654
        Me.PictureBox609.TabStop = False
        '
        'Label646
        '
        Me.Label646.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label646.Location = New System.Drawing.Point(32, 432)
        Me.Label646.Name = "Label646"
        Me.Label646.Size = New System.Drawing.Size(168, 20)
        Me.Label646.TabIndex = 0
        Me.Label646.Text = "【8.その他必要な事項】"
        Me.Label646.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox608
        '
        Me.PictureBox608.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox608.Location = New System.Drawing.Point(32, 424)
        Me.PictureBox608.Name = "PictureBox608"
        Me.PictureBox608.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox608.TabIndex = 653
        Me.PictureBox608.TabStop = False
        '
        'Label617
        '
        Me.Label617.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label617.Location = New System.Drawing.Point(100, 300)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(16, 20)
        Me.Label617.TabIndex = 0
        Me.Label617.Text = "（"
        Me.Label617.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label644
        '
        Me.Label644.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label644.Location = New System.Drawing.Point(484, 400)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(16, 20)
        Me.Label644.TabIndex = 0
        Me.Label644.Text = "（"
        Me.Label644.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox5023
        '
        Me.ComboBox5023.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox5023.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox5023.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "UseName6"))
        Me.ComboBox5023.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox5023.Location = New System.Drawing.Point(176, 400)
        Me.ComboBox5023.MaxLength = 19
        Me.ComboBox5023.Name = "ComboBox5023"
        Me.ComboBox5023.Size = New System.Drawing.Size(304, 21)
        Me.ComboBox5023.TabIndex = 5023
        '
        'Label643
        '
        Me.Label643.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label643.Location = New System.Drawing.Point(164, 400)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(12, 20)
        Me.Label643.TabIndex = 0
        Me.Label643.Text = "）"
        Me.Label643.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label641
        '
        Me.Label641.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label641.Location = New System.Drawing.Point(48, 400)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(52, 20)
        Me.Label641.TabIndex = 0
        Me.Label641.Text = "【ﾍ.】"
        Me.Label641.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label639
        '
        Me.Label639.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label639.Location = New System.Drawing.Point(484, 380)
        Me.Label639.Name = "Label639"
        Me.Label639.Size = New System.Drawing.Size(16, 20)
        Me.Label639.TabIndex = 0
        Me.Label639.Text = "（"
        Me.Label639.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox5020
        '
        Me.ComboBox5020.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox5020.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox5020.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "UseName5"))
        Me.ComboBox5020.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox5020.Location = New System.Drawing.Point(176, 380)
        Me.ComboBox5020.MaxLength = 19
        Me.ComboBox5020.Name = "ComboBox5020"
        Me.ComboBox5020.Size = New System.Drawing.Size(304, 21)
        Me.ComboBox5020.TabIndex = 5020
        '
        'Label638
        '
        Me.Label638.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label638.Location = New System.Drawing.Point(164, 380)
        Me.Label638.Name = "Label638"
        Me.Label638.Size = New System.Drawing.Size(12, 20)
        Me.Label638.TabIndex = 0
        Me.Label638.Text = "）"
        Me.Label638.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label636
        '
        Me.Label636.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label636.Location = New System.Drawing.Point(48, 380)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(52, 20)
        Me.Label636.TabIndex = 0
        Me.Label636.Text = "【ﾎ.】"
        Me.Label636.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label634
        '
        Me.Label634.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label634.Location = New System.Drawing.Point(484, 360)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(16, 20)
        Me.Label634.TabIndex = 0
        Me.Label634.Text = "（"
        Me.Label634.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox5017
        '
        Me.ComboBox5017.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox5017.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox5017.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "UseName4"))
        Me.ComboBox5017.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox5017.Location = New System.Drawing.Point(176, 360)
        Me.ComboBox5017.MaxLength = 19
        Me.ComboBox5017.Name = "ComboBox5017"
        Me.ComboBox5017.Size = New System.Drawing.Size(304, 21)
        Me.ComboBox5017.TabIndex = 5017
        '
        'Label633
        '
        Me.Label633.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label633.Location = New System.Drawing.Point(164, 360)
        Me.Label633.Name = "Label633"
        Me.Label633.Size = New System.Drawing.Size(12, 20)
        Me.Label633.TabIndex = 0
        Me.Label633.Text = "）"
        Me.Label633.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label631
        '
        Me.Label631.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label631.Location = New System.Drawing.Point(48, 360)
        Me.Label631.Name = "Label631"
        Me.Label631.Size = New System.Drawing.Size(52, 20)
        Me.Label631.TabIndex = 0
        Me.Label631.Text = "【ﾆ.】"
        Me.Label631.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label629
        '
        Me.Label629.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label629.Location = New System.Drawing.Point(484, 340)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(16, 20)
        Me.Label629.TabIndex = 0
        Me.Label629.Text = "（"
        Me.Label629.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox5014
        '
        Me.ComboBox5014.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox5014.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox5014.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "UseName3"))
        Me.ComboBox5014.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox5014.Location = New System.Drawing.Point(176, 340)
        Me.ComboBox5014.MaxLength = 19
        Me.ComboBox5014.Name = "ComboBox5014"
        Me.ComboBox5014.Size = New System.Drawing.Size(304, 21)
        Me.ComboBox5014.TabIndex = 5014
        '
        'Label628
        '
        Me.Label628.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label628.Location = New System.Drawing.Point(164, 340)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(12, 20)
        Me.Label628.TabIndex = 0
        Me.Label628.Text = "）"
        Me.Label628.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label626
        '
        Me.Label626.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label626.Location = New System.Drawing.Point(48, 340)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(52, 20)
        Me.Label626.TabIndex = 0
        Me.Label626.Text = "【ﾊ.】"
        Me.Label626.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label624
        '
        Me.Label624.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label624.Location = New System.Drawing.Point(484, 320)
        Me.Label624.Name = "Label624"
        Me.Label624.Size = New System.Drawing.Size(16, 20)
        Me.Label624.TabIndex = 0
        Me.Label624.Text = "（"
        Me.Label624.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox5011
        '
        Me.ComboBox5011.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox5011.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox5011.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "UseName2"))
        Me.ComboBox5011.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox5011.Location = New System.Drawing.Point(176, 320)
        Me.ComboBox5011.MaxLength = 19
        Me.ComboBox5011.Name = "ComboBox5011"
        Me.ComboBox5011.Size = New System.Drawing.Size(304, 21)
        Me.ComboBox5011.TabIndex = 5011
        '
        'Label623
        '
        Me.Label623.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label623.Location = New System.Drawing.Point(164, 320)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(12, 20)
        Me.Label623.TabIndex = 0
        Me.Label623.Text = "）"
        Me.Label623.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label621
        '
        Me.Label621.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label621.Location = New System.Drawing.Point(48, 320)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(52, 20)
        Me.Label621.TabIndex = 0
        Me.Label621.Text = "【ﾛ.】"
        Me.Label621.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label615
        '
        Me.Label615.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label615.Location = New System.Drawing.Point(260, 128)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(24, 20)
        Me.Label615.TabIndex = 0
        Me.Label615.Text = "cm"
        Me.Label615.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label614
        '
        Me.Label614.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label614.Location = New System.Drawing.Point(484, 280)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(100, 20)
        Me.Label614.TabIndex = 0
        Me.Label614.Text = "(床面積)"
        Me.Label614.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label619
        '
        Me.Label619.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label619.Location = New System.Drawing.Point(484, 300)
        Me.Label619.Name = "Label619"
        Me.Label619.Size = New System.Drawing.Size(16, 20)
        Me.Label619.TabIndex = 0
        Me.Label619.Text = "（"
        Me.Label619.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox5008
        '
        Me.ComboBox5008.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox5008.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox5008.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "UseName1"))
        Me.ComboBox5008.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox5008.Location = New System.Drawing.Point(176, 300)
        Me.ComboBox5008.MaxLength = 19
        Me.ComboBox5008.Name = "ComboBox5008"
        Me.ComboBox5008.Size = New System.Drawing.Size(304, 21)
        Me.ComboBox5008.TabIndex = 5008
        '
        'Label618
        '
        Me.Label618.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label618.Location = New System.Drawing.Point(164, 300)
        Me.Label618.Name = "Label618"
        Me.Label618.Size = New System.Drawing.Size(12, 20)
        Me.Label618.TabIndex = 0
        Me.Label618.Text = "）"
        Me.Label618.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label616
        '
        Me.Label616.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label616.Location = New System.Drawing.Point(48, 300)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(52, 20)
        Me.Label616.TabIndex = 0
        Me.Label616.Text = "【ｲ.】"
        Me.Label616.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label613
        '
        Me.Label613.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label613.Location = New System.Drawing.Point(176, 280)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(160, 20)
        Me.Label613.TabIndex = 0
        Me.Label613.Text = "(具体的な用途の名称)"
        Me.Label613.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label612
        '
        Me.Label612.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label612.Location = New System.Drawing.Point(100, 280)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(76, 20)
        Me.Label612.TabIndex = 0
        Me.Label612.Text = "(用途の区分)"
        Me.Label612.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label611
        '
        Me.Label611.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label611.Location = New System.Drawing.Point(32, 256)
        Me.Label611.Name = "Label611"
        Me.Label611.Size = New System.Drawing.Size(128, 20)
        Me.Label611.TabIndex = 0
        Me.Label611.Text = "【7.用途別床面積】"
        Me.Label611.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox607
        '
        Me.PictureBox607.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox607.Location = New System.Drawing.Point(32, 248)
        Me.PictureBox607.Name = "PictureBox607"
        Me.PictureBox607.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox607.TabIndex = 652
        Me.PictureBox607.TabStop = False
        '
        'Label610
        '
        Me.Label610.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label610.Location = New System.Drawing.Point(260, 224)
        Me.Label610.Name = "Label610"
        Me.Label610.Size = New System.Drawing.Size(24, 20)
        Me.Label610.TabIndex = 0
        Me.Label610.Text = "ｍ"
        Me.Label610.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label609
        '
        Me.Label609.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label609.Location = New System.Drawing.Point(32, 224)
        Me.Label609.Name = "Label609"
        Me.Label609.Size = New System.Drawing.Size(104, 20)
        Me.Label609.TabIndex = 0
        Me.Label609.Text = "【6.天井の高さ】"
        Me.Label609.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox606
        '
        Me.PictureBox606.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox606.Location = New System.Drawing.Point(32, 216)
        Me.PictureBox606.Name = "PictureBox606"
        Me.PictureBox606.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox606.TabIndex = 651
        Me.PictureBox606.TabStop = False
        '
        'Label608
        '
        Me.Label608.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label608.Location = New System.Drawing.Point(260, 192)
        Me.Label608.Name = "Label608"
        Me.Label608.Size = New System.Drawing.Size(24, 20)
        Me.Label608.TabIndex = 0
        Me.Label608.Text = "ｍ"
        Me.Label608.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label607
        '
        Me.Label607.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label607.Location = New System.Drawing.Point(32, 192)
        Me.Label607.Name = "Label607"
        Me.Label607.Size = New System.Drawing.Size(96, 20)
        Me.Label607.TabIndex = 0
        Me.Label607.Text = "【5.階の高さ】"
        Me.Label607.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox605
        '
        Me.PictureBox605.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox605.Location = New System.Drawing.Point(32, 184)
        Me.PictureBox605.Name = "PictureBox605"
        Me.PictureBox605.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox605.TabIndex = 650
        Me.PictureBox605.TabStop = False
        '
        'Label606
        '
        Me.Label606.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label606.Location = New System.Drawing.Point(260, 160)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(24, 20)
        Me.Label606.TabIndex = 0
        Me.Label606.Text = "ｍ"
        Me.Label606.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label605
        '
        Me.Label605.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label605.Location = New System.Drawing.Point(32, 160)
        Me.Label605.Name = "Label605"
        Me.Label605.Size = New System.Drawing.Size(160, 20)
        Me.Label605.TabIndex = 0
        Me.Label605.Text = "【4.横架材間の垂直距離】"
        Me.Label605.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox604
        '
        Me.PictureBox604.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox604.Location = New System.Drawing.Point(32, 152)
        Me.PictureBox604.Name = "PictureBox604"
        Me.PictureBox604.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox604.TabIndex = 649
        Me.PictureBox604.TabStop = False
        '
        'Label604
        '
        Me.Label604.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label604.Location = New System.Drawing.Point(32, 128)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(96, 20)
        Me.Label604.TabIndex = 0
        Me.Label604.Text = "【3.柱の小径】"
        Me.Label604.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox603
        '
        Me.PictureBox603.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox603.Location = New System.Drawing.Point(32, 120)
        Me.PictureBox603.Name = "PictureBox603"
        Me.PictureBox603.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox603.TabIndex = 648
        Me.PictureBox603.TabStop = False
        '
        'Label603
        '
        Me.Label603.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label603.Location = New System.Drawing.Point(32, 96)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(72, 20)
        Me.Label603.TabIndex = 0
        Me.Label603.Text = "【2.階　　】"
        Me.Label603.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox602
        '
        Me.PictureBox602.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox602.Location = New System.Drawing.Point(32, 88)
        Me.PictureBox602.Name = "PictureBox602"
        Me.PictureBox602.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox602.TabIndex = 647
        Me.PictureBox602.TabStop = False
        '
        'PictureBox601
        '
        Me.PictureBox601.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox601.Location = New System.Drawing.Point(32, 56)
        Me.PictureBox601.Name = "PictureBox601"
        Me.PictureBox601.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox601.TabIndex = 646
        Me.PictureBox601.TabStop = False
        '
        'Label602
        '
        Me.Label602.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label602.Location = New System.Drawing.Point(32, 64)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(72, 20)
        Me.Label602.TabIndex = 0
        Me.Label602.Text = "【1.番　号】"
        Me.Label602.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label601
        '
        Me.Label601.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label601.Location = New System.Drawing.Point(40, 32)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(88, 20)
        Me.Label601.TabIndex = 0
        Me.Label601.Text = "階別概要"
        Me.Label601.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5000idx
        '
        Me.Label5000idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "HousingID"))
        Me.Label5000idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5000idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label5000idx.Location = New System.Drawing.Point(32, 8)
        Me.Label5000idx.Name = "Label5000idx"
        Me.Label5000idx.Size = New System.Drawing.Size(32, 13)
        Me.Label5000idx.TabIndex = 0
        Me.Label5000idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        '
        'ocnShinsei
        '
        Me.ocnShinsei.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\ShinSei.mdb"
        '
        'odaMail
        '
        Me.odaMail.DeleteCommand = Me.OleDbCommand1
        Me.odaMail.InsertCommand = Me.OleDbCommand2
        Me.odaMail.SelectCommand = Me.OleDbCommand3
        Me.odaMail.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "郵便番号テーブル", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("郵便番号", "郵便番号"), New System.Data.Common.DataColumnMapping("都道府県", "都道府県"), New System.Data.Common.DataColumnMapping("住所", "住所")})})
        Me.odaMail.UpdateCommand = Me.OleDbCommand4
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.CommandText = "DELETE FROM [郵便番号テーブル] WHERE (郵便番号 = ?) AND (住所 = ? OR ? IS NULL AND 住所 I" & _
        "S NULL) AND (都道府県 = ? OR ? IS NULL AND 都道府県 IS NULL)"
        Me.OleDbCommand1.Connection = Me.ocnMail
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "郵便番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住所", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住所1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_都道府県", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_都道府県1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbCommand2
        '
        Me.OleDbCommand2.CommandText = "INSERT INTO [郵便番号テーブル] (郵便番号, 都道府県, 住所) VALUES (?, ?, ?)"
        Me.OleDbCommand2.Connection = Me.ocnMail
        Me.OleDbCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, "郵便番号"))
        Me.OleDbCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("都道府県", System.Data.OleDb.OleDbType.VarWChar, 8, "都道府県"))
        Me.OleDbCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("住所", System.Data.OleDb.OleDbType.VarWChar, 40, "住所"))
        '
        'OleDbCommand3
        '
        Me.OleDbCommand3.CommandText = "SELECT 郵便番号, 都道府県, 住所 FROM [郵便番号テーブル]"
        Me.OleDbCommand3.Connection = Me.ocnMail
        '
        'OleDbCommand4
        '
        Me.OleDbCommand4.CommandText = "UPDATE [郵便番号テーブル] SET 郵便番号 = ?, 都道府県 = ?, 住所 = ? WHERE (郵便番号 = ?) A" & _
        "ND (住所 = ? OR ? IS NULL AND 住所 IS NULL) AND (都道府県 = ? OR ? IS NULL AND 都道府県 IS NULL)"
        Me.OleDbCommand4.Connection = Me.ocnMail
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, "郵便番号"))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("都道府県", System.Data.OleDb.OleDbType.VarWChar, 8, "都道府県"))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住所", System.Data.OleDb.OleDbType.VarWChar, 40, "住所"))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "郵便番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住所", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住所1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_都道府県", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_都道府県1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県", System.Data.DataRowVersion.Original, Nothing))
        '
        'ocnMail
        '
        Me.ocnMail.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Mail.mdb"
        '
        'odaShinsei3
        '
        Me.odaShinsei3.DeleteCommand = Me.OleDbDeleteCommand10
        Me.odaShinsei3.InsertCommand = Me.OleDbInsertCommand10
        Me.odaShinsei3.SelectCommand = Me.OleDbSelectCommand10
        Me.odaShinsei3.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL4", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("PermissionClass", "PermissionClass"), New System.Data.Common.DataColumnMapping("RegistNum", "RegistNum"), New System.Data.Common.DataColumnMapping("OfficeName", "OfficeName"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2"), New System.Data.Common.DataColumnMapping("Tel", "Tel")})})
        Me.odaShinsei3.UpdateCommand = Me.OleDbUpdateCommand10
        '
        'OleDbDeleteCommand10
        '
        Me.OleDbDeleteCommand10.CommandText = "DELETE FROM ShareTBL4 WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1" & _
        " IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Mail = ? OR " & _
        "? IS NULL AND Mail IS NULL) AND (Name = ? OR ? IS NULL AND Name IS NULL) AND (Of" & _
        "ficeName = ? OR ? IS NULL AND OfficeName IS NULL) AND (PermissionClass = ? OR ? " & _
        "IS NULL AND PermissionClass IS NULL) AND (RegistNum = ? OR ? IS NULL AND RegistN" & _
        "um IS NULL) AND (Tel = ? OR ? IS NULL AND Tel IS NULL)"
        Me.OleDbDeleteCommand10.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
    End Sub

#End Region

End Class
