Imports System.Drawing.Printing
Imports System.ComponentModel

Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AppliForm01))
        Me.Label4000idx = New System.Windows.Forms.Label
        Me.Panel50 = New System.Windows.Forms.Panel
        Me.Number5024 = New GrapeCity.Win.Input.Number
        Me.DataView5 = New System.Data.DataView
        Me.Number5021 = New GrapeCity.Win.Input.Number
        Me.Number5018 = New GrapeCity.Win.Input.Number
        Me.Number5015 = New GrapeCity.Win.Input.Number
        Me.Number5012 = New GrapeCity.Win.Input.Number
        Me.Number5009 = New GrapeCity.Win.Input.Number
        Me.Label648 = New System.Windows.Forms.Label
        Me.Label649 = New System.Windows.Forms.Label
        Me.TextBox5026 = New System.Windows.Forms.TextBox
        Me.TextBox5025 = New System.Windows.Forms.TextBox
        Me.TextBox5022 = New System.Windows.Forms.TextBox
        Me.TextBox5019 = New System.Windows.Forms.TextBox
        Me.TextBox5016 = New System.Windows.Forms.TextBox
        Me.TextBox5013 = New System.Windows.Forms.TextBox
        Me.TextBox5010 = New System.Windows.Forms.TextBox
        Me.TextBox5007 = New System.Windows.Forms.TextBox
        Me.TextBox5006 = New System.Windows.Forms.TextBox
        Me.TextBox5005 = New System.Windows.Forms.TextBox
        Me.TextBox5004 = New System.Windows.Forms.TextBox
        Me.TextBox5003 = New System.Windows.Forms.TextBox
        Me.TextBox5002 = New System.Windows.Forms.TextBox
        Me.TextBox5001 = New System.Windows.Forms.TextBox
        Me.Label600 = New System.Windows.Forms.Label
        Me.Label642 = New System.Windows.Forms.Label
        Me.Label637 = New System.Windows.Forms.Label
        Me.Label632 = New System.Windows.Forms.Label
        Me.Label627 = New System.Windows.Forms.Label
        Me.Label622 = New System.Windows.Forms.Label
        Me.Label645 = New System.Windows.Forms.Label
        Me.Label640 = New System.Windows.Forms.Label
        Me.Label635 = New System.Windows.Forms.Label
        Me.Label630 = New System.Windows.Forms.Label
        Me.Label625 = New System.Windows.Forms.Label
        Me.Label620 = New System.Windows.Forms.Label
        Me.PictureBox610 = New System.Windows.Forms.PictureBox
        Me.Label647 = New System.Windows.Forms.Label
        Me.PictureBox609 = New System.Windows.Forms.PictureBox
        Me.Label646 = New System.Windows.Forms.Label
        Me.PictureBox608 = New System.Windows.Forms.PictureBox
        Me.Label617 = New System.Windows.Forms.Label
        Me.Label644 = New System.Windows.Forms.Label
        Me.ComboBox5023 = New System.Windows.Forms.ComboBox
        Me.Label643 = New System.Windows.Forms.Label
        Me.Label641 = New System.Windows.Forms.Label
        Me.Label639 = New System.Windows.Forms.Label
        Me.ComboBox5020 = New System.Windows.Forms.ComboBox
        Me.Label638 = New System.Windows.Forms.Label
        Me.Label636 = New System.Windows.Forms.Label
        Me.Label634 = New System.Windows.Forms.Label
        Me.ComboBox5017 = New System.Windows.Forms.ComboBox
        Me.Label633 = New System.Windows.Forms.Label
        Me.Label631 = New System.Windows.Forms.Label
        Me.Label629 = New System.Windows.Forms.Label
        Me.ComboBox5014 = New System.Windows.Forms.ComboBox
        Me.Label628 = New System.Windows.Forms.Label
        Me.Label626 = New System.Windows.Forms.Label
        Me.Label624 = New System.Windows.Forms.Label
        Me.ComboBox5011 = New System.Windows.Forms.ComboBox
        Me.Label623 = New System.Windows.Forms.Label
        Me.Label621 = New System.Windows.Forms.Label
        Me.Label615 = New System.Windows.Forms.Label
        Me.Label614 = New System.Windows.Forms.Label
        Me.Label619 = New System.Windows.Forms.Label
        Me.ComboBox5008 = New System.Windows.Forms.ComboBox
        Me.Label618 = New System.Windows.Forms.Label
        Me.Label616 = New System.Windows.Forms.Label
        Me.Label613 = New System.Windows.Forms.Label
        Me.Label612 = New System.Windows.Forms.Label
        Me.Label611 = New System.Windows.Forms.Label
        Me.PictureBox607 = New System.Windows.Forms.PictureBox
        Me.Label610 = New System.Windows.Forms.Label
        Me.Label609 = New System.Windows.Forms.Label
        Me.PictureBox606 = New System.Windows.Forms.PictureBox
        Me.Label608 = New System.Windows.Forms.Label
        Me.Label607 = New System.Windows.Forms.Label
        Me.PictureBox605 = New System.Windows.Forms.PictureBox
        Me.Label606 = New System.Windows.Forms.Label
        Me.Label605 = New System.Windows.Forms.Label
        Me.PictureBox604 = New System.Windows.Forms.PictureBox
        Me.Label604 = New System.Windows.Forms.Label
        Me.PictureBox603 = New System.Windows.Forms.PictureBox
        Me.Label603 = New System.Windows.Forms.Label
        Me.PictureBox602 = New System.Windows.Forms.PictureBox
        Me.PictureBox601 = New System.Windows.Forms.PictureBox
        Me.Label602 = New System.Windows.Forms.Label
        Me.Label601 = New System.Windows.Forms.Label
        Me.Label5000idx = New System.Windows.Forms.Label
        Me.odaShinsei = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand
        Me.ocnShinsei = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei3 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand10 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei4 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand9 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei5 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand12 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei6 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand13 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei7 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand14 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei8 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand15 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei9 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand16 = New System.Data.OleDb.OleDbCommand
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label001 = New System.Windows.Forms.Label
        Me.TextBox003 = New System.Windows.Forms.TextBox
        Me.Button005 = New System.Windows.Forms.Button
        Me.Button006 = New System.Windows.Forms.Button
        Me.TextBox002 = New System.Windows.Forms.TextBox
        Me.Button004 = New System.Windows.Forms.Button
        Me.Button003 = New System.Windows.Forms.Button
        Me.Button002 = New System.Windows.Forms.Button
        Me.TextBox001 = New System.Windows.Forms.TextBox
        Me.Button001 = New System.Windows.Forms.Button
        Me.odaShinsei10 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand17 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun3 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun4 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun5 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.ocnMail = New System.Data.OleDb.OleDbConnection
        Me.dsMail = New dsMail
        Me.odaMail = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun2_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun2_2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand8 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand8 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand12 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei11 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand11 = New System.Data.OleDb.OleDbCommand
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel10.SuspendLayout()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinsei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2097, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2066, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2053, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2040, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2089, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2027, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2015, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2003, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit2001, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel30.SuspendLayout()
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3080, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3079, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3078, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3077, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3076, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3075, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3074, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3073, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3072, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3071, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3070, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3067, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3064, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3061, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3058, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3069, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3068, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3066, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3065, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3063, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3062, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3060, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3059, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3057, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3056, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3055, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3054, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3053, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3052, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3041, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3040, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3039, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3038, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3037, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3036, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3035, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3034, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3033, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3032, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3031, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3030, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3025, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3024, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3023, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3022, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3021, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3020, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3019, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3018, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3017, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3016, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel40.SuspendLayout()
        CType(Me.DataView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4074, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4073, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4072, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4070, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4069, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4068, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4066, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4065, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4064, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4062, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4061, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4060, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4027, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4026, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4077, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4076, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4075, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4058, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4054, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4050, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4046, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4042, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4038, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4057, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4056, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4053, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4052, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4049, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4048, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4045, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4044, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4041, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4040, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4037, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4036, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel50.SuspendLayout()
        CType(Me.Number5024, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number5021, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number5018, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number5015, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number5012, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number5009, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel0.SuspendLayout()
        CType(Me.dsMail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "Kenshin.chm"
        '
        'Panel10
        '
        Me.Panel10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                            Or System.Windows.Forms.AnchorStyles.Left) _
                            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel10.AutoScroll = True
        Me.Panel10.AutoScrollMinSize = New System.Drawing.Size(0, 532)
        Me.Panel10.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.TextBox1008)
        Me.Panel10.Controls.Add(Me.TextBox1006)
        Me.Panel10.Controls.Add(Me.Button1001)
        Me.Panel10.Controls.Add(Me.TextBox1004)
        Me.Panel10.Controls.Add(Me.TextBox1003)
        Me.Panel10.Controls.Add(Me.TextBox1002)
        Me.Panel10.Controls.Add(Me.MonthCalendar1201)
        Me.Panel10.Controls.Add(Me.ListBox1101)
        Me.Panel10.Controls.Add(Me.Label114)
        Me.Panel10.Controls.Add(Me.Label109)
        Me.Panel10.Controls.Add(Me.Label108)
        Me.Panel10.Controls.Add(Me.Label107)
        Me.Panel10.Controls.Add(Me.Button1003)
        Me.Panel10.Controls.Add(Me.Button1002)
        Me.Panel10.Controls.Add(Me.TextBox1007)
        Me.Panel10.Controls.Add(Me.TextBox1005)
        Me.Panel10.Controls.Add(Me.Label113)
        Me.Panel10.Controls.Add(Me.Label111)
        Me.Panel10.Controls.Add(Me.TextBox1001)
        Me.Panel10.Controls.Add(Me.PictureBox101)
        Me.Panel10.Controls.Add(Me.Label112)
        Me.Panel10.Controls.Add(Me.Label110)
        Me.Panel10.Controls.Add(Me.Label106)
        Me.Panel10.Controls.Add(Me.Label105)
        Me.Panel10.Controls.Add(Me.Label104)
        Me.Panel10.Controls.Add(Me.Label103)
        Me.Panel10.Controls.Add(Me.Label102)
        Me.Panel10.Controls.Add(Me.Label101)
        Me.Panel10.DockPadding.Top = 60
        Me.Panel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel10.Location = New System.Drawing.Point(0, 60)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(672, 492)
        Me.Panel10.TabIndex = 10000
        '
        'TextBox1008
        '
        Me.TextBox1008.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1008.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1008.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "Designer2"))
        Me.TextBox1008.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1008.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox1008.Location = New System.Drawing.Point(240, 374)
        Me.TextBox1008.MaxLength = 32
        Me.TextBox1008.Name = "TextBox1008"
        Me.TextBox1008.Size = New System.Drawing.Size(320, 20)
        Me.TextBox1008.TabIndex = 1008
        Me.TextBox1008.Text = ""
        '
        'DataView1
        '
        Me.DataView1.Table = Me.dsShinseikun.Table1
        '
        'dsShinseikun
        '
        Me.dsShinseikun.DataSetName = "dsShinseikun"
        Me.dsShinseikun.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'TextBox1006
        '
        Me.TextBox1006.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1006.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1006.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "Applicant2"))
        Me.TextBox1006.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1006.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox1006.Location = New System.Drawing.Point(240, 298)
        Me.TextBox1006.MaxLength = 32
        Me.TextBox1006.Name = "TextBox1006"
        Me.TextBox1006.Size = New System.Drawing.Size(320, 20)
        Me.TextBox1006.TabIndex = 1006
        Me.TextBox1006.Text = ""
        '
        'Button1001
        '
        Me.Button1001.BackColor = System.Drawing.Color.Silver
        Me.Button1001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1001.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1001.Location = New System.Drawing.Point(344, 230)
        Me.Button1001.Name = "Button1001"
        Me.Button1001.Size = New System.Drawing.Size(40, 20)
        Me.Button1001.TabIndex = 0
        Me.Button1001.TabStop = False
        Me.Button1001.Text = "選択"
        '
        'TextBox1004
        '
        Me.TextBox1004.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1004.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1004.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "PassesDay"))
        Me.TextBox1004.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox1004.Location = New System.Drawing.Point(546, 230)
        Me.TextBox1004.Name = "TextBox1004"
        Me.TextBox1004.Size = New System.Drawing.Size(32, 20)
        Me.TextBox1004.TabIndex = 1004
        Me.TextBox1004.Text = ""
        Me.TextBox1004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1003
        '
        Me.TextBox1003.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1003.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1003.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "PassesMonth"))
        Me.TextBox1003.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox1003.Location = New System.Drawing.Point(486, 230)
        Me.TextBox1003.Name = "TextBox1003"
        Me.TextBox1003.Size = New System.Drawing.Size(32, 20)
        Me.TextBox1003.TabIndex = 1003
        Me.TextBox1003.Text = ""
        Me.TextBox1003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1002
        '
        Me.TextBox1002.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1002.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1002.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "PassesYear"))
        Me.TextBox1002.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox1002.Location = New System.Drawing.Point(426, 230)
        Me.TextBox1002.Name = "TextBox1002"
        Me.TextBox1002.Size = New System.Drawing.Size(32, 20)
        Me.TextBox1002.TabIndex = 1002
        Me.TextBox1002.Text = ""
        Me.TextBox1002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MonthCalendar1201
        '
        Me.MonthCalendar1201.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar1201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar1201.Location = New System.Drawing.Point(-128, 240)
        Me.MonthCalendar1201.Name = "MonthCalendar1201"
        Me.MonthCalendar1201.ScrollChange = 1
        Me.MonthCalendar1201.TabIndex = 1201
        Me.MonthCalendar1201.TabStop = False
        Me.MonthCalendar1201.Visible = False
        '
        'ListBox1101
        '
        Me.ListBox1101.ContextMenu = Me.ContextMenu2
        Me.ListBox1101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1101.DataSource = Me.dsShinsei
        Me.ListBox1101.DisplayMember = "ShareTBL5.Name"
        Me.ListBox1101.Location = New System.Drawing.Point(656, 48)
        Me.ListBox1101.Name = "ListBox1101"
        Me.ListBox1101.Size = New System.Drawing.Size(320, 134)
        Me.ListBox1101.TabIndex = 0
        Me.ListBox1101.TabStop = False
        Me.ListBox1101.Visible = False
        '
        'ContextMenu2
        '
        Me.ContextMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Text = "中止"
        '
        'dsShinsei
        '
        Me.dsShinsei.DataSetName = "dsShinsei"
        Me.dsShinsei.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(16, 8)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(384, 20)
        Me.Label114.TabIndex = 0
        Me.Label114.Text = "第二号様式（第一条の三、第二条、第三条、第三条の三関係）（Ａ４）"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(582, 230)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(16, 20)
        Me.Label109.TabIndex = 0
        Me.Label109.Text = "日"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(522, 230)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(16, 20)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "月"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(462, 230)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(16, 20)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "年"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1003
        '
        Me.Button1003.BackColor = System.Drawing.Color.Silver
        Me.Button1003.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1003.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1003.Location = New System.Drawing.Point(240, 334)
        Me.Button1003.Name = "Button1003"
        Me.Button1003.Size = New System.Drawing.Size(40, 20)
        Me.Button1003.TabIndex = 0
        Me.Button1003.TabStop = False
        Me.Button1003.Text = "選択"
        '
        'Button1002
        '
        Me.Button1002.BackColor = System.Drawing.Color.Silver
        Me.Button1002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1002.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1002.Location = New System.Drawing.Point(240, 258)
        Me.Button1002.Name = "Button1002"
        Me.Button1002.Size = New System.Drawing.Size(40, 20)
        Me.Button1002.TabIndex = 0
        Me.Button1002.TabStop = False
        Me.Button1002.Text = "選択"
        '
        'TextBox1007
        '
        Me.TextBox1007.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1007.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1007.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "Designer"))
        Me.TextBox1007.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1007.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox1007.Location = New System.Drawing.Point(240, 354)
        Me.TextBox1007.MaxLength = 32
        Me.TextBox1007.Name = "TextBox1007"
        Me.TextBox1007.Size = New System.Drawing.Size(320, 20)
        Me.TextBox1007.TabIndex = 1007
        Me.TextBox1007.Text = ""
        '
        'TextBox1005
        '
        Me.TextBox1005.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1005.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1005.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "Applicant"))
        Me.TextBox1005.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1005.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox1005.Location = New System.Drawing.Point(240, 278)
        Me.TextBox1005.MaxLength = 32
        Me.TextBox1005.Name = "TextBox1005"
        Me.TextBox1005.Size = New System.Drawing.Size(320, 20)
        Me.TextBox1005.TabIndex = 1005
        Me.TextBox1005.Text = ""
        '
        'Label113
        '
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(582, 354)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(16, 20)
        Me.Label113.TabIndex = 0
        Me.Label113.Text = "印"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(582, 278)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(16, 20)
        Me.Label111.TabIndex = 0
        Me.Label111.Text = "印"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox1001
        '
        Me.TextBox1001.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1001.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1001.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "Director"))
        Me.TextBox1001.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1001.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox1001.Location = New System.Drawing.Point(256, 174)
        Me.TextBox1001.MaxLength = 10
        Me.TextBox1001.Name = "TextBox1001"
        Me.TextBox1001.Size = New System.Drawing.Size(104, 20)
        Me.TextBox1001.TabIndex = 1001
        Me.TextBox1001.Text = ""
        '
        'PictureBox101
        '
        Me.PictureBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox101.Location = New System.Drawing.Point(40, 330)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox101.TabIndex = 2
        Me.PictureBox101.TabStop = False
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(160, 354)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(72, 20)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "設計者氏名"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(160, 278)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(72, 20)
        Me.Label110.TabIndex = 0
        Me.Label110.Text = "申請者氏名"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(390, 230)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(32, 20)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "平成"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(368, 174)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(18, 20)
        Me.Label105.TabIndex = 0
        Me.Label105.Text = "様"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(56, 174)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(192, 20)
        Me.Label104.TabIndex = 0
        Me.Label104.Text = "建築主事又は指定確認検査機関"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(40, 110)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(592, 32)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "　建築基準法第６条第１項又は第６条の２第１項の規定による確認を申請します。この申請書及び添付図書に記載の事項は、事実に相違ありません。"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(320, 80)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(61, 18)
        Me.Label102.TabIndex = 0
        Me.Label102.Text = "(第一面)"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(240, 46)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(203, 24)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "確認申請書（建築物）"
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'PrintDialog
        '
        Me.PrintDialog.Document = Me.PrintDocument1
        '
        'Panel20
        '
        Me.Panel20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                            Or System.Windows.Forms.AnchorStyles.Left) _
                            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel20.AutoScroll = True
        Me.Panel20.AutoScrollMinSize = New System.Drawing.Size(0, 3460)
        Me.Panel20.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.LabelKozo4)
        Me.Panel20.Controls.Add(Me.LabelKozo3)
        Me.Panel20.Controls.Add(Me.LabelKozo2)
        Me.Panel20.Controls.Add(Me.LabelKozo1)
        Me.Panel20.Controls.Add(Me.TextBox2086)
        Me.Panel20.Controls.Add(Me.Label178)
        Me.Panel20.Controls.Add(Me.Label179)
        Me.Panel20.Controls.Add(Me.TextBox2085)
        Me.Panel20.Controls.Add(Me.Label180)
        Me.Panel20.Controls.Add(Me.TextBox2084)
        Me.Panel20.Controls.Add(Me.Label181)
        Me.Panel20.Controls.Add(Me.Label182)
        Me.Panel20.Controls.Add(Me.TextBox2083)
        Me.Panel20.Controls.Add(Me.Label183)
        Me.Panel20.Controls.Add(Me.TextBox2082)
        Me.Panel20.Controls.Add(Me.Label184)
        Me.Panel20.Controls.Add(Me.Label185)
        Me.Panel20.Controls.Add(Me.TextBox2081)
        Me.Panel20.Controls.Add(Me.Label186)
        Me.Panel20.Controls.Add(Me.CheckBox2004)
        Me.Panel20.Controls.Add(Me.TextBox2080)
        Me.Panel20.Controls.Add(Me.Label175)
        Me.Panel20.Controls.Add(Me.Label176)
        Me.Panel20.Controls.Add(Me.TextBox2079)
        Me.Panel20.Controls.Add(Me.Label177)
        Me.Panel20.Controls.Add(Me.TextBox2078)
        Me.Panel20.Controls.Add(Me.Label172)
        Me.Panel20.Controls.Add(Me.Label173)
        Me.Panel20.Controls.Add(Me.TextBox2077)
        Me.Panel20.Controls.Add(Me.Label174)
        Me.Panel20.Controls.Add(Me.TextBox2076)
        Me.Panel20.Controls.Add(Me.Label157)
        Me.Panel20.Controls.Add(Me.CheckBox2003)
        Me.Panel20.Controls.Add(Me.TextBox2074)
        Me.Panel20.Controls.Add(Me.CheckBox2002)
        Me.Panel20.Controls.Add(Me.CheckBox2001)
        Me.Panel20.Controls.Add(Me.TextBox2071)
        Me.Panel20.Controls.Add(Me.Label167)
        Me.Panel20.Controls.Add(Me.TextBox2072)
    End Sub
#End Region

End Class
