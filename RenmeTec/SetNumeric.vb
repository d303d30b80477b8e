''' <summary>
''' A dialog edits shared settings for decimal places (four values) and rounding method (two
''' values), and rebuilds the display formats and rounding coefficients derived from them. On load
''' it copies the shared arrays into private snapshots, fills the combos and shows the current
''' values. Each change in a control is written straight back into the shared arrays. Confirm calls
''' SysSave only when something differs from the snapshot. Cancel copies the snapshot back. Both
''' then call SetNumFormat, so the derived formats and coefficients always follow the final digit
''' counts.
''' </summary>
Public Class SetNumeric

    Private wNumberDigits(3) As Integer
    Private wNumericRound(1) As String
    '-------------------------------------------------------------------------------
    '　処理概要：　フォームロード時の処理
    '　引　数　：　なし
    '　戻り値　：　なし
    '-------------------------------------------------------------------------------
    Private Sub SetNumeric_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
                                                        Handles MyBase.Load
        ' The form stays hidden with a wait cursor while controls are filled and positioned; it is
        ' shown again at the end of this handler.
        Me.Visible = False
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' フォーカスセット時エンターキーでのフォーカス移動を有効にする
        Me.Number1.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Me.Number2.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Me.Number3.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Me.Combo4.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Me.Number5.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Me.Combo6.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)

        ' キャプションの表示：　SetNumeric.frmの場合
        ToolTip1.SetToolTip(Button1, "キャンセルして前の画面に戻る")
        ToolTip1.SetToolTip(Button2, "設定値を確定して前の画面に戻る")
        ToolTip1.SetToolTip(Button3, "ヘルプ画面の表示")
        ToolTip1.SetToolTip(Button4, "設定値を既定値に戻す")
        ' The snapshot is taken before DispSetNumeric touches any control. This matters because
        ' the change handlers write straight into the shared arrays. Cancel restores from this
        ' snapshot and CheckSystemChange compares against it.
        For i As Integer = 0 To 3
            wNumberDigits(i) = NumberDigits(i)
        Next i
        For i As Integer = 0 To 1
            wNumericRound(i) = NumericRound(i)
        Next i

        ' Both combos get the same three labels in the same order. They are added before
        ' DispSetNumeric sets Combo4.Text and Combo6.Text, so a stored rounding label can match an
        ' existing item.
        Dim strData As String = "切り上げ"
        Combo4.Items.Add(strData)
        Combo6.Items.Add(strData)
        strData = "切り捨て"
        Combo4.Items.Add(strData)
        Combo6.Items.Add(strData)
        strData = "四捨五入"
        Combo4.Items.Add(strData)
        Combo6.Items.Add(strData)
        ' 既定の項目データを画面に表示
        DispSetNumeric()
        Me.Text = "数値項目の小数部桁数と丸め方"
        ' カレントポジションを設定
        Me.Location = New System.Drawing.Point(CurrentPositionX, CurrentPositionY)

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Me.Visible = True
    End Sub

    '-------------------------------------------------------------------------------
    '　処理概要：　[ 確定 ] ボタン押下時の処理
    '　引　数　：　なし
    '　戻り値　：　なし
    '-------------------------------------------------------------------------------
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' CheckSystemChange returns True when every value still equals the snapshot, so SysSave
        ' runs only after a real change. SetNumFormat runs in both cases.
        Dim blnChangeFlg As Boolean = CheckSystemChange()
        If blnChangeFlg = False Then
            SysSave()                                   '環境設定のセーブ
        End If
        SetNumFormat()
        Me.Close()
    End Sub

    '-------------------------------------------------------------------------------
    '　処理概要：　[ 中止 ] ボタン押下時の処理
    '　引　数　：　なし
    '　戻り値　：　なし
    '-------------------------------------------------------------------------------
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Edits were already written into the shared arrays as they happened, so cancelling copies
        ' the snapshot back. SetNumFormat then rebuilds the formats and coefficients from the
        ' restored digits.
        For i As Integer = 0 To 3
            NumberDigits(i) = wNumberDigits(i)
        Next i
        For i As Integer = 0 To 1
            NumericRound(i) = wNumericRound(i)
        Next i
        SetNumFormat()
        Me.Close()
    End Sub

    '-------------------------------------------------------------------------------
    '　処理概要：　[ ヘルプ ] ボタン押下時の処理
    '　引　数　：　なし
    '　戻り値　：　なし
    '-------------------------------------------------------------------------------
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' A new, unparented Control serves as the help parent. The page opened is a topic path
        ' inside HelpProvider1's help namespace.
        Dim ctl As Control
        ctl = New Control
        System.Windows.Forms.Help.ShowHelp(ctl, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\SetNumeric.html")
    End Sub

    '-------------------------------------------------------------------------------
    '　処理概要：　[ 既定値 ] ボタン押下時の処理
    '　引　数　：　なし
    '　戻り値　：　なし
    '-------------------------------------------------------------------------------
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' 面積、容積率、建ぺい率の小数点以下を各々既定値にする
        NumberDigits(0) = 3
        NumberDigits(1) = 2
        NumberDigits(2) = 2
        NumberDigits(3) = 2
        ' With the default of 2 digits, ROUNDKEISUP becomes 10^2 = 100 and ROUNDKEISUM becomes
        ' 1/10^3*9 = 0.009. The format strings are not rebuilt here; the SetNumFormat call in
        ' Button1 or Button2 does that when the form closes.
        ROUNDKEISUP(0) = 10 ^ NumberDigits(2)
        ROUNDKEISUP(1) = 10 ^ NumberDigits(3)
        ROUNDKEISUM(0) = 1 / 10 ^ (NumberDigits(2) + 1) * 9
        ROUNDKEISUM(1) = 1 / 10 ^ (NumberDigits(3) + 1) * 9
        NumericRound(0) = "切り上げ"
        NumericRound(1) = "切り上げ"
        ' 既定の項目データを画面に表示
        DispSetNumeric()
    End Sub

    '-------------------------------------------------------------------------------
    '　処理概要：　NumberBox の ValeuChanged イベントの処理
    '　引　数　：　なし
    '　戻り値　：　なし
    '-------------------------------------------------------------------------------
    Private Sub MixedControls_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles Number1.ValueChanged, Number2.ValueChanged, Number3.ValueChanged, _
                        Number5.ValueChanged
        Dim intNum As Integer
        Dim wMaxDigits As String = "00000000"

        ' The TabIndex picks the setting: 1, 2, 3 and 5 map to NumberDigits 0 to 3. Renumbering the
        ' tab order breaks this mapping. The property is read late-bound from sender.
        intNum = CInt(sender.tabindex)
        ' Cases 1 and 2 rebuild only the format strings. Cases 3 and 5 also refresh a label and
        ' the rounding coefficients for ROUNDKEISUP and ROUNDKEISUM indexes 0 and 1. Any other
        ' TabIndex changes nothing.
        Select Case intNum
            Case 1
                NumberDigits(0) = CInt(Number1.Value)
                NumericFmt(0) = "{0:n" & CStr(NumberDigits(0)) + "}"
                NumericFmtLen(0) = Len(NumericFmt(0))
                NumberFmt(0) = "###,###,##0"
                If NumberDigits(0) > 0 Then
                    ' wMaxDigits has 8 zeros and the boxes allow 0 to 5, so Left never runs short.
                    ' For 2 digits this gives "###,###,##0.00" and NumericFmt "{0:n2}", length 6.
                    NumberFmt(0) += "." + Strings.Left(wMaxDigits, NumberDigits(0))
                End If
            Case 2
                NumberDigits(1) = CInt(Number2.Value)
                NumericFmt(1) = "{0:n" & CStr(NumberDigits(1)) + "}"
                NumericFmtLen(1) = Len(NumericFmt(1))
                NumberFmt(1) = "###,###,##0"
                If NumberDigits(1) > 0 Then
                    NumberFmt(1) += "." + Strings.Left(wMaxDigits, NumberDigits(1))
                End If
            Case 3
                NumberDigits(2) = CInt(Number3.Value)
                NumericFmt(2) = "{0:n" & CStr(NumberDigits(2)) + "}"
                NumericFmtLen(2) = Len(NumericFmt(2))
                NumberFmt(2) = "###,###,##0"
                If NumberDigits(2) > 0 Then
                    NumberFmt(2) += "." + Strings.Left(wMaxDigits, NumberDigits(2))
                End If
                ' The label shows the decimal position one past the kept digits, so 2 digits
                ' displays "3".
                Label521.Text = CStr(NumberDigits(2) + 1)
                ' For 2 digits this gives 100 and 0.001*9 = 0.009. For 0 digits it gives 1 and
                ' 0.09.
                ROUNDKEISUP(0) = 10 ^ NumberDigits(2)
                ROUNDKEISUM(0) = 1 / 10 ^ (NumberDigits(2) + 1) * 9
            Case 5
                NumberDigits(3) = CInt(Number5.Value)
                NumericFmt(3) = "{0:n" & CStr(NumberDigits(3)) + "}"
                NumericFmtLen(3) = Len(NumericFmt(3))
                NumberFmt(3) = "###,###,##0"
                If NumberDigits(3) > 0 Then
                    NumberFmt(3) += "." + Strings.Left(wMaxDigits, NumberDigits(3))
                End If
                Label522.Text = CStr(NumberDigits(3) + 1)
                ROUNDKEISUP(1) = 10 ^ NumberDigits(3)
                ROUNDKEISUM(1) = 1 / 10 ^ (NumberDigits(3) + 1) * 9
        End Select
    End Sub

    '-------------------------------------------------------------------------------
    '　処理概要：　Combo の SelectedIndexChanged イベントの処理
    '　引　数　：　なし
    '　戻り値　：　なし
    '-------------------------------------------------------------------------------
    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
               Handles Combo4.SelectedIndexChanged, Combo6.SelectedIndexChanged
        Dim intNum As Integer
        ' Like the numeric handler, this depends on tab order: TabIndex 4 and 6 pick NumericRound
        ' 0 and 1. The stored value is the combo's displayed label text, not its index.
        intNum = CInt(sender.tabindex)
        Select Case intNum
            Case 4
                NumericRound(0) = Combo4.Text
            Case 6
                NumericRound(1) = Combo6.Text
        End Select
    End Sub
    ''' <summary>
    ''' Pushes the shared values into the controls. It is used at load and after the defaults are
    ''' applied.
    ''' </summary>
    Private Sub DispSetNumeric()
        Number1.Value = NumberDigits(0)
        Number2.Value = NumberDigits(1)
        Number3.Value = NumberDigits(2)
        Number5.Value = NumberDigits(3)
        Combo4.Text = NumericRound(0)
        Combo6.Text = NumericRound(1)
    End Sub
    ''' <summary>
    ''' True means every digit count and rounding label equals the snapshot. The first difference
    ''' found returns False. A digit mismatch skips the rounding comparison entirely.
    ''' </summary>
    Private Function CheckSystemChange() As Boolean
        Dim i As Integer
        CheckSystemChange = True
        For i = 0 To 3
            If NumberDigits(i) <> wNumberDigits(i) Then
                CheckSystemChange = False
                Exit Function
            End If
        Next i
        For i = 0 To 1
            If NumericRound(i) <> wNumericRound(i) Then
                CheckSystemChange = False
                Exit For
            End If
        Next i
    End Function
    ''' <summary>
    ''' Rebuilds every format from NumberDigits. Only indexes 2 and 3 get rounding coefficients.
    ''' </summary>
    Private Sub SetNumFormat()
        ' The steps repeat the per-index logic of MixedControls_ValueChanged, so a change to one
        ' must be mirrored in the other.
        Dim wMaxDigits As String = "00000000"
        NumericFmt(0) = "{0:n" & CStr(NumberDigits(0)) + "}"
        NumericFmtLen(0) = Len(NumericFmt(0))
        NumberFmt(0) = "###,###,##0"
        If NumberDigits(0) > 0 Then
            NumberFmt(0) += "." + Strings.Left(wMaxDigits, NumberDigits(0))
        End If
        NumericFmt(1) = "{0:n" & CStr(NumberDigits(1)) + "}"
        NumericFmtLen(1) = Len(NumericFmt(1))
        NumberFmt(1) = "###,###,##0"
        If NumberDigits(1) > 0 Then
            NumberFmt(1) += "." + Strings.Left(wMaxDigits, NumberDigits(1))
        End If
        NumericFmt(2) = "{0:n" & CStr(NumberDigits(2)) + "}"
        NumericFmtLen(2) = Len(NumericFmt(2))
        NumberFmt(2) = "###,###,##0"
        If NumberDigits(2) > 0 Then
            NumberFmt(2) += "." + Strings.Left(wMaxDigits, NumberDigits(2))
        End If
        ' Index 2's digits drive coefficient index 0 and index 3's digits drive index 1. For
        ' example, 3 digits gives 1000 and 0.0001*9 = 0.0009.
        ROUNDKEISUP(0) = 10 ^ NumberDigits(2)
        ROUNDKEISUM(0) = 1 / 10 ^ (NumberDigits(2) + 1) * 9
        NumericFmt(3) = "{0:n" & CStr(NumberDigits(3)) + "}"
        NumericFmtLen(3) = Len(NumericFmt(3))
        NumberFmt(3) = "###,###,##0"
        If NumberDigits(3) > 0 Then
            NumberFmt(3) += "." + Strings.Left(wMaxDigits, NumberDigits(3))
        End If
        ROUNDKEISUP(1) = 10 ^ NumberDigits(3)
        ROUNDKEISUM(1) = 1 / 10 ^ (NumberDigits(3) + 1) * 9
    End Sub
End Class
