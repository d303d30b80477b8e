Imports System.Data.SqlClient
Imports Shinsei.Kanri.Settei.XMLProcess
Imports Shinsei.Kanri.Settei.Registry
Imports GrapeCity.Win.Input

Partial Public Class AppliForm05
    Inherits System.Windows.Forms.Form


#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        '
        'Mask2075
        '
        Me.Mask2075.Location = New System.Drawing.Point(208, 1244)
        Me.Mask2075.Name = "Mask2075"
        Me.Mask2075.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2075.Size = New System.Drawing.Size(72, 20)
        Me.Mask2075.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Mask2075.TabIndex = 2075
        Me.Mask2075.Value = ""
        '
        'Mask2027
        '
        Me.Mask2027.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2027.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2027.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer1Mail"))
        Me.Mask2027.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2027.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2027.Location = New System.Drawing.Point(208, 480)
        Me.Mask2027.Name = "Mask2027"
        Me.Mask2027.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2027.Size = New System.Drawing.Size(72, 20)
        Me.Mask2027.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Mask2027.TabIndex = 2027
        Me.Mask2027.Value = ""
        '
        'Mask2015
        '
        Me.Mask2015.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2015.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2015.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "RepreMail"))
        Me.Mask2015.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2015.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2015.Location = New System.Drawing.Point(208, 284)
        Me.Mask2015.Name = "Mask2015"
        Me.Mask2015.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2015.Size = New System.Drawing.Size(72, 20)
        Me.Mask2015.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Mask2015.TabIndex = 2015
        Me.Mask2015.Value = ""
        '
        'Mask2003
        '
        Me.Mask2003.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2003.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2003.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "OwnerMail"))
        Me.Mask2003.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2003.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2003.Location = New System.Drawing.Point(208, 108)
        Me.Mask2003.Name = "Mask2003"
        Me.Mask2003.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2003.Size = New System.Drawing.Size(72, 20)
        Me.Mask2003.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Mask2003.TabIndex = 2003
        Me.Mask2003.Value = ""
        '
        'Edit2001
        '
        Me.Edit2001.BackColor = System.Drawing.Color.LightCyan
        Me.Edit2001.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Edit2001.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "OwnerName"))
        Me.Edit2001.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit2001.Location = New System.Drawing.Point(208, 68)
        Me.Edit2001.MaxLength = 32
        Me.Edit2001.Name = "Edit2001"
        Me.Edit2001.Size = New System.Drawing.Size(320, 20)
        Me.Edit2001.TabIndex = 2001
        '
        'ListBox2241
        '
        Me.ListBox2241.ContextMenu = Me.ContextMenu2
        Me.ListBox2241.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2241.DataSource = dsShinsei
        Me.ListBox2241.DisplayMember = "ShareTBL4.Name"
        Me.ListBox2241.Location = New System.Drawing.Point(640, 1164)
        Me.ListBox2241.Name = "ListBox2241"
        Me.ListBox2241.Size = New System.Drawing.Size(136, 134)
        Me.ListBox2241.TabIndex = 0
        Me.ListBox2241.TabStop = False
        Me.ListBox2241.Visible = False
        '
        'ListBox2211
        '
        Me.ListBox2211.ContextMenu = Me.ContextMenu2
        Me.ListBox2211.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2211.DataSource = dsShinsei
        Me.ListBox2211.DisplayMember = "ShareTBL2.Name"
        Me.ListBox2211.Location = New System.Drawing.Point(640, 348)
        Me.ListBox2211.Name = "ListBox2211"
        Me.ListBox2211.Size = New System.Drawing.Size(136, 134)
        Me.ListBox2211.TabIndex = 0
        Me.ListBox2211.TabStop = False
        Me.ListBox2211.Visible = False
        '
        'ListBox2201
        '
        Me.ListBox2201.ContextMenu = Me.ContextMenu2
        Me.ListBox2201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2201.DataSource = dsShinsei
        Me.ListBox2201.DisplayMember = "ShareTBL1.Name"
        Me.ListBox2201.Location = New System.Drawing.Point(640, 46)
        Me.ListBox2201.Name = "ListBox2201"
        Me.ListBox2201.Size = New System.Drawing.Size(320, 134)
        Me.ListBox2201.TabIndex = 0
        Me.ListBox2201.TabStop = False
        Me.ListBox2201.Visible = False
        '
        'Button2308
        '
        Me.Button2308.BackColor = System.Drawing.Color.Silver
        Me.Button2308.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2308.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2308.Location = New System.Drawing.Point(248, 1160)
        Me.Button2308.Name = "Button2308"
        Me.Button2308.Size = New System.Drawing.Size(40, 20)
        Me.Button2308.TabIndex = 2308
        Me.Button2308.TabStop = False
        Me.Button2308.Text = "未定"
        '
        'TextBox2078
        '
        Me.TextBox2078.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2078.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2078.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "ConstTel"))
        Me.TextBox2078.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2078.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2078.Location = New System.Drawing.Point(208, 1284)
        Me.TextBox2078.MaxLength = 15
        Me.TextBox2078.Name = "TextBox2078"
        Me.TextBox2078.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2078.TabIndex = 2078
        Me.TextBox2078.Text = ""
        '
        'TextBox2074
        '
        Me.TextBox2074.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2074.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2074.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "ConstOfficeName"))
        Me.TextBox2074.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2074.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2074.Location = New System.Drawing.Point(208, 1224)
        Me.TextBox2074.MaxLength = 30
        Me.TextBox2074.Name = "TextBox2074"
        Me.TextBox2074.Size = New System.Drawing.Size(408, 20)
        Me.TextBox2074.TabIndex = 2074
        Me.TextBox2074.Text = ""
        '
        'TextBox2030
        '
        Me.TextBox2030.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2030.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2030.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer1Tel"))
        Me.TextBox2030.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2030.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2030.Location = New System.Drawing.Point(208, 520)
        Me.TextBox2030.MaxLength = 15
        Me.TextBox2030.Name = "TextBox2030"
        Me.TextBox2030.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2030.TabIndex = 2030
        Me.TextBox2030.Text = ""
        '
        'TextBox2026
        '
        Me.TextBox2026.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2026.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2026.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer1OfficeName"))
        Me.TextBox2026.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2026.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2026.Location = New System.Drawing.Point(208, 460)
        Me.TextBox2026.MaxLength = 30
        Me.TextBox2026.Name = "TextBox2026"
        Me.TextBox2026.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2026.TabIndex = 2026
        Me.TextBox2026.Text = ""
        '
        'TextBox2022
        '
        Me.TextBox2022.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2022.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2022.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer1Name"))
        Me.TextBox2022.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2022.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2022.Location = New System.Drawing.Point(208, 420)
        Me.TextBox2022.MaxLength = 10
        Me.TextBox2022.Name = "TextBox2022"
        Me.TextBox2022.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2022.TabIndex = 2022
        Me.TextBox2022.Text = ""
        '
        'TextBox2018
        '
        Me.TextBox2018.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2018.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2018.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "RepreTel"))
        Me.TextBox2018.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2018.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2018.Location = New System.Drawing.Point(208, 324)
        Me.TextBox2018.MaxLength = 15
        Me.TextBox2018.Name = "TextBox2018"
        Me.TextBox2018.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2018.TabIndex = 2018
        Me.TextBox2018.Text = ""
        '
        'TextBox2014
        '
        Me.TextBox2014.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2014.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2014.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "RepreOfficeName"))
        Me.TextBox2014.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2014.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2014.Location = New System.Drawing.Point(208, 264)
        Me.TextBox2014.MaxLength = 30
        Me.TextBox2014.Name = "TextBox2014"
        Me.TextBox2014.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2014.TabIndex = 2014
        Me.TextBox2014.Text = ""
        '
        'TextBox2010
        '
        Me.TextBox2010.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2010.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2010.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "RepreName"))
        Me.TextBox2010.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2010.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2010.Location = New System.Drawing.Point(208, 224)
        Me.TextBox2010.MaxLength = 10
        Me.TextBox2010.Name = "TextBox2010"
        Me.TextBox2010.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2010.TabIndex = 2010
        Me.TextBox2010.Text = ""
        '
        'TextBox2006
        '
        Me.TextBox2006.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2006.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2006.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "OwnerTel"))
        Me.TextBox2006.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2006.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2006.Location = New System.Drawing.Point(208, 148)
        Me.TextBox2006.MaxLength = 15
        Me.TextBox2006.Name = "TextBox2006"
        Me.TextBox2006.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2006.TabIndex = 2006
        Me.TextBox2006.Text = ""
        '
        'ComboBox2072
        '
        Me.ComboBox2072.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2072.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2072.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "ConstRegist"))
        Me.ComboBox2072.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2072.Location = New System.Drawing.Point(328, 1204)
        Me.ComboBox2072.MaxLength = 6
        Me.ComboBox2072.Name = "ComboBox2072"
        Me.ComboBox2072.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2072.TabIndex = 2072
        '
        'ComboBox2024
        '
        Me.ComboBox2024.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2024.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2024.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer1Regist2"))
        Me.ComboBox2024.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2024.Location = New System.Drawing.Point(360, 440)
        Me.ComboBox2024.MaxLength = 4
        Me.ComboBox2024.Name = "ComboBox2024"
        Me.ComboBox2024.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2024.TabIndex = 2024
        '
        'ComboBox2012
        '
        Me.ComboBox2012.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2012.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2012.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "RepreRegist2"))
        Me.ComboBox2012.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2012.Location = New System.Drawing.Point(360, 244)
        Me.ComboBox2012.MaxLength = 4
        Me.ComboBox2012.Name = "ComboBox2012"
        Me.ComboBox2012.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2012.TabIndex = 2012
        '
        'ComboBox2020
        '
        Me.ComboBox2020.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2020.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2020.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer1Regist1"))
        Me.ComboBox2020.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2020.Location = New System.Drawing.Point(360, 400)
        Me.ComboBox2020.MaxLength = 6
        Me.ComboBox2020.Name = "ComboBox2020"
        Me.ComboBox2020.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2020.TabIndex = 2020
        '
        'ComboBox2008
        '
        Me.ComboBox2008.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2008.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2008.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "RepreRegist1"))
        Me.ComboBox2008.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2008.Location = New System.Drawing.Point(360, 204)
        Me.ComboBox2008.MaxLength = 6
        Me.ComboBox2008.Name = "ComboBox2008"
        Me.ComboBox2008.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2008.TabIndex = 2008
        '
        'ComboBox2023
        '
        Me.ComboBox2023.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2023.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2023.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer1Office"))
        Me.ComboBox2023.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2023.Location = New System.Drawing.Point(208, 440)
        Me.ComboBox2023.MaxLength = 2
        Me.ComboBox2023.Name = "ComboBox2023"
        Me.ComboBox2023.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2023.TabIndex = 2023
        '
        'ComboBox2011
        '
        Me.ComboBox2011.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2011.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2011.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "RepreOffice"))
        Me.ComboBox2011.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2011.Location = New System.Drawing.Point(208, 244)
        Me.ComboBox2011.MaxLength = 2
        Me.ComboBox2011.Name = "ComboBox2011"
        Me.ComboBox2011.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2011.TabIndex = 2011
        '
        'ComboBox2019
        '
        Me.ComboBox2019.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2019.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2019.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer1Quolification"))
        Me.ComboBox2019.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2019.Location = New System.Drawing.Point(208, 400)
        Me.ComboBox2019.MaxLength = 2
        Me.ComboBox2019.Name = "ComboBox2019"
        Me.ComboBox2019.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2019.TabIndex = 2019
        '
        'ComboBox2007
        '
        Me.ComboBox2007.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2007.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2007.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "RepreQuolification"))
        Me.ComboBox2007.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2007.Location = New System.Drawing.Point(208, 204)
        Me.ComboBox2007.MaxLength = 2
        Me.ComboBox2007.Name = "ComboBox2007"
        Me.ComboBox2007.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2007.TabIndex = 2007
        '
        'ComboBox2076
        '
        Me.ComboBox2076.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2076.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2076.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "ConstAddress1"))
        Me.ComboBox2076.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2076.Location = New System.Drawing.Point(208, 1264)
        Me.ComboBox2076.MaxLength = 4
        Me.ComboBox2076.Name = "ComboBox2076"
        Me.ComboBox2076.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2076.TabIndex = 2076
        '
        'ComboBox2028
        '
        Me.ComboBox2028.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2028.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2028.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer1Address1"))
        Me.ComboBox2028.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2028.Location = New System.Drawing.Point(208, 500)
        Me.ComboBox2028.MaxLength = 4
        Me.ComboBox2028.Name = "ComboBox2028"
        Me.ComboBox2028.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2028.TabIndex = 2028
        '
        'ComboBox2016
        '
        Me.ComboBox2016.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2016.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2016.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "RepreAddress1"))
        Me.ComboBox2016.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2016.Location = New System.Drawing.Point(208, 304)
        Me.ComboBox2016.MaxLength = 4
        Me.ComboBox2016.Name = "ComboBox2016"
        Me.ComboBox2016.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2016.TabIndex = 2016
        '
        'ComboBox2004
        '
        Me.ComboBox2004.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2004.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2004.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "OwnerAddress1"))
        Me.ComboBox2004.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2004.Location = New System.Drawing.Point(208, 128)
        Me.ComboBox2004.MaxLength = 4
        Me.ComboBox2004.Name = "ComboBox2004"
        Me.ComboBox2004.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2004.TabIndex = 2004
        '
        'Label264
        '
        Me.Label264.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label264.Location = New System.Drawing.Point(440, 1204)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(16, 20)
        Me.Label264.TabIndex = 0
        Me.Label264.Text = "第"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2077
        '
        Me.TextBox2077.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2077.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2077.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "ConstAddress2"))
        Me.TextBox2077.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2077.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2077.Location = New System.Drawing.Point(304, 1264)
        Me.TextBox2077.MaxLength = 50
        Me.TextBox2077.Name = "TextBox2077"
        Me.TextBox2077.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2077.TabIndex = 2077
        Me.TextBox2077.Text = ""
        '
        'Label265
        '
        Me.Label265.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label265.Location = New System.Drawing.Point(552, 1204)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(16, 20)
        Me.Label265.TabIndex = 0
        Me.Label265.Text = "号"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2073
        '
        Me.TextBox2073.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2073.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2073.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "ConstNum"))
        Me.TextBox2073.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2073.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2073.Location = New System.Drawing.Point(464, 1204)
        Me.TextBox2073.MaxLength = 10
        Me.TextBox2073.Name = "TextBox2073"
        Me.TextBox2073.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2073.TabIndex = 2073
        Me.TextBox2073.Text = ""
        '
        'Label263
        '
        Me.Label263.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label263.Location = New System.Drawing.Point(224, 1204)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(88, 20)
        Me.Label263.TabIndex = 0
        Me.Label263.Text = "建設業の許可"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2071
        '
        Me.TextBox2071.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2071.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2071.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "ConstName"))
        Me.TextBox2071.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2071.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2071.Location = New System.Drawing.Point(208, 1184)
        Me.TextBox2071.MaxLength = 10
        Me.TextBox2071.Name = "TextBox2071"
        Me.TextBox2071.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2071.TabIndex = 2071
        Me.TextBox2071.Text = ""
        '
        'Button2307
        '
        Me.Button2307.BackColor = System.Drawing.Color.Silver
        Me.Button2307.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2307.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2307.Location = New System.Drawing.Point(208, 1160)
        Me.Button2307.Name = "Button2307"
        Me.Button2307.Size = New System.Drawing.Size(40, 20)
        Me.Button2307.TabIndex = 2307
        Me.Button2307.TabStop = False
        Me.Button2307.Text = "選択"
        '
        'PictureBox207
        '
        Me.PictureBox207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox207.Location = New System.Drawing.Point(32, 1308)
        Me.PictureBox207.Name = "PictureBox207"
        Me.PictureBox207.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox207.TabIndex = 317
        Me.PictureBox207.TabStop = False
        '
        'Label262
        '
        Me.Label262.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label262.Location = New System.Drawing.Point(56, 1204)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(88, 20)
        Me.Label262.TabIndex = 0
        Me.Label262.Text = "【ﾛ.営業所名】"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label268
        '
        Me.Label268.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label268.Location = New System.Drawing.Point(56, 1284)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(87, 20)
        Me.Label268.TabIndex = 0
        Me.Label268.Text = "【ﾍ.電話番号】"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label267
        '
        Me.Label267.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label267.Location = New System.Drawing.Point(56, 1264)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(71, 20)
        Me.Label267.TabIndex = 0
        Me.Label267.Text = "【ﾎ.所在地】"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label266
        '
        Me.Label266.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label266.Location = New System.Drawing.Point(56, 1244)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(87, 20)
        Me.Label266.TabIndex = 0
        Me.Label266.Text = "【ﾆ.郵便番号】"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label261
        '
        Me.Label261.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label261.Location = New System.Drawing.Point(56, 1184)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(79, 20)
        Me.Label261.TabIndex = 0
        Me.Label261.Text = "【ｲ.氏　　名】"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label260
        '
        Me.Label260.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label260.Location = New System.Drawing.Point(32, 1160)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(111, 20)
        Me.Label260.TabIndex = 0
        Me.Label260.Text = "【4.工事施工者】"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2029
        '
        Me.TextBox2029.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2029.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2029.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer1Address2"))
        Me.TextBox2029.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2029.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2029.Location = New System.Drawing.Point(296, 500)
        Me.TextBox2029.MaxLength = 50
        Me.TextBox2029.Name = "TextBox2029"
        Me.TextBox2029.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2029.TabIndex = 2029
        Me.TextBox2029.Text = ""
        '
        'Label235
        '
        Me.Label235.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label235.Location = New System.Drawing.Point(596, 440)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(16, 20)
        Me.Label235.TabIndex = 0
        Me.Label235.Text = "号"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2025
        '
        Me.TextBox2025.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2025.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2025.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer1Num2"))
        Me.TextBox2025.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2025.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2025.Location = New System.Drawing.Point(512, 440)
        Me.TextBox2025.MaxLength = 10
        Me.TextBox2025.Name = "TextBox2025"
        Me.TextBox2025.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2025.TabIndex = 2025
        Me.TextBox2025.Text = ""
        '
        'Label233
        '
        Me.Label233.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label233.Location = New System.Drawing.Point(440, 440)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(72, 20)
        Me.Label233.TabIndex = 0
        Me.Label233.Text = "知事登録第"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label232
        '
        Me.Label232.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label232.Location = New System.Drawing.Point(268, 440)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(88, 20)
        Me.Label232.TabIndex = 0
        Me.Label232.Text = "建築士事務所"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label229
        '
        Me.Label229.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label229.Location = New System.Drawing.Point(596, 400)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(16, 20)
        Me.Label229.TabIndex = 0
        Me.Label229.Text = "号"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2021
        '
        Me.TextBox2021.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2021.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2021.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer1Num1"))
        Me.TextBox2021.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2021.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2021.Location = New System.Drawing.Point(512, 400)
        Me.TextBox2021.MaxLength = 10
        Me.TextBox2021.Name = "TextBox2021"
        Me.TextBox2021.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2021.TabIndex = 2021
        Me.TextBox2021.Text = ""
        '
        'Label227
        '
        Me.Label227.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label227.Location = New System.Drawing.Point(466, 400)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(48, 20)
        Me.Label227.TabIndex = 0
        Me.Label227.Text = "登録第"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label226
        '
        Me.Label226.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label226.Location = New System.Drawing.Point(268, 400)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(48, 20)
        Me.Label226.TabIndex = 0
        Me.Label226.Text = "建築士"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2303
        '
        Me.Button2303.BackColor = System.Drawing.Color.Silver
        Me.Button2303.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2303.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2303.Location = New System.Drawing.Point(208, 376)
        Me.Button2303.Name = "Button2303"
        Me.Button2303.Size = New System.Drawing.Size(40, 20)
        Me.Button2303.TabIndex = 2303
        Me.Button2303.TabStop = False
        Me.Button2303.Text = "選択"
        '
        'PictureBox204
        '
        Me.PictureBox204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox204.Location = New System.Drawing.Point(32, 564)
        Me.PictureBox204.Name = "PictureBox204"
        Me.PictureBox204.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox204.TabIndex = 245
        Me.PictureBox204.TabStop = False
        '
        'Label231
        '
        Me.Label231.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label231.Location = New System.Drawing.Point(56, 440)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(128, 20)
        Me.Label231.TabIndex = 0
        Me.Label231.Text = "【ﾊ.建築士事務所名】"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label238
        '
        Me.Label238.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label238.Location = New System.Drawing.Point(56, 520)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(88, 20)
        Me.Label238.TabIndex = 0
        Me.Label238.Text = "【ﾍ.電話番号】"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label237
        '
        Me.Label237.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label237.Location = New System.Drawing.Point(56, 500)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(72, 20)
        Me.Label237.TabIndex = 0
        Me.Label237.Text = "【ﾎ.所在地】"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label236
        '
        Me.Label236.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label236.Location = New System.Drawing.Point(56, 480)
    End Sub

#End Region


End Class
