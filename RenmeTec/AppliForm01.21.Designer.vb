Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()

        'Number3024
        '
        Me.Number3024.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3024.TabIndex = 3024
        Me.Number3024.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3024.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3024.Value = Nothing
        '
        'Number3023
        '
        Me.Number3023.BackColor = System.Drawing.Color.LightCyan
        Me.Number3023.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3023.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteArea0202"))
        Me.Number3023.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3023.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3023.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3023.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3023.Location = New System.Drawing.Point(290, 388)
        Me.Number3023.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3023.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3023.Name = "Number3023"
        Me.Number3023.Size = New System.Drawing.Size(80, 20)
        Me.Number3023.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3023.TabIndex = 3023
        Me.Number3023.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3023.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3023.Value = Nothing
        '
        'Number3022
        '
        Me.Number3022.BackColor = System.Drawing.Color.LightCyan
        Me.Number3022.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3022.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteArea0201"))
        Me.Number3022.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3022.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3022.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3022.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3022.Location = New System.Drawing.Point(174, 388)
        Me.Number3022.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3022.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3022.Name = "Number3022"
        Me.Number3022.Size = New System.Drawing.Size(80, 20)
        Me.Number3022.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3022.TabIndex = 3022
        Me.Number3022.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3022.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3022.Value = Nothing
        '
        'Number3021
        '
        Me.Number3021.BackColor = System.Drawing.Color.LightCyan
        Me.Number3021.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3021.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteArea0104"))
        Me.Number3021.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3021.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3021.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3021.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3021.Location = New System.Drawing.Point(526, 368)
        Me.Number3021.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3021.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3021.Name = "Number3021"
        Me.Number3021.Size = New System.Drawing.Size(80, 20)
        Me.Number3021.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3021.TabIndex = 3021
        Me.Number3021.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3021.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3021.Value = Nothing
        '
        'Number3020
        '
        Me.Number3020.BackColor = System.Drawing.Color.LightCyan
        Me.Number3020.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3020.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteArea0103"))
        Me.Number3020.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3020.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3020.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3020.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3020.Location = New System.Drawing.Point(408, 368)
        Me.Number3020.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3020.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3020.Name = "Number3020"
        Me.Number3020.Size = New System.Drawing.Size(80, 20)
        Me.Number3020.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3020.TabIndex = 3020
        Me.Number3020.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3020.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3020.Value = Nothing
        '
        'Number3019
        '
        Me.Number3019.BackColor = System.Drawing.Color.LightCyan
        Me.Number3019.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3019.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteArea0102"))
        Me.Number3019.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3019.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3019.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3019.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3019.Location = New System.Drawing.Point(290, 368)
        Me.Number3019.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3019.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3019.Name = "Number3019"
        Me.Number3019.Size = New System.Drawing.Size(80, 20)
        Me.Number3019.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3019.TabIndex = 3019
        Me.Number3019.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3019.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3019.Value = Nothing
        '
        'Number3018
        '
        Me.Number3018.BackColor = System.Drawing.Color.LightCyan
        Me.Number3018.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3018.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteArea0101"))
        Me.Number3018.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3018.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3018.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3018.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3018.Location = New System.Drawing.Point(174, 368)
        Me.Number3018.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3018.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3018.Name = "Number3018"
        Me.Number3018.Size = New System.Drawing.Size(80, 20)
        Me.Number3018.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3018.TabIndex = 3018
        Me.Number3018.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3018.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3018.Value = Nothing
        '
        'Number3017
        '
        Me.Number3017.BackColor = System.Drawing.Color.LightCyan
        Me.Number3017.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3017.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "LoadLength"))
        Me.Number3017.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number3017.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3017.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number3017.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3017.Location = New System.Drawing.Point(256, 312)
        Me.Number3017.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Number3017.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3017.Name = "Number3017"
        Me.Number3017.Size = New System.Drawing.Size(80, 20)
        Me.Number3017.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3017.TabIndex = 3017
        Me.Number3017.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3017.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3017.Value = Nothing
        '
        'Number3016
        '
        Me.Number3016.BackColor = System.Drawing.Color.LightCyan
        Me.Number3016.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3016.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "LoadWidth"))
        Me.Number3016.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number3016.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3016.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number3016.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3016.Location = New System.Drawing.Point(256, 292)
        Me.Number3016.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Number3016.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3016.Name = "Number3016"
        Me.Number3016.Size = New System.Drawing.Size(80, 20)
        Me.Number3016.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3016.TabIndex = 3016
        Me.Number3016.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3016.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3016.Value = Nothing
        '
        'MonthCalendar3301
        '
        Me.MonthCalendar3301.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar3301.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar3301.Location = New System.Drawing.Point(-112, 1232)
        Me.MonthCalendar3301.Name = "MonthCalendar3301"
        Me.MonthCalendar3301.TabIndex = 0
        Me.MonthCalendar3301.TabStop = False
        Me.MonthCalendar3301.Visible = False
        '
        'TextBox3109
        '
        Me.TextBox3109.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3109.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SpecDate03Day"))
        Me.TextBox3109.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3109.Location = New System.Drawing.Point(314, 1380)
        Me.TextBox3109.Name = "TextBox3109"
        Me.TextBox3109.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3109.TabIndex = 3109
        Me.TextBox3109.Text = ""
        Me.TextBox3109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3108
        '
        Me.TextBox3108.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3108.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SpecDate03Month"))
        Me.TextBox3108.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3108.Location = New System.Drawing.Point(268, 1380)
        Me.TextBox3108.Name = "TextBox3108"
        Me.TextBox3108.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3108.TabIndex = 3108
        Me.TextBox3108.Text = ""
        Me.TextBox3108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3107
        '
        Me.TextBox3107.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SpecDate03Year"))
        Me.TextBox3107.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3107.Location = New System.Drawing.Point(222, 1380)
        Me.TextBox3107.Name = "TextBox3107"
        Me.TextBox3107.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3107.TabIndex = 3107
        Me.TextBox3107.Text = ""
        Me.TextBox3107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3104
        '
        Me.TextBox3104.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3104.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SpecDate02Day"))
        Me.TextBox3104.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3104.Location = New System.Drawing.Point(314, 1360)
        Me.TextBox3104.Name = "TextBox3104"
        Me.TextBox3104.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3104.TabIndex = 3104
        Me.TextBox3104.Text = ""
        Me.TextBox3104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3103
        '
        Me.TextBox3103.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SpecDate02Month"))
        Me.TextBox3103.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3103.Location = New System.Drawing.Point(268, 1360)
        Me.TextBox3103.Name = "TextBox3103"
        Me.TextBox3103.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3103.TabIndex = 3103
        Me.TextBox3103.Text = ""
        Me.TextBox3103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3102
        '
        Me.TextBox3102.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SpecDate02Year"))
        Me.TextBox3102.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3102.Location = New System.Drawing.Point(222, 1360)
        Me.TextBox3102.Name = "TextBox3102"
        Me.TextBox3102.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3102.TabIndex = 3102
        Me.TextBox3102.Text = ""
        Me.TextBox3102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3099
        '
        Me.TextBox3099.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3099.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3099.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SpecDate01Day"))
        Me.TextBox3099.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3099.Location = New System.Drawing.Point(314, 1340)
        Me.TextBox3099.Name = "TextBox3099"
        Me.TextBox3099.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3099.TabIndex = 3099
        Me.TextBox3099.Text = ""
        Me.TextBox3099.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3098
        '
        Me.TextBox3098.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3098.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3098.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SpecDate01Month"))
        Me.TextBox3098.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3098.Location = New System.Drawing.Point(268, 1340)
        Me.TextBox3098.Name = "TextBox3098"
        Me.TextBox3098.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3098.TabIndex = 3098
        Me.TextBox3098.Text = ""
        Me.TextBox3098.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3097
        '
        Me.TextBox3097.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3097.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3097.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SpecDate01Year"))
        Me.TextBox3097.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3097.Location = New System.Drawing.Point(222, 1340)
        Me.TextBox3097.Name = "TextBox3097"
        Me.TextBox3097.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3097.TabIndex = 3097
        Me.TextBox3097.Text = ""
        Me.TextBox3097.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3095
        '
        Me.TextBox3095.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3095.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3095.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "CompletDateDay"))
        Me.TextBox3095.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3095.Location = New System.Drawing.Point(374, 1288)
        Me.TextBox3095.Name = "TextBox3095"
        Me.TextBox3095.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3095.TabIndex = 3095
        Me.TextBox3095.Text = ""
        Me.TextBox3095.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3094
        '
        Me.TextBox3094.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3094.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3094.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "CompletDateMonth"))
        Me.TextBox3094.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3094.Location = New System.Drawing.Point(328, 1288)
        Me.TextBox3094.Name = "TextBox3094"
        Me.TextBox3094.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3094.TabIndex = 3094
        Me.TextBox3094.Text = ""
        Me.TextBox3094.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3093
        '
        Me.TextBox3093.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3093.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3093.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "CompletDateYear"))
        Me.TextBox3093.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3093.Location = New System.Drawing.Point(282, 1288)
        Me.TextBox3093.Name = "TextBox3093"
        Me.TextBox3093.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3093.TabIndex = 3093
        Me.TextBox3093.Text = ""
        Me.TextBox3093.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3092
        '
        Me.TextBox3092.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3092.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3092.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "StartDateDay"))
        Me.TextBox3092.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3092.Location = New System.Drawing.Point(374, 1260)
        Me.TextBox3092.Name = "TextBox3092"
        Me.TextBox3092.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3092.TabIndex = 3092
        Me.TextBox3092.Text = ""
        Me.TextBox3092.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3091
        '
        Me.TextBox3091.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3091.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3091.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "StartDateMonth"))
        Me.TextBox3091.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3091.Location = New System.Drawing.Point(328, 1260)
        Me.TextBox3091.Name = "TextBox3091"
        Me.TextBox3091.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3091.TabIndex = 3091
        Me.TextBox3091.Text = ""
        Me.TextBox3091.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3090
        '
        Me.TextBox3090.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3090.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3090.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "StartDateYear"))
        Me.TextBox3090.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3090.Location = New System.Drawing.Point(282, 1260)
        Me.TextBox3090.Name = "TextBox3090"
        Me.TextBox3090.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3090.TabIndex = 3090
        Me.TextBox3090.Text = ""
        Me.TextBox3090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ListBox3201
        '
        Me.ListBox3201.ContextMenu = Me.ContextMenu2
        Me.ListBox3201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox3201.Location = New System.Drawing.Point(640, 56)
        Me.ListBox3201.Name = "ListBox3201"
        Me.ListBox3201.Size = New System.Drawing.Size(256, 134)
        Me.ListBox3201.TabIndex = 0
        Me.ListBox3201.TabStop = False
        Me.ListBox3201.Visible = False
        '
        'Label3000fire4name
        '
        Me.Label3000fire4name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "Fire4Name"))
        Me.Label3000fire4name.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3000fire4name.ForeColor = System.Drawing.Color.FloralWhite
        Me.Label3000fire4name.Location = New System.Drawing.Point(528, 240)
        Me.Label3000fire4name.Name = "Label3000fire4name"
        Me.Label3000fire4name.Size = New System.Drawing.Size(16, 13)
        Me.Label3000fire4name.TabIndex = 0
        Me.Label3000fire4name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3000fire4
        '
        Me.Label3000fire4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "Fire4"))
        Me.Label3000fire4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3000fire4.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label3000fire4.Location = New System.Drawing.Point(8, 232)
        Me.Label3000fire4.Name = "Label3000fire4"
        Me.Label3000fire4.Size = New System.Drawing.Size(16, 13)
        Me.Label3000fire4.TabIndex = 0
        Me.Label3000fire4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox3014
        '
        Me.CheckBox3014.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3014.Location = New System.Drawing.Point(408, 204)
        Me.CheckBox3014.Name = "CheckBox3014"
        Me.CheckBox3014.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox3014.TabIndex = 3014
        Me.CheckBox3014.TabStop = False
        '
        'Button3003
        '
        Me.Button3003.BackColor = System.Drawing.Color.Silver
        Me.Button3003.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3003.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3003.Location = New System.Drawing.Point(536, 204)
        Me.Button3003.Name = "Button3003"
        Me.Button3003.Size = New System.Drawing.Size(88, 20)
        Me.Button3003.TabIndex = 0
        Me.Button3003.TabStop = False
        Me.Button3003.Text = "第４項目追加"
        '
        'ListBox3205
        '
        Me.ListBox3205.ContextMenu = Me.ContextMenu2
        Me.ListBox3205.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox3205.DataSource = Me.dsShinsei
        Me.ListBox3205.DisplayMember = "ShareTBL9.Process"
        Me.ListBox3205.Location = New System.Drawing.Point(640, 1308)
        Me.ListBox3205.Name = "ListBox3205"
        Me.ListBox3205.Size = New System.Drawing.Size(264, 121)
        Me.ListBox3205.TabIndex = 0
        Me.ListBox3205.TabStop = False
        Me.ListBox3205.Visible = False
        '
        'ListBox3203
        '
        Me.ListBox3203.ContextMenu = Me.ContextMenu2
        Me.ListBox3203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox3203.DataSource = Me.dsShinsei
        Me.ListBox3203.DisplayMember = "ShareTBL10.Structure"
        Me.ListBox3203.Location = New System.Drawing.Point(640, 1016)
        Me.ListBox3203.Name = "ListBox3203"
        Me.ListBox3203.Size = New System.Drawing.Size(200, 134)
        Me.ListBox3203.TabIndex = 0
        Me.ListBox3203.TabStop = False
        Me.ListBox3203.Visible = False
        '
        'ListBox3204
        '
        Me.ListBox3204.ContextMenu = Me.ContextMenu2
        Me.ListBox3204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox3204.DataSource = Me.dsShinsei
        Me.ListBox3204.DisplayMember = "ShareTBL6.Permission"
        Me.ListBox3204.Location = New System.Drawing.Point(640, 1160)
        Me.ListBox3204.Name = "ListBox3204"
        Me.ListBox3204.Size = New System.Drawing.Size(256, 134)
        Me.ListBox3204.TabIndex = 0
        Me.ListBox3204.TabStop = False
        Me.ListBox3204.Visible = False
        '
        'Label3085
        '
        Me.Label3085.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SpecialCaseClass"))
        Me.Label3085.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3085.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label3085.Location = New System.Drawing.Point(24, 1176)
        Me.Label3085.Name = "Label3085"
        Me.Label3085.Size = New System.Drawing.Size(16, 13)
        Me.Label3085.TabIndex = 0
        Me.Label3085.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3083
        '
        Me.Label3083.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SpecialCase"))
        Me.Label3083.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3083.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label3083.Location = New System.Drawing.Point(24, 1152)
        Me.Label3083.Name = "Label3083"
        Me.Label3083.Size = New System.Drawing.Size(16, 13)
        Me.Label3083.TabIndex = 0
        Me.Label3083.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3045
        '
        Me.Label3045.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "ConstClass"))
        Me.Label3045.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3045.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label3045.Location = New System.Drawing.Point(8, 656)
        Me.Label3045.Name = "Label3045"
        Me.Label3045.Size = New System.Drawing.Size(16, 13)
        Me.Label3045.TabIndex = 0
        Me.Label3045.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3011
        '
        Me.Label3011.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "Fire"))
        Me.Label3011.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3011.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label3011.Location = New System.Drawing.Point(8, 208)
        Me.Label3011.Name = "Label3011"
        Me.Label3011.Size = New System.Drawing.Size(16, 13)
        Me.Label3011.TabIndex = 0
        Me.Label3011.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3005
        '
        Me.Label3005.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "CityPlan"))
        Me.Label3005.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3005.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label3005.Location = New System.Drawing.Point(8, 136)
        Me.Label3005.Name = "Label3005"
        Me.Label3005.Size = New System.Drawing.Size(16, 13)
        Me.Label3005.TabIndex = 0
        Me.Label3005.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox3005
        '
        Me.CheckBox3005.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3005.Location = New System.Drawing.Point(48, 152)
        Me.CheckBox3005.Name = "CheckBox3005"
        Me.CheckBox3005.Size = New System.Drawing.Size(144, 20)
        Me.CheckBox3005.TabIndex = 3005
        Me.CheckBox3005.TabStop = False
        Me.CheckBox3005.Text = "都市計画区域内　　（"
        '
        'ComboBox3082
        '
        Me.ComboBox3082.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3082.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3082.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "BuildingStructure2"))
        Me.ComboBox3082.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3082.Location = New System.Drawing.Point(436, 1124)
        Me.ComboBox3082.MaxLength = 13
        Me.ComboBox3082.Name = "ComboBox3082"
        Me.ComboBox3082.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox3082.TabIndex = 3082
        '
        'ComboBox3106
        '
        Me.ComboBox3106.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3106.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SpecDate03Num"))
        Me.ComboBox3106.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox3106.Location = New System.Drawing.Point(80, 1380)
        Me.ComboBox3106.MaxLength = 2
        Me.ComboBox3106.Name = "ComboBox3106"
        Me.ComboBox3106.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox3106.TabIndex = 3106
        '
        'ComboBox3101
        '
        Me.ComboBox3101.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3101.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SpecDate02Num"))
        Me.ComboBox3101.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox3101.Location = New System.Drawing.Point(80, 1360)
        Me.ComboBox3101.MaxLength = 2
        Me.ComboBox3101.Name = "ComboBox3101"
        Me.ComboBox3101.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox3101.TabIndex = 3101
        '
        'ComboBox3096
        '
        Me.ComboBox3096.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3096.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3096.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SpecDate01Num"))
        Me.ComboBox3096.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox3096.Location = New System.Drawing.Point(80, 1340)
        Me.ComboBox3096.MaxLength = 2
        Me.ComboBox3096.Name = "ComboBox3096"
        Me.ComboBox3096.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox3096.TabIndex = 3096
        '
        'ComboBox3029
        '
        Me.ComboBox3029.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3029.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3029.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SiteAreaUse04"))
        Me.ComboBox3029.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox3029.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3029.Location = New System.Drawing.Point(526, 408)
        Me.ComboBox3029.MaxLength = 6
        Me.ComboBox3029.Name = "ComboBox3029"
        Me.ComboBox3029.Size = New System.Drawing.Size(88, 20)
        Me.ComboBox3029.TabIndex = 3029
        '
        'ComboBox3028
        '
        Me.ComboBox3028.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3028.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3028.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SiteAreaUse03"))
        Me.ComboBox3028.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox3028.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3028.Location = New System.Drawing.Point(408, 408)
        Me.ComboBox3028.MaxLength = 6
        Me.ComboBox3028.Name = "ComboBox3028"
        Me.ComboBox3028.Size = New System.Drawing.Size(88, 20)
        Me.ComboBox3028.TabIndex = 3028
        '
        'ComboBox3027
        '
        Me.ComboBox3027.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3027.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3027.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SiteAreaUse02"))
        Me.ComboBox3027.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox3027.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3027.Location = New System.Drawing.Point(290, 408)
        Me.ComboBox3027.MaxLength = 6
        Me.ComboBox3027.Name = "ComboBox3027"
        Me.ComboBox3027.Size = New System.Drawing.Size(88, 20)
        Me.ComboBox3027.TabIndex = 3027
        '
        'ComboBox3026
        '
        Me.ComboBox3026.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3026.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3026.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "SiteAreaUse01"))
        Me.ComboBox3026.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox3026.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3026.Location = New System.Drawing.Point(174, 408)
        Me.ComboBox3026.MaxLength = 6
        Me.ComboBox3026.Name = "ComboBox3026"
        Me.ComboBox3026.Size = New System.Drawing.Size(88, 20)
        Me.ComboBox3026.TabIndex = 3026
        '
        'Label594
        '
        Me.Label594.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label594.Location = New System.Drawing.Point(306, 940)
        Me.Label594.Name = "Label594"
        Me.Label594.Size = New System.Drawing.Size(14, 20)
        Me.Label594.TabIndex = 0
        Me.Label594.Text = "％"
        Me.Label594.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label593
        '
        Me.Label593.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label593.Location = New System.Drawing.Point(306, 920)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(16, 20)
        Me.Label593.TabIndex = 0
        Me.Label593.Text = "㎡"
        Me.Label593.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label592
        '
        Me.Label592.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label592.Location = New System.Drawing.Point(324, 1012)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(20, 20)
        Me.Label592.TabIndex = 0
        Me.Label592.Text = "棟"
        Me.Label592.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label591
        '
        Me.Label591.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label591.Location = New System.Drawing.Point(324, 992)
        Me.Label591.Name = "Label591"
    End Sub

End Class
