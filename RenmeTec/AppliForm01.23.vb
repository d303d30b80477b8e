' Sets up the building application form when it first loads, before the user can touch it. It
' hides the form, sets the digit formats and Enter-key shortcuts of the input fields, and writes
' tooltip texts from the Msg array. It then fills many combo boxes from shared lookup arrays,
' loads the application and postal-code datasets through their data adapters, and builds the
' registered-address list. Finally it resets the page, ridge and floor counters, calls
' SetMaxFloor, shows the form and calls SetPanel. Msg must be filled before the tooltips, the
' adapters must run before the address count, and the counters are set before SetMaxFloor and
' SetPanel run.
Option Strict Off
Option Explicit On
Partial Public Class AppliForm01
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing here catches exceptions, so if a Fill call or an array read throws, every later step
    ''' is skipped, including making the form visible again and calling SetPanel.
    ''' </summary>
    Private Sub AppliForm01_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        '------------------------------------------------------------------
        '  処理概要　：  フォームロード時の処理
        '------------------------------------------------------------------
        Dim dsSp As Integer
        ' dsSp counts through every combo-box fill loop, and dsst indexes the rows of the address
        ' table.
        Dim dsst As Integer
        ' The form stays hidden through several hundred property sets and list additions, so no
        ' half-built controls are shown; it becomes visible again only just before SetPanel.
        Me.Visible = False
        ' The wait cursor is put back to the default right before the form is made visible again.
        Cursor.Current = Cursors.WaitCursor
        '数値入力フィールドの表示フォーマットと入力フォーマットに Digit の設定をセット
        Number3016.DisplayFormat.Digit = NumberFmt(0)
        Number3016.Format.Digit = NumberFmt(0)
        Number3017.DisplayFormat.Digit = NumberFmt(0)
        Number3017.Format.Digit = NumberFmt(0)
        Number3018.DisplayFormat.Digit = NumberFmt(1)
        Number3018.Format.Digit = NumberFmt(1)
        Number3019.DisplayFormat.Digit = NumberFmt(1)
        Number3019.Format.Digit = NumberFmt(1)
        Number3020.DisplayFormat.Digit = NumberFmt(1)
        Number3020.Format.Digit = NumberFmt(1)
        Number3021.DisplayFormat.Digit = NumberFmt(1)
        Number3021.Format.Digit = NumberFmt(1)
        Number3022.DisplayFormat.Digit = NumberFmt(1)
        Number3022.Format.Digit = NumberFmt(1)
        Number3023.DisplayFormat.Digit = NumberFmt(1)
        Number3023.Format.Digit = NumberFmt(1)
        Number3024.DisplayFormat.Digit = NumberFmt(1)
        Number3024.Format.Digit = NumberFmt(1)
        Number3025.DisplayFormat.Digit = NumberFmt(1)
        Number3025.Format.Digit = NumberFmt(1)
        Number3030.DisplayFormat.Digit = NumberFmt(2)
        Number3030.Format.Digit = NumberFmt(2)
        Number3031.DisplayFormat.Digit = NumberFmt(2)
        Number3031.Format.Digit = NumberFmt(2)
        Number3032.DisplayFormat.Digit = NumberFmt(2)
        Number3032.Format.Digit = NumberFmt(2)
        Number3033.DisplayFormat.Digit = NumberFmt(2)
        Number3033.Format.Digit = NumberFmt(2)
        Number3034.DisplayFormat.Digit = NumberFmt(3)
        Number3034.Format.Digit = NumberFmt(3)
        Number3035.DisplayFormat.Digit = NumberFmt(3)
        Number3035.Format.Digit = NumberFmt(3)
        Number3036.DisplayFormat.Digit = NumberFmt(3)
        Number3036.Format.Digit = NumberFmt(3)
        Number3037.DisplayFormat.Digit = NumberFmt(3)
        Number3037.Format.Digit = NumberFmt(3)
        ' The groups do not follow the field numbers in order: after the entry-3 block, Number3038
        ' and Number3039 drop back to entry 1 while Number3040 and Number3041 use entries 2 and 3,
        ' so check the index field by field.
        Number3038.DisplayFormat.Digit = NumberFmt(1)
        Number3038.Format.Digit = NumberFmt(1)
        Number3039.DisplayFormat.Digit = NumberFmt(1)
        Number3039.Format.Digit = NumberFmt(1)
        Number3040.DisplayFormat.Digit = NumberFmt(2)
        Number3040.Format.Digit = NumberFmt(2)
        Number3041.DisplayFormat.Digit = NumberFmt(3)
        Number3041.Format.Digit = NumberFmt(3)
        Number3052.DisplayFormat.Digit = NumberFmt(1)
        Number3052.Format.Digit = NumberFmt(1)
        Number3053.DisplayFormat.Digit = NumberFmt(1)
        Number3053.Format.Digit = NumberFmt(1)
        Number3054.DisplayFormat.Digit = NumberFmt(1)
        Number3054.Format.Digit = NumberFmt(1)
        ' Number3055 is the only field between Number3052 and Number3071 that takes entry 3; the
        ' rest of that run take entry 1.
        Number3055.DisplayFormat.Digit = NumberFmt(3)
        Number3055.Format.Digit = NumberFmt(3)
        Number3056.DisplayFormat.Digit = NumberFmt(1)
        Number3056.Format.Digit = NumberFmt(1)
        Number3057.DisplayFormat.Digit = NumberFmt(1)
        Number3057.Format.Digit = NumberFmt(1)
        Number3058.DisplayFormat.Digit = NumberFmt(1)
        Number3058.Format.Digit = NumberFmt(1)
        Number3059.DisplayFormat.Digit = NumberFmt(1)
        Number3059.Format.Digit = NumberFmt(1)
        Number3060.DisplayFormat.Digit = NumberFmt(1)
        Number3060.Format.Digit = NumberFmt(1)
        Number3061.DisplayFormat.Digit = NumberFmt(1)
        Number3061.Format.Digit = NumberFmt(1)
        Number3062.DisplayFormat.Digit = NumberFmt(1)
        Number3062.Format.Digit = NumberFmt(1)
        Number3063.DisplayFormat.Digit = NumberFmt(1)
        Number3063.Format.Digit = NumberFmt(1)
        Number3064.DisplayFormat.Digit = NumberFmt(1)
        Number3064.Format.Digit = NumberFmt(1)
        Number3065.DisplayFormat.Digit = NumberFmt(1)
        Number3065.Format.Digit = NumberFmt(1)
        Number3066.DisplayFormat.Digit = NumberFmt(1)
        Number3066.Format.Digit = NumberFmt(1)
        Number3067.DisplayFormat.Digit = NumberFmt(1)
        Number3067.Format.Digit = NumberFmt(1)
        Number3068.DisplayFormat.Digit = NumberFmt(1)
        Number3068.Format.Digit = NumberFmt(1)
        Number3069.DisplayFormat.Digit = NumberFmt(1)
        Number3069.Format.Digit = NumberFmt(1)
        Number3070.DisplayFormat.Digit = NumberFmt(1)
        Number3070.Format.Digit = NumberFmt(1)
        Number3071.DisplayFormat.Digit = NumberFmt(1)
        Number3071.Format.Digit = NumberFmt(1)
        ' Number3072 takes entry 2, and Number3075 and Number3076 go back to entry 0, the same as
        ' Number3016 and Number3017.
        Number3072.DisplayFormat.Digit = NumberFmt(2)
        Number3072.Format.Digit = NumberFmt(2)
        Number3075.DisplayFormat.Digit = NumberFmt(0)
        Number3075.Format.Digit = NumberFmt(0)
        Number3076.DisplayFormat.Digit = NumberFmt(0)
        Number3076.Format.Digit = NumberFmt(0)
        ' In the 4000 series, Number4026 and Number4027 take entry 0 and every other field from
        ' Number4036 to Number4077 takes entry 1.
        Number4026.DisplayFormat.Digit = NumberFmt(0)
        Number4026.Format.Digit = NumberFmt(0)
        Number4027.DisplayFormat.Digit = NumberFmt(0)
        Number4027.Format.Digit = NumberFmt(0)
        Number4036.DisplayFormat.Digit = NumberFmt(1)
        Number4036.Format.Digit = NumberFmt(1)
        Number4037.DisplayFormat.Digit = NumberFmt(1)
        Number4037.Format.Digit = NumberFmt(1)
        Number4038.DisplayFormat.Digit = NumberFmt(1)
        Number4038.Format.Digit = NumberFmt(1)
        Number4040.DisplayFormat.Digit = NumberFmt(1)
        Number4040.Format.Digit = NumberFmt(1)
        Number4041.DisplayFormat.Digit = NumberFmt(1)
        Number4041.Format.Digit = NumberFmt(1)
        Number4042.DisplayFormat.Digit = NumberFmt(1)
        Number4042.Format.Digit = NumberFmt(1)
        Number4044.DisplayFormat.Digit = NumberFmt(1)
        Number4044.Format.Digit = NumberFmt(1)
        Number4045.DisplayFormat.Digit = NumberFmt(1)
        Number4045.Format.Digit = NumberFmt(1)
        Number4046.DisplayFormat.Digit = NumberFmt(1)
        Number4046.Format.Digit = NumberFmt(1)
        Number4048.DisplayFormat.Digit = NumberFmt(1)
        Number4048.Format.Digit = NumberFmt(1)
        Number4049.DisplayFormat.Digit = NumberFmt(1)
        Number4049.Format.Digit = NumberFmt(1)
        Number4050.DisplayFormat.Digit = NumberFmt(1)
        Number4050.Format.Digit = NumberFmt(1)
        Number4052.DisplayFormat.Digit = NumberFmt(1)
        Number4052.Format.Digit = NumberFmt(1)
        Number4053.DisplayFormat.Digit = NumberFmt(1)
        Number4053.Format.Digit = NumberFmt(1)
        Number4054.DisplayFormat.Digit = NumberFmt(1)
        Number4054.Format.Digit = NumberFmt(1)
        Number4056.DisplayFormat.Digit = NumberFmt(1)
        Number4056.Format.Digit = NumberFmt(1)
        Number4057.DisplayFormat.Digit = NumberFmt(1)
        Number4057.Format.Digit = NumberFmt(1)
        Number4058.DisplayFormat.Digit = NumberFmt(1)
        Number4058.Format.Digit = NumberFmt(1)
        Number4060.DisplayFormat.Digit = NumberFmt(1)
        Number4060.Format.Digit = NumberFmt(1)
        Number4061.DisplayFormat.Digit = NumberFmt(1)
        Number4061.Format.Digit = NumberFmt(1)
        Number4062.DisplayFormat.Digit = NumberFmt(1)
        Number4062.Format.Digit = NumberFmt(1)
        Number4064.DisplayFormat.Digit = NumberFmt(1)
        Number4064.Format.Digit = NumberFmt(1)
        Number4065.DisplayFormat.Digit = NumberFmt(1)
        Number4065.Format.Digit = NumberFmt(1)
        Number4066.DisplayFormat.Digit = NumberFmt(1)
        Number4066.Format.Digit = NumberFmt(1)
        Number4068.DisplayFormat.Digit = NumberFmt(1)
        Number4068.Format.Digit = NumberFmt(1)
        Number4069.DisplayFormat.Digit = NumberFmt(1)
        Number4069.Format.Digit = NumberFmt(1)
        Number4070.DisplayFormat.Digit = NumberFmt(1)
        Number4070.Format.Digit = NumberFmt(1)
        Number4072.DisplayFormat.Digit = NumberFmt(1)
        Number4072.Format.Digit = NumberFmt(1)
        Number4073.DisplayFormat.Digit = NumberFmt(1)
        Number4073.Format.Digit = NumberFmt(1)
        Number4074.DisplayFormat.Digit = NumberFmt(1)
        Number4074.Format.Digit = NumberFmt(1)
        Number4075.DisplayFormat.Digit = NumberFmt(1)
        Number4075.Format.Digit = NumberFmt(1)
        Number4076.DisplayFormat.Digit = NumberFmt(1)
        Number4076.Format.Digit = NumberFmt(1)
        Number4077.DisplayFormat.Digit = NumberFmt(1)
        Number4077.Format.Digit = NumberFmt(1)
        ' All six 5000-series fields, from Number5009 to Number5024 in steps of three, take entry
        ' 1.
        Number5009.DisplayFormat.Digit = NumberFmt(1)
        Number5009.Format.Digit = NumberFmt(1)
        Number5012.DisplayFormat.Digit = NumberFmt(1)
        Number5012.Format.Digit = NumberFmt(1)
        Number5015.DisplayFormat.Digit = NumberFmt(1)
        Number5015.Format.Digit = NumberFmt(1)
        Number5018.DisplayFormat.Digit = NumberFmt(1)
        Number5018.Format.Digit = NumberFmt(1)
        Number5021.DisplayFormat.Digit = NumberFmt(1)
        Number5021.Format.Digit = NumberFmt(1)
        Number5024.DisplayFormat.Digit = NumberFmt(1)
        Number5024.Format.Digit = NumberFmt(1)
        '最上段の前ページボタンを使用不可にする
        Button13.Enabled = False
        '----- #3884 20240424 -------------------
        If RunMode = -1 Then
            '簡易
            Button12.Enabled = False
        ElseIf RunMode = 1 Then
            '標準
            Button12.Enabled = True
        Else
            ' Any RunMode other than -1 or 1, such as 0, also lands here and enables Button12,
            ' just as RunMode 1 does, so only -1 disables it.
            Button12.Enabled = True
        End If
        '---------------------------------------------
        PanelName(0) = "第一面"
        ' PanelName has five entries, indices 0 to 4, one caption for each input page from the
        ' first to the fifth.
        PanelName(1) = "第二面"
        PanelName(2) = "第三面"
        PanelName(3) = "第四面"
        PanelName(4) = "第五面"
        ' The caption is set in code, so it replaces any text given to the form at design time.
        Me.Text = "確認申請書（建築物）"
        '----- V1.13 ----------------------------------------
        'マスク入力フィールドにEnterキー機能を追加
        Edit2001.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        ' Every field gets the same key and value pair, (Keys.Enter, 1). A new field that should
        ' react to Enter the same way has to be added to this list by hand.
        Mask2003.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Mask2015.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Mask2027.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Mask2040.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Mask2053.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Mask2066.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Mask2089.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Mask2097.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Mask2105.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Mask2113.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Mask2127.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Mask2140.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Mask2153.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Mask2166.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Mask2175.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        ' This list of numeric fields is not the same as the digit-format list. Number3038,
        ' Number3039, Number3054, Number3055, Number3058, Number3061, Number3064, Number3067 and
        ' Number3070 to Number3072 get a digit format but no Enter shortcut. Number3073,
        ' Number3074 and Number3077 to Number3080 get the shortcut but no digit format in this
        ' method.
        Number3016.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3017.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3018.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3019.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3020.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3021.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3022.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3023.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3024.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3025.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3030.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3031.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3032.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3033.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3034.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3035.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3036.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3037.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3040.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3041.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3052.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3053.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3056.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3057.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3059.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3060.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3062.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3063.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3065.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3066.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3068.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3069.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3073.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3074.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3075.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3076.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3077.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3078.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3079.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number3080.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        ' In the 4000 series, only the first two fields of each run of three get the shortcut: for
        ' example Number4036 and Number4037 do but Number4038 does not. Number4074 to Number4077
        ' get none.
        Number4026.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4027.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4036.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4037.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4040.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4041.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4044.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4045.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4048.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4049.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4052.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4053.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4056.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4057.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4060.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4061.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4064.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4065.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4068.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4069.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4072.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number4073.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        ' All six 5000-series fields that received a digit format also get the Enter shortcut.
        Number5009.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number5012.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number5015.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number5018.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number5021.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        Number5024.Shortcuts.Add(System.Windows.Forms.Keys.Enter, 1)
        '------------------------------------------------------------------
        Msg(0) = "現在の棟のデータを複写して新しい棟のデータを作成する"
        Msg(1) = "現在の階のデータを複写して新しい階のデータを作成する"
        Msg(2) = "現在の面のデータを削除する"
        Msg(3) = "現在の棟のデータを削除する"
        Msg(4) = "現在の階のデータを削除する"
        Msg(5) = "現在の面のデータをクリアして白紙にする"
        Msg(6) = "現在の棟のデータをクリアして白紙にする"
        Msg(7) = "現在の階のデータをクリアして白紙にする"
        ' Entries 10 to 28 hold the texts for the lookup and helper buttons. Several buttons share
        ' one entry, so changing an entry's text changes every tooltip built from it.
        Msg(10) = "氏名登録データより選択する"
        Msg(11) = "申請者登録データより選択する"
        Msg(12) = "建築主登録データより選択する"
        Msg(13) = "代理者登録データより選択する"
        Msg(14) = "設計者登録データより選択する"
        Msg(15) = "建築設備に関し意見を聴いた者登録データより選択する"
        Msg(16) = "工事監理者登録データより選択する"
        Msg(17) = "工事施工者登録データより選択する"
        Msg(18) = "住所登録データより選択する"
        Msg(19) = "許可・認定登録データより選択する"
        Msg(20) = "特定工程名登録データより選択する"
        Msg(21) = "具体的な構造名登録データより選択する"
        Msg(22) = "屋根登録データより選択する"
        Msg(23) = "外壁・軒裏登録データより選択する"
        Msg(24) = "工事施工者が未定の場合"
        Msg(25) = "第22条指定など項目を追加する場合"
        Msg(26) = "カレンダー選択入力"
        Msg(27) = "容積率と建ぺい率を自動で計算する"
        Msg(28) = "建築設備の種類登録データより選択する"
        '------------------------------------------------------------------
        ToolTip1.SetToolTip(Button001, "前の面")
        ToolTip1.SetToolTip(Button002, "次の面")
        ToolTip1.SetToolTip(Button003, "前の棟")
        ToolTip1.SetToolTip(Button004, "次の棟")
        ToolTip1.SetToolTip(Button005, "前の階")
        ToolTip1.SetToolTip(Button006, "次の階")
        ' Button3 takes its text from Msg(5), the clear-the-current-page message.
        ToolTip1.SetToolTip(Button3, Msg(5))
        '------------------------------------------------------------------
        ToolTip1.SetToolTip(Button1001, Msg(26))
        ' Button1002 and Button1003 share the name-lookup text Msg(10).
        ToolTip1.SetToolTip(Button1002, Msg(10))
        ToolTip1.SetToolTip(Button1003, Msg(10))
        '------------------------------------------------------------------
        ToolTip1.SetToolTip(Button2301, Msg(12))
        ToolTip1.SetToolTip(Button2302, Msg(13))
        ' Button2303 to Button2306 all share Msg(14), and Button2311 to Button2314 share Msg(16).
        ' Button2316 takes Msg(24), the text for the case where the contractor is not yet decided.
        ToolTip1.SetToolTip(Button2303, Msg(14))
        ToolTip1.SetToolTip(Button2304, Msg(14))
        ToolTip1.SetToolTip(Button2305, Msg(14))
        ToolTip1.SetToolTip(Button2306, Msg(14))
        ToolTip1.SetToolTip(Button2307, Msg(15))
        ToolTip1.SetToolTip(Button2308, Msg(15))
        ToolTip1.SetToolTip(Button2309, Msg(15))
        ToolTip1.SetToolTip(Button2310, Msg(15))
        ToolTip1.SetToolTip(Button2311, Msg(16))
        ToolTip1.SetToolTip(Button2312, Msg(16))
        ToolTip1.SetToolTip(Button2313, Msg(16))
        ToolTip1.SetToolTip(Button2314, Msg(16))
        ToolTip1.SetToolTip(Button2315, Msg(17))
        ToolTip1.SetToolTip(Button2316, Msg(24))
        '------------------------------------------------------------------
        ToolTip1.SetToolTip(Button3001, Msg(18))
        ToolTip1.SetToolTip(Button3002, Msg(18))
        ToolTip1.SetToolTip(Button3003, Msg(25))
        ToolTip1.SetToolTip(Button3004, Msg(27))
        ToolTip1.SetToolTip(Button3006, Msg(19))
        ToolTip1.SetToolTip(Button3010, Msg(20))
        ToolTip1.SetToolTip(Button3012, Msg(20))
        ToolTip1.SetToolTip(Button3014, Msg(20))
        ToolTip1.SetToolTip(Button3005, Msg(21))
        ToolTip1.SetToolTip(Button3007, Msg(26))
        ToolTip1.SetToolTip(Button3008, Msg(26))
        ToolTip1.SetToolTip(Button3009, Msg(26))
        ToolTip1.SetToolTip(Button3011, Msg(26))
        ToolTip1.SetToolTip(Button3013, Msg(26))
        '------------------------------------------------------------------
        ToolTip1.SetToolTip(Button4001, Msg(21))
        ToolTip1.SetToolTip(Button4002, Msg(22))
        ToolTip1.SetToolTip(Button4003, Msg(23))
        ToolTip1.SetToolTip(Button4004, Msg(23))
        ToolTip1.SetToolTip(Button4005, Msg(28))
        '------------------------------------------------------------------
        ComboBox2008.Items.Add("大臣")
        ComboBox2020.Items.Add("大臣")
        ComboBox2033.Items.Add("大臣")
        ComboBox2046.Items.Add("大臣")
        ComboBox2059.Items.Add("大臣")
        ComboBox2120.Items.Add("大臣")
        ComboBox2133.Items.Add("大臣")
        ComboBox2146.Items.Add("大臣")
        ComboBox2159.Items.Add("大臣")
        '都道府県名称をコンボボックスに登録
        For dsSp = 0 To 46
            ComboBox2004.Items.Add(Kenmei(dsSp))
            ComboBox2008.Items.Add(Kenmei(dsSp) & "知事")
            ComboBox2012.Items.Add(Kenmei(dsSp))
            ComboBox2016.Items.Add(Kenmei(dsSp))
            ComboBox2020.Items.Add(Kenmei(dsSp) & "知事")
            ComboBox2024.Items.Add(Kenmei(dsSp))
            ComboBox2028.Items.Add(Kenmei(dsSp))
            ComboBox2033.Items.Add(Kenmei(dsSp) & "知事")
            ComboBox2037.Items.Add(Kenmei(dsSp))
            ComboBox2041.Items.Add(Kenmei(dsSp))
            ComboBox2046.Items.Add(Kenmei(dsSp) & "知事")
            ComboBox2050.Items.Add(Kenmei(dsSp))
            ComboBox2054.Items.Add(Kenmei(dsSp))
            ComboBox2059.Items.Add(Kenmei(dsSp) & "知事")
            ComboBox2063.Items.Add(Kenmei(dsSp))
            ComboBox2067.Items.Add(Kenmei(dsSp))
            ComboBox2090.Items.Add(Kenmei(dsSp))
            ComboBox2098.Items.Add(Kenmei(dsSp))
            ComboBox2106.Items.Add(Kenmei(dsSp))
            ComboBox2114.Items.Add(Kenmei(dsSp))
            ComboBox2120.Items.Add(Kenmei(dsSp) & "知事")
            ComboBox2124.Items.Add(Kenmei(dsSp))
            ComboBox2128.Items.Add(Kenmei(dsSp))
            ComboBox2133.Items.Add(Kenmei(dsSp) & "知事")
            ComboBox2137.Items.Add(Kenmei(dsSp))
            ComboBox2141.Items.Add(Kenmei(dsSp))
            ComboBox2146.Items.Add(Kenmei(dsSp) & "知事")
            ComboBox2150.Items.Add(Kenmei(dsSp))
            ComboBox2154.Items.Add(Kenmei(dsSp))
            ComboBox2159.Items.Add(Kenmei(dsSp) & "知事")
            ComboBox2163.Items.Add(Kenmei(dsSp))
            ComboBox2167.Items.Add(Kenmei(dsSp))
            ComboBox2172.Items.Add(Kenmei(dsSp) & "知事")
            ComboBox2176.Items.Add(Kenmei(dsSp))
            ComboBox3001.Items.Add(Kenmei(dsSp))
            ComboBox3003.Items.Add(Kenmei(dsSp))
        Next dsSp
        '各コンボボックスへ Kenmei(47) を追加
        ComboBox2004.Items.Add(Kenmei(47))
        ComboBox2008.Items.Add(Kenmei(47))
        ComboBox2012.Items.Add(Kenmei(47))
        ComboBox2016.Items.Add(Kenmei(47))
        ComboBox2020.Items.Add(Kenmei(47))
        ComboBox2024.Items.Add(Kenmei(47))
        ComboBox2028.Items.Add(Kenmei(47))
        ComboBox2033.Items.Add(Kenmei(47))
        ComboBox2037.Items.Add(Kenmei(47))
        ComboBox2041.Items.Add(Kenmei(47))
        ComboBox2046.Items.Add(Kenmei(47))
        ComboBox2050.Items.Add(Kenmei(47))
        ComboBox2054.Items.Add(Kenmei(47))
        ComboBox2059.Items.Add(Kenmei(47))
        ComboBox2063.Items.Add(Kenmei(47))
        ComboBox2067.Items.Add(Kenmei(47))
        ComboBox2090.Items.Add(Kenmei(47))
        ComboBox2098.Items.Add(Kenmei(47))
        ComboBox2106.Items.Add(Kenmei(47))
        ComboBox2114.Items.Add(Kenmei(47))
        ComboBox2120.Items.Add(Kenmei(47))
        ComboBox2124.Items.Add(Kenmei(47))
        ComboBox2128.Items.Add(Kenmei(47))
        ComboBox2133.Items.Add(Kenmei(47))
        ComboBox2137.Items.Add(Kenmei(47))
        ComboBox2141.Items.Add(Kenmei(47))
        ComboBox2146.Items.Add(Kenmei(47))
        ComboBox2150.Items.Add(Kenmei(47))
        ComboBox2154.Items.Add(Kenmei(47))
        ComboBox2159.Items.Add(Kenmei(47))
        ComboBox2163.Items.Add(Kenmei(47))
        ComboBox2167.Items.Add(Kenmei(47))
        ComboBox2172.Items.Add(Kenmei(47))
        ComboBox2176.Items.Add(Kenmei(47))
        ComboBox3001.Items.Add(Kenmei(47))
        ComboBox3003.Items.Add(Kenmei(47))
        '資格名称をコンボボックスに登録
        For dsSp = 0 To 3
            ComboBox2007.Items.Add(Shikakumei(dsSp))
            ComboBox2011.Items.Add(Shikakumei(dsSp))
            ComboBox2019.Items.Add(Shikakumei(dsSp))
            ComboBox2023.Items.Add(Shikakumei(dsSp))
            ComboBox2032.Items.Add(Shikakumei(dsSp))
            ComboBox2036.Items.Add(Shikakumei(dsSp))
            ComboBox2045.Items.Add(Shikakumei(dsSp))
            ComboBox2049.Items.Add(Shikakumei(dsSp))
            ComboBox2058.Items.Add(Shikakumei(dsSp))
            ComboBox2062.Items.Add(Shikakumei(dsSp))
            ComboBox2119.Items.Add(Shikakumei(dsSp))
            ComboBox2123.Items.Add(Shikakumei(dsSp))
            ComboBox2132.Items.Add(Shikakumei(dsSp))
            ComboBox2136.Items.Add(Shikakumei(dsSp))
            ComboBox2145.Items.Add(Shikakumei(dsSp))
            ComboBox2149.Items.Add(Shikakumei(dsSp))
            ComboBox2158.Items.Add(Shikakumei(dsSp))
            ComboBox2162.Items.Add(Shikakumei(dsSp))
        Next dsSp
        ' After this loop and the three blank additions, index i holds CStr(i + 1) for i from 0 to
        ' 19, and index 20 holds "". For example, choosing "5" gives SelectedIndex 4.
        For dsSp = 1 To 20
            ComboBox3096.Items.Add(CStr(dsSp))
            ComboBox3101.Items.Add(CStr(dsSp))
            ComboBox3106.Items.Add(CStr(dsSp))
        Next dsSp
        ComboBox3096.Items.Add("")
        ComboBox3101.Items.Add("")
        ComboBox3106.Items.Add("")
        '用途地域
        For dsSp = 0 To 14
            ' Fifteen YotoChiiki entries, indices 0 to 14, go into each of these four combos.
            ComboBox3026.Items.Add(YotoChiiki(dsSp))
            ComboBox3027.Items.Add(YotoChiiki(dsSp))
            ComboBox3028.Items.Add(YotoChiiki(dsSp))
            ComboBox3029.Items.Add(YotoChiiki(dsSp))
        Next dsSp
        '用途地区区分
        For dsSp = 0 To 66
            ' Only column 0 of the two-dimensional YotoKubun01 is listed, one item for each of its
            ' 67 rows. A SelectedIndex in any of these 12 combos is therefore the row index into
            ' YotoKubun01.
            ComboBox3044.Items.Add(YotoKubun01(dsSp, 0))
            ComboBox4003.Items.Add(YotoKubun01(dsSp, 0))
            ComboBox4005.Items.Add(YotoKubun01(dsSp, 0))
            ComboBox4007.Items.Add(YotoKubun01(dsSp, 0))
            ComboBox4009.Items.Add(YotoKubun01(dsSp, 0))
            ComboBox4011.Items.Add(YotoKubun01(dsSp, 0))
            ComboBox5008.Items.Add(YotoKubun01(dsSp, 0))
            ComboBox5011.Items.Add(YotoKubun01(dsSp, 0))
            ComboBox5014.Items.Add(YotoKubun01(dsSp, 0))
            ComboBox5017.Items.Add(YotoKubun01(dsSp, 0))
            ComboBox5020.Items.Add(YotoKubun01(dsSp, 0))
            ComboBox5023.Items.Add(YotoKubun01(dsSp, 0))
        Next dsSp
        '構造区分
        For dsSp = 0 To 8
            ' Nine KozoKubun entries go into each of these four combos. The next loop adds seven
            ' TaikaKubun entries to ComboBox4021 alone.
            ComboBox3081.Items.Add(KozoKubun(dsSp))
            ComboBox3082.Items.Add(KozoKubun(dsSp))
            ComboBox4019.Items.Add(KozoKubun(dsSp))
            ComboBox4020.Items.Add(KozoKubun(dsSp))
        Next dsSp
        For dsSp = 0 To 6
            ComboBox4021.Items.Add(TaikaKubun(dsSp))
        Next dsSp
        '建築物の種類
        For dsSp = 0 To 4
            ' Five KenchikubutsuKubun entries, indices 0 to 4, go into ComboBox4032. The following
            ' loop adds four BenjhoKubun entries to ComboBox4082.
            ComboBox4032.Items.Add(KenchikubutsuKubun(dsSp))
        Next dsSp
        For dsSp = 0 To 3
            ComboBox4082.Items.Add(BenjhoKubun(dsSp))
        Next dsSp
        '------------------------------------------------------------------
        'DataSetコントロールへデータの読込み
        odaShinseikun1.Fill(dsShinseikun, "Table1")
        odaShinseikun2.Fill(dsShinseikun, "Table2")
        odaShinseikun2_1.Fill(dsShinseikun, "Table2-1")
        odaShinseikun2_2.Fill(dsShinseikun, "Table2-2")
        odaShinseikun3.Fill(dsShinseikun, "Table3")
        odaShinseikun4.Fill(dsShinseikun, "Table4")
        odaShinseikun5.Fill(dsShinseikun, "Table5")
        ' dsShinsei receives ShareTBL1 to ShareTBL12 from twelve adapters. ShareTBL11 is read
        ' right after this block to build the address list.
        odaShinsei.Fill(dsShinsei, "ShareTBL1")
        odaShinsei1.Fill(dsShinsei, "ShareTBL2")
        odaShinsei2.Fill(dsShinsei, "ShareTBL3")
        odaShinsei3.Fill(dsShinsei, "ShareTBL4")
        odaShinsei4.Fill(dsShinsei, "ShareTBL5")
        odaShinsei5.Fill(dsShinsei, "ShareTBL6")
        odaShinsei6.Fill(dsShinsei, "ShareTBL7")
        odaShinsei7.Fill(dsShinsei, "ShareTBL8")
        odaShinsei8.Fill(dsShinsei, "ShareTBL9")
        odaShinsei9.Fill(dsShinsei, "ShareTBL10")
        odaShinsei10.Fill(dsShinsei, "ShareTBL11")
        odaShinsei11.Fill(dsShinsei, "ShareTBL12")
        ' The postal-code table goes into its own dataset, dsMail. This method does not read it
        ' again.
        odaMail.Fill(dsMail, "郵便番号テーブル")         '郵便番号データセット
        '------------------------------------------------------------------
        Dim adrNum As Integer
        '登録住所リストへ住所登録テーブルより住所の読込み
        adrNum = Me.BindingContext(dsShinsei, "ShareTBL11").Count
        ' When the table has no rows, adrs1 and adrs2 keep whatever they held before, and
        ' ListBox3201 gets no items.
        If adrNum > 0 Then
            adrs1 = Nothing
            adrs2 = Nothing
            ' ReDim sets the upper bound to adrNum, which gives adrNum + 1 slots. With 3 rows,
            ' indices 0 to 3 exist, the loop fills 0 to 2, and index 3 is left unassigned.
            ReDim adrs1(adrNum)
            ReDim adrs2(adrNum)
            '住所登録リストに住所を登録
            For dsst = 0 To adrNum - 1
                ' CStr throws on DBNull, so a null column is stored as "" before the two parts are
                ' joined.
                If IsDBNull(dsShinsei.ShareTBL11(dsst)("Address1")) Then
                    adrs1(dsst) = ""
                Else
                    adrs1(dsst) = CStr(dsShinsei.ShareTBL11(dsst)("Address1"))
                End If
                If IsDBNull(dsShinsei.ShareTBL11(dsst)("Address2")) Then
                    adrs2(dsst) = ""
                Else
                    adrs2(dsst) = CStr(dsShinsei.ShareTBL11(dsst)("Address2"))
                End If
                ' With two String operands, + joins them. For "A" and "" the item is "A". List
                ' item n matches adrs1(n) and adrs2(n), so a selected index in ListBox3201 leads
                ' back to both parts.
                ListBox3201.Items.Add(adrs1(dsst) + adrs2(dsst))
            Next dsst
        End If
        '------------------------------------------------------------------
        Button001.Visible = False
        ' The page, ridge and floor navigation buttons and the two text boxes start hidden. This
        ' method does not show them again.
        Button002.Visible = False
        Button003.Visible = False
        Button004.Visible = False
        Button005.Visible = False
        Button006.Visible = False
        TextBox002.Visible = False
        TextBox003.Visible = False
        'フラグのクリア
        ClearDispFlag()
        '最初のパネル番号を 1 に設定
        PanelNum = 1
        ' The ridge and floor counters start at 1 together with PanelNum, all before SetMaxFloor
        ' and SetPanel are called, so any reading of them there sees the first page, ridge and
        ' floor.
        RidgeNum = 1
        FloorNum = 1
        ' The two names are joined with " - ". For example, "A" and "B" give "A - B".
        Label001.Text = CurrentHousingName & " - " & ApplicationName
        SetMaxFloor()           '階と棟の最大値を設定するルーチン
        Cursor.Current = Cursors.Default
        ' The form is made visible before SetPanel, so the first input page is set up while the
        ' form is already on screen.
        Me.Visible = True
        'パネルの初期処理
        SetPanel()              ' 入力パネルの初期表示
    End Sub
End Class
