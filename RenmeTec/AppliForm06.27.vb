Option Strict Off
Option Explicit On

Imports GrapeCity.Win.Input

Partial Public Class AppliForm06
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the form's whole initial state while the form is hidden, in this order: button
    ''' states, formats and Enter handling on the InputMan fields, tooltips, combo box item lists,
    ''' DataSet fills and the saved address list. Only after that does it show the form and call
    ''' SetPanel.
    ''' </summary>
    Private Sub AppliForm06_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' The form stays hidden from here until after the wait cursor is reset further down, so
        ' the user never sees half-filled lists or empty fields.
        Me.Visible = False
        ' Cursor.Current changes only the current cursor. It is set back to Cursors.Default just
        ' before the form is shown again.
        Cursor.Current = Cursors.WaitCursor

        '「ＦＤ作成」ボタンの初期設定
        Button13.Enabled = False
        '「全面印刷」ボタンの初期設定（モードに依存）
        If RunMode = -1 Then                               '簡易
            ' Only RunMode -1 disables Button12. The value 1 and any other value both enable it,
            ' so a new mode value gets the enabled state unless a branch is added here.
            Button12.Enabled = False
        ElseIf RunMode = 1 Then                            '標準
            Button12.Enabled = True
        Else
            Button12.Enabled = True
        End If

        ' Only indices 0 to 2 of PanelName are set here.
        PanelName(0) = "第一面"
        PanelName(1) = "第二面"
        PanelName(2) = "第三面"

        '帳票ヘッダー名設定
        Me.Text = "建築計画概要書"

        '画像ファイル指定の後に戻すカレントディレクトリ
        CurrentDir = CurDir()

        '数値入力フィールドの表示フォーマットと入力フォーマットに Digit の設定をセット
        Number3016.DisplayFormat.Digit = NumberFmt(0)
        ' Each field takes the same Digit setting for display and for input, so what is typed and
        ' what is shown follow one rule. NumberFmt(0) covers this field, Number3017, Number3075
        ' and Number3076.
        Number3016.Format.Digit = NumberFmt(0)
        Number3017.DisplayFormat.Digit = NumberFmt(0)
        Number3017.Format.Digit = NumberFmt(0)
        ' Every field in this array gets NumberFmt(1). A field moved to another group must be
        ' taken out of this array too, or the later loop simply overwrites its setting.
        For Each n As Number In New Number() {Number3018, Number3019, Number3020, Number3021, Number3022, Number3023, Number3024, Number3025, Number3038, Number3039, _
                                              Number3052, Number3053, Number3054, Number3056, Number3057, Number3058, Number3059, Number3060, Number3061, Number3062, _
                                              Number3063, Number3064, Number3065, Number3066, Number3067, Number3068, Number3069, Number3070, Number3071}
            n.DisplayFormat.Digit = NumberFmt(1)
            n.Format.Digit = NumberFmt(1)
        Next
        For Each n As Number In New Number() {Number3030, Number3031, Number3032, Number3033, Number3040, Number3072}
            n.DisplayFormat.Digit = NumberFmt(2)
            n.Format.Digit = NumberFmt(2)
        Next
        For Each n As Number In New Number() {Number3034, Number3035, Number3036, Number3037, Number3041, Number3055}
            n.DisplayFormat.Digit = NumberFmt(3)
            n.Format.Digit = NumberFmt(3)
        Next
        Number3075.DisplayFormat.Digit = NumberFmt(0)
        Number3075.Format.Digit = NumberFmt(0)
        Number3076.DisplayFormat.Digit = NumberFmt(0)
        Number3076.Format.Digit = NumberFmt(0)

        'InputMan のフィールドに Enter キーで次の項目へ移る機能を追加
        For Each c As EditBase In New EditBase() {Edit2001, Mask2003, Mask2015, Mask2027, Mask2040, Mask2053, Mask2066, Mask2089, Mask2097, Mask2105, _
                                                  Mask2113, Mask2127, Mask2140, Mask2153, Mask2166, Mask2175, _
                                                  Number3016, Number3017, Number3018, Number3019, Number3020, Number3021, Number3022, Number3023, Number3024, Number3025, _
                                                  Number3030, Number3031, Number3032, Number3033, Number3034, Number3035, Number3036, Number3037, Number3040, Number3041, _
                                                  Number3052, Number3053, Number3056, Number3057, Number3059, Number3060, Number3062, Number3063, Number3065, Number3066, _
                                                  Number3068, Number3069, Number3073, Number3074, Number3075, Number3076, Number3077, Number3078, Number3079, Number3080}
            ' Only the controls listed in this array move focus on Enter. Some formatted fields,
            ' such as Number3054 and Number3055, are not in it.
            c.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Next

        ' Msg indices 0 to 16 are the tooltip texts used below. Changing the text or order at an
        ' index changes every button that uses that index.
        Msg(0) = "確認申請書（建築物）のデータを参照する"
        Msg(1) = "現在の面のデータを削除する"
        Msg(2) = "現在の面のデータをクリアして白紙にする"
        Msg(3) = "建築主登録データより選択する"
        Msg(4) = "代理者登録データより選択する"
        Msg(5) = "設計者登録データより選択する"
        Msg(6) = "建築設備に関し意見を聴いた者登録データより選択する"
        Msg(7) = "工事監理者登録データより選択する"
        Msg(8) = "工事施工者登録データより選択する"
        Msg(9) = "工事施工者が未定の場合"
        Msg(10) = "住所登録データより選択する"
        Msg(11) = "第22条指定など項目を追加する場合"
        Msg(12) = "容積率と建ぺい率を自動で計算する"
        Msg(13) = "具体的な構造名登録データより選択する"
        Msg(14) = "許可・認定登録データより選択する"
        Msg(15) = "特定工程名登録データより選択する"
        Msg(16) = "カレンダー選択入力"

        '各ボタンに対するTooltipの設定
        ToolTip1.SetToolTip(Button001, "前の面")
        ToolTip1.SetToolTip(Button002, "次の面")
        ToolTip1.SetToolTip(Button1, Msg(0))
        ToolTip1.SetToolTip(Button3, Msg(1))
        ToolTip1.SetToolTip(Button4, Msg(2))
        ToolTip1.SetToolTip(Button2301, Msg(3))
        ToolTip1.SetToolTip(Button2302, Msg(4))
        ' The four buttons in each of these groups share one message.
        For Each b As Button In New Button() {Button2303, Button2304, Button2305, Button2306}
            ToolTip1.SetToolTip(b, Msg(5))
        Next
        For Each b As Button In New Button() {Button2307, Button2308, Button2309, Button2310}
            ToolTip1.SetToolTip(b, Msg(6))
        Next
        For Each b As Button In New Button() {Button2311, Button2312, Button2313, Button2314}
            ToolTip1.SetToolTip(b, Msg(7))
        Next
        ToolTip1.SetToolTip(Button2315, Msg(8))
        ToolTip1.SetToolTip(Button2316, Msg(9))
        ' Button3001 and Button3002 both use Msg(10).
        ToolTip1.SetToolTip(Button3001, Msg(10))
        ToolTip1.SetToolTip(Button3002, Msg(10))
        ToolTip1.SetToolTip(Button3003, Msg(11))
        ToolTip1.SetToolTip(Button3004, Msg(12))
        ToolTip1.SetToolTip(Button3005, Msg(13))
        ToolTip1.SetToolTip(Button3006, Msg(14))
        For Each b As Button In New Button() {Button3010, Button3012, Button3014}
            ToolTip1.SetToolTip(b, Msg(15))
        Next
        For Each b As Button In New Button() {Button3007, Button3008, Button3009, Button3011, Button3013}
            ToolTip1.SetToolTip(b, Msg(16))
        Next

        '都道府県名称をコンボボックスに登録（知事の一覧は「大臣」から始まる）
        Dim Chiji() As ComboBox = {ComboBox2008, ComboBox2020, ComboBox2033, ComboBox2046, ComboBox2059, ComboBox2120, ComboBox2133, ComboBox2146, ComboBox2159}
        ' The nine combos in Chiji get "大臣" as item 0. In them, Kenmei(i) & "知事" sits at index
        ' i+1, but in ComboBox2172, which has no "大臣", it sits at index i. For example, Kenmei(0)
        ' is at index 1 in ComboBox2008 and at index 0 in ComboBox2172.
        For Each cb As ComboBox In Chiji
            cb.Items.Add("大臣")
        Next
        ' The loop covers Kenmei(0) to Kenmei(46), 47 entries. Kenmei(47) is added separately
        ' after the loop.
        For i = 0 To 46
            For Each cb As ComboBox In Chiji
                cb.Items.Add(Kenmei(i) & "知事")
            Next
            ComboBox2172.Items.Add(Kenmei(i) & "知事")
            For Each cb As ComboBox In New ComboBox() {ComboBox2004, ComboBox2012, ComboBox2016, ComboBox2024, ComboBox2028, ComboBox2037, ComboBox2041, ComboBox2050, ComboBox2054, _
                                                       ComboBox2063, ComboBox2067, ComboBox2090, ComboBox2098, ComboBox2106, ComboBox2114, ComboBox2124, ComboBox2128, ComboBox2137, _
                                                       ComboBox2141, ComboBox2150, ComboBox2154, ComboBox2163, ComboBox2167, ComboBox2176, ComboBox3001, ComboBox3003}
                ' These combos get the bare name with no "知事" suffix, so Kenmei(i) is at index i.
                cb.Items.Add(Kenmei(i))
            Next
        Next i
        For Each cb As ComboBox In New ComboBox() {ComboBox2004, ComboBox2008, ComboBox2012, ComboBox2016, ComboBox2020, ComboBox2024, ComboBox2028, ComboBox2033, ComboBox2037, _
                                                   ComboBox2041, ComboBox2046, ComboBox2050, ComboBox2054, ComboBox2059, ComboBox2063, ComboBox2067, ComboBox2090, ComboBox2098, _
                                                   ComboBox2106, ComboBox2114, ComboBox2120, ComboBox2124, ComboBox2128, ComboBox2133, ComboBox2137, ComboBox2141, ComboBox2146, _
                                                   ComboBox2150, ComboBox2154, ComboBox2159, ComboBox2163, ComboBox2167, ComboBox2172, ComboBox2176, ComboBox3001, ComboBox3003}
            ' Kenmei(47) is added without the "知事" suffix to every combo, including the Chiji
            ' combos and ComboBox2172, and always as the last item. Its index is 48 in the Chiji
            ' combos and 47 in all the others.
            cb.Items.Add(Kenmei(47))
        Next
        '資格名称をコンボボックスに登録
        For i = 0 To 3
            For Each cb As ComboBox In New ComboBox() {ComboBox2007, ComboBox2011, ComboBox2019, ComboBox2023, ComboBox2032, ComboBox2036, ComboBox2045, ComboBox2049, ComboBox2058, _
                                                       ComboBox2062, ComboBox2119, ComboBox2123, ComboBox2132, ComboBox2136, ComboBox2145, ComboBox2149, ComboBox2158, ComboBox2162}
                ' Items are added in order, so Shikakumei(i) ends up at index i in each of these
                ' combos.
                cb.Items.Add(Shikakumei(i))
            Next
        Next i
        ' The strings "1" to "20" land at indices 0 to 19, so index = value - 1; for example, "5"
        ' is at index 4.
        For i = 1 To 20
            ComboBox3096.Items.Add(CStr(i))
            ComboBox3101.Items.Add(CStr(i))
            ComboBox3106.Items.Add(CStr(i))
        Next i
        ' The blank item comes after "20", at index 20, not at index 0.
        ComboBox3096.Items.Add("")
        ComboBox3101.Items.Add("")
        ComboBox3106.Items.Add("")
        '用途地域
        For i = 0 To 14
            ' The 15 entries YotoChiiki(0) to YotoChiiki(14) go into all four combos in the same
            ' order, so one index means the same district in each.
            ComboBox3026.Items.Add(YotoChiiki(i))
            ComboBox3027.Items.Add(YotoChiiki(i))
            ComboBox3028.Items.Add(YotoChiiki(i))
            ComboBox3029.Items.Add(YotoChiiki(i))
        Next i
        '用途地区区分
        For i = 0 To 66
            ' Only column 0 of YotoKubun01 is listed. Row i of the array matches combo index i,
            ' for rows 0 to 66.
            ComboBox3044.Items.Add(YotoKubun01(i, 0))
        Next i
        '構造区分
        For i = 0 To 8
            ' The nine KozoKubun entries go into both combos in the same order.
            ComboBox3081.Items.Add(KozoKubun(i))
            ComboBox3082.Items.Add(KozoKubun(i))
        Next i

        'DataSetコントロールへデータの読込み
        odaShinseikun2.Fill(dsShinseikun, "Table2")
        odaShinseikun2_1.Fill(dsShinseikun, "Table2-1")
        odaShinseikun2_2.Fill(dsShinseikun, "Table2-2")
        odaShinseikun3.Fill(dsShinseikun, "Table3")
        odaShinseikun21.Fill(dsShinseikun, "Table21")
        odaShinseikun21_1.Fill(dsShinseikun, "Table21-1")
        odaShinseikun21_2.Fill(dsShinseikun, "Table21-2")
        odaShinseikun22.Fill(dsShinseikun, "Table22")
        odaShinseikun23.Fill(dsShinseikun, "Table23")
        odaShinsei.Fill(dsShinsei, "ShareTBL1")
        odaShinsei1.Fill(dsShinsei, "ShareTBL2")
        odaShinsei2.Fill(dsShinsei, "ShareTBL3")
        odaShinsei3.Fill(dsShinsei, "ShareTBL4")
        odaShinsei5.Fill(dsShinsei, "ShareTBL6")
        odaShinsei8.Fill(dsShinsei, "ShareTBL9")
        odaShinsei9.Fill(dsShinsei, "ShareTBL10")
        ' ShareTBL11 has to be filled here before the address list is built from it below.
        odaShinsei10.Fill(dsShinsei, "ShareTBL11")
        ' The postal code rows go into their own DataSet, dsMail, and not into dsShinsei.
        odaMail.Fill(dsMail, "郵便番号テーブル")         '郵便番号データセット

        '登録住所リストへ住所登録テーブルより住所の読込み
        Dim cnt As Integer = Me.BindingContext(dsShinsei, "ShareTBL11").Count
        ' When ShareTBL11 has no rows, adrs1 and adrs2 are left as they were and ListBox3201 stays
        ' empty.
        If cnt > 0 Then
            Erase adrs1
            Erase adrs2
            ' ReDim(cnt) creates cnt+1 elements, indices 0 to cnt. The loop fills only 0 to cnt-1,
            ' so with 3 rows, index 3 stays Nothing.
            ReDim adrs1(cnt)
            ReDim adrs2(cnt)
            For i = 0 To cnt - 1
                ' A DBNull value becomes "", so the concatenation added to the list never meets
                ' DBNull.
                If IsDBNull(dsShinsei.ShareTBL11.Rows(i)("Address1")) Then
                    adrs1(i) = ""
                Else
                    adrs1(i) = dsShinsei.ShareTBL11.Rows(i)("Address1")
                End If
                If IsDBNull(dsShinsei.ShareTBL11.Rows(i)("Address2")) Then
                    adrs2(i) = ""
                Else
                    adrs2(i) = dsShinsei.ShareTBL11.Rows(i)("Address2")
                End If
                ' List items are added in row order, so ListBox3201 index i matches adrs1(i),
                ' adrs2(i) and row i of ShareTBL11.
                ListBox3201.Items.Add(adrs1(i) & adrs2(i))
            Next i
        End If

        '前の面・次の面ボタンを非表示(SetPanelの中で表示されます）
        Button001.Visible = False
        Button002.Visible = False
        TextBox001.Visible = False

        ' This runs before PanelNum is set and before SetPanel is called at the end.
        Call ClearDispFlag()
        PanelNum = 1
        ' The caption joins two shared names with " - ".
        Label001.Text = CurrentHousingName & " - " & ApplicationName

        Cursor.Current = Cursors.Default
        ' The form is made visible first, so SetPanel runs against a form that is already shown.
        Me.Visible = True
        Call SetPanel()

    End Sub

End Class
