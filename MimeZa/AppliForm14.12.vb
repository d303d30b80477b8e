' Loads the form: while it is hidden, it sets up its input controls, fills its data, and then
' shows the form and builds the first page. The method disables or enables buttons by RunMode,
' maps Enter to moving focus, gives each numeric field its digit count from NumberFmt, and sets
' the tooltip texts. It then fills the combo boxes from the shared arrays and loads several data
' adapters into dsShinseikun, dsShinsei and dsMail. From ShareTBL11 it builds the adrs1/adrs2
' address arrays and ListBox1211. Last, it sets PanelNum, RidgeNum and PanelMax and calls
' ClearDispFlag, and only after the form is visible does it call SetPanel, so every list and table
' is ready before the first panel is drawn.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports GrapeCity.Win.Input

Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

#Region "変数"

#End Region

#Region "Methods"
    Private Sub AppliForm14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A single counter is shared by every For loop in this method; each loop sets it again at
        ' its start, so no value carries from one loop to the next.
        Dim n As Integer

        '表示は行わない
        Me.Visible = False

        'カーソルをビジー状態にする
        Cursor.Current = Cursors.WaitCursor

        ' Button13 starts disabled whatever RunMode is; nothing in this method enables it again.
        Button13.Enabled = False

        'RunModeによりボタンの使用可否を設定
        If RunMode = -1 Then
            ' Only RunMode = -1 disables Button12; the ElseIf branch for 1 and the Else branch for
            ' any other value both enable it, so the two branches give the same result.
            Button12.Enabled = False
        ElseIf RunMode = 1 Then
            Button12.Enabled = True
        Else
            Button12.Enabled = True
        End If

        ' PanelName gets one caption at each index from 0 to 3; PanelNum is set to 1 and PanelMax
        ' to 3 near the end of this method.
        PanelName(0) = "第一面"
        PanelName(1) = "第二面"
        PanelName(2) = "第三面"
        PanelName(3) = "第四面"

        ' The caption is a fixed string and does not depend on RunMode or on any loaded data.
        Me.Text = "許可申請書（建築物）"

        'V2_INSERT
        '----- 2018/08/16
        'デフォルトキーのカスタマイズ(Enter→Tabで)
        Edit112.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        ' The Mask controls get the same Enter binding as the Edit and Number controls, so Enter
        ' moves to the next control in every field of this list.
        Mask114.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)  'V3_UPDATE
        Mask126.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)  'V3_UPDATE
        ' Only the controls listed here get the Enter binding, and this set differs from the
        ' digit-format list below: Number229, Number230, Number239, Number240, Number243 and
        ' Number1321 to Number1345 get a digit count but no Enter binding. A new field needs its
        ' own line here to follow the same Enter behaviour.
        Number207.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number208.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number209.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number210.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number211.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number212.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number213.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number214.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number215.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number216.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number221.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number222.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number223.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number224.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number225.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number226.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number227.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number228.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number231.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number232.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number237.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number238.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number241.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number242.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number244.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number245.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number247.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number248.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number250.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number251.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number253.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number254.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number305.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number306.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number310.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number311.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number314.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)        '1:FocusNextControl,2:EnterAsTab
        Number315.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number318.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number319.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number322.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number323.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number327.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number328.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number331.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number332.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number335.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number336.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number339.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number340.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number344.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number345.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number348.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number349.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number352.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number353.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number356.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number357.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number361.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number362.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number365.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number366.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number369.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number370.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number373.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number374.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number378.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number379.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number382.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number383.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number386.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number387.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number390.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number391.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number394.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number395.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number398.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number399.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number402.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number403.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number406.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number407.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number410.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        Number411.Shortcuts.Add(Keys.Enter, KeyActions.FocusNextControl)
        '----- 2018/07/23

        ' 様式第四面の面積（1321～1332）の桁数設定を追加
        Number207.DisplayFormat.Digit = NumberFmt(0)
        ' Each control gets the same NumberFmt entry in DisplayFormat and in Format, so the digit
        ' count stays the same whichever of the two formats is in use; Number207 and Number208 use
        ' entry 0.
        Number207.Format.Digit = NumberFmt(0)

        Number208.DisplayFormat.Digit = NumberFmt(0)
        Number208.Format.Digit = NumberFmt(0)

        ' Number209 to Number216 all use NumberFmt(1), which is the entry that most fields in this
        ' method use.
        Number209.DisplayFormat.Digit = NumberFmt(1)
        Number209.Format.Digit = NumberFmt(1)

        Number210.DisplayFormat.Digit = NumberFmt(1)
        Number210.Format.Digit = NumberFmt(1)

        Number211.DisplayFormat.Digit = NumberFmt(1)
        Number211.Format.Digit = NumberFmt(1)

        Number212.DisplayFormat.Digit = NumberFmt(1)
        Number212.Format.Digit = NumberFmt(1)

        Number213.DisplayFormat.Digit = NumberFmt(1)
        Number213.Format.Digit = NumberFmt(1)

        Number214.DisplayFormat.Digit = NumberFmt(1)
        Number214.Format.Digit = NumberFmt(1)

        Number215.DisplayFormat.Digit = NumberFmt(1)
        Number215.Format.Digit = NumberFmt(1)

        Number216.DisplayFormat.Digit = NumberFmt(1)
        Number216.Format.Digit = NumberFmt(1)

        ' Number221 to Number224 take NumberFmt(2) and the next four, Number225 to Number228, take
        ' NumberFmt(3), so this row of eight splits into two groups of four.
        Number221.DisplayFormat.Digit = NumberFmt(2)
        Number221.Format.Digit = NumberFmt(2)

        Number222.DisplayFormat.Digit = NumberFmt(2)
        Number222.Format.Digit = NumberFmt(2)

        Number223.DisplayFormat.Digit = NumberFmt(2)
        Number223.Format.Digit = NumberFmt(2)

        Number224.DisplayFormat.Digit = NumberFmt(2)
        Number224.Format.Digit = NumberFmt(2)

        Number225.DisplayFormat.Digit = NumberFmt(3)
        Number225.Format.Digit = NumberFmt(3)

        Number226.DisplayFormat.Digit = NumberFmt(3)
        Number226.Format.Digit = NumberFmt(3)

        Number227.DisplayFormat.Digit = NumberFmt(3)
        Number227.Format.Digit = NumberFmt(3)

        Number228.DisplayFormat.Digit = NumberFmt(3)
        Number228.Format.Digit = NumberFmt(3)

        ' Number229 and Number230 return to NumberFmt(1) between the groups that use entries 2 and
        ' 3.
        Number229.DisplayFormat.Digit = NumberFmt(1)
        Number229.Format.Digit = NumberFmt(1)

        Number230.DisplayFormat.Digit = NumberFmt(1)
        Number230.Format.Digit = NumberFmt(1)

        ' Number231 uses entry 2 and Number232 uses entry 3, the same split as the 221–224 and
        ' 225–228 groups above.
        Number231.DisplayFormat.Digit = NumberFmt(2)
        Number231.Format.Digit = NumberFmt(2)

        Number232.DisplayFormat.Digit = NumberFmt(3)
        Number232.Format.Digit = NumberFmt(3)

        ' Number237 to Number239 use entry 1, and Number240 alone in this run uses entry 3.
        Number237.DisplayFormat.Digit = NumberFmt(1)
        Number237.Format.Digit = NumberFmt(1)

        Number238.DisplayFormat.Digit = NumberFmt(1)
        Number238.Format.Digit = NumberFmt(1)

        Number239.DisplayFormat.Digit = NumberFmt(1)
        Number239.Format.Digit = NumberFmt(1)

        Number240.DisplayFormat.Digit = NumberFmt(3)
        Number240.Format.Digit = NumberFmt(3)

        Number241.DisplayFormat.Digit = NumberFmt(1)
        Number241.Format.Digit = NumberFmt(1)

        Number242.DisplayFormat.Digit = NumberFmt(1)
        Number242.Format.Digit = NumberFmt(1)

        Number244.DisplayFormat.Digit = NumberFmt(1)
        Number244.Format.Digit = NumberFmt(1)

        Number245.DisplayFormat.Digit = NumberFmt(1)
        Number245.Format.Digit = NumberFmt(1)

        Number247.DisplayFormat.Digit = NumberFmt(1)
        Number247.Format.Digit = NumberFmt(1)

        Number248.DisplayFormat.Digit = NumberFmt(1)
        Number248.Format.Digit = NumberFmt(1)

        Number250.DisplayFormat.Digit = NumberFmt(1)
        Number250.Format.Digit = NumberFmt(1)

        Number251.DisplayFormat.Digit = NumberFmt(1)
        Number251.Format.Digit = NumberFmt(1)

        Number253.DisplayFormat.Digit = NumberFmt(1)
        Number253.Format.Digit = NumberFmt(1)

        Number254.DisplayFormat.Digit = NumberFmt(1)
        Number254.Format.Digit = NumberFmt(1)

        ' Number243, 246, 249, 252, 255 and 256 are set after the 241–254 run rather than in
        ' numeric order; they all still use entry 1.
        Number243.DisplayFormat.Digit = NumberFmt(1)
        Number243.Format.Digit = NumberFmt(1)

        Number246.DisplayFormat.Digit = NumberFmt(1)
        Number246.Format.Digit = NumberFmt(1)

        Number249.DisplayFormat.Digit = NumberFmt(1)
        Number249.Format.Digit = NumberFmt(1)

        Number252.DisplayFormat.Digit = NumberFmt(1)
        Number252.Format.Digit = NumberFmt(1)

        Number255.DisplayFormat.Digit = NumberFmt(1)
        Number255.Format.Digit = NumberFmt(1)

        Number256.DisplayFormat.Digit = NumberFmt(1)
        Number256.Format.Digit = NumberFmt(1)

        ' Number257 takes entry 2, the only one after Number232 to do so.
        Number257.DisplayFormat.Digit = NumberFmt(2)
        Number257.Format.Digit = NumberFmt(2)
        '1215 経過措置対応

        Number305.DisplayFormat.Digit = NumberFmt(0)
        ' Number305 and Number306 use entry 0, like Number207 and Number208 above; the remaining
        ' 3xx and 4xx fields all use entry 1.
        Number305.Format.Digit = NumberFmt(0)

        Number306.DisplayFormat.Digit = NumberFmt(0)
        Number306.Format.Digit = NumberFmt(0)

        Number310.DisplayFormat.Digit = NumberFmt(1)
        Number310.Format.Digit = NumberFmt(1)

        Number311.DisplayFormat.Digit = NumberFmt(1)
        Number311.Format.Digit = NumberFmt(1)

        Number314.DisplayFormat.Digit = NumberFmt(1)
        Number314.Format.Digit = NumberFmt(1)

        Number315.DisplayFormat.Digit = NumberFmt(1)
        Number315.Format.Digit = NumberFmt(1)

        Number318.DisplayFormat.Digit = NumberFmt(1)
        Number318.Format.Digit = NumberFmt(1)

        Number319.DisplayFormat.Digit = NumberFmt(1)
        Number319.Format.Digit = NumberFmt(1)

        Number322.DisplayFormat.Digit = NumberFmt(1)
        Number322.Format.Digit = NumberFmt(1)

        Number323.DisplayFormat.Digit = NumberFmt(1)
        Number323.Format.Digit = NumberFmt(1)

        Number327.DisplayFormat.Digit = NumberFmt(1)
        Number327.Format.Digit = NumberFmt(1)

        Number328.DisplayFormat.Digit = NumberFmt(1)
        Number328.Format.Digit = NumberFmt(1)

        Number331.DisplayFormat.Digit = NumberFmt(1)
        Number331.Format.Digit = NumberFmt(1)

        Number332.DisplayFormat.Digit = NumberFmt(1)
        Number332.Format.Digit = NumberFmt(1)

        Number335.DisplayFormat.Digit = NumberFmt(1)
        Number335.Format.Digit = NumberFmt(1)

        Number336.DisplayFormat.Digit = NumberFmt(1)
        Number336.Format.Digit = NumberFmt(1)

        Number339.DisplayFormat.Digit = NumberFmt(1)
        Number339.Format.Digit = NumberFmt(1)

        Number340.DisplayFormat.Digit = NumberFmt(1)
        Number340.Format.Digit = NumberFmt(1)

        Number344.DisplayFormat.Digit = NumberFmt(1)
        Number344.Format.Digit = NumberFmt(1)

        Number345.DisplayFormat.Digit = NumberFmt(1)
        Number345.Format.Digit = NumberFmt(1)

        Number348.DisplayFormat.Digit = NumberFmt(1)
        Number348.Format.Digit = NumberFmt(1)

        Number349.DisplayFormat.Digit = NumberFmt(1)
        Number349.Format.Digit = NumberFmt(1)

        Number352.DisplayFormat.Digit = NumberFmt(1)
        Number352.Format.Digit = NumberFmt(1)

        Number353.DisplayFormat.Digit = NumberFmt(1)
        Number353.Format.Digit = NumberFmt(1)

        Number356.DisplayFormat.Digit = NumberFmt(1)
        Number356.Format.Digit = NumberFmt(1)

        Number357.DisplayFormat.Digit = NumberFmt(1)
        Number357.Format.Digit = NumberFmt(1)

        Number361.DisplayFormat.Digit = NumberFmt(1)
        Number361.Format.Digit = NumberFmt(1)

        Number362.DisplayFormat.Digit = NumberFmt(1)
        Number362.Format.Digit = NumberFmt(1)

        Number365.DisplayFormat.Digit = NumberFmt(1)
        Number365.Format.Digit = NumberFmt(1)

        Number366.DisplayFormat.Digit = NumberFmt(1)
        Number366.Format.Digit = NumberFmt(1)

        Number369.DisplayFormat.Digit = NumberFmt(1)
        Number369.Format.Digit = NumberFmt(1)

        Number370.DisplayFormat.Digit = NumberFmt(1)
        Number370.Format.Digit = NumberFmt(1)

        Number373.DisplayFormat.Digit = NumberFmt(1)
        Number373.Format.Digit = NumberFmt(1)

        Number374.DisplayFormat.Digit = NumberFmt(1)
        Number374.Format.Digit = NumberFmt(1)

        Number378.DisplayFormat.Digit = NumberFmt(1)
        Number378.Format.Digit = NumberFmt(1)

        Number379.DisplayFormat.Digit = NumberFmt(1)
        Number379.Format.Digit = NumberFmt(1)

        Number382.DisplayFormat.Digit = NumberFmt(1)
        Number382.Format.Digit = NumberFmt(1)

        Number383.DisplayFormat.Digit = NumberFmt(1)
        Number383.Format.Digit = NumberFmt(1)

        Number386.DisplayFormat.Digit = NumberFmt(1)
        Number386.Format.Digit = NumberFmt(1)

        Number387.DisplayFormat.Digit = NumberFmt(1)
        Number387.Format.Digit = NumberFmt(1)

        Number390.DisplayFormat.Digit = NumberFmt(1)
        Number390.Format.Digit = NumberFmt(1)

        Number391.DisplayFormat.Digit = NumberFmt(1)
        Number391.Format.Digit = NumberFmt(1)

        Number394.DisplayFormat.Digit = NumberFmt(1)
        Number394.Format.Digit = NumberFmt(1)

        Number395.DisplayFormat.Digit = NumberFmt(1)
        Number395.Format.Digit = NumberFmt(1)

        Number398.DisplayFormat.Digit = NumberFmt(1)
        Number398.Format.Digit = NumberFmt(1)

        Number399.DisplayFormat.Digit = NumberFmt(1)
        Number399.Format.Digit = NumberFmt(1)

        Number402.DisplayFormat.Digit = NumberFmt(1)
        Number402.Format.Digit = NumberFmt(1)

        Number403.DisplayFormat.Digit = NumberFmt(1)
        Number403.Format.Digit = NumberFmt(1)

        Number406.DisplayFormat.Digit = NumberFmt(1)
        Number406.Format.Digit = NumberFmt(1)

        Number407.DisplayFormat.Digit = NumberFmt(1)
        Number407.Format.Digit = NumberFmt(1)

        Number410.DisplayFormat.Digit = NumberFmt(1)
        Number410.Format.Digit = NumberFmt(1)

        Number411.DisplayFormat.Digit = NumberFmt(1)
        Number411.Format.Digit = NumberFmt(1)

        ' The 13xx fields, Number1321 to Number1345, all use NumberFmt(1); this reaches past the
        ' 1332 named in the comment above.
        Number1321.DisplayFormat.Digit = NumberFmt(1)
        Number1321.Format.Digit = NumberFmt(1)

        Number1322.DisplayFormat.Digit = NumberFmt(1)
        Number1322.Format.Digit = NumberFmt(1)

        Number1323.DisplayFormat.Digit = NumberFmt(1)
        Number1323.Format.Digit = NumberFmt(1)

        Number1324.DisplayFormat.Digit = NumberFmt(1)
        Number1324.Format.Digit = NumberFmt(1)

        Number1325.DisplayFormat.Digit = NumberFmt(1)
        Number1325.Format.Digit = NumberFmt(1)

        Number1326.DisplayFormat.Digit = NumberFmt(1)
        Number1326.Format.Digit = NumberFmt(1)

        Number1327.DisplayFormat.Digit = NumberFmt(1)
        Number1327.Format.Digit = NumberFmt(1)

        Number1328.DisplayFormat.Digit = NumberFmt(1)
        Number1328.Format.Digit = NumberFmt(1)

        Number1329.DisplayFormat.Digit = NumberFmt(1)
        Number1329.Format.Digit = NumberFmt(1)

        Number1330.DisplayFormat.Digit = NumberFmt(1)
        Number1330.Format.Digit = NumberFmt(1)

        Number1331.DisplayFormat.Digit = NumberFmt(1)
        Number1331.Format.Digit = NumberFmt(1)

        Number1332.DisplayFormat.Digit = NumberFmt(1)
        Number1332.Format.Digit = NumberFmt(1)

        Number1333.DisplayFormat.Digit = NumberFmt(1)
        Number1333.Format.Digit = NumberFmt(1)

        Number1334.DisplayFormat.Digit = NumberFmt(1)
        Number1334.Format.Digit = NumberFmt(1)

        Number1335.DisplayFormat.Digit = NumberFmt(1)
        Number1335.Format.Digit = NumberFmt(1)

        Number1336.DisplayFormat.Digit = NumberFmt(1)
        Number1336.Format.Digit = NumberFmt(1)

        Number1337.DisplayFormat.Digit = NumberFmt(1)
        Number1337.Format.Digit = NumberFmt(1)

        Number1338.DisplayFormat.Digit = NumberFmt(1)
        Number1338.Format.Digit = NumberFmt(1)

        Number1339.DisplayFormat.Digit = NumberFmt(1)
        Number1339.Format.Digit = NumberFmt(1)

        Number1340.DisplayFormat.Digit = NumberFmt(1)
        Number1340.Format.Digit = NumberFmt(1)

        Number1341.DisplayFormat.Digit = NumberFmt(1)
        Number1341.Format.Digit = NumberFmt(1)

        Number1342.DisplayFormat.Digit = NumberFmt(1)
        Number1342.Format.Digit = NumberFmt(1)

        Number1343.DisplayFormat.Digit = NumberFmt(1)
        Number1343.Format.Digit = NumberFmt(1)

        Number1344.DisplayFormat.Digit = NumberFmt(1)
        Number1344.Format.Digit = NumberFmt(1)

        Number1345.DisplayFormat.Digit = NumberFmt(1)
        Number1345.Format.Digit = NumberFmt(1)

        ' メッセージの定義　別に
        Msg(0) = "現在の棟のデータを複写して新しい棟のデータを作成する"
        ' Msg is filled at the indices 0, 1 and 3 to 12 before the tooltips below read them by
        ' index, so a tooltip has to come after its message is assigned.
        Msg(1) = "現在の面のデータを削除する"
        Msg(3) = "現在の棟のデータを削除する"
        Msg(4) = "現在の面のデータをクリアして白紙にする"
        Msg(5) = "現在の棟のデータをクリアして白紙にする"
        Msg(6) = "確認申請書(建築物)のデータを参照する"
        Msg(7) = "氏名登録データより選択する"
        Msg(8) = "申請者登録データより選択する"
        Msg(9) = "設計者登録データより選択する"
        Msg(10) = "住所登録データより選択する"
        Msg(11) = "具体的な構造名登録データより選択する"
        Msg(12) = "カレンダー選択入力"

        ' The four navigation buttons get tooltips here even though the code below hides them;
        ' several buttons share texts, so Button201 and Button202 both show Msg(10), and
        ' Button101, Button205 and Button206 all show Msg(12).
        ToolTip1.SetToolTip(Button001, "前の面")
        ToolTip1.SetToolTip(Button002, "次の面")
        ToolTip1.SetToolTip(Button003, "前の棟")
        ToolTip1.SetToolTip(Button004, "次の棟")
        ToolTip1.SetToolTip(Button3, Msg(4))
        ToolTip1.SetToolTip(Button7, Msg(6))
        ToolTip1.SetToolTip(Button101, Msg(12))
        ToolTip1.SetToolTip(Button102, Msg(7))
        ToolTip1.SetToolTip(Button103, Msg(8))
        ToolTip1.SetToolTip(Button104, Msg(9))
        ToolTip1.SetToolTip(Button201, Msg(10))
        ToolTip1.SetToolTip(Button202, Msg(10))
        ToolTip1.SetToolTip(Button205, Msg(12))
        ToolTip1.SetToolTip(Button206, Msg(12))
        ToolTip1.SetToolTip(Button301, Msg(11))

        '大臣を含めて都道府県名を選択項目にセット
        ComboBox119.Items.Add("大臣")

        ' The loop adds Kenmei(0) to Kenmei(46), 47 entries, to each list. ComboBox119 already
        ' holds one item, so its indices are shifted by one: Kenmei(0) sits at item 0 in
        ' ComboBox115 but at item 1 in ComboBox119, and there it also carries the added suffix.
        For n = 0 To 46
            ComboBox115.Items.Add(Kenmei(n))
            ComboBox119.Items.Add(Kenmei(n) & "知事")
            ComboBox123.Items.Add(Kenmei(n))
            ComboBox127.Items.Add(Kenmei(n))
            ComboBox201.Items.Add(Kenmei(n))
            ComboBox203.Items.Add(Kenmei(n))
        Next
        ' Kenmei(47) is appended after the loop, so it is the last item in all six lists, and in
        ' ComboBox119 it has no suffix.
        ComboBox115.Items.Add(Kenmei(47))
        ComboBox119.Items.Add(Kenmei(47))
        ComboBox123.Items.Add(Kenmei(47))
        ComboBox127.Items.Add(Kenmei(47))          ' V2_UPDATE
        ComboBox201.Items.Add(Kenmei(47))
        ComboBox203.Items.Add(Kenmei(47))

        '都道府県知事及び大臣の資格をセット
        For n = 0 To 3
            ' Shikakumei(0) to (3), four entries, go into both lists in the same order, so one
            ' item index means the same entry in each.
            ComboBox118.Items.Add(Shikakumei(n))
            ComboBox122.Items.Add(Shikakumei(n))
        Next

        '用途地域を選択項目にセット
        For n = 0 To 14
            ' YotoChiiki(0) to (14), 15 entries, go into four lists in the same order, so a given
            ' item index names the same entry in every one of them.
            ComboBox217.Items.Add(YotoChiiki(n))
            ComboBox218.Items.Add(YotoChiiki(n))
            ComboBox219.Items.Add(YotoChiiki(n))
            ComboBox220.Items.Add(YotoChiiki(n))
        Next

        '用途区分を選択項目にセット
        For n = 0 To 66
            ' Only column 0 of YotoKubun01 is used, rows 0 to 66, which gives 67 items whose index
            ' equals the row number.
            ComboBox235.Items.Add(YotoKubun01(n, 0))
        Next

        '経過措置の期間を選択項目にセット
        For n = -3 To -1
            ' Each of these five lists gets -3, -2 and -1, then 1 to 50, then an empty item, 54
            ' items in all, and 0 is not among them. For example, item index 2 is "-1", index 3 is
            ' "1", index 52 is "50" and index 53 is "".
            ComboBox307.Items.Add(CStr(n))
            ComboBox324.Items.Add(CStr(n))
            ComboBox341.Items.Add(CStr(n))
            ComboBox358.Items.Add(CStr(n))
            ComboBox375.Items.Add(CStr(n))
        Next

        For n = 1 To 50
            ComboBox307.Items.Add(CStr(n))
            ComboBox324.Items.Add(CStr(n))
            ComboBox341.Items.Add(CStr(n))
            ComboBox358.Items.Add(CStr(n))
            ComboBox375.Items.Add(CStr(n))
        Next

        ' The empty string is added last, at index 53, after all the numbers, so the list offers a
        ' blank choice.
        ComboBox307.Items.Add("")
        ComboBox324.Items.Add("")
        ComboBox341.Items.Add("")
        ComboBox358.Items.Add("")
        ComboBox375.Items.Add("")

        'すでに有る建築物の概要の用途欄と同じものを以降用意
        Dim Yotoleft As Integer

        ' Strings.Left returns the whole string when it is 9 characters or shorter and the first 9
        ' characters otherwise. A 12-character YotoKubun01 entry therefore shows only its first 9
        ' characters in these lists, while ComboBox235 shows it in full; because both use rows 0
        ' to 66 in order, item indices still match ComboBox235.
        Yotoleft = 9        '9文字以下に制限
        For n = 0 To 66
            ComboBox309.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox313.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox317.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox321.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox326.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox330.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox334.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox338.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox343.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox347.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox351.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox355.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox360.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox364.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox368.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox372.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox377.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox381.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox385.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox389.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox393.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox397.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox401.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox405.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
            ComboBox409.Items.Add(Strings.Left(YotoKubun01(n, 0), Yotoleft))
        Next

        '構造の区分
        For n = 0 To 8
            ' KozoKubun(0) to (8), nine entries, fill both structure lists in the same order.
            ComboBox303.Items.Add(KozoKubun(n))
            ComboBox304.Items.Add(KozoKubun(n))
        Next

        '設計者の登録名
        ' V2_UPDATE
        odaShinseikun2.Fill(dsShinseikun, "Table2")
        odaShinseikun3.Fill(dsShinseikun, "Table3")
        odaShinseikun4.Fill(dsShinseikun, "Table4")
        odaShinseikun71.Fill(dsShinseikun, "Table71")
        odaShinseikun72.Fill(dsShinseikun, "Table72")
        odaShinseikun73.Fill(dsShinseikun, "Table73")
        odaShinseikun73_1.Fill(dsShinseikun, "Table73-1")  'H18_12_15

        ' V2_UPDATE
        odaShinsei.Fill(dsShinsei, "ShareTBL1")
        odaShinsei1.Fill(dsShinsei, "ShareTBL2")
        odaShinsei4.Fill(dsShinsei, "ShareTBL5")

        odaShinsei9.Fill(dsShinsei, "ShareTBL10")

        odaShinsei10.Fill(dsShinsei, "ShareTBL11")  ' V2_UPDATE

        '郵便番号テーブルのフィル個所をLoadイベントへ移動
        ' V2_UPDATE
        odaMail.Fill(dsMail, "郵便番号テーブル")

        '住所補助登録で使うデータを配列に収納
        '住所の先頭文字列を配列へ収納
        Dim maxadr As Integer

        ' The row count comes from the form's BindingContext for ShareTBL11, while the loop reads
        ' dsShinsei.ShareTBL11.Rows directly, so it relies on that count matching the table's row
        ' count.
        maxadr = Me.BindingContext(dsShinsei, "ShareTBL11").Count      ' V2_CHANGE

        ' With zero rows, adrs1, adrs2 and ListBox1211 are left exactly as they were.
        If maxadr > 0 Then
            ' ReDim with maxadr as the upper bound gives maxadr + 1 elements. For example, 5 rows
            ' give arrays indexed 0 to 5, of which the loop fills 0 to 4 and leaves element 5 as
            ' Nothing.
            Erase adrs1, adrs2
            ReDim adrs1(maxadr), adrs2(maxadr)
            For n = 0 To maxadr - 1
                ' A DBNull in a column becomes "", so the concatenation below never meets DBNull.
                ' For example, a null Address1 with an Address2 of "X" adds "X" to the list.
                If IsDBNull(dsShinsei.ShareTBL11.Rows(n)("Address1")) Then
                    adrs1(n) = ""
                Else
                    adrs1(n) = CStr(dsShinsei.ShareTBL11.Rows(n)("Address1"))
                End If
                If IsDBNull(dsShinsei.ShareTBL11.Rows(n)("Address2")) Then
                    adrs2(n) = ""
                Else
                    adrs2(n) = CStr(dsShinsei.ShareTBL11.Rows(n)("Address2"))
                End If
                ' The list item is added in the same pass as the array entries, so ListBox1211
                ' item n matches adrs1(n) and adrs2(n).
                ListBox1211.Items.Add(adrs1(n) + adrs2(n))
            Next n
        End If

        ' The four navigation buttons and TextBox002 are hidden before the panel and ridge numbers
        ' are set and before ClearDispFlag and SetPanel run.
        Button001.Visible = False
        Button002.Visible = False
        Button003.Visible = False
        Button004.Visible = False

        TextBox002.Visible = False

        'パネル番号初期化
        PanelNum = 1
        '棟番号初期化
        RidgeNum = 1

        '各パネル表示初期化
        Call ClearDispFlag()

        ' PanelMax is set to 3, while PanelName holds the indices 0 to 3 and PanelNum starts at 1.
        PanelMax = 3

        ' The header label joins CurrentHousingName and ApplicationName with " - " between them.
        Label001.Text = CurrentHousingName & " - " & ApplicationName

        'カーソルをビジー状態から元に戻す
        Cursor.Current = Cursors.Default

        '表示
        Me.Visible = True
        ' SetPanel runs last, after the form is visible and after all lists, tables, PanelNum,
        ' RidgeNum and PanelMax are set; moving it earlier would have it work with lists and
        ' tables that are still empty.
        Call SetPanel()

    End Sub

#End Region

End Class
