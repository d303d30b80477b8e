Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class AppliForm06
	Inherits System.Windows.Forms.Form
	
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
		
		Me.Panel10.Controls.Add(Me.ComboBox2067)
		Me.Panel10.Controls.Add(Me.Mask2053)
		Me.Panel10.Controls.Add(Me.TextBox2055)
		Me.Panel10.Controls.Add(Me.Label28)
		Me.Panel10.Controls.Add(Me.TextBox2051)
		Me.Panel10.Controls.Add(Me.Label29)
		Me.Panel10.Controls.Add(Me.Label30)
		Me.Panel10.Controls.Add(Me.TextBox2048)
		Me.Panel10.Controls.Add(Me.TextBox2047)
		Me.Panel10.Controls.Add(Me.Label31)
		Me.Panel10.Controls.Add(Me.Label32)
		Me.Panel10.Controls.Add(Me.PictureBox3)
		Me.Panel10.Controls.Add(Me.Label33)
		Me.Panel10.Controls.Add(Me.Label34)
		Me.Panel10.Controls.Add(Me.Label48)
		Me.Panel10.Controls.Add(Me.Label49)
		Me.Panel10.Controls.Add(Me.Label110)
		Me.Panel10.Controls.Add(Me.Label166)
		Me.Panel10.Controls.Add(Me.TextBox2052)
		Me.Panel10.Controls.Add(Me.ComboBox2050)
		Me.Panel10.Controls.Add(Me.ComboBox2046)
		Me.Panel10.Controls.Add(Me.Label167)
		Me.Panel10.Controls.Add(Me.ComboBox2049)
		Me.Panel10.Controls.Add(Me.TextBox2057)
		Me.Panel10.Controls.Add(Me.Label168)
		Me.Panel10.Controls.Add(Me.ComboBox2045)
		Me.Panel10.Controls.Add(Me.TextBox2056)
		Me.Panel10.Controls.Add(Me.ComboBox2054)
		Me.Panel10.Controls.Add(Me.Mask2040)
		Me.Panel10.Controls.Add(Me.TextBox2031)
		Me.Panel10.Controls.Add(Me.Label169)
		Me.Panel10.Controls.Add(Me.Label170)
		Me.Panel10.Controls.Add(Me.Mask2175)
		Me.Panel10.Controls.Add(Me.Mask2127)
		Me.Panel10.Controls.Add(Me.Mask2089)
		Me.Panel10.Controls.Add(Me.Mask2027)
		Me.Panel10.Controls.Add(Me.Mask2015)
		Me.Panel10.Controls.Add(Me.Mask2003)
		Me.Panel10.Controls.Add(Me.Edit2001)
		Me.Panel10.Controls.Add(Me.ListBox2231)
		Me.Panel10.Controls.Add(Me.ListBox2241)
		Me.Panel10.Controls.Add(Me.ListBox2211)
		Me.Panel10.Controls.Add(Me.ListBox2201)
		Me.Panel10.Controls.Add(Me.Button2316)
		Me.Panel10.Controls.Add(Me.TextBox2178)
		Me.Panel10.Controls.Add(Me.TextBox2174)
		Me.Panel10.Controls.Add(Me.TextBox2130)
		Me.Panel10.Controls.Add(Me.TextBox2126)
		Me.Panel10.Controls.Add(Me.TextBox2122)
		Me.Panel10.Controls.Add(Me.TextBox2092)
		Me.Panel10.Controls.Add(Me.TextBox2030)
		Me.Panel10.Controls.Add(Me.TextBox2026)
		Me.Panel10.Controls.Add(Me.TextBox2022)
		Me.Panel10.Controls.Add(Me.TextBox2018)
		Me.Panel10.Controls.Add(Me.TextBox2014)
		Me.Panel10.Controls.Add(Me.TextBox2010)
		Me.Panel10.Controls.Add(Me.ComboBox2172)
		Me.Panel10.Controls.Add(Me.ComboBox2124)
		Me.Panel10.Controls.Add(Me.ComboBox2024)
		Me.Panel10.Controls.Add(Me.ComboBox2012)
		Me.Panel10.Controls.Add(Me.ComboBox2120)
		Me.Panel10.Controls.Add(Me.ComboBox2020)
		Me.Panel10.Controls.Add(Me.ComboBox2008)
		Me.Panel10.Controls.Add(Me.ComboBox2123)
		Me.Panel10.Controls.Add(Me.ComboBox2023)
		Me.Panel10.Controls.Add(Me.ComboBox2011)
		Me.Panel10.Controls.Add(Me.ComboBox2119)
		Me.Panel10.Controls.Add(Me.ComboBox2019)
		Me.Panel10.Controls.Add(Me.ComboBox2007)
		Me.Panel10.Controls.Add(Me.ComboBox2176)
		Me.Panel10.Controls.Add(Me.ComboBox2128)
		Me.Panel10.Controls.Add(Me.ComboBox2090)
		Me.Panel10.Controls.Add(Me.ComboBox2028)
		Me.Panel10.Controls.Add(Me.ComboBox2016)
		Me.Panel10.Controls.Add(Me.ComboBox2004)
		Me.Panel10.Controls.Add(Me.PictureBox2)
		Me.Panel10.Controls.Add(Me.TextBox2179)
		Me.Panel10.Controls.Add(Me.Label171)
		Me.Panel10.Controls.Add(Me.Label172)
		Me.Panel10.Controls.Add(Me.TextBox2177)
		Me.Panel10.Controls.Add(Me.Label173)
		Me.Panel10.Controls.Add(Me.TextBox2173)
		Me.Panel10.Controls.Add(Me.Label174)
		Me.Panel10.Controls.Add(Me.TextBox2171)
		Me.Panel10.Controls.Add(Me.Button2315)
		Me.Panel10.Controls.Add(Me.PictureBox11)
		Me.Panel10.Controls.Add(Me.Label175)
		Me.Panel10.Controls.Add(Me.Label176)
		Me.Panel10.Controls.Add(Me.Label177)
		Me.Panel10.Controls.Add(Me.Label178)
		Me.Panel10.Controls.Add(Me.Label179)
		Me.Panel10.Controls.Add(Me.Label180)
		Me.Panel10.Controls.Add(Me.TextBox2129)
		Me.Panel10.Controls.Add(Me.Label181)
		Me.Panel10.Controls.Add(Me.TextBox2125)
		Me.Panel10.Controls.Add(Me.Label182)
		Me.Panel10.Controls.Add(Me.Label183)
		Me.Panel10.Controls.Add(Me.Label184)
		Me.Panel10.Controls.Add(Me.TextBox2121)
		Me.Panel10.Controls.Add(Me.Label185)
		Me.Panel10.Controls.Add(Me.Label186)
		Me.Panel10.Controls.Add(Me.Button2311)
		Me.Panel10.Controls.Add(Me.PictureBox12)
		Me.Panel10.Controls.Add(Me.Label187)
		Me.Panel10.Controls.Add(Me.Label188)
		Me.Panel10.Controls.Add(Me.Label189)
		Me.Panel10.Controls.Add(Me.Label190)
		Me.Panel10.Controls.Add(Me.Label191)
		Me.Panel10.Controls.Add(Me.Label192)
		Me.Panel10.Controls.Add(Me.Label193)
		Me.Panel10.Controls.Add(Me.PictureBox13)
		Me.Panel10.Controls.Add(Me.TextBox2091)
		Me.Panel10.Controls.Add(Me.TextBox2088)
		Me.Panel10.Controls.Add(Me.TextBox2087)
		Me.Panel10.Controls.Add(Me.Label194)
		Me.Panel10.Controls.Add(Me.Label195)
		Me.Panel10.Controls.Add(Me.Label196)
		Me.Panel10.Controls.Add(Me.Label197)
		Me.Panel10.Controls.Add(Me.Label198)
		Me.Panel10.Controls.Add(Me.Label199)
		Me.Panel10.Controls.Add(Me.TextBox2029)
		Me.Panel10.Controls.Add(Me.Label200)
		Me.Panel10.Controls.Add(Me.TextBox2025)
		Me.Panel10.Controls.Add(Me.Label337)
		Me.Panel10.Controls.Add(Me.Label338)
		Me.Panel10.Controls.Add(Me.Label339)
		Me.Panel10.Controls.Add(Me.TextBox2021)
		Me.Panel10.Controls.Add(Me.Label340)
		Me.Panel10.Controls.Add(Me.Label341)
		Me.Panel10.Controls.Add(Me.Button2303)
		Me.Panel10.Controls.Add(Me.PictureBox14)
		Me.Panel10.Controls.Add(Me.Label344)
		Me.Panel10.Controls.Add(Me.Label345)
		Me.Panel10.Controls.Add(Me.Label346)
		Me.Panel10.Controls.Add(Me.Label347)
		Me.Panel10.Controls.Add(Me.Label348)
		Me.Panel10.Controls.Add(Me.Label349)
		Me.Panel10.Controls.Add(Me.Label350)
		Me.Panel10.Controls.Add(Me.TextBox2017)
		Me.Panel10.Controls.Add(Me.Label351)
		Me.Panel10.Controls.Add(Me.TextBox2013)
		Me.Panel10.Controls.Add(Me.Label352)
		Me.Panel10.Controls.Add(Me.Label353)
		Me.Panel10.Controls.Add(Me.Label354)
		Me.Panel10.Controls.Add(Me.TextBox2009)
		Me.Panel10.Controls.Add(Me.Label355)
		Me.Panel10.Controls.Add(Me.Label356)
		Me.Panel10.Controls.Add(Me.Button2302)
		Me.Panel10.Controls.Add(Me.PictureBox15)
		Me.Panel10.Controls.Add(Me.Label357)
		Me.Panel10.Controls.Add(Me.Label358)
		Me.Panel10.Controls.Add(Me.Label359)
		Me.Panel10.Controls.Add(Me.Label360)
		Me.Panel10.Controls.Add(Me.Label361)
		Me.Panel10.Controls.Add(Me.Label362)
		Me.Panel10.Controls.Add(Me.Label363)
		Me.Panel10.Controls.Add(Me.PictureBox16)
		Me.Panel10.Controls.Add(Me.TextBox2005)
		Me.Panel10.Controls.Add(Me.TextBox2002)
		Me.Panel10.Controls.Add(Me.Button2301)
		Me.Panel10.Controls.Add(Me.Label365)
		Me.Panel10.Controls.Add(Me.Label366)
		Me.Panel10.Controls.Add(Me.Label367)
		Me.Panel10.Controls.Add(Me.Label368)
		Me.Panel10.Controls.Add(Me.PictureBox17)
		Me.Panel10.Controls.Add(Me.Label369)
		Me.Panel10.Controls.Add(Me.Label370)
		Me.Panel10.Controls.Add(Me.Label1201)
		Me.Panel10.Controls.Add(Me.Mask1)
		Me.Panel10.Controls.Add(Me.TextBox2042)
		Me.Panel10.Controls.Add(Me.Label371)
		Me.Panel10.Controls.Add(Me.TextBox2038)
		Me.Panel10.Controls.Add(Me.Label372)
		Me.Panel10.Controls.Add(Me.Label373)
		Me.Panel10.Controls.Add(Me.TextBox2035)
		Me.Panel10.Controls.Add(Me.TextBox2034)
		Me.Panel10.Controls.Add(Me.Label374)
		Me.Panel10.Controls.Add(Me.Label375)
		Me.Panel10.Controls.Add(Me.Label376)
		Me.Panel10.Controls.Add(Me.PictureBox18)
		Me.Panel10.Controls.Add(Me.Label377)
		Me.Panel10.Controls.Add(Me.Label378)
		Me.Panel10.Controls.Add(Me.Label379)
		Me.Panel10.Controls.Add(Me.Label380)
		Me.Panel10.Controls.Add(Me.Label381)
		Me.Panel10.Controls.Add(Me.Label382)
		Me.Panel10.Controls.Add(Me.TextBox2039)
		Me.Panel10.Controls.Add(Me.ComboBox2037)
		Me.Panel10.Controls.Add(Me.ComboBox2033)
		Me.Panel10.Controls.Add(Me.Label383)
		Me.Panel10.Controls.Add(Me.ComboBox2036)
		Me.Panel10.Controls.Add(Me.TextBox2044)
		Me.Panel10.Controls.Add(Me.Label384)
		Me.Panel10.Controls.Add(Me.ComboBox2032)
		Me.Panel10.Controls.Add(Me.TextBox2043)
		Me.Panel10.Controls.Add(Me.ComboBox2041)
		Me.Panel10.Controls.Add(Me.Mask2)
		Me.Panel10.Controls.Add(Me.Label385)
		Me.Panel10.Controls.Add(Me.TextBox2093)
		Me.Panel10.Controls.Add(Me.Label386)
		Me.Panel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Panel10.Location = New System.Drawing.Point(0, 60)
		Me.Panel10.Name = "Panel10"
		Me.Panel10.Size = New System.Drawing.Size(672, 492)
		Me.Panel10.TabIndex = 10000
		Me.LabelKozo4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer8sw"))
		Me.LabelKozo4.ForeColor = System.Drawing.Color.PapayaWhip
		Me.LabelKozo4.Location = New System.Drawing.Point(24, 1568)
		Me.LabelKozo4.Name = "LabelKozo4"
		Me.LabelKozo4.Size = New System.Drawing.Size(16, 16)
		Me.LabelKozo4.TabIndex = 0
		Me.LabelKozo4.Text = "Label187"
		Me.DataView21.Table = Me.dsShinseikun.Table21
		Me.LabelKozo3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer7sw"))
		Me.LabelKozo3.ForeColor = System.Drawing.Color.PapayaWhip
		Me.LabelKozo3.Location = New System.Drawing.Point(24, 1424)
		Me.LabelKozo3.Name = "LabelKozo3"
		Me.LabelKozo3.Size = New System.Drawing.Size(16, 16)
		Me.LabelKozo3.TabIndex = 0
		Me.LabelKozo3.Text = "Label187"
		Me.LabelKozo2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer6sw"))
		Me.LabelKozo2.ForeColor = System.Drawing.Color.PapayaWhip
		Me.LabelKozo2.Location = New System.Drawing.Point(24, 1368)
		Me.LabelKozo2.Name = "LabelKozo2"
		Me.LabelKozo2.Size = New System.Drawing.Size(16, 16)
		Me.LabelKozo2.TabIndex = 0
		Me.LabelKozo2.Text = "Label187"
		Me.LabelKozo1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer5sw"))
		Me.LabelKozo1.ForeColor = System.Drawing.Color.PapayaWhip
		Me.LabelKozo1.Location = New System.Drawing.Point(24, 1312)
		Me.LabelKozo1.Name = "LabelKozo1"
		Me.LabelKozo1.Size = New System.Drawing.Size(16, 16)
		Me.LabelKozo1.TabIndex = 0
		Me.LabelKozo1.Text = "Label187"
		Me.Label225.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label225.Location = New System.Drawing.Point(120, 1228)
		Me.Label225.Name = "Label225"
		Me.Label225.Size = New System.Drawing.Size(72, 20)
		Me.Label225.TabIndex = 0
		Me.Label225.Text = "設計図書】"
		Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label224.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label224.Location = New System.Drawing.Point(120, 1012)
		Me.Label224.Name = "Label224"
		Me.Label224.Size = New System.Drawing.Size(72, 20)
		Me.Label224.TabIndex = 0
		Me.Label224.Text = "設計図書】"
		Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label223.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label223.Location = New System.Drawing.Point(120, 796)
		Me.Label223.Name = "Label223"
		Me.Label223.Size = New System.Drawing.Size(72, 20)
		Me.Label223.TabIndex = 0
		Me.Label223.Text = "設計図書】"
		Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label222.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label222.Location = New System.Drawing.Point(120, 580)
		Me.Label222.Name = "Label222"
		Me.Label222.Size = New System.Drawing.Size(72, 20)
		Me.Label222.TabIndex = 0
		Me.Label222.Text = "設計図書】"
		Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox2086.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox2086.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2086.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer8Quolification3"))
		Me.TextBox2086.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2086.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TextBox2086.Location = New System.Drawing.Point(288, 1688)
		Me.TextBox2086.MaxLength = 10
		Me.TextBox2086.Name = "TextBox2086"
		Me.TextBox2086.Size = New System.Drawing.Size(80, 20)
		Me.TextBox2086.TabIndex = 2086
		Me.TextBox2086.Text = ""
		Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label1.Location = New System.Drawing.Point(56, 1668)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(64, 20)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "【ｲ. 氏名】"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label2.Location = New System.Drawing.Point(56, 1688)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(240, 20)
		Me.Label2.TabIndex = 0
		Me.Label2.Text = "【ﾛ. 資格】　設備設計一級建築士交付第"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox2085.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox2085.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2085.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer8Name3"))
		Me.TextBox2085.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2085.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox2085.Location = New System.Drawing.Point(208, 1668)
		Me.TextBox2085.MaxLength = 32
		Me.TextBox2085.Name = "TextBox2085"
		Me.TextBox2085.Size = New System.Drawing.Size(320, 20)
		Me.TextBox2085.TabIndex = 2085
		Me.TextBox2085.Text = ""
		Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label3.Location = New System.Drawing.Point(368, 1688)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(16, 20)
		Me.Label3.TabIndex = 0
		Me.Label3.Text = "号"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox2084.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox2084.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2084.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer8Quolification2"))
		Me.TextBox2084.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2084.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TextBox2084.Location = New System.Drawing.Point(288, 1648)
		Me.TextBox2084.MaxLength = 10
		Me.TextBox2084.Name = "TextBox2084"
		Me.TextBox2084.Size = New System.Drawing.Size(80, 20)
		Me.TextBox2084.TabIndex = 2084
		Me.TextBox2084.Text = ""
		Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label4.Location = New System.Drawing.Point(56, 1628)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(64, 20)
		Me.Label4.TabIndex = 0
		Me.Label4.Text = "【ｲ. 氏名】"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label5.Location = New System.Drawing.Point(56, 1648)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(240, 20)
		Me.Label5.TabIndex = 0
		Me.Label5.Text = "【ﾛ. 資格】　設備設計一級建築士交付第"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox2083.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox2083.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2083.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer8Name2"))
		Me.TextBox2083.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2083.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox2083.Location = New System.Drawing.Point(208, 1628)
		Me.TextBox2083.MaxLength = 32
		Me.TextBox2083.Name = "TextBox2083"
		Me.TextBox2083.Size = New System.Drawing.Size(320, 20)
		Me.TextBox2083.TabIndex = 2083
		Me.TextBox2083.Text = ""
		Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label201.Location = New System.Drawing.Point(368, 1648)
		Me.Label201.Name = "Label201"
		Me.Label201.Size = New System.Drawing.Size(16, 20)
		Me.Label201.TabIndex = 0
		Me.Label201.Text = "号"
		Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox2082.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox2082.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2082.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer8Quolification1"))
		Me.TextBox2082.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2082.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TextBox2082.Location = New System.Drawing.Point(288, 1608)
		Me.TextBox2082.MaxLength = 10
		Me.TextBox2082.Name = "TextBox2082"
		Me.TextBox2082.Size = New System.Drawing.Size(80, 20)
		Me.TextBox2082.TabIndex = 2082
		Me.TextBox2082.Text = ""
		Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label202.Location = New System.Drawing.Point(56, 1588)
		Me.Label202.Name = "Label202"
		Me.Label202.Size = New System.Drawing.Size(64, 20)
		Me.Label202.TabIndex = 0
		Me.Label202.Text = "【ｲ. 氏名】"
		Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label203.Location = New System.Drawing.Point(56, 1608)
		Me.Label203.Name = "Label203"
		Me.Label203.Size = New System.Drawing.Size(240, 20)
		Me.Label203.TabIndex = 0
		Me.Label203.Text = "【ﾛ. 資格】　設備設計一級建築士交付第"
		Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox2081.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox2081.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2081.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer8Name1"))
		Me.TextBox2081.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2081.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox2081.Location = New System.Drawing.Point(208, 1588)
		Me.TextBox2081.MaxLength = 32
		Me.TextBox2081.Name = "TextBox2081"
		Me.TextBox2081.Size = New System.Drawing.Size(320, 20)
		Me.TextBox2081.TabIndex = 2081
		Me.TextBox2081.Text = ""
		Me.Label204.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label204.Location = New System.Drawing.Point(368, 1608)
		Me.Label204.Name = "Label204"
		Me.Label204.Size = New System.Drawing.Size(16, 20)
		Me.Label204.TabIndex = 0
		Me.Label204.Text = "号"
		Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.CheckBox2004.Cursor = System.Windows.Forms.Cursors.Hand
		Me.CheckBox2004.Location = New System.Drawing.Point(52, 1568)
		Me.CheckBox2004.Name = "CheckBox2004"
		Me.CheckBox2004.Size = New System.Drawing.Size(256, 20)
		Me.CheckBox2004.TabIndex = 2504
		Me.CheckBox2004.TabStop = False
		Me.CheckBox2004.Text = "建築士法第20条の３第１項の表示をした者"
		Me.TextBox2080.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox2080.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2080.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer7Quolification3"))
		Me.TextBox2080.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2080.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TextBox2080.Location = New System.Drawing.Point(288, 1548)
		Me.TextBox2080.MaxLength = 10
		Me.TextBox2080.Name = "TextBox2080"
		Me.TextBox2080.Size = New System.Drawing.Size(80, 20)
		Me.TextBox2080.TabIndex = 2080
		Me.TextBox2080.Text = ""
		Me.Label205.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label205.Location = New System.Drawing.Point(56, 1528)
		Me.Label205.Name = "Label205"
		Me.Label205.Size = New System.Drawing.Size(64, 20)
		Me.Label205.TabIndex = 0
		Me.Label205.Text = "【ｲ. 氏名】"
		Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label206.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label206.Location = New System.Drawing.Point(56, 1548)
		Me.Label206.Name = "Label206"
		Me.Label206.Size = New System.Drawing.Size(240, 20)
		Me.Label206.TabIndex = 0
		Me.Label206.Text = "【ﾛ. 資格】　設備設計一級建築士交付第"
		Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox2079.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox2079.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2079.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer7Name3"))
		Me.TextBox2079.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2079.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox2079.Location = New System.Drawing.Point(208, 1528)
		Me.TextBox2079.MaxLength = 32
		Me.TextBox2079.Name = "TextBox2079"
		Me.TextBox2079.Size = New System.Drawing.Size(320, 20)
		Me.TextBox2079.TabIndex = 2079
		Me.TextBox2079.Text = ""
		Me.Label207.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label207.Location = New System.Drawing.Point(368, 1548)
		Me.Label207.Name = "Label207"
		Me.Label207.Size = New System.Drawing.Size(16, 20)
		Me.Label207.TabIndex = 0
		Me.Label207.Text = "号"
		Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox2078.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox2078.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2078.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer7Quolification2"))
		Me.TextBox2078.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2078.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TextBox2078.Location = New System.Drawing.Point(288, 1508)
		Me.TextBox2078.MaxLength = 10
		Me.TextBox2078.Name = "TextBox2078"
		Me.TextBox2078.Size = New System.Drawing.Size(80, 20)
		Me.TextBox2078.TabIndex = 2078
		Me.TextBox2078.Text = ""
		Me.Label208.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label208.Location = New System.Drawing.Point(56, 1488)
		Me.Label208.Name = "Label208"
		Me.Label208.Size = New System.Drawing.Size(64, 20)
		Me.Label208.TabIndex = 0
		Me.Label208.Text = "【ｲ. 氏名】"
		Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label209.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label209.Location = New System.Drawing.Point(56, 1508)
		Me.Label209.Name = "Label209"
		Me.Label209.Size = New System.Drawing.Size(240, 20)
		Me.Label209.TabIndex = 0
		Me.Label209.Text = "【ﾛ. 資格】　設備設計一級建築士交付第"
		Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox2077.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox2077.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2077.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer7Name2"))
		Me.TextBox2077.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2077.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox2077.Location = New System.Drawing.Point(208, 1488)
		Me.TextBox2077.MaxLength = 32
		Me.TextBox2077.Name = "TextBox2077"
		Me.TextBox2077.Size = New System.Drawing.Size(320, 20)
		Me.TextBox2077.TabIndex = 2077
		Me.TextBox2077.Text = ""
		Me.Label210.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label210.Location = New System.Drawing.Point(368, 1508)
		Me.Label210.Name = "Label210"
		Me.Label210.Size = New System.Drawing.Size(16, 20)
		Me.Label210.TabIndex = 0
		Me.Label210.Text = "号"
		Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox2076.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox2076.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2076.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer7Quolification1"))
		Me.TextBox2076.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2076.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TextBox2076.Location = New System.Drawing.Point(288, 1468)
		Me.TextBox2076.MaxLength = 10
		Me.TextBox2076.Name = "TextBox2076"
		Me.TextBox2076.Size = New System.Drawing.Size(80, 20)
		Me.TextBox2076.TabIndex = 2076
		Me.TextBox2076.Text = ""
		Me.Label211.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label211.Location = New System.Drawing.Point(56, 1448)
		Me.Label211.Name = "Label211"
		Me.Label211.Size = New System.Drawing.Size(64, 20)
		Me.Label211.TabIndex = 0
		Me.Label211.Text = "【ｲ. 氏名】"
		Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.CheckBox2003.Cursor = System.Windows.Forms.Cursors.Hand
		Me.CheckBox2003.Location = New System.Drawing.Point(52, 1428)
		Me.CheckBox2003.Name = "CheckBox2003"
		Me.CheckBox2003.Size = New System.Drawing.Size(256, 20)
		Me.CheckBox2003.TabIndex = 2503
		Me.CheckBox2003.TabStop = False
		Me.CheckBox2003.Text = "建築士法第20条の３第１項の表示をした者"
		Me.TextBox2074.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox2074.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2074.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer6Quolification"))
		Me.TextBox2074.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2074.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TextBox2074.Location = New System.Drawing.Point(288, 1408)
		Me.TextBox2074.MaxLength = 10
		Me.TextBox2074.Name = "TextBox2074"
		Me.TextBox2074.Size = New System.Drawing.Size(80, 20)
		Me.TextBox2074.TabIndex = 2074
		Me.TextBox2074.Text = ""
		Me.CheckBox2002.Cursor = System.Windows.Forms.Cursors.Hand
		Me.CheckBox2002.Location = New System.Drawing.Point(52, 1368)
		Me.CheckBox2002.Name = "CheckBox2002"
		Me.CheckBox2002.Size = New System.Drawing.Size(256, 20)
		Me.CheckBox2002.TabIndex = 2502
		Me.CheckBox2002.TabStop = False
		Me.CheckBox2002.Text = "建築士法第20条の２第３項の表示をした者"
		Me.CheckBox2001.Cursor = System.Windows.Forms.Cursors.Hand
		Me.CheckBox2001.Location = New System.Drawing.Point(52, 1308)
		Me.CheckBox2001.Name = "CheckBox2001"
		
	End Sub
End Class
