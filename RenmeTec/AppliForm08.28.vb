' Holds the form's helper routines for reading rows from three data views, mirroring a number into
' exclusive or bit-flag check boxes, filling prefecture and address fields from a postal code
' table, and moving focus when Enter is pressed in its input groups. SetCheckBox02 keeps a
' seven-bit flag state as a decimal number in Label306.Text and hands every new value to
' SetCheckBox02Sub to redraw check boxes 361 to 367. The postal code handler and the four Enter
' handlers each tell their controls apart by the sender's TabIndex. The other handlers only set
' visibility or append text, and ClearDispFlag resets the shared DispFlag array.
Partial Public Class AppliForm08
    Inherits System.Windows.Forms.Form
#Region " Windows フォーム デザイナで生成されたコード "

#End Region

    ''' <summary>
    ''' Returns the value at row index rn and column itm of DataView34 as a String, or "" when the
    ''' cell holds DBNull, so callers can assign the result to a text property without a null check.
    ''' Any other value is converted to String implicitly, and a row index outside the view throws.
    ''' </summary>
    Private Function ReadDataView34(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView34.Item(rn).Item(itm)) Then Return ""
        Return DataView34.Item(rn).Item(itm)
    End Function
    ''' <summary>
    ''' Does the same as ReadDataView34 but reads from DataView34_1, with an empty string for
    ''' DBNull.
    ''' </summary>
    Private Function ReadDataView34_1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView34_1.Item(rn).Item(itm)) Then Return ""
        Return DataView34_1.Item(rn).Item(itm)
    End Function
    ''' <summary>
    ''' Does the same as ReadDataView34 but reads from DataView34_2, with an empty string for
    ''' DBNull.
    ''' </summary>
    Private Function ReadDataView34_2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView34_2.Item(rn).Item(itm)) Then Return ""
        Return DataView34_2.Item(rn).Item(itm)
    End Function
    ''' <summary>
    ''' Makes CheckBox109 to CheckBox113 act as one exclusive choice by clearing all five and then
    ''' ticking the one that matches n.
    ''' </summary>
    Private Sub SetCheckBox01(ByVal n As Integer)
        CheckBox109.Checked = False
        CheckBox110.Checked = False
        CheckBox111.Checked = False
        CheckBox112.Checked = False
        CheckBox113.Checked = False
        ' Only 1 to 5 are matched, so n = 0 or any other value leaves all five boxes unticked.
        Select Case n
            Case 1
                CheckBox109.Checked = True
            Case 2
                CheckBox110.Checked = True
            Case 3
                CheckBox111.Checked = True
            Case 4
                CheckBox112.Checked = True
            Case 5
                CheckBox113.Checked = True
        End Select
    End Sub
    ''' <summary>
    ''' Toggles one flag in the seven-bit state stored in Label306.Text, writes the new number back
    ''' and refreshes the check boxes. Bit 6 is an exclusive choice against bits 0 to 5: setting it
    ''' clears the other six bits, and setting any of the others clears it.
    ''' </summary>
    Private Sub SetCheckBox02(ByVal n As Integer)
        Dim flg(6) As Integer, i As Integer, j As Integer, k As Integer
        ' An empty label counts as state 0, and any other text is converted implicitly to an
        ' Integer.
        If Label306.Text = "" Then
            j = 0
        Else
            j = Label306.Text
        End If
        ' Splits j into its low seven bits, with flg(0) as the lowest. For example, j = 21 gives
        ' flg(0) = 1, flg(2) = 1 and flg(4) = 1, and all other flags are 0.
        For i = 0 To 6
            k = j >> i
            flg(i) = k And &H1
        Next
        ' Each case n maps to bit 7 - n, so n = 1 toggles bit 6 and n = 7 toggles bit 0. A value
        ' of n outside 1 to 7 changes no flag.
        Select Case n
            Case 1
                ' If bit 6 is already set, a second press only clears it. Otherwise it is set and
                ' bits 0 to 5 are wiped, so state 21 becomes 64.
                If flg(6) = 1 Then
                    flg(6) = 0
                Else
                    flg(6) = 1
                    For i = 0 To 5
                        flg(i) = 0
                    Next
                End If
            ' Cases 2 to 7 follow the same rule. If the bit is set, it is cleared. If it is clear,
            ' it is set and bit 6 is cleared, so from state 64 case 3 gives 16.
            Case 2
                If flg(5) = 1 Then
                    flg(5) = 0
                Else
                    flg(5) = 1
                    flg(6) = 0
                End If
            Case 3
                If flg(4) = 1 Then
                    flg(4) = 0
                Else
                    flg(4) = 1
                    flg(6) = 0
                End If
            Case 4
                If flg(3) = 1 Then
                    flg(3) = 0
                Else
                    flg(3) = 1
                    flg(6) = 0
                End If
            Case 5
                If flg(2) = 1 Then
                    flg(2) = 0
                Else
                    flg(2) = 1
                    flg(6) = 0
                End If
            Case 6
                If flg(1) = 1 Then
                    flg(1) = 0
                Else
                    flg(1) = 1
                    flg(6) = 0
                End If
            Case 7
                If flg(0) = 1 Then
                    flg(0) = 0
                Else
                    flg(0) = 1
                    flg(6) = 0
                End If
        End Select
        ' Rebuilds the number from the seven flags, so any bits above bit 6 in the old label text
        ' are dropped. For example, a label of 130 (128 + 2) with n = 1 gives 64.
        j = flg(6) * 64 + flg(5) * 32 + flg(4) * 16 + flg(3) * 8 + flg(2) * 4 + flg(1) * 2 + flg(0)
        ' The label is the only place the state lives between calls, so it must be written before
        ' the next toggle reads it back.
        Label306.Text = j
        SetCheckBox02Sub(j)
    End Sub
    ''' <summary>
    ''' Sets CheckBox361 to CheckBox367 from the seven-bit value n. It first clears all seven, so a
    ''' bit that is now 0 also unticks its box.
    ''' </summary>
    Private Sub SetCheckBox02Sub(ByVal n As Integer)
        Dim i As Integer, j As Integer, flg(6) As Integer
        CheckBox361.Checked = False
        CheckBox362.Checked = False
        CheckBox363.Checked = False
        CheckBox364.Checked = False
        CheckBox365.Checked = False
        CheckBox366.Checked = False
        CheckBox367.Checked = False
        ' Uses the same bit split as SetCheckBox02. Bits above bit 6 in n are ignored.
        For i = 0 To 6
            j = n >> i
            flg(i) = j And &H1
        Next
        ' Bit 6 drives CheckBox361 and bit 0 drives CheckBox367, so pressing case n in
        ' SetCheckBox02 shows on CheckBox 360 + n. For example, state 18 (bits 4 and 1) ticks
        ' CheckBox363 and CheckBox366.
        If flg(6) = 1 Then CheckBox361.Checked = True
        If flg(5) = 1 Then CheckBox362.Checked = True
        If flg(4) = 1 Then CheckBox363.Checked = True
        If flg(3) = 1 Then CheckBox364.Checked = True
        If flg(2) = 1 Then CheckBox365.Checked = True
        If flg(1) = 1 Then CheckBox366.Checked = True
        If flg(0) = 1 Then CheckBox367.Checked = True
    End Sub

    ''' <summary>
    ''' Hides the name, facility and address selection lists and the two other list boxes, and shows
    ''' the sync button, which returns the form to plain entry mode.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ListBox1101.Visible = False '顧客名カナ選択
        ListBox2201.Visible = False '施設名称選択
        ListBox2211.Visible = False '個人名カナ選択
        ListBox2231.Visible = False '施設住所選択
        ListBox2241.Visible = False '施設名称分割選択
        Button2316.Visible = True   '同期ボタン
        ListBox1301.Visible = False
        ListBox1305.Visible = False
        '個人テキストボックスはクリアしない
    End Sub

    ''' <summary>
    ''' Appends each reading the Furigana component reports to TextBox2002 rather than replacing it,
    ''' so successive results build up the reading text.
    ''' </summary>
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString
        TextBox2002.Text += e.ReadString
    End Sub

    ''' <summary>
    ''' Shared Leave handler for the fifteen postal code mask controls. Each postal code box with
    ''' TabIndex N fills ComboBox N+1 with the prefecture and TextBox N+2 with the address from the
    ''' postal code table.
    ''' </summary>
    Private Sub MixedControl_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mask2066.Leave, Mask2053.Leave, Mask2040.Leave, Mask2159.Leave, Mask2027.Leave, Mask2015.Leave, Mask2003.Leave, Mask2118.Leave, Mask2105.Leave, Mask2092.Leave, Mask2149.Leave, Mask2141.Leave, Mask2133.Leave, Mask2079.Leave, Mask2125.Leave
        ' Any runtime error in the lookup jumps to noData and leaves the handler silently. That
        ' includes dereferencing the Nothing that Rows.Find returns for an unknown code, so an
        ' unknown code changes no field.
        On Error GoTo noData
        'Leave イベントで、住所検索を行います
        Dim ssv As String
        Dim id As Integer
        Dim dr As DataRow

        ' The case is chosen by the sender's TabIndex through a late-bound call, so each mask's
        ' TabIndex must equal the number used in its case.
        id = sender.tabindex
        Select Case id
            Case 2003
                ' The lookup runs only when the address box is still empty and the mask text is
                ' exactly eight characters long, so an address the user has already typed is never
                ' overwritten.
                If TextBox2005.TextLength = 0 And Mask2003.TextLength = 8 Then
                    ssv = Mask2003.Value
                    ' Rows.Find searches on the table's primary key, so the mask's Value must
                    ' match that key exactly.
                    dr = dsMail.郵便番号テーブル.Rows.Find(ssv)
                    ' Prefecture and address are checked for DBNull separately, so a row with only
                    ' one of them filled still sets that one field.
                    If IsDBNull(dr("都道府県")) = False Then
                        ssv = dr("都道府県")
                        ComboBox2004.Text = ssv
                    End If
                    If IsDBNull(dr("住所")) = False Then
                        ssv = dr("住所")
                        TextBox2005.Text = ssv
                    End If
                End If
            ' This case and every case after it repeat the 2003 pattern, with only the mask,
            ' ComboBox N+1 and TextBox N+2 changing.
            Case 2015
                If TextBox2017.TextLength = 0 And Mask2015.TextLength = 8 Then
                    ssv = Mask2015.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(ssv)
                    If IsDBNull(dr("都道府県")) = False Then
                        ssv = dr("都道府県")
                        ComboBox2016.Text = ssv
                    End If
                    If IsDBNull(dr("住所")) = False Then
                        ssv = dr("住所")
                        TextBox2017.Text = ssv
                    End If
                End If
            Case 2027
                If TextBox2029.TextLength = 0 And Mask2027.TextLength = 8 Then
                    ssv = Mask2027.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(ssv)
                    If IsDBNull(dr("都道府県")) = False Then
                        ssv = dr("都道府県")
                        ComboBox2028.Text = ssv
                    End If
                    If IsDBNull(dr("住所")) = False Then
                        ssv = dr("住所")
                        TextBox2029.Text = ssv
                    End If
                End If
            Case 2040
                If TextBox2042.TextLength = 0 And Mask2040.TextLength = 8 Then
                    ssv = Mask2040.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(ssv)
                    If IsDBNull(dr("都道府県")) = False Then
                        ssv = dr("都道府県")
                        ComboBox2041.Text = ssv
                    End If
                    If IsDBNull(dr("住所")) = False Then
                        ssv = dr("住所")
                        TextBox2042.Text = ssv
                    End If
                End If
            Case 2053
                If TextBox2055.TextLength = 0 And Mask2053.TextLength = 8 Then
                    ssv = Mask2053.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(ssv)
                    If IsDBNull(dr("都道府県")) = False Then
                        ssv = dr("都道府県")
                        ComboBox2054.Text = ssv
                    End If
                    If IsDBNull(dr("住所")) = False Then
                        ssv = dr("住所")
                        TextBox2055.Text = ssv
                    End If
                End If
            Case 2066
                If TextBox2068.TextLength = 0 And Mask2066.TextLength = 8 Then
                    ssv = Mask2066.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(ssv)
                    If IsDBNull(dr("都道府県")) = False Then
                        ssv = dr("都道府県")
                        ComboBox2067.Text = ssv
                    End If
                    If IsDBNull(dr("住所")) = False Then
                        ssv = dr("住所")
                        TextBox2068.Text = ssv
                    End If
                End If
            Case 2079
                If TextBox2081.TextLength = 0 And Mask2079.TextLength = 8 Then
                    ssv = Mask2079.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(ssv)
                    If IsDBNull(dr("都道府県")) = False Then
                        ssv = dr("都道府県")
                        ComboBox2080.Text = ssv
                    End If
                    If IsDBNull(dr("住所")) = False Then
                        ssv = dr("住所")
                        TextBox2081.Text = ssv
                    End If
                End If
            Case 2092
                If TextBox2094.TextLength = 0 And Mask2092.TextLength = 8 Then
                    ssv = Mask2092.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(ssv)
                    If IsDBNull(dr("都道府県")) = False Then
                        ssv = dr("都道府県")
                        ComboBox2093.Text = ssv
                    End If
                    If IsDBNull(dr("住所")) = False Then
                        ssv = dr("住所")
                        TextBox2094.Text = ssv
                    End If
                End If
            Case 2105
                If TextBox2107.TextLength = 0 And Mask2105.TextLength = 8 Then
                    ssv = Mask2105.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(ssv)
                    If IsDBNull(dr("都道府県")) = False Then
                        ssv = dr("都道府県")
                        ComboBox2106.Text = ssv
                    End If
                    If IsDBNull(dr("住所")) = False Then
                        ssv = dr("住所")
                        TextBox2107.Text = ssv
                    End If
                End If
            Case 2118
                If TextBox2120.TextLength = 0 And Mask2118.TextLength = 8 Then
                    ssv = Mask2118.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(ssv)
                    If IsDBNull(dr("都道府県")) = False Then
                        ssv = dr("都道府県")
                        ComboBox2119.Text = ssv
                    End If
                    If IsDBNull(dr("住所")) = False Then
                        ssv = dr("住所")
                        TextBox2120.Text = ssv
                    End If
                End If
            Case 2125
                If TextBox2127.TextLength = 0 And Mask2125.TextLength = 8 Then
                    ssv = Mask2125.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(ssv)
                    If IsDBNull(dr("都道府県")) = False Then
                        ssv = dr("都道府県")
                        ComboBox2126.Text = ssv
                    End If
                    If IsDBNull(dr("住所")) = False Then
                        ssv = dr("住所")
                        TextBox2127.Text = ssv
                    End If
                End If
            Case 2133
                If TextBox2135.TextLength = 0 And Mask2133.TextLength = 8 Then
                    ssv = Mask2133.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(ssv)
                    If IsDBNull(dr("都道府県")) = False Then
                        ssv = dr("都道府県")
                        ComboBox2134.Text = ssv
                    End If
                    If IsDBNull(dr("住所")) = False Then
                        ssv = dr("住所")
                        TextBox2135.Text = ssv
                    End If
                End If
            Case 2141
                If TextBox2143.TextLength = 0 And Mask2141.TextLength = 8 Then
                    ssv = Mask2141.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(ssv)
                    If IsDBNull(dr("都道府県")) = False Then
                        ssv = dr("都道府県")
                        ComboBox2142.Text = ssv
                    End If
                    If IsDBNull(dr("住所")) = False Then
                        ssv = dr("住所")
                        TextBox2143.Text = ssv
                    End If
                End If
            Case 2149
                If TextBox2151.TextLength = 0 And Mask2149.TextLength = 8 Then
                    ssv = Mask2149.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(ssv)
                    If IsDBNull(dr("都道府県")) = False Then
                        ssv = dr("都道府県")
                        ComboBox2150.Text = ssv
                    End If
                    If IsDBNull(dr("住所")) = False Then
                        ssv = dr("住所")
                        TextBox2151.Text = ssv
                    End If
                End If
            ' This is the last postal code group. Here Mask2159 fills ComboBox2160 and
            ' TextBox2161.
            Case 2159
                If TextBox2161.TextLength = 0 And Mask2159.TextLength = 8 Then
                    ssv = Mask2159.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(ssv)
                    If IsDBNull(dr("都道府県")) = False Then
                        ssv = dr("都道府県")
                        ComboBox2160.Text = ssv
                    End If
                    If IsDBNull(dr("住所")) = False Then
                        ssv = dr("住所")
                        TextBox2161.Text = ssv
                    End If
                End If
        End Select
        ' Leaves before the noData label so that a successful lookup does not fall into the error
        ' exit.
        Exit Sub

' The error target does nothing. Fields already assigned before the error keep their new values.
noData:

    End Sub


    ''' <summary>
    ''' Resets entries 0 to 26 of DispFlag to 0. The array must have at least 27 elements, or the
    ''' loop throws.
    ''' </summary>
    Private Sub ClearDispFlag()
        Dim i As Integer
        For i = 0 To 26
            DispFlag(i) = 0
        Next
    End Sub

    ''' <summary>
    ''' Turns Enter into forward navigation across the TextBox101 to TextBox108 group. The control
    ''' whose TabIndex is 108 wraps back to TextBox101.
    ''' </summary>
    Private Sub MixedControl_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox101.KeyPress, TextBox105.KeyPress, TextBox104.KeyPress, TextBox103.KeyPress, TextBox102.KeyPress, TextBox108.KeyPress, TextBox106.KeyPress, TextBox107.KeyPress
        '「個人プロフィール」の入力中に Enter を押した時の処理
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            ' Marking the key handled stops the text box from processing the Enter character
            ' itself.
            e.Handled = True
            Dim id As Integer
            id = sender.tabindex
            If id = 108 Then
                TextBox101.Focus()
            Else
                ' The arguments move forward in tab order, stop only on tab-stop controls, include
                ' nested containers and wrap at the end of the form.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the same Enter navigation to the many text and combo boxes in the 2000-series group.
    ''' The control whose TabIndex is 2163 wraps focus to Edit2001 instead of moving forward.
    ''' </summary>
    Private Sub MixedControl_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2068.KeyPress, TextBox2064.KeyPress, TextBox2061.KeyPress, TextBox2060.KeyPress, TextBox2065.KeyPress, ComboBox2063.KeyPress, ComboBox2059.KeyPress, ComboBox2062.KeyPress, TextBox2070.KeyPress, ComboBox2058.KeyPress, TextBox2069.KeyPress, ComboBox2067.KeyPress, TextBox2055.KeyPress, TextBox2051.KeyPress, TextBox2048.KeyPress, TextBox2047.KeyPress, TextBox2052.KeyPress, ComboBox2050.KeyPress, ComboBox2046.KeyPress, ComboBox2049.KeyPress, TextBox2057.KeyPress, ComboBox2045.KeyPress, TextBox2056.KeyPress, ComboBox2054.KeyPress, TextBox2031.KeyPress, TextBox2162.KeyPress, TextBox2158.KeyPress, TextBox2030.KeyPress, TextBox2026.KeyPress, TextBox2022.KeyPress, TextBox2018.KeyPress, TextBox2014.KeyPress, TextBox2010.KeyPress, TextBox2006.KeyPress, ComboBox2156.KeyPress, ComboBox2024.KeyPress, ComboBox2012.KeyPress, ComboBox2020.KeyPress, ComboBox2008.KeyPress, ComboBox2023.KeyPress, ComboBox2011.KeyPress, ComboBox2019.KeyPress, ComboBox2007.KeyPress, ComboBox2160.KeyPress, ComboBox2028.KeyPress, ComboBox2016.KeyPress, ComboBox2004.KeyPress, TextBox2163.KeyPress, TextBox2161.KeyPress, TextBox2157.KeyPress, TextBox2155.KeyPress, TextBox2029.KeyPress, TextBox2025.KeyPress, TextBox2021.KeyPress, TextBox2017.KeyPress, TextBox2013.KeyPress, TextBox2009.KeyPress, TextBox2005.KeyPress, TextBox2002.KeyPress, TextBox2042.KeyPress, TextBox2038.KeyPress, TextBox2035.KeyPress, TextBox2034.KeyPress, TextBox2039.KeyPress, ComboBox2037.KeyPress, ComboBox2033.KeyPress, ComboBox2036.KeyPress, TextBox2044.KeyPress, ComboBox2032.KeyPress, TextBox2043.KeyPress, ComboBox2041.KeyPress, TextBox2122.KeyPress, TextBox2121.KeyPress, TextBox2117.KeyPress, TextBox2113.KeyPress, ComboBox2115.KeyPress, ComboBox2111.KeyPress, ComboBox2114.KeyPress, ComboBox2110.KeyPress, ComboBox2119.KeyPress, TextBox2120.KeyPress, TextBox2116.KeyPress, TextBox2112.KeyPress, TextBox2109.KeyPress, TextBox2108.KeyPress, TextBox2104.KeyPress, TextBox2100.KeyPress, ComboBox2102.KeyPress, ComboBox2098.KeyPress, ComboBox2101.KeyPress, ComboBox2097.KeyPress, ComboBox2106.KeyPress, TextBox2107.KeyPress, TextBox2103.KeyPress, TextBox2099.KeyPress, TextBox2096.KeyPress, TextBox2095.KeyPress, TextBox2091.KeyPress, TextBox2087.KeyPress, ComboBox2089.KeyPress, ComboBox2085.KeyPress, ComboBox2088.KeyPress, ComboBox2084.KeyPress, ComboBox2093.KeyPress, TextBox2094.KeyPress, TextBox2090.KeyPress, TextBox2086.KeyPress, TextBox2083.KeyPress, TextBox2154.KeyPress, TextBox2152.KeyPress, ComboBox2150.KeyPress, TextBox2151.KeyPress, TextBox2148.KeyPress, TextBox2147.KeyPress, TextBox2153.KeyPress, TextBox2146.KeyPress, TextBox2144.KeyPress, ComboBox2142.KeyPress, TextBox2143.KeyPress, TextBox2140.KeyPress, TextBox2139.KeyPress, TextBox2145.KeyPress, TextBox2138.KeyPress, TextBox2136.KeyPress, ComboBox2134.KeyPress, TextBox2135.KeyPress, TextBox2132.KeyPress, TextBox2131.KeyPress, TextBox2137.KeyPress, TextBox2130.KeyPress, TextBox2082.KeyPress, TextBox2078.KeyPress, TextBox2074.KeyPress, TextBox2128.KeyPress, ComboBox2076.KeyPress, ComboBox2072.KeyPress, ComboBox2075.KeyPress, ComboBox2071.KeyPress, ComboBox2080.KeyPress, ComboBox2126.KeyPress, TextBox2081.KeyPress, TextBox2077.KeyPress, TextBox2073.KeyPress, TextBox2127.KeyPress, TextBox2124.KeyPress, TextBox2123.KeyPress, TextBox2129.KeyPress
        '「個人プロフィール」の入力中に Enter を押した時の処理
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
            Dim id As Integer
            id = sender.tabindex
            ' Only TabIndex 2163 is treated as the end of this group. Every other control in it
            ' steps forward with SelectNextControl.
            If id = 2163 Then
                Edit2001.Focus()
            Else
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the Enter navigation to the 300-series text and combo boxes. TabIndex 336 wraps back
    ''' to ComboBox301.
    ''' </summary>
    Private Sub MixedControl_KeyPress3(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox304.KeyPress, TextBox302.KeyPress, ComboBox301.KeyPress, ComboBox303.KeyPress, TextBox308.KeyPress, TextBox307.KeyPress, ComboBox305.KeyPress, ComboBox312.KeyPress, TextBox311.KeyPress, TextBox310.KeyPress, TextBox309.KeyPress, TextBox315.KeyPress, TextBox314.KeyPress, TextBox313.KeyPress, TextBox318.KeyPress, TextBox317.KeyPress, TextBox316.KeyPress, ComboBox320.KeyPress, ComboBox321.KeyPress, TextBox322.KeyPress, TextBox323.KeyPress, ComboBox324.KeyPress, ComboBox325.KeyPress, TextBox326.KeyPress, TextBox327.KeyPress, TextBox328.KeyPress, TextBox329.KeyPress, TextBox330.KeyPress, TextBox331.KeyPress, TextBox332.KeyPress, TextBox333.KeyPress, TextBox334.KeyPress, TextBox335.KeyPress, TextBox336.KeyPress
        '「個人プロフィール」の入力中に Enter を押した時の処理
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
            Dim id As Integer
            id = sender.tabindex
            ' Focus returns to ComboBox301, the group's wrap target, rather than moving forward
            ' past it.
            If id = 336 Then
                ComboBox301.Focus()
            Else
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the Enter navigation to TextBox401 to TextBox455. TabIndex 455 wraps back to
    ''' TextBox401.
    ''' </summary>
    Private Sub MixedControl_KeyPress4(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox436.KeyPress, TextBox435.KeyPress, TextBox434.KeyPress, TextBox433.KeyPress, TextBox432.KeyPress, TextBox431.KeyPress, TextBox430.KeyPress, TextBox429.KeyPress, TextBox428.KeyPress, TextBox427.KeyPress, TextBox426.KeyPress, TextBox425.KeyPress, TextBox424.KeyPress, TextBox423.KeyPress, TextBox422.KeyPress, TextBox421.KeyPress, TextBox420.KeyPress, TextBox419.KeyPress, TextBox418.KeyPress, TextBox417.KeyPress, TextBox416.KeyPress, TextBox415.KeyPress, TextBox414.KeyPress, TextBox412.KeyPress, TextBox411.KeyPress, TextBox410.KeyPress, TextBox409.KeyPress, TextBox408.KeyPress, TextBox406.KeyPress, TextBox405.KeyPress, TextBox404.KeyPress, TextBox403.KeyPress, TextBox402.KeyPress, TextBox413.KeyPress, TextBox407.KeyPress, TextBox401.KeyPress, TextBox454.KeyPress, TextBox453.KeyPress, TextBox452.KeyPress, TextBox451.KeyPress, TextBox450.KeyPress, TextBox448.KeyPress, TextBox447.KeyPress, TextBox446.KeyPress, TextBox445.KeyPress, TextBox444.KeyPress, TextBox443.KeyPress, TextBox455.KeyPress, TextBox449.KeyPress, TextBox442.KeyPress, TextBox441.KeyPress, TextBox440.KeyPress, TextBox439.KeyPress, TextBox438.KeyPress, TextBox437.KeyPress
        '「個人プロフィール」の入力中に Enter を押した時の処理
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
            Dim id As Integer
            id = sender.tabindex
            ' Only the control whose TabIndex is 455 wraps. Every other box in this group,
            ' including those listed out of order in Handles, moves to the next control in tab
            ' order.
            If id = 455 Then
                TextBox401.Focus()
            Else
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If
        End If
    End Sub

End Class
