''' <summary>
''' A dialog for editing the print margins and print font, which are kept in module-level settings.
''' On load it fills the controls from those settings and copies them into the w fields. Each change
''' handler writes its new value straight back to the module settings while the user edits. Button2
''' compares the settings with the copies and calls SysSave only when something differs. Button1
''' restores the copies, and Button4 resets the settings to fixed defaults.
''' </summary>
Public Class SetPrinter
    ''' <summary>
    ''' These five fields hold the settings as they were at load time, so they can be compared
    ''' against and restored.
    ''' </summary>
    Private wLeftMargin As Single
    Private wTopMargin As Single
    Private wPrintFontName As String
    Private wPrintFontSize As Integer
    Private wPrintFontBold As Integer

    Private Sub SetPrinter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form stays hidden while its controls are filled and is shown at the end, at
        ' CurrentPositionX/CurrentPositionY.
        Me.Visible = False

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' Pressing Return in each input moves focus to the next control.
        Number1.Shortcuts.Add(Keys.Return, GrapeCity.Win.Input.KeyActions.NextControl)
        Number2.Shortcuts.Add(Keys.Return, GrapeCity.Win.Input.KeyActions.NextControl)

        Edit3.Shortcuts.Add(Keys.Return, GrapeCity.Win.Input.KeyActions.NextControl)
        Combo4.Shortcuts.Add(Keys.Return, GrapeCity.Win.Input.KeyActions.NextControl)
        Combo5.Shortcuts.Add(Keys.Return, GrapeCity.Win.Input.KeyActions.NextControl)

        ToolTip1.SetToolTip(Me.Button1, "キャンセルして前の画面に戻る")
        ToolTip1.SetToolTip(Me.Button2, "設定値を確定して前の画面に戻る")
        ToolTip1.SetToolTip(Me.Button3, "ヘルプ画面の表示")
        ToolTip1.SetToolTip(Me.Button4, "設定値を既定値に戻す")
        ToolTip1.SetToolTip(Me.Button5, "フォントの種類を選択設定する")


        Combo4.Items.Add(8)
        Combo4.Items.Add(9)
        Combo4.Items.Add(10)
        Combo4.Items.Add(11)
        Combo4.Items.Add(12)
        ' Index 0 means not bold and index 1 means bold; PrintFontBold stores index + 1, so 1 is
        ' not bold and 2 is bold.
        Combo5.Items.Add("しない")
        Combo5.Items.Add("する")

        ' The module settings are shown first; the copies below are the baseline for
        ' CheckSystemChange and for restoring the settings on cancel.
        Number1.Value = LeftMargin
        Number2.Value = TopMargin
        Edit3.Text = PrintFontName
        Combo4.Text = PrintFontSize
        ' Setting these controls can raise their change handlers, which write the same values back
        ' to the module settings before the backup is taken.
        Combo5.SelectedIndex = PrintFontBold - 1


        '元の設定をバックアップしておく
        wLeftMargin = LeftMargin
        wTopMargin = TopMargin
        wPrintFontName = PrintFontName
        wPrintFontSize = PrintFontSize
        wPrintFontBold = PrintFontBold

        Me.Text = "印刷設定"
        Me.Location = New Point(CurrentPositionX, CurrentPositionY)
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Me.Visible = True

    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim CheckChange As Boolean
        '印刷設定値が変わっているかのチェック
        CheckChange = CheckSystemChange()

        '変わっていれば保存する
        If CheckChange = False Then
            'モジュールの設定値を保存する
            SysSave()
        End If

        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        '余白設定をもとに戻す
        LeftMargin = wLeftMargin
        TopMargin = wTopMargin
        PrintFontName = wPrintFontName
        PrintFontSize = wPrintFontSize
        PrintFontBold = wPrintFontBold

        ' Font name, size and bold already written by their handlers are put back as well.
        Me.Close()

    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The help file comes from HelpProvider1.HelpNamespace, and the topic is the page path
        ' given below.
        Dim oThisControl As New Control '  This control
        Dim sHelpKeywords As String         '  Help filename
        sHelpKeywords = "html\PrinterMargin.html"
        Help.ShowHelp(oThisControl, _
                      HelpProvider1.HelpNamespace, _
                      HelpNavigator.Topic, _
                      sHelpKeywords)
    End Sub

    ''' <summary>
    ''' One handler serves both numeric inputs and picks the target by TabIndex: 1 is the left
    ''' margin and 2 is the top margin. Changing these tab indexes breaks that mapping.
    ''' </summary>
    Private Sub MixedControls_ValueChanged(ByVal sender As Object, _
                       ByVal e As System.EventArgs) Handles Number1.ValueChanged, _
                       Number2.ValueChanged

        'sender.tabindexで選択されたコントロールが特定される
        Select Case sender.tabindex
            Case 1
                LeftMargin = Number1.Value
            Case 2
                TopMargin = Number2.Value
        End Select

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim selectedFont As Font

        ' FontDialogオブジェクトが選択された場合（OKボタンが選択された場合）
        If FontDialog1.ShowDialog() = DialogResult.OK Then

            '選択されたフォント
            selectedFont = FontDialog1.Font

            ' Only the font name is taken; the size and style chosen in the dialog are ignored.
            ' The name takes effect at once, and Button1 undoes it.
            Edit3.Text = selectedFont.Name

            If selectedFont.Name <> PrintFontName Then
                PrintFontName = selectedFont.Name
            End If

        End If

    End Sub

    Private Sub Combo4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo4.SelectedIndexChanged
        Dim iPrintFontSize As Integer

        ' The selected list text is converted to an integer, for example "12" becomes 12.
        iPrintFontSize = CInt(Combo4.Text)
        If iPrintFontSize <> PrintFontSize Then
            PrintFontSize = iPrintFontSize
        End If
    End Sub

    Private Sub Combo5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo5.SelectedIndexChanged
        Dim iPrintFontBold As Integer

        ' For example, choosing "する" (index 1) stores 2.
        iPrintFontBold = Combo5.SelectedIndex + 1

        If iPrintFontBold <> PrintFontBold Then
            PrintFontBold = iPrintFontBold
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        '既定値に戻す
        Dim iAns As Integer

        iAns = MsgBox("設定値を既定値に戻します。", _
                      MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, _
                      "既定値")
        ' The defaults are written only to the module settings and controls here; they are saved
        ' only if Button2 is pressed later.
        If iAns = MsgBoxResult.Ok Then

            'デフォルト値
            LeftMargin = 0
            TopMargin = 0
            PrintFontName = "ＭＳ 明朝"
            PrintFontSize = 10
            PrintFontBold = 1
            Number1.Value = LeftMargin
            Number2.Value = TopMargin
            Edit3.Text = PrintFontName
            Combo4.Text = PrintFontSize
            Combo5.SelectedIndex = PrintFontBold - 1

        End If
    End Sub

    ''' <summary>
    ''' Returns True only when all five settings still equal the backup taken at load, and False as
    ''' soon as any of them differs.
    ''' </summary>
    Private Function CheckSystemChange() As Boolean
        Dim Change As Boolean = True

        If (wLeftMargin <> LeftMargin) Or _
           (wTopMargin <> TopMargin) Or _
           (wPrintFontName <> PrintFontName) Or _
           (wPrintFontSize <> PrintFontSize) Or _
           (wPrintFontBold <> PrintFontBold) _
           Then

            Change = False

        End If

        Return Change
    End Function
End Class
