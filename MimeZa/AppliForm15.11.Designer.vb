Partial Public Class AppliForm15
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.Mask122 = New GrapeCity.Win.Input.Mask
        Me.Mask110 = New GrapeCity.Win.Input.Mask
        Me.Edit108 = New GrapeCity.Win.Input.Edit
        Me.Button101 = New System.Windows.Forms.Button
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.ListBox1531 = New System.Windows.Forms.ListBox
        Me.ListBox1521 = New System.Windows.Forms.ListBox
        Me.ListBox1511 = New System.Windows.Forms.ListBox
        Me.PictureBox503 = New System.Windows.Forms.PictureBox
        Me.PictureBox502 = New System.Windows.Forms.PictureBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.Label506 = New System.Windows.Forms.Label
        Me.Label505 = New System.Windows.Forms.Label
        Me.TextBox125 = New System.Windows.Forms.TextBox
        Me.TextBox121 = New System.Windows.Forms.TextBox
        Me.TextBox117 = New System.Windows.Forms.TextBox
        Me.ComboBox119 = New System.Windows.Forms.ComboBox
        Me.ComboBox115 = New System.Windows.Forms.ComboBox
        Me.ComboBox118 = New System.Windows.Forms.ComboBox
        Me.ComboBox114 = New System.Windows.Forms.ComboBox
        Me.ComboBox123 = New System.Windows.Forms.ComboBox
        Me.TextBox124 = New System.Windows.Forms.TextBox
        Me.Label530 = New System.Windows.Forms.Label
        Me.TextBox120 = New System.Windows.Forms.TextBox
        Me.Label529 = New System.Windows.Forms.Label
        Me.Label528 = New System.Windows.Forms.Label
        Me.Label525 = New System.Windows.Forms.Label
        Me.TextBox116 = New System.Windows.Forms.TextBox
        Me.Label524 = New System.Windows.Forms.Label
        Me.Label523 = New System.Windows.Forms.Label
        Me.Button104 = New System.Windows.Forms.Button
        Me.Label527 = New System.Windows.Forms.Label
        Me.Label533 = New System.Windows.Forms.Label
        Me.Label532 = New System.Windows.Forms.Label
        Me.Label531 = New System.Windows.Forms.Label
        Me.Label526 = New System.Windows.Forms.Label
        Me.Label522 = New System.Windows.Forms.Label
        Me.Label521 = New System.Windows.Forms.Label
        Me.TextBox113 = New System.Windows.Forms.TextBox
        Me.ComboBox111 = New System.Windows.Forms.ComboBox
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.TextBox109 = New System.Windows.Forms.TextBox
        Me.Button103 = New System.Windows.Forms.Button
        Me.Label520 = New System.Windows.Forms.Label
        Me.Label519 = New System.Windows.Forms.Label
        Me.Label518 = New System.Windows.Forms.Label
        Me.Label517 = New System.Windows.Forms.Label
        Me.Label516 = New System.Windows.Forms.Label
        Me.Label515 = New System.Windows.Forms.Label
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.Label501 = New System.Windows.Forms.Label
        Me.Label512 = New System.Windows.Forms.Label
        Me.Label511 = New System.Windows.Forms.Label
        Me.Label510 = New System.Windows.Forms.Label
        Me.Label100idx = New System.Windows.Forms.Label
        Me.Button102 = New System.Windows.Forms.Button
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.Label514 = New System.Windows.Forms.Label
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.PictureBox501 = New System.Windows.Forms.PictureBox
        Me.Label513 = New System.Windows.Forms.Label
        Me.Label509 = New System.Windows.Forms.Label
        Me.Label508 = New System.Windows.Forms.Label
        Me.Label507 = New System.Windows.Forms.Label
        Me.Label504 = New System.Windows.Forms.Label
        Me.Label503 = New System.Windows.Forms.Label
        Me.Label502 = New System.Windows.Forms.Label
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Number216 = New GrapeCity.Win.Input.Number
        Me.Number224 = New GrapeCity.Win.Input.Number
        Me.Number220 = New GrapeCity.Win.Input.Number
        Me.Number223 = New GrapeCity.Win.Input.Number
        Me.Number222 = New GrapeCity.Win.Input.Number
        Me.Number221 = New GrapeCity.Win.Input.Number
        Me.Number219 = New GrapeCity.Win.Input.Number
        Me.Number218 = New GrapeCity.Win.Input.Number
        Me.Number217 = New GrapeCity.Win.Input.Number
        Me.Number215 = New GrapeCity.Win.Input.Number
        Me.Number214 = New GrapeCity.Win.Input.Number
        Me.Button204 = New System.Windows.Forms.Button
        Me.TextBox227 = New System.Windows.Forms.TextBox
        Me.TextBox226 = New System.Windows.Forms.TextBox
        Me.TextBox225 = New System.Windows.Forms.TextBox
        Me.TextBox207 = New System.Windows.Forms.TextBox
        Me.TextBox229 = New System.Windows.Forms.TextBox
        Me.TextBox228 = New System.Windows.Forms.TextBox
        Me.TextBox213 = New System.Windows.Forms.TextBox
        Me.TextBox212 = New System.Windows.Forms.TextBox
        Me.TextBox206 = New System.Windows.Forms.TextBox
        Me.TextBox204 = New System.Windows.Forms.TextBox
        Me.TextBox202 = New System.Windows.Forms.TextBox
        Me.Label601 = New System.Windows.Forms.Label
        Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar
        Me.ListBox2511 = New System.Windows.Forms.ListBox
        Me.ListBox2521 = New System.Windows.Forms.ListBox
        Me.PictureBox614 = New System.Windows.Forms.PictureBox
        Me.Label643 = New System.Windows.Forms.Label
        Me.Label646 = New System.Windows.Forms.Label
        Me.Label645 = New System.Windows.Forms.Label
        Me.Label644 = New System.Windows.Forms.Label
        Me.Label642 = New System.Windows.Forms.Label
        Me.PictureBox613 = New System.Windows.Forms.PictureBox
        Me.Label636 = New System.Windows.Forms.Label
        Me.PictureBox612 = New System.Windows.Forms.PictureBox
        Me.Label626 = New System.Windows.Forms.Label
        Me.Label618 = New System.Windows.Forms.Label
        Me.Label616 = New System.Windows.Forms.Label
        Me.Label623 = New System.Windows.Forms.Label
        Me.Label621 = New System.Windows.Forms.Label
        Me.Label622 = New System.Windows.Forms.Label
        Me.Label619 = New System.Windows.Forms.Label
        Me.Label620 = New System.Windows.Forms.Label
        Me.ComboBox211 = New System.Windows.Forms.ComboBox
        Me.Button203 = New System.Windows.Forms.Button
        Me.ComboBox210 = New System.Windows.Forms.ComboBox
        Me.Label613 = New System.Windows.Forms.Label
        Me.Label612 = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label200idx = New System.Windows.Forms.Label
        Me.Label641 = New System.Windows.Forms.Label
        Me.Label633 = New System.Windows.Forms.Label
        Me.ComboBox208 = New System.Windows.Forms.ComboBox
        Me.ComboBox203 = New System.Windows.Forms.ComboBox
        Me.ComboBox201 = New System.Windows.Forms.ComboBox
        Me.Label648 = New System.Windows.Forms.Label
        Me.Label647 = New System.Windows.Forms.Label
        Me.PictureBox616 = New System.Windows.Forms.PictureBox
        Me.PictureBox615 = New System.Windows.Forms.PictureBox
        Me.Label614 = New System.Windows.Forms.Label
        Me.PictureBox611 = New System.Windows.Forms.PictureBox
        Me.Label640 = New System.Windows.Forms.Label
        Me.Label628 = New System.Windows.Forms.Label
        Me.Label639 = New System.Windows.Forms.Label
        Me.Label638 = New System.Windows.Forms.Label
        Me.Label637 = New System.Windows.Forms.Label
        Me.Label635 = New System.Windows.Forms.Label
        Me.Label617 = New System.Windows.Forms.Label
        Me.Label615 = New System.Windows.Forms.Label
        Me.Label634 = New System.Windows.Forms.Label
        Me.PictureBox610 = New System.Windows.Forms.PictureBox
        Me.Label632 = New System.Windows.Forms.Label
        Me.Label631 = New System.Windows.Forms.Label
        Me.Label630 = New System.Windows.Forms.Label
        Me.Label629 = New System.Windows.Forms.Label
        Me.Label627 = New System.Windows.Forms.Label
        Me.PictureBox609 = New System.Windows.Forms.PictureBox
        Me.CheckBox1641 = New System.Windows.Forms.CheckBox
        Me.CheckBox1644 = New System.Windows.Forms.CheckBox
        Me.CheckBox1643 = New System.Windows.Forms.CheckBox
        Me.CheckBox1642 = New System.Windows.Forms.CheckBox
        Me.Label611 = New System.Windows.Forms.Label
        Me.PictureBox607 = New System.Windows.Forms.PictureBox
        Me.Label610 = New System.Windows.Forms.Label
        Me.Label608 = New System.Windows.Forms.Label
        Me.Label607 = New System.Windows.Forms.Label
        Me.PictureBox606 = New System.Windows.Forms.PictureBox
        Me.Label625 = New System.Windows.Forms.Label
        Me.Label624 = New System.Windows.Forms.Label
        Me.PictureBox608 = New System.Windows.Forms.PictureBox
        Me.Label606 = New System.Windows.Forms.Label
        Me.PictureBox605 = New System.Windows.Forms.PictureBox
        Me.CheckBox1633 = New System.Windows.Forms.CheckBox
        Me.CheckBox1632 = New System.Windows.Forms.CheckBox
        Me.CheckBox1631 = New System.Windows.Forms.CheckBox
        Me.Label604 = New System.Windows.Forms.Label
        Me.PictureBox604 = New System.Windows.Forms.PictureBox
        Me.PictureBox603 = New System.Windows.Forms.PictureBox
        Me.Button202 = New System.Windows.Forms.Button
        Me.PictureBox602 = New System.Windows.Forms.PictureBox
        Me.Label603 = New System.Windows.Forms.Label
        Me.Button201 = New System.Windows.Forms.Button
        Me.PictureBox601 = New System.Windows.Forms.PictureBox
        Me.Label602 = New System.Windows.Forms.Label
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label001 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button001 = New System.Windows.Forms.Button
        Me.TextBox001 = New System.Windows.Forms.TextBox
        Me.Button002 = New System.Windows.Forms.Button
        Me.ocnShinsei = New System.Data.OleDb.OleDbConnection
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.dsMail = New MimeZa.dsMail
        Me.odaShinseikun3 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand
        Me.PrintDialog = New System.Windows.Forms.PrintDialog
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.odaMail = New System.Data.OleDb.OleDbDataAdapter
        Me.ocnMail = New System.Data.OleDb.OleDbConnection
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.odaShinsei = New System.Data.OleDb.OleDbDataAdapter
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.ContextMenu2 = New System.Windows.Forms.ContextMenu
        Me.dsShinseikun = New MimeZa.dsShinseikun
        Me.dsShinsei = New MimeZa.dsShinsei
        Me.odaShinsei1 = New System.Data.OleDb.OleDbDataAdapter
        Me.DataView3 = New System.Data.DataView
        Me.DataView2 = New System.Data.DataView
        Me.odaShinsei10 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinsei9 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinsei4 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun74 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun75 = New System.Data.OleDb.OleDbDataAdapter
        Me.DataView74 = New System.Data.DataView
        Me.DataView75 = New System.Data.DataView
        Me.odaShinseikun2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand9 = New System.Data.OleDb.OleDbCommand
        CType(Me.dsShinsei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel0.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.DataView74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit108, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.Number216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "Kenshin.chm"
        '
        'dsShinsei
        '
        Me.dsShinsei.DataSetName = "dsShinsei"
        Me.dsShinsei.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'dsShinseikun
        '
        Me.dsShinseikun.DataSetName = "dsShinseikun"
        Me.dsShinseikun.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'DataView2
        '
        Me.DataView2.Table = Me.dsShinseikun.Table2
        '
        'DataView3
        '
        Me.DataView3.Table = Me.dsShinseikun.Table3
        '
        'ocnShinsei
        '
        Me.ocnShinsei.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\ShinSei.mdb"
        '
        'odaShinsei
        '
        Me.odaShinsei.SelectCommand = Me.OleDbSelectCommand5
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT ID, Kana, Name, Mail, Address1, Address2, Tel FROM ShareTBL1 ORDER BY Kana"
        Me.OleDbSelectCommand5.Connection = Me.ocnShinsei
        '
        'odaShinsei1
        '
        Me.odaShinsei1.SelectCommand = Me.OleDbSelectCommand6
        '
        'OleDbSelectCommand6
        '
        Me.OleDbSelectCommand6.CommandText = "SELECT ID, Qualification, RegistClass1, RegistNum1, Name, Office, RegistClass2, " & _
            "RegistNum2, OfficeName, Mail, Address1, Address2, Tel, Books FROM ShareTBL2 ORDE" & _
            "R BY Name"
        Me.OleDbSelectCommand6.Connection = Me.ocnShinsei
        '
        'odaShinsei4
        '
        Me.odaShinsei4.SelectCommand = Me.OleDbSelectCommand7
        '
        'OleDbSelectCommand7
        '
        Me.OleDbSelectCommand7.CommandText = "SELECT ID, Name, Name2 FROM ShareTBL5 ORDER BY Name"
        Me.OleDbSelectCommand7.Connection = Me.ocnShinsei
        '
        'odaShinsei9
        '
        Me.odaShinsei9.SelectCommand = Me.OleDbSelectCommand8
        '
        'ocnShinseikun
        '
        Me.ocnShinseikun.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Shinseikun.mdb"
        '
        'ocnMail
        '
        Me.ocnMail.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Mail.mdb"
        '
        'odaMail
        '
        Me.odaMail.SelectCommand = Me.OleDbCommand3
        '
        'OleDbCommand3
        '
        Me.OleDbCommand3.CommandText = "SELECT 郵便番号, 都道府県, 住所 FROM [郵便番号テーブル]"
        Me.OleDbCommand3.Connection = Me.ocnMail
        '
        'dsMail
        '
        Me.dsMail.DataSetName = "dsMail"
        Me.dsMail.Locale = New System.Globalization.CultureInfo("ja-JP")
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
        'PrintDialog
        '
        Me.PrintDialog.Document = Me.PrintDocument1
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT ID, HousingID, Address0101, Address0102, Address0201, Address0202, CityPla" & _
            "n, Fire, OtherAddress, LoadWidth, LoadLength, SiteArea0101, SiteArea0102, SiteAre" & _
            "a0103, SiteArea0104, SiteArea0201, SiteArea0202, SiteArea0203, SiteArea0204, Site" & _
            "AreaUse01, SiteAreaUse02, SiteAreaUse03, SiteAreaUse04, SiteAreaCapacity1, SiteAr" & _
            "eaCapacity2, SiteAreaCapacity3, SiteAreaCapacity4, SiteAreaRatio1, SiteAreaRatio2" & _
            ", SiteAreaRatio3, SiteAreaRatio4, SiteAreaCapacity, SiteAreaRatio, SiteAreaNote, " & _
            "MainUseClass, MainUseName, ConstClass, ConstAreaArea1, ConstAreaArea2, TotalArea" & _
            "All1, TotalAreaAll2, TotalAreaUnder1, TotalAreaUnder2, TotalAreaCommon1, TotalAre" & _
            "aCommon2, TotalAreaGarage1, TotalAreaGarage2, TotalAreaResidence1, TotalAreaResid" & _
            "ence2, BuildingNumb, BuildingOther, BuildingHeight1, BuildingHeight2, BuildingLay" & _
            "er0101, BuildingLayer0102, BuildingLayer0201, BuildingLayer0202, BuildingStructur" & _
            "e1, BuildingStructure2, SpecialCase, SpecialCaseClass, Permission, Permission2, S" & _
            "tartDateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDateMonth, Co" & _
            "mpletDateDay, SpecDate01Num, SpecDate01Year, SpecDate01Month, SpecDate01Day, Spec" & _
            "Date01Name, SpecDate02Num, SpecDate02Year, SpecDate02Month, SpecDate02Day, SpecDa" & _
            "te02Name, SpecDate03Num, SpecDate03Year, SpecDate03Month, SpecDate03Day, SpecDate" & _
            "03Name, Other, [Note], Fire4, Fire4Name FROM Table3 ORDER BY HousingID"
        Me.OleDbSelectCommand4.Connection = Me.ocnShinseikun
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'Label606
        '
        Me.Label606.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label606.Location = New System.Drawing.Point(32, 136)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(224, 20)
        Me.Label606.TabIndex = 0
        Me.Label606.Text = "【4.その他の区域、地域、地区、街区】"
        Me.Label606.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox605
        '
        Me.PictureBox605.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox605.Location = New System.Drawing.Point(33, 160)
        Me.PictureBox605.Name = "PictureBox605"
        Me.PictureBox605.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox605.TabIndex = 0
        Me.PictureBox605.TabStop = False
        '
        'CheckBox1633
        '
        Me.CheckBox1633.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1633.Location = New System.Drawing.Point(328, 104)
        Me.CheckBox1633.Name = "CheckBox1633"
        Me.CheckBox1633.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox1633.TabIndex = 1633
        Me.CheckBox1633.TabStop = False
        Me.CheckBox1633.Text = "指定なし"
        '
        'CheckBox1632
        '
        Me.CheckBox1632.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1632.Location = New System.Drawing.Point(224, 104)
        Me.CheckBox1632.Name = "CheckBox1632"
        Me.CheckBox1632.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox1632.TabIndex = 1632
        Me.CheckBox1632.TabStop = False
        Me.CheckBox1632.Text = "準防火地域"
        '
        'CheckBox1631
        '
        Me.CheckBox1631.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1631.Location = New System.Drawing.Point(136, 104)
        Me.CheckBox1631.Name = "CheckBox1631"
        Me.CheckBox1631.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox1631.TabIndex = 1631
        Me.CheckBox1631.TabStop = False
        Me.CheckBox1631.Text = "防火地域"
        '
        'Label604
        '
        Me.Label604.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label604.Location = New System.Drawing.Point(32, 104)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(88, 20)
        Me.Label604.TabIndex = 0
        Me.Label604.Text = "【3.防火地域】"
        Me.Label604.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox604
        '
        Me.PictureBox604.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox604.Location = New System.Drawing.Point(33, 128)
        Me.PictureBox604.Name = "PictureBox604"
        Me.PictureBox604.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox604.TabIndex = 0
        Me.PictureBox604.TabStop = False
        '
        'PictureBox603
        '
        Me.PictureBox603.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox603.Location = New System.Drawing.Point(33, 96)
        Me.PictureBox603.Name = "PictureBox603"
        Me.PictureBox603.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox603.TabIndex = 0
        Me.PictureBox603.TabStop = False
        '
        'Button202
        '
        Me.Button202.BackColor = System.Drawing.Color.Silver
        Me.Button202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button202.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button202.Location = New System.Drawing.Point(160, 72)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(40, 20)
        Me.Button202.TabIndex = 0
        Me.Button202.TabStop = False
        Me.Button202.Text = "選択"
        '
        'PictureBox602
        '
        Me.PictureBox602.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox602.Location = New System.Drawing.Point(33, 64)
        Me.PictureBox602.Name = "PictureBox602"
        Me.PictureBox602.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox602.TabIndex = 0
        Me.PictureBox602.TabStop = False
        '
        'Label603
        '
        Me.Label603.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label603.Location = New System.Drawing.Point(32, 72)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(88, 20)
        Me.Label603.TabIndex = 0
        Me.Label603.Text = "【2.住居表示】"
        Me.Label603.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button201
        '
        Me.Button201.BackColor = System.Drawing.Color.Silver
        Me.Button201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button201.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button201.Location = New System.Drawing.Point(160, 40)
        Me.Button201.Name = "Button201"
        Me.Button201.Size = New System.Drawing.Size(40, 20)
        Me.Button201.TabIndex = 0
        Me.Button201.TabStop = False
        Me.Button201.Text = "選択"
        '
        'PictureBox601
        '
        Me.PictureBox601.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox601.Location = New System.Drawing.Point(32, 32)
        Me.PictureBox601.Name = "PictureBox601"
        Me.PictureBox601.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox601.TabIndex = 0
        Me.PictureBox601.TabStop = False
        '
        'Label602
        '
        Me.Label602.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label602.Location = New System.Drawing.Point(32, 40)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(88, 20)
        Me.Label602.TabIndex = 0
        Me.Label602.Text = "【1.地名地番】"
        Me.Label602.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odaShinseikun74
        '
        Me.odaShinseikun74.DeleteCommand = Me.OleDbDeleteCommand1
        Me.odaShinseikun74.InsertCommand = Me.OleDbInsertCommand1
        Me.odaShinseikun74.SelectCommand = Me.OleDbSelectCommand1
        Me.odaShinseikun74.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table74", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Law20", "Law20"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Applicant", "Applicant"), New System.Data.Common.DataColumnMapping("Applicant2", "Applicant2"), New System.Data.Common.DataColumnMapping("ApplicantKana", "ApplicantKana"), New System.Data.Common.DataColumnMapping("ApplicantName", "ApplicantName"), New System.Data.Common.DataColumnMapping("ApplicantMail", "ApplicantMail"), New System.Data.Common.DataColumnMapping("ApplicantAddress1", "ApplicantAddress1"), New System.Data.Common.DataColumnMapping("ApplicantAddress2", "ApplicantAddress2"), New System.Data.Common.DataColumnMapping("ApplicantTel", "ApplicantTel"), New System.Data.Common.DataColumnMapping("DesignerQuolification", "DesignerQuolification"), New System.Data.Common.DataColumnMapping("DesignerRegist1", "DesignerRegist1"), New System.Data.Common.DataColumnMapping("DesignerNum1", "DesignerNum1"), New System.Data.Common.DataColumnMapping("DesignerName", "DesignerName"), New System.Data.Common.DataColumnMapping("DesignerOffice", "DesignerOffice"), New System.Data.Common.DataColumnMapping("DesignerRegist2", "DesignerRegist2"), New System.Data.Common.DataColumnMapping("DesignerNum2", "DesignerNum2"), New System.Data.Common.DataColumnMapping("DesignerOfficeName", "DesignerOfficeName"), New System.Data.Common.DataColumnMapping("DesignerMail", "DesignerMail"), New System.Data.Common.DataColumnMapping("DesignerAddress1", "DesignerAddress1"), New System.Data.Common.DataColumnMapping("DesignerAddress2", "DesignerAddress2"), New System.Data.Common.DataColumnMapping("DesignerTel", "DesignerTel")})})
        Me.odaShinseikun74.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM Table74 WHERE (ID = ?) AND (Applicant = ? OR ? IS NULL AND Appl" & _
            "icant IS NULL) AND (Applicant2 = ? OR ? IS NULL AND Applicant2 IS NULL) AND (App" & _
            "licantAddress1 = ? OR ? IS NULL AND ApplicantAddress1 IS NULL) AND (ApplicantAdd" & _
            "ress2 = ? OR ? IS NULL AND ApplicantAddress2 IS NULL) AND (ApplicantKana = ? OR " & _
            "? IS NULL AND ApplicantKana IS NULL) AND (ApplicantMail = ? OR ? IS NULL AND App" & _
            "licantMail IS NULL) AND (ApplicantName = ? OR ? IS NULL AND ApplicantName IS NUL" & _
            "L) AND (ApplicantTel = ? OR ? IS NULL AND ApplicantTel IS NULL) AND (DesignerAdd" & _
            "ress1 = ? OR ? IS NULL AND DesignerAddress1 IS NULL) AND (DesignerAddress2 = ? OR" & _
            " ? IS NULL AND DesignerAddress2 IS NULL) AND (DesignerMail = ? OR ? IS NULL AND " & _
            "DesignerMail IS NULL) AND (DesignerName = ? OR ? IS NULL AND DesignerName IS NUL" & _
            "L) AND (DesignerNum1 = ? OR ? IS NULL AND DesignerNum1 IS NULL) AND (DesignerNum" & _
            "2 = ? OR ? IS NULL AND DesignerNum2 IS NULL) AND (DesignerOffice = ? OR ? IS NULL" & _
            " AND DesignerOffice IS NULL) AND (DesignerOfficeName = ? OR ? IS NULL AND Designe" & _
            "rOfficeName IS NULL) AND (DesignerQuolification = ? OR ? IS NULL AND DesignerQuol" & _
            "ification IS NULL) AND (DesignerRegist1 = ? OR ? IS NULL AND DesignerRegist1 IS N" & _
            "ULL) AND (DesignerRegist2 = ? OR ? IS NULL AND DesignerRegist2 IS NULL) AND (Desi" & _
            "gnerTel = ? OR ? IS NULL AND DesignerTel IS NULL) AND (Director = ? OR ? IS NULL " & _
            "AND Director IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND " & _
            "(Law20 = ? OR ? IS NULL AND Law20 IS NULL) AND (PassesDay = ? OR ? IS NULL AND P" & _
            "assesDay IS NULL) AND (PassesMonth = ? OR ? IS NULL AND PassesMonth IS NULL) AND" & _
            " (PassesYear = ? OR ? IS NULL AND PassesYear IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law20", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law201", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO Table74(HousingID, Law20, Director, PassesYear, PassesMonth, Passe" & _
            "sDay, Applicant, Applicant2, ApplicantKana, ApplicantName, ApplicantMail, Appli" & _
            "cantAddress1, ApplicantAddress2, ApplicantTel, DesignerQuolification, Designer" & _
            "Regist1, DesignerNum1, DesignerName, DesignerOffice, DesignerRegist2, Designer" & _
            "Num2, DesignerOfficeName, DesignerMail, DesignerAddress1, DesignerAddress2, De" & _
            "signerTel) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law20", System.Data.OleDb.OleDbType.VarWChar, 6, "Law20"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantKana"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantMail"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantAddress1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ApplicantAddress2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ApplicantTel"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerQuolification"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, "DesignerRegist1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, "DesignerName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerOffice"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerRegist2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "DesignerOfficeName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerMail"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerAddress1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "DesignerAddress2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, "DesignerTel"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, HousingID, Law20, Director, PassesYear, PassesMonth, PassesDay, Appli" & _
            "cant, Applicant2, ApplicantKana, ApplicantName, ApplicantMail, ApplicantAddress" & _
            "1, ApplicantAddress2, ApplicantTel, DesignerQuolification, DesignerRegist1, Des" & _
            "ignerNum1, DesignerName, DesignerOffice, DesignerRegist2, DesignerNum2, Designe" & _
            "rOfficeName, DesignerMail, DesignerAddress1, DesignerAddress2, DesignerTel FROM" & _
            " Table74 ORDER BY HousingID"
        Me.OleDbSelectCommand1.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE Table74 SET HousingID = ?, Law20 = ?, Director = ?, PassesYear = ?, Passe" & _
            "sMonth = ?, PassesDay = ?, Applicant = ?, Applicant2 = ?, ApplicantKana = ?, Ap" & _
            "plicantName = ?, ApplicantMail = ?, ApplicantAddress1 = ?, ApplicantAddress2 = " & _
            "?, ApplicantTel = ?, DesignerQuolification = ?, DesignerRegist1 = ?, DesignerNu" & _
            "m1 = ?, DesignerName = ?, DesignerOffice = ?, DesignerRegist2 = ?, DesignerNum2" & _
            " = ?, DesignerOfficeName = ?, DesignerMail = ?, DesignerAddress1 = ?, DesignerA" & _
            "ddress2 = ?, DesignerTel = ? WHERE (ID = ?) AND (Applicant = ? OR ? IS NULL AND" & _
            " Applicant IS NULL) AND (Applicant2 = ? OR ? IS NULL AND Applicant2 IS NULL) AN" & _
            "D (ApplicantAddress1 = ? OR ? IS NULL AND ApplicantAddress1 IS NULL) AND (Appli" & _
            "cantAddress2 = ? OR ? IS NULL AND ApplicantAddress2 IS NULL) AND (ApplicantKana" & _
            " = ? OR ? IS NULL AND ApplicantKana IS NULL) AND (ApplicantMail = ? OR ? IS NUL" & _
            "L AND ApplicantMail IS NULL) AND (ApplicantName = ? OR ? IS NULL AND Applicant" & _
            "Name IS NULL) AND (ApplicantTel = ? OR ? IS NULL AND ApplicantTel IS NULL) AND " & _
            "(DesignerAddress1 = ? OR ? IS NULL AND DesignerAddress1 IS NULL) AND (Designer" & _
            "Address2 = ? OR ? IS NULL AND DesignerAddress2 IS NULL) AND (DesignerMail = ? O" & _
            "R ? IS NULL AND DesignerMail IS NULL) AND (DesignerName = ? OR ? IS NULL AND De" & _
            "signerName IS NULL) AND (DesignerNum1 = ? OR ? IS NULL AND DesignerNum1 IS NULL" & _
            ") AND (DesignerNum2 = ? OR ? IS NULL AND DesignerNum2 IS NULL) AND (DesignerOff" & _
            "ice = ? OR ? IS NULL AND DesignerOffice IS NULL) AND (DesignerOfficeName = ? OR" & _
            " ? IS NULL AND DesignerOfficeName IS NULL) AND (DesignerQuolification = ? OR ? I" & _
            "S NULL AND DesignerQuolification IS NULL) AND (DesignerRegist1 = ? OR ? IS NULL " & _
            "AND DesignerRegist1 IS NULL) AND (DesignerRegist2 = ? OR ? IS NULL AND Designer" & _
            "Regist2 IS NULL) AND (DesignerTel = ? OR ? IS NULL AND DesignerTel IS NULL) AND" & _
            " (Director = ? OR ? IS NULL AND Director IS NULL) AND (HousingID = ? OR ? IS NUL" & _
            "L AND HousingID IS NULL) AND (Law20 = ? OR ? IS NULL AND Law20 IS NULL) AND (Pa" & _
            "ssesDay = ? OR ? IS NULL AND PassesDay IS NULL) AND (PassesMonth = ? OR ? IS NU" & _
            "LL AND PassesMonth IS NULL) AND (PassesYear = ? OR ? IS NULL AND PassesYear IS " & _
            "NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law20", System.Data.OleDb.OleDbType.VarWChar, 6, "Law20"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantKana"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantMail"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantAddress1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ApplicantAddress2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ApplicantTel"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerQuolification"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, "DesignerRegist1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, "DesignerName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerOffice"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerRegist2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "DesignerOfficeName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerMail"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerAddress1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "DesignerAddress2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, "DesignerTel"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
    End Sub

End Class
