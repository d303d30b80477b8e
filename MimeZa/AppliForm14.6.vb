Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports GrapeCity.Win.Input
Imports System.Data.OleDb

Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナによって生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AppliForm14))
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(40, 20)
        Me.Button103.TabIndex = 0
        Me.Button103.TabStop = False
        Me.Button103.Text = "選択"
        Me.Label122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(56, 436)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(88, 20)
        Me.Label122.TabIndex = 0
        Me.Label122.Text = "【ﾎ.電話番号】"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(56, 416)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(80, 20)
        Me.Label121.TabIndex = 0
        Me.Label121.Text = "【ﾆ.住　　所】"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(56, 396)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(88, 20)
        Me.Label120.TabIndex = 0
        Me.Label120.Text = "【ﾊ.郵便番号】"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label119.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.Location = New System.Drawing.Point(56, 356)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(80, 20)
        Me.Label119.TabIndex = 0
        Me.Label119.Text = "【ﾛ.氏　　名】"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.Location = New System.Drawing.Point(56, 376)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(112, 20)
        Me.Label118.TabIndex = 0
        Me.Label118.Text = "【ｲ.氏名のフリガナ】"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.Location = New System.Drawing.Point(32, 332)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(72, 20)
        Me.Label117.TabIndex = 0
        Me.Label117.Text = "【1.申請者】"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(16, 8)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(240, 20)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "第四十三号様式（第十条の四関係）（Ａ４）"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(584, 216)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(16, 20)
        Me.Label114.TabIndex = 0
        Me.Label114.Text = "日"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(520, 216)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(16, 20)
        Me.Label113.TabIndex = 0
        Me.Label113.Text = "月"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(462, 216)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(16, 20)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "年"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label100idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "HousingID"))
        Me.Label100idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label100idx.Location = New System.Drawing.Point(32, 48)
        Me.Label100idx.Name = "Label100idx"
        Me.Label100idx.Size = New System.Drawing.Size(24, 13)
        Me.Label100idx.TabIndex = 0
        Me.Label100idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button102.BackColor = System.Drawing.Color.Silver
        Me.Button102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button102.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button102.Location = New System.Drawing.Point(240, 252)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(40, 20)
        Me.Button102.TabIndex = 0
        Me.Button102.TabStop = False
        Me.Button102.Text = "選択"
        Me.TextBox110.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox110.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox110.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "Applicant"))
        Me.TextBox110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox110.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox110.Location = New System.Drawing.Point(240, 272)
        Me.TextBox110.MaxLength = 32
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(320, 20)
        Me.TextBox110.TabIndex = 110
        Me.TextBox110.Text = ""
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(584, 272)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(16, 20)
        Me.Label116.TabIndex = 0
        Me.Label116.Text = "印"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox106.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox106.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "Director"))
        Me.TextBox106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox106.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox106.Location = New System.Drawing.Point(128, 184)
        Me.TextBox106.MaxLength = 10
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(104, 20)
        Me.TextBox106.TabIndex = 106
        Me.TextBox106.Text = ""
        Me.PictureBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox101.Location = New System.Drawing.Point(32, 324)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox101.TabIndex = 2
        Me.PictureBox101.TabStop = False
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(160, 272)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(72, 20)
        Me.Label115.TabIndex = 0
        Me.Label115.Text = "申請者氏名"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(390, 216)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(32, 20)
        Me.Label111.TabIndex = 0
        Me.Label111.Text = "平成"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(240, 184)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(18, 20)
        Me.Label110.TabIndex = 0
        Me.Label110.Text = "様"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(52, 184)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(72, 20)
        Me.Label109.TabIndex = 0
        Me.Label109.Text = "特定行政庁"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(52, 112)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(88, 20)
        Me.Label104.TabIndex = 0
        Me.Label104.Text = "建築基準法第"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(320, 80)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(61, 18)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "(第一面)"
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(240, 46)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(203, 24)
        Me.Label102.TabIndex = 0
        Me.Label102.Text = "許可申請書（建築物）"
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.PrintDialog.Document = Me.PrintDocument1
        Me.DataView2.Table = Me.dsShinseikun.Table2
        Me.Panel20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel20.AutoScroll = True
        Me.Panel20.AutoScrollMinSize = New System.Drawing.Size(0, 1200)
        Me.Panel20.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.Labelfire4name)
        Me.Panel20.Controls.Add(Me.Labelfire4)
        Me.Panel20.Controls.Add(Me.CheckBox1214)
        Me.Panel20.Controls.Add(Me.Button203)
        Me.Panel20.Controls.Add(Me.Button204)
        Me.Panel20.Controls.Add(Me.Number257)
        Me.Panel20.Controls.Add(Me.Number256)
        Me.Panel20.Controls.Add(Me.Number255)
        Me.Panel20.Controls.Add(Me.Number252)
        Me.Panel20.Controls.Add(Me.Number249)
        Me.Panel20.Controls.Add(Me.Number254)
        Me.Panel20.Controls.Add(Me.Number253)
        Me.Panel20.Controls.Add(Me.Number251)
        Me.Panel20.Controls.Add(Me.Number250)
        Me.Panel20.Controls.Add(Me.Number248)
        Me.Panel20.Controls.Add(Me.Number247)
        Me.Panel20.Controls.Add(Me.Number246)
        Me.Panel20.Controls.Add(Me.Number243)
        Me.Panel20.Controls.Add(Me.Number245)
        Me.Panel20.Controls.Add(Me.Number244)
        Me.Panel20.Controls.Add(Me.Number242)
        Me.Panel20.Controls.Add(Me.Number241)
        Me.Panel20.Controls.Add(Me.Number240)
        Me.Panel20.Controls.Add(Me.Number239)
        Me.Panel20.Controls.Add(Me.Number238)
        Me.Panel20.Controls.Add(Me.Number237)
        Me.Panel20.Controls.Add(Me.Number232)
        Me.Panel20.Controls.Add(Me.Number231)
        Me.Panel20.Controls.Add(Me.Number230)
        Me.Panel20.Controls.Add(Me.Number229)
        Me.Panel20.Controls.Add(Me.Number228)
        Me.Panel20.Controls.Add(Me.Number227)
        Me.Panel20.Controls.Add(Me.Number226)
        Me.Panel20.Controls.Add(Me.Number225)
        Me.Panel20.Controls.Add(Me.Number224)
        Me.Panel20.Controls.Add(Me.Number223)
        Me.Panel20.Controls.Add(Me.Number222)
        Me.Panel20.Controls.Add(Me.Number221)
        Me.Panel20.Controls.Add(Me.Number216)
        Me.Panel20.Controls.Add(Me.Number215)
        Me.Panel20.Controls.Add(Me.Number214)
        Me.Panel20.Controls.Add(Me.Number213)
        Me.Panel20.Controls.Add(Me.Number212)
        Me.Panel20.Controls.Add(Me.Number211)
        Me.Panel20.Controls.Add(Me.Number210)
        Me.Panel20.Controls.Add(Me.Number209)
        Me.Panel20.Controls.Add(Me.Number208)
        Me.Panel20.Controls.Add(Me.Number207)
        Me.Panel20.Controls.Add(Me.Button206)
        Me.Panel20.Controls.Add(Me.Label2)
        Me.Panel20.Controls.Add(Me.Button205)
        Me.Panel20.Controls.Add(Me.Label1)
        Me.Panel20.Controls.Add(Me.TextBox265)
        Me.Panel20.Controls.Add(Me.TextBox264)
        Me.Panel20.Controls.Add(Me.TextBox263)
        Me.Panel20.Controls.Add(Me.TextBox262)
        Me.Panel20.Controls.Add(Me.TextBox261)
        Me.Panel20.Controls.Add(Me.TextBox260)
        Me.Panel20.Controls.Add(Me.MonthCalendar2)
        Me.Panel20.Controls.Add(Me.ListBox1211)
        Me.Panel20.Controls.Add(Me.Label236)
        Me.Panel20.Controls.Add(Me.Label205)
        Me.Panel20.Controls.Add(Me.Label200idx)
        Me.Panel20.Controls.Add(Me.ComboBox220)
        Me.Panel20.Controls.Add(Me.ComboBox219)
        Me.Panel20.Controls.Add(Me.ComboBox218)
        Me.Panel20.Controls.Add(Me.ComboBox217)
        Me.Panel20.Controls.Add(Me.Label287)
        Me.Panel20.Controls.Add(Me.Label285)
        Me.Panel20.Controls.Add(Me.Label292)
        Me.Panel20.Controls.Add(Me.Label290)
        Me.Panel20.Controls.Add(Me.Label261)
        Me.Panel20.Controls.Add(Me.Label245)
        Me.Panel20.Controls.Add(Me.Label243)
        Me.Panel20.Controls.Add(Me.ComboBox235)
        Me.Panel20.Controls.Add(Me.TextBox234)
        Me.Panel20.Controls.Add(Me.ComboBox203)
        Me.Panel20.Controls.Add(Me.ComboBox201)
        Me.Panel20.Controls.Add(Me.TextBox267)
        Me.Panel20.Controls.Add(Me.Label2992)
        Me.Panel20.Controls.Add(Me.TextBox266)
        Me.Panel20.Controls.Add(Me.Label2991)
        Me.Panel20.Controls.Add(Me.Label2990)
        Me.Panel20.Controls.Add(Me.Label299)
        Me.Panel20.Controls.Add(Me.Label298)
        Me.Panel20.Controls.Add(Me.Label297)
        Me.Panel20.Controls.Add(Me.PictureBox216)
        Me.Panel20.Controls.Add(Me.Label296)
        Me.Panel20.Controls.Add(Me.Label295)
        Me.Panel20.Controls.Add(Me.Label294)
        Me.Panel20.Controls.Add(Me.Label293)
        Me.Panel20.Controls.Add(Me.PictureBox215)
        Me.Panel20.Controls.Add(Me.PictureBox214)
        Me.Panel20.Controls.Add(Me.PictureBox213)
        Me.Panel20.Controls.Add(Me.TextBox259)
        Me.Panel20.Controls.Add(Me.TextBox258)
        Me.Panel20.Controls.Add(Me.Label291)
        Me.Panel20.Controls.Add(Me.Label288)
        Me.Panel20.Controls.Add(Me.Label289)
        Me.Panel20.Controls.Add(Me.PictureBox212)
        Me.Panel20.Controls.Add(Me.Label286)
        Me.Panel20.Controls.Add(Me.Label284)
        Me.Panel20.Controls.Add(Me.Label272)
        Me.Panel20.Controls.Add(Me.Label283)
        Me.Panel20.Controls.Add(Me.Label282)
        Me.Panel20.Controls.Add(Me.Label281)
        Me.Panel20.Controls.Add(Me.Label280)
        Me.Panel20.Controls.Add(Me.Label279)
        Me.Panel20.Controls.Add(Me.Label278)
        Me.Panel20.Controls.Add(Me.Label277)
        Me.Panel20.Controls.Add(Me.Label276)
        Me.Panel20.Controls.Add(Me.Label275)
        Me.Panel20.Controls.Add(Me.Label274)
        Me.Panel20.Controls.Add(Me.Label273)
        Me.Panel20.Controls.Add(Me.Label271)
        Me.Panel20.Controls.Add(Me.Label270)
        Me.Panel20.Controls.Add(Me.Label269)
        Me.Panel20.Controls.Add(Me.Label268)
        Me.Panel20.Controls.Add(Me.Label267)
        Me.Panel20.Controls.Add(Me.Label266)
        Me.Panel20.Controls.Add(Me.Label265)
        Me.Panel20.Controls.Add(Me.Label264)
        Me.Panel20.Controls.Add(Me.Label263)
        Me.Panel20.Controls.Add(Me.Label262)
        Me.Panel20.Controls.Add(Me.PictureBox211)
        Me.Panel20.Controls.Add(Me.Label260)
        Me.Panel20.Controls.Add(Me.Label259)
        Me.Panel20.Controls.Add(Me.Label258)
        Me.Panel20.Controls.Add(Me.Label257)
        Me.Panel20.Controls.Add(Me.Label256)
        Me.Panel20.Controls.Add(Me.Label255)
        Me.Panel20.Controls.Add(Me.PictureBox210)
        Me.Panel20.Controls.Add(Me.CheckBox1227)
        Me.Panel20.Controls.Add(Me.CheckBox1226)
        Me.Panel20.Controls.Add(Me.CheckBox1225)
        Me.Panel20.Controls.Add(Me.CheckBox1221)
        Me.Panel20.Controls.Add(Me.CheckBox1224)
        Me.Panel20.Controls.Add(Me.CheckBox1223)
        Me.Panel20.Controls.Add(Me.CheckBox1222)
        Me.Panel20.Controls.Add(Me.Label254)
        Me.Panel20.Controls.Add(Me.PictureBox209)
        Me.Panel20.Controls.Add(Me.Label253)
        Me.Panel20.Controls.Add(Me.Label252)
        Me.Panel20.Controls.Add(Me.Label251)
        Me.Panel20.Controls.Add(Me.PictureBox208)
        Me.Panel20.Controls.Add(Me.TextBox233)
        Me.Panel20.Controls.Add(Me.Label250)
        Me.Panel20.Controls.Add(Me.Label249)
        Me.Panel20.Controls.Add(Me.Label247)
        Me.Panel20.Controls.Add(Me.Label248)
        Me.Panel20.Controls.Add(Me.Label246)
        Me.Panel20.Controls.Add(Me.Label244)
        Me.Panel20.Controls.Add(Me.Label242)
        Me.Panel20.Controls.Add(Me.Label241)
        Me.Panel20.Controls.Add(Me.Label240)
        Me.Panel20.Controls.Add(Me.Label239)
        Me.Panel20.Controls.Add(Me.Label238)
        Me.Panel20.Controls.Add(Me.Label237)
        Me.Panel20.Controls.Add(Me.Label2993)
        Me.Panel20.Controls.Add(Me.Label235)
        Me.Panel20.Controls.Add(Me.Label234)
        Me.Panel20.Controls.Add(Me.Label233)
        Me.Panel20.Controls.Add(Me.Label231)
        Me.Panel20.Controls.Add(Me.Label230)
        Me.Panel20.Controls.Add(Me.Label229)
        Me.Panel20.Controls.Add(Me.Label228)
        Me.Panel20.Controls.Add(Me.Label223)
        Me.Panel20.Controls.Add(Me.Label227)
        Me.Panel20.Controls.Add(Me.Label222)
        Me.Panel20.Controls.Add(Me.Label226)
        Me.Panel20.Controls.Add(Me.Label221)
        Me.Panel20.Controls.Add(Me.Label225)
        Me.Panel20.Controls.Add(Me.Label220)
        Me.Panel20.Controls.Add(Me.Label224)
        Me.Panel20.Controls.Add(Me.Label218)
        Me.Panel20.Controls.Add(Me.Label217)
        Me.Panel20.Controls.Add(Me.Label216)
        Me.Panel20.Controls.Add(Me.Label215)
        Me.Panel20.Controls.Add(Me.Label219)
        Me.Panel20.Controls.Add(Me.Label214)
        Me.Panel20.Controls.Add(Me.Label213)
        Me.Panel20.Controls.Add(Me.PictureBox207)
        Me.Panel20.Controls.Add(Me.Label212)
        Me.Panel20.Controls.Add(Me.Label210)
        Me.Panel20.Controls.Add(Me.Label211)
        Me.Panel20.Controls.Add(Me.Label208)
        Me.Panel20.Controls.Add(Me.PictureBox206)
        Me.Panel20.Controls.Add(Me.TextBox206)
        Me.Panel20.Controls.Add(Me.Label207)
        Me.Panel20.Controls.Add(Me.PictureBox205)
        Me.Panel20.Controls.Add(Me.CheckBox1213)
        Me.Panel20.Controls.Add(Me.CheckBox1212)
        Me.Panel20.Controls.Add(Me.CheckBox1211)
        Me.Panel20.Controls.Add(Me.Label206)
        Me.Panel20.Controls.Add(Me.PictureBox204)
        Me.Panel20.Controls.Add(Me.PictureBox203)
        Me.Panel20.Controls.Add(Me.TextBox204)
        Me.Panel20.Controls.Add(Me.Button202)
        Me.Panel20.Controls.Add(Me.PictureBox202)
        Me.Panel20.Controls.Add(Me.Label204)
        Me.Panel20.Controls.Add(Me.TextBox202)
        Me.Panel20.Controls.Add(Me.Button201)
        Me.Panel20.Controls.Add(Me.Label209)
        Me.Panel20.Controls.Add(Me.PictureBox201)
        Me.Panel20.Controls.Add(Me.Label203)
        Me.Panel20.Controls.Add(Me.Label202)
        Me.Panel20.Controls.Add(Me.Label201)
        Me.Panel20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel20.Location = New System.Drawing.Point(0, 60)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(672, 492)
        Me.Panel20.TabIndex = 20000
        Me.Labelfire4name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "Fire4Name"))
        Me.Labelfire4name.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelfire4name.ForeColor = System.Drawing.Color.FloralWhite
        Me.Labelfire4name.Location = New System.Drawing.Point(560, 160)
        Me.Labelfire4name.Name = "Labelfire4name"
        Me.Labelfire4name.Size = New System.Drawing.Size(16, 13)
        Me.Labelfire4name.TabIndex = 0
        Me.Labelfire4name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DataView72.Table = Me.dsShinseikun.Table72
        Me.Labelfire4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "Fire4"))
        Me.Labelfire4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelfire4.ForeColor = System.Drawing.Color.FloralWhite
        Me.Labelfire4.Location = New System.Drawing.Point(528, 160)
        Me.Labelfire4.Name = "Labelfire4"
        Me.Labelfire4.Size = New System.Drawing.Size(16, 13)
        Me.Labelfire4.TabIndex = 0
        Me.Labelfire4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox1214.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1214.Location = New System.Drawing.Point(408, 128)
        Me.CheckBox1214.Name = "CheckBox1214"
        Me.CheckBox1214.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox1214.TabIndex = 1214
        Me.CheckBox1214.TabStop = False
        Me.Button203.BackColor = System.Drawing.Color.Silver
        Me.Button203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button203.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button203.Location = New System.Drawing.Point(536, 128)
        Me.Button203.Name = "Button203"
        Me.Button203.Size = New System.Drawing.Size(88, 20)
        Me.Button203.TabIndex = 0
        Me.Button203.TabStop = False
        Me.Button203.Text = "第４項目追加"
        Me.Button204.BackColor = System.Drawing.Color.Silver
        Me.Button204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button204.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button204.Location = New System.Drawing.Point(504, 472)
        Me.Button204.Name = "Button204"
        Me.Button204.Size = New System.Drawing.Size(40, 40)
        Me.Button204.TabIndex = 0
        Me.Button204.TabStop = False
        Me.Button204.Text = "自動計算"
        Me.Number257.BackColor = System.Drawing.Color.White
        Me.Number257.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number257.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number257.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number257.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number257.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number257.Location = New System.Drawing.Point(224, 872)
        Me.Number257.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number257.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.Number257.Name = "Number257"
        Me.Number257.ReadOnly = True
        Me.Number257.Size = New System.Drawing.Size(80, 20)
        Me.Number257.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number257.TabIndex = 0
        Me.Number257.TabStop = False
        Me.Number257.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number257.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number257.Value = Nothing
        Me.Number256.BackColor = System.Drawing.Color.White
        Me.Number256.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number256.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number256.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number256.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number256.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number256.Location = New System.Drawing.Point(224, 852)
        Me.Number256.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number256.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number256.Name = "Number256"
        Me.Number256.ReadOnly = True
        Me.Number256.Size = New System.Drawing.Size(80, 20)
        Me.Number256.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number256.TabIndex = 0
        Me.Number256.TabStop = False
        Me.Number256.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number256.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number256.Value = Nothing
        Me.Number255.BackColor = System.Drawing.Color.White
        Me.Number255.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number255.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number255.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number255.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number255.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number255.Location = New System.Drawing.Point(452, 832)
        Me.Number255.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number255.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number255.Name = "Number255"
        Me.Number255.ReadOnly = True
        Me.Number255.Size = New System.Drawing.Size(80, 20)
        Me.Number255.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number255.TabIndex = 0
        Me.Number255.TabStop = False
        Me.Number255.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number255.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number255.Value = Nothing
        Me.Number252.BackColor = System.Drawing.Color.White
        Me.Number252.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number252.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number252.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number252.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number252.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number252.Location = New System.Drawing.Point(452, 812)
        Me.Number252.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number252.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number252.Name = "Number252"
        Me.Number252.ReadOnly = True
        Me.Number252.Size = New System.Drawing.Size(80, 20)
        Me.Number252.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number252.TabIndex = 0
        Me.Number252.TabStop = False
        Me.Number252.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number252.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number252.Value = Nothing
        Me.Number249.BackColor = System.Drawing.Color.White
        Me.Number249.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number249.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number249.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number249.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number249.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number249.Location = New System.Drawing.Point(452, 792)
        Me.Number249.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number249.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number249.Name = "Number249"
        Me.Number249.ReadOnly = True
        Me.Number249.Size = New System.Drawing.Size(80, 20)
        Me.Number249.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number249.TabIndex = 0
        Me.Number249.TabStop = False
    End Sub

#End Region

End Class
