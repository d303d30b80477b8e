Option Strict Off
Option Explicit On

Partial Class SetLisence
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナのサポート コード "

	Public Sub New()
		MyBase.New()

		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()

	End Sub

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label606 As System.Windows.Forms.Label
    Friend WithEvents Label605 As System.Windows.Forms.Label
    Friend WithEvents Label604 As System.Windows.Forms.Label
    Friend WithEvents Label603 As System.Windows.Forms.Label
    Friend WithEvents Label602 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Edit5 As GrapeCity.Win.Input.Edit
    Friend WithEvents Edit4 As GrapeCity.Win.Input.Edit
    Friend WithEvents Edit3 As GrapeCity.Win.Input.Edit
    Friend WithEvents Edit2 As GrapeCity.Win.Input.Edit
    Friend WithEvents Edit1 As GrapeCity.Win.Input.Edit
	Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタは使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetLisence))
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Edit5 = New GrapeCity.Win.Input.Edit
        Me.Edit4 = New GrapeCity.Win.Input.Edit
        Me.Edit3 = New GrapeCity.Win.Input.Edit
        Me.Edit2 = New GrapeCity.Win.Input.Edit
        Me.Edit1 = New GrapeCity.Win.Input.Edit
        Me.Label606 = New System.Windows.Forms.Label
        Me.Label605 = New System.Windows.Forms.Label
        Me.Label604 = New System.Windows.Forms.Label
        Me.Label603 = New System.Windows.Forms.Label
        Me.Label602 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel6.SuspendLayout()
        CType(Me.Edit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.Edit5)
        Me.Panel6.Controls.Add(Me.Edit4)
        Me.Panel6.Controls.Add(Me.Edit3)
        Me.Panel6.Controls.Add(Me.Edit2)
        Me.Panel6.Controls.Add(Me.Edit1)
        Me.Panel6.Controls.Add(Me.Label606)
        Me.Panel6.Controls.Add(Me.Label605)
        Me.Panel6.Controls.Add(Me.Label604)
        Me.Panel6.Controls.Add(Me.Label603)
        Me.Panel6.Controls.Add(Me.Label602)
        Me.Panel6.Location = New System.Drawing.Point(0, 49)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(440, 423)
        Me.Panel6.TabIndex = 0
        '
        'Edit5
        '
        Me.Edit5.AllowSpace = GrapeCity.Win.Input.AllowSpace.Not
        Me.Edit5.BackColor = System.Drawing.Color.LightCyan
        Me.Edit5.CausesValidation = False
        Me.Edit5.ExitOnLastChar = True
        Me.Edit5.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Cycle
        Me.Edit5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Edit5.Format = "A9"
        Me.Edit5.Location = New System.Drawing.Point(328, 80)
        Me.Edit5.MaxLength = 5
        Me.Edit5.Name = "Edit5"
        Me.Edit5.Size = New System.Drawing.Size(56, 22)
        Me.Edit5.TabIndex = 5
        Me.Edit5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Edit5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Edit4
        '
        Me.Edit4.AllowSpace = GrapeCity.Win.Input.AllowSpace.Not
        Me.Edit4.BackColor = System.Drawing.Color.LightCyan
        Me.Edit4.CausesValidation = False
        Me.Edit4.ExitOnLastChar = True
        Me.Edit4.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Cycle
        Me.Edit4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Edit4.Format = "A9"
        Me.Edit4.Location = New System.Drawing.Point(256, 80)
        Me.Edit4.MaxLength = 5
        Me.Edit4.Name = "Edit4"
        Me.Edit4.Size = New System.Drawing.Size(56, 22)
        Me.Edit4.TabIndex = 4
        Me.Edit4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Edit4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Edit3
        '
        Me.Edit3.AllowSpace = GrapeCity.Win.Input.AllowSpace.Not
        Me.Edit3.BackColor = System.Drawing.Color.LightCyan
        Me.Edit3.CausesValidation = False
        Me.Edit3.ExitOnLastChar = True
        Me.Edit3.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Cycle
        Me.Edit3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Edit3.Format = "A9"
        Me.Edit3.Location = New System.Drawing.Point(184, 80)
        Me.Edit3.MaxLength = 5
        Me.Edit3.Name = "Edit3"
        Me.Edit3.Size = New System.Drawing.Size(56, 22)
        Me.Edit3.TabIndex = 3
        Me.Edit3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Edit3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Edit2
        '
        Me.Edit2.AllowSpace = GrapeCity.Win.Input.AllowSpace.Not
        Me.Edit2.BackColor = System.Drawing.Color.LightCyan
        Me.Edit2.CausesValidation = False
        Me.Edit2.ExitOnLastChar = True
        Me.Edit2.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Cycle
        Me.Edit2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Edit2.Format = "A9"
        Me.Edit2.Location = New System.Drawing.Point(112, 80)
        Me.Edit2.MaxLength = 5
        Me.Edit2.Name = "Edit2"
        Me.Edit2.Size = New System.Drawing.Size(56, 22)
        Me.Edit2.TabIndex = 2
        Me.Edit2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Edit2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Edit1
        '
        Me.Edit1.AllowSpace = GrapeCity.Win.Input.AllowSpace.Not
        Me.Edit1.BackColor = System.Drawing.Color.LightCyan
        Me.Edit1.CausesValidation = False
        Me.Edit1.ExitOnLastChar = True
        Me.Edit1.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Cycle
        Me.Edit1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Edit1.Format = "A9"
        Me.Edit1.Location = New System.Drawing.Point(48, 80)
        Me.Edit1.MaxLength = 4
        Me.Edit1.Name = "Edit1"
        Me.Edit1.Size = New System.Drawing.Size(48, 22)
        Me.Edit1.TabIndex = 1
        Me.Edit1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Edit1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Label606
        '
        Me.Label606.AutoSize = True
        Me.Label606.Location = New System.Drawing.Point(48, 128)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(0, 15)
        Me.Label606.TabIndex = 0
        Me.Label606.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label605
        '
        Me.Label605.Location = New System.Drawing.Point(314, 80)
        Me.Label605.Name = "Label605"
        Me.Label605.Size = New System.Drawing.Size(11, 20)
        Me.Label605.TabIndex = 0
        Me.Label605.Text = "-"
        Me.Label605.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label604
        '
        Me.Label604.Location = New System.Drawing.Point(242, 80)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(11, 20)
        Me.Label604.TabIndex = 0
        Me.Label604.Text = "-"
        Me.Label604.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label603
        '
        Me.Label603.Location = New System.Drawing.Point(170, 80)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(11, 20)
        Me.Label603.TabIndex = 0
        Me.Label603.Text = "-"
        Me.Label603.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label602
        '
        Me.Label602.Location = New System.Drawing.Point(98, 80)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(11, 20)
        Me.Label602.TabIndex = 0
        Me.Label602.Text = "-"
        Me.Label602.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(240, 16)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(48, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.TabStop = False
        Me.Button3.Text = "ヘルプ"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(114, 16)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "ライセンスキーの入力"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Silver
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(304, 16)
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
        Me.Button1.Location = New System.Drawing.Point(368, 16)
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
        'SetLisence
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(438, 474)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetLisence"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Panel6.ResumeLayout(False)
        CType(Me.Edit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Edit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Edit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Edit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Edit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

End Sub
#End Region 
End Class
