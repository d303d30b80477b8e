<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetNumeric
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label516 As System.Windows.Forms.Label
    Friend WithEvents Label511 As System.Windows.Forms.Label
    Friend WithEvents Label508 As System.Windows.Forms.Label
    Friend WithEvents Label522 As System.Windows.Forms.Label
    Friend WithEvents Label517 As System.Windows.Forms.Label
    Friend WithEvents Label515 As System.Windows.Forms.Label
    Friend WithEvents Label514 As System.Windows.Forms.Label
    Friend WithEvents Label521 As System.Windows.Forms.Label
    Friend WithEvents Label512 As System.Windows.Forms.Label
    Friend WithEvents Label510 As System.Windows.Forms.Label
    Friend WithEvents Label509 As System.Windows.Forms.Label
    Friend WithEvents Label513 As System.Windows.Forms.Label
    Friend WithEvents Label507 As System.Windows.Forms.Label
    Friend WithEvents Label506 As System.Windows.Forms.Label
    Friend WithEvents Label505 As System.Windows.Forms.Label
    Friend WithEvents Label504 As System.Windows.Forms.Label
    Friend WithEvents Label503 As System.Windows.Forms.Label
    Friend WithEvents Label502 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Number1 As GrapeCity.Win.Input.Number
    Friend WithEvents Number2 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3 As GrapeCity.Win.Input.Number
    Friend WithEvents Number5 As GrapeCity.Win.Input.Number
    Friend WithEvents Combo4 As GrapeCity.Win.Input.Combo
    Friend WithEvents Combo6 As GrapeCity.Win.Input.Combo
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetNumeric))
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Combo6 = New GrapeCity.Win.Input.Combo
        Me.Combo4 = New GrapeCity.Win.Input.Combo
        Me.Number5 = New GrapeCity.Win.Input.Number
        Me.Number3 = New GrapeCity.Win.Input.Number
        Me.Number2 = New GrapeCity.Win.Input.Number
        Me.Number1 = New GrapeCity.Win.Input.Number
        Me.Label516 = New System.Windows.Forms.Label
        Me.Label511 = New System.Windows.Forms.Label
        Me.Label508 = New System.Windows.Forms.Label
        Me.Label522 = New System.Windows.Forms.Label
        Me.Label517 = New System.Windows.Forms.Label
        Me.Label515 = New System.Windows.Forms.Label
        Me.Label514 = New System.Windows.Forms.Label
        Me.Label521 = New System.Windows.Forms.Label
        Me.Label512 = New System.Windows.Forms.Label
        Me.Label510 = New System.Windows.Forms.Label
        Me.Label509 = New System.Windows.Forms.Label
        Me.Label513 = New System.Windows.Forms.Label
        Me.Label507 = New System.Windows.Forms.Label
        Me.Label506 = New System.Windows.Forms.Label
        Me.Label505 = New System.Windows.Forms.Label
        Me.Label504 = New System.Windows.Forms.Label
        Me.Label503 = New System.Windows.Forms.Label
        Me.Label502 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel5.SuspendLayout()
        CType(Me.Combo6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Combo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Combo6)
        Me.Panel5.Controls.Add(Me.Combo4)
        Me.Panel5.Controls.Add(Me.Number5)
        Me.Panel5.Controls.Add(Me.Number3)
        Me.Panel5.Controls.Add(Me.Number2)
        Me.Panel5.Controls.Add(Me.Number1)
        Me.Panel5.Controls.Add(Me.Label516)
        Me.Panel5.Controls.Add(Me.Label511)
        Me.Panel5.Controls.Add(Me.Label508)
        Me.Panel5.Controls.Add(Me.Label522)
        Me.Panel5.Controls.Add(Me.Label517)
        Me.Panel5.Controls.Add(Me.Label515)
        Me.Panel5.Controls.Add(Me.Label514)
        Me.Panel5.Controls.Add(Me.Label521)
        Me.Panel5.Controls.Add(Me.Label512)
        Me.Panel5.Controls.Add(Me.Label510)
        Me.Panel5.Controls.Add(Me.Label509)
        Me.Panel5.Controls.Add(Me.Label513)
        Me.Panel5.Controls.Add(Me.Label507)
        Me.Panel5.Controls.Add(Me.Label506)
        Me.Panel5.Controls.Add(Me.Label505)
        Me.Panel5.Controls.Add(Me.Label504)
        Me.Panel5.Controls.Add(Me.Label503)
        Me.Panel5.Controls.Add(Me.Label502)
        Me.Panel5.Controls.Add(Me.Button4)
        Me.Panel5.Location = New System.Drawing.Point(0, 49)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(440, 423)
        Me.Panel5.TabIndex = 0
        '
        'Combo6
        '
        Me.Combo6.BackColor = System.Drawing.Color.PaleGreen
        Me.Combo6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo6.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Scroll
        Me.Combo6.Location = New System.Drawing.Point(256, 224)
        Me.Combo6.Name = "Combo6"
        Me.Combo6.Size = New System.Drawing.Size(80, 20)
        Me.Combo6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.Combo6.TabIndex = 6
        Me.Combo6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.Combo6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Combo6.Value = ""
        '
        'Combo4
        '
        Me.Combo4.BackColor = System.Drawing.Color.PaleGreen
        Me.Combo4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo4.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Scroll
        Me.Combo4.Location = New System.Drawing.Point(256, 168)
        Me.Combo4.Name = "Combo4"
        Me.Combo4.Size = New System.Drawing.Size(80, 20)
        Me.Combo4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.Combo4.TabIndex = 4
        Me.Combo4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.Combo4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Combo4.Value = ""
        '
        'Number5
        '
        Me.Number5.BackColor = System.Drawing.Color.LightCyan
        Me.Number5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Number5.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("0", "", "", "-", "", "0", "")
        Me.Number5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.Number5.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Scroll
        Me.Number5.Format = New GrapeCity.Win.Input.NumberFormat("0", "", "", "-", "", "0", "")
        Me.Number5.Location = New System.Drawing.Point(216, 200)
        Me.Number5.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.Number5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number5.Name = "Number5"
        Me.Number5.Size = New System.Drawing.Size(48, 20)
        Me.Number5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, False, GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.Number5.TabIndex = 5
        Me.Number5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number5.Value = Nothing
        '
        'Number3
        '
        Me.Number3.BackColor = System.Drawing.Color.LightCyan
        Me.Number3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Number3.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("0", "", "", "-", "", "0", "")
        Me.Number3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.Number3.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Scroll
        Me.Number3.Format = New GrapeCity.Win.Input.NumberFormat("0", "", "", "-", "", "0", "")
        Me.Number3.Location = New System.Drawing.Point(216, 144)
        Me.Number3.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.Number3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3.Name = "Number3"
        Me.Number3.Size = New System.Drawing.Size(48, 20)
        Me.Number3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, False, GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.Number3.TabIndex = 3
        Me.Number3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number3.Value = Nothing
        '
        'Number2
        '
        Me.Number2.BackColor = System.Drawing.Color.LightCyan
        Me.Number2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Number2.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("0", "", "", "-", "", "0", "")
        Me.Number2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.Number2.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Scroll
        Me.Number2.Format = New GrapeCity.Win.Input.NumberFormat("0", "", "", "-", "", "0", "")
        Me.Number2.Location = New System.Drawing.Point(216, 112)
        Me.Number2.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.Number2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number2.Name = "Number2"
        Me.Number2.Size = New System.Drawing.Size(48, 20)
        Me.Number2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, False, GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.Number2.TabIndex = 2
        Me.Number2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number2.Value = Nothing
        '
        'Number1
        '
        Me.Number1.BackColor = System.Drawing.Color.LightCyan
        Me.Number1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Number1.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("0", "", "", "-", "", "0", "")
        Me.Number1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.Number1.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Scroll
        Me.Number1.Format = New GrapeCity.Win.Input.NumberFormat("0", "", "", "-", "", "0", "")
        Me.Number1.Location = New System.Drawing.Point(216, 80)
        Me.Number1.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.Number1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1.Name = "Number1"
        Me.Number1.Size = New System.Drawing.Size(48, 20)
        Me.Number1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, False, GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.Number1.TabIndex = 1
        Me.Number1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number1.Value = Nothing
        '
        'Label516
        '
        Me.Label516.Location = New System.Drawing.Point(120, 224)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(66, 20)
        Me.Label516.TabIndex = 0
        Me.Label516.Text = "小数点以下"
        Me.Label516.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label511
        '
        Me.Label511.Location = New System.Drawing.Point(120, 168)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(66, 20)
        Me.Label511.TabIndex = 0
        Me.Label511.Text = "小数点以下"
        Me.Label511.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label508
        '
        Me.Label508.Location = New System.Drawing.Point(40, 144)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(72, 20)
        Me.Label508.TabIndex = 0
        Me.Label508.Text = "【3.容積率】"
        Me.Label508.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label522
        '
        Me.Label522.Location = New System.Drawing.Point(192, 224)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(11, 20)
        Me.Label522.TabIndex = 0
        Me.Label522.Text = "3"
        Me.Label522.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label517
        '
        Me.Label517.Location = New System.Drawing.Point(208, 224)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(39, 20)
        Me.Label517.TabIndex = 0
        Me.Label517.Text = "桁目を"
        Me.Label517.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label515
        '
        Me.Label515.Location = New System.Drawing.Point(272, 200)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(16, 20)
        Me.Label515.TabIndex = 0
        Me.Label515.Text = "桁"
        Me.Label515.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label514
        '
        Me.Label514.Location = New System.Drawing.Point(168, 200)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(42, 20)
        Me.Label514.TabIndex = 0
        Me.Label514.Text = "小数部"
        Me.Label514.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label521
        '
        Me.Label521.Location = New System.Drawing.Point(192, 168)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(11, 20)
        Me.Label521.TabIndex = 0
        Me.Label521.Text = "3"
        Me.Label521.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label512
        '
        Me.Label512.Location = New System.Drawing.Point(208, 168)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(39, 20)
        Me.Label512.TabIndex = 0
        Me.Label512.Text = "桁目を"
        Me.Label512.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label510
        '
        Me.Label510.Location = New System.Drawing.Point(272, 144)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(16, 20)
        Me.Label510.TabIndex = 0
        Me.Label510.Text = "桁"
        Me.Label510.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label509
        '
        Me.Label509.Location = New System.Drawing.Point(168, 144)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(42, 20)
        Me.Label509.TabIndex = 0
        Me.Label509.Text = "小数部"
        Me.Label509.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label513
        '
        Me.Label513.Location = New System.Drawing.Point(40, 200)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(70, 20)
        Me.Label513.TabIndex = 0
        Me.Label513.Text = "【4.建ぺい率】"
        Me.Label513.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label507
        '
        Me.Label507.Location = New System.Drawing.Point(272, 112)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(17, 20)
        Me.Label507.TabIndex = 0
        Me.Label507.Text = "桁"
        Me.Label507.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label506
        '
        Me.Label506.Location = New System.Drawing.Point(168, 112)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(42, 20)
        Me.Label506.TabIndex = 0
        Me.Label506.Text = "小数部"
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label505
        '
        Me.Label505.Location = New System.Drawing.Point(40, 112)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(56, 20)
        Me.Label505.TabIndex = 0
        Me.Label505.Text = "【2.面積】"
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label504
        '
        Me.Label504.Location = New System.Drawing.Point(272, 80)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(17, 20)
        Me.Label504.TabIndex = 0
        Me.Label504.Text = "桁"
        Me.Label504.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label503
        '
        Me.Label503.Location = New System.Drawing.Point(168, 80)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(42, 20)
        Me.Label503.TabIndex = 0
        Me.Label503.Text = "小数部"
        Me.Label503.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label502
        '
        Me.Label502.Location = New System.Drawing.Point(40, 80)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(112, 20)
        Me.Label502.TabIndex = 0
        Me.Label502.Text = "【1.幅員、長さ、高さ】"
        Me.Label502.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Silver
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(368, 16)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(56, 23)
        Me.Button4.TabIndex = 0
        Me.Button4.TabStop = False
        Me.Button4.Text = "既定値"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(24, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(182, 16)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "数値項目の小数部桁数と丸め方"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Silver
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(312, 16)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.TabStop = False
        Me.Button2.Text = "確定"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(376, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "中止"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "Kenshin.chm"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(248, 16)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(48, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.TabStop = False
        Me.Button3.Text = "ヘルプ"
        '
        'SetNumeric
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(438, 474)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetNumeric"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Panel5.ResumeLayout(False)
        CType(Me.Combo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Combo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
