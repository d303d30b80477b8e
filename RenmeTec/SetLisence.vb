' Shows a license-key entry form and, on confirm, validates the five key boxes through the mmagicF
' library. The five entries are joined and checked against IDkey and SubID. A valid key sets
' RunMode to 1, saves the key to the registry and locks the boxes. Any other result sets RunMode
' to 0 and keeps the form open with an error prompt.
Option Strict Off
Option Explicit On
Public Class SetLisence

    '****************************************
    '*ファンクション名：SetLisence_Load
    '*機能：設定フォームロード、部品属性等の設定を行う
    '*備考：
    '****************************************
    Private Sub SetLisence_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form stays hidden while its controls are configured and is shown again at the end of
        ' the load handler.
        Me.Visible = False

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' Return moves focus to the next box, so the user can type the key segments one after
        ' another without the mouse.
        Edit1.Shortcuts.Add(System.Windows.Forms.Keys.Return, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit2.Shortcuts.Add(System.Windows.Forms.Keys.Return, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit3.Shortcuts.Add(System.Windows.Forms.Keys.Return, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit4.Shortcuts.Add(System.Windows.Forms.Keys.Return, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit5.Shortcuts.Add(System.Windows.Forms.Keys.Return, GrapeCity.Win.Input.KeyActions.NextControl)

        ToolTip1.SetToolTip(Button1, "キャンセルして前の画面に戻る")
        ToolTip1.SetToolTip(Button2, "設定値を確定して前の画面に戻る")
        ToolTip1.SetToolTip(Button3, "ヘルプ画面の表示")

        Label606.Text = "ライセンスキーを入力して確定ボタンを押して下さい。"

        Me.Text = "ライセンスキーの入力"
        ' The form opens at CurrentPositionX and CurrentPositionY rather than at a default
        ' position.
        Me.Location = New Point(CurrentPositionX, CurrentPositionY)

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        Me.Visible = True

    End Sub

    '****************************************
    '*ファンクション名：Button3_Click
    '*機能：ヘルプボタンクリック時の処理
    '*備考：
    '****************************************
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Opens the LisenceKey.html topic in the help file named by HelpProvider1.HelpNamespace.
        Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\LisenceKey.html")
    End Sub

    '****************************************
    '*ファンクション名：Button1_Click
    '*機能：中止ボタンのクリック時の処理
    '*備考：
    '****************************************
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes without any check, so RunMode and the registry are left as they were.
        Me.Close()
    End Sub

    '****************************************
    '*ファンクション名：Button2_Click
    '*機能：確定ボタンのクリック時の処理
    '*備考：
    '****************************************
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim ret As Boolean

        '「パスワードの入力チェック」を実行
        ret = InputLisenceKey()
        ' On failure the form stays open with a changed prompt, so the user can correct the
        ' entries and retry.
        If Not ret Then
            Label606.Text = "正規のライセンスキーを入力して下さい。"
            Exit Sub
        End If

        Me.Close()

    End Sub

    '****************************************
    '*ファンクション名：InputLisenceKey
    '*機能：ライセンスキーの入力チェックを行う
    '*返り値：正規のパスワード入力の場合True
    '*備考：
    '****************************************
    Private Function InputLisenceKey() As Boolean

        Dim Input As mmagicF.MF_INITIAL             'mfInitial用構造体宣言変数
        Dim ret As Integer                          'マジックライブラリ戻り値
        Dim KeyTemp As String                       '文字列バッファ

        Dim vbSection As String                     'レジストリセクション文字列
        Dim vbKey As String                         'レジストリ値名キー文字列
        Dim vbBufferSize As Integer                 'レジストリ書き込み値名キー文字列バッファ長
        Input.nVersion = 268435456                  'マジックインスタンス化

        ' The library is initialised on every check, before mfCheckKey is called.
        mmagicF.mfInitial(Input)                    'マジックライブラリインスタンス化

        'レジストリ読込時のイニシャライズ
        vbBufferSize = -1

        'パスワード読込
        vbSection = "Software\Kenshin2007"
        vbKey = "LisenceKey"

        '設定用キーの初期化
        KeyTemp = New String(vbNullChar, 24)

        '各テキストボックスよりパスワード取得
        KeyTemp = Edit1.Text + Edit2.Text + Edit3.Text + Edit4.Text + Edit5.Text
        ' The key is the five boxes joined with no separators: boxes "AB", "CD", "EF", "GH", "IJ"
        ' give "ABCDEFGHIJ". Only a return of -1 counts as valid.
        ret = mmagicF.mfCheckKey(0, IDkey, SubID, KeyTemp)
        If ret = -1 Then
            'エディション設定値を現在稼動中のエディションにする。
            RunMode = 1
            'ライセンスキーへの書き込み。
            vbSection = "Software\Kenshin2007"
            vbKey = "LisenceKey"
            ' Saves the accepted key to the LisenceKey value under Software\Kenshin2007, using the
            ' same IDkey and SubID as the check.
            mmagicF.mfWriteCode(3, vbSection, vbKey, 0, KeyTemp, IDkey, SubID)
            InputLisenceKey = True
            ' Locks all five boxes so an accepted key can't be edited afterwards.
            Edit1.ReadOnly = True
            Edit2.ReadOnly = True
            Edit3.ReadOnly = True
            Edit4.ReadOnly = True
            Edit5.ReadOnly = True
        Else
            ' Any other return sets RunMode to 0, even if it was previously 1.
            RunMode = 0
            InputLisenceKey = False
        End If

    End Function

End Class
