' Fills in address fields from a postal-code table and turns the Enter key into moving to the next
' field on this form. The Leave handler runs when a masked postal-code box loses focus. It looks
' the code up in the 郵便番号テーブル table of the dsMail dataset and copies the prefecture and address
' into the combo box and text box that follow it. Four KeyPress handlers each cover one numbered
' group of inputs: Enter moves focus forward in tab order, and the group's last control jumps back
' to its first. Every handler picks its branch from the sender's TabIndex, so the Case values must
' match the tab order set in the designer.
Option Strict Off
Option Explicit On

Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

    'フィールドのデータをエリアへコピーした時の表示処理制御配列

    '郵便番号のマスタテーブルを使い入力補助する処理(フォーカスアウト)
    Private Sub MixedControl_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mask2003.Leave, Mask2015.Leave, Mask2027.Leave, Mask2040.Leave, Mask2053.Leave, Mask2066.Leave,
                                                                                                Mask2079.Leave, Mask2092.Leave, Mask2105.Leave, Mask2118.Leave, Mask2125.Leave, Mask2133.Leave, Mask2141.Leave, Mask2149.Leave, Mask2159.Leave
        ' Any runtime error jumps to err_, which ends the handler silently. If the code is not in
        ' the table, Rows.Find returns Nothing and the first row.Item call fails. The same happens
        ' if the table has no primary key and Find throws. In both cases the fields are left as
        ' they were.
        On Error GoTo err_
        Dim zip As String
        Dim buf As String
        Dim row As DataRow

        ' sender is typed Object, so reading tabindex is late bound, which Option Strict Off
        ' allows. The Case values must match each mask's TabIndex. If the tab order changes, no
        ' Case matches and nothing is filled. Each mask NNNN feeds ComboBox NNNN+1 and TextBox
        ' NNNN+2; for example, 2003 fills ComboBox2004 and TextBox2005.
        Select Case sender.tabindex
            Case 2003
                ' The lookup runs only while the address box is empty, so an address the user
                ' typed is never overwritten. It also needs the mask text to be exactly 8
                ' characters, so partial input is skipped. When both hold, the prefecture combo
                ' box is overwritten even if it already has text.
                If TextBox2005.TextLength = 0 And Mask2003.TextLength = 8 Then
                    zip = Mask2003.Value
                    ' Find searches on the table's primary key, so the mask's Value must have the
                    ' same form as the stored key for a match.
                    row = dsMail.郵便番号テーブル.Rows.Find(zip)
                    ' Each column is checked for DBNull on its own, so a row with no prefecture
                    ' can still fill the address, and the other way round.
                    If Not IsDBNull(row.Item("都道府県")) Then
                        ' Assigning the Object from row.Item to a String uses implicit conversion,
                        ' which Option Strict Off permits.
                        buf = row.Item("都道府県")
                        ComboBox2004.Text = buf
                    End If
                    If Not IsDBNull(row.Item("住所")) Then
                        buf = row.Item("住所")
                        TextBox2005.Text = buf
                    End If
                End If
            ' Same steps as the 2003 branch, for Mask2015 filling ComboBox2016 and TextBox2017.
            Case 2015
                If TextBox2017.TextLength = 0 And Mask2015.TextLength = 8 Then
                    zip = Mask2015.Value
                    row = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If Not IsDBNull(row.Item("都道府県")) Then
                        buf = row.Item("都道府県")
                        ComboBox2016.Text = buf
                    End If
                    If Not IsDBNull(row.Item("住所")) Then
                        buf = row.Item("住所")
                        TextBox2017.Text = buf
                    End If
                End If
            Case 2027
                If TextBox2029.TextLength = 0 And Mask2027.TextLength = 8 Then
                    zip = Mask2027.Value
                    row = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If Not IsDBNull(row.Item("都道府県")) Then
                        buf = row.Item("都道府県")
                        ComboBox2028.Text = buf
                    End If
                    If Not IsDBNull(row.Item("住所")) Then
                        buf = row.Item("住所")
                        TextBox2029.Text = buf
                    End If
                End If
            Case 2040
                If TextBox2042.TextLength = 0 And Mask2040.TextLength = 8 Then
                    zip = Mask2040.Value
                    row = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If Not IsDBNull(row.Item("都道府県")) Then
                        buf = row.Item("都道府県")
                        ComboBox2041.Text = buf
                    End If
                    If Not IsDBNull(row.Item("住所")) Then
                        buf = row.Item("住所")
                        TextBox2042.Text = buf
                    End If
                End If
            Case 2053
                If TextBox2055.TextLength = 0 And Mask2053.TextLength = 8 Then
                    zip = Mask2053.Value
                    row = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If Not IsDBNull(row.Item("都道府県")) Then
                        buf = row.Item("都道府県")
                        ComboBox2054.Text = buf
                    End If
                    If Not IsDBNull(row.Item("住所")) Then
                        buf = row.Item("住所")
                        TextBox2055.Text = buf
                    End If
                End If
            Case 2066
                If TextBox2068.TextLength = 0 And Mask2066.TextLength = 8 Then
                    zip = Mask2066.Value
                    row = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If Not IsDBNull(row.Item("都道府県")) Then
                        buf = row.Item("都道府県")
                        ComboBox2067.Text = buf
                    End If
                    If Not IsDBNull(row.Item("住所")) Then
                        buf = row.Item("住所")
                        TextBox2068.Text = buf
                    End If
                End If
            Case 2079
                If TextBox2081.TextLength = 0 And Mask2079.TextLength = 8 Then
                    zip = Mask2079.Value
                    row = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If Not IsDBNull(row.Item("都道府県")) Then
                        buf = row.Item("都道府県")
                        ComboBox2080.Text = buf
                    End If
                    If Not IsDBNull(row.Item("住所")) Then
                        buf = row.Item("住所")
                        TextBox2081.Text = buf
                    End If
                End If
            ' The pattern continues with a step of 13 in TabIndex up to 2118. From there the steps
            ' shrink: 2125, 2133, 2141, 2149, 2159. The controls to fill still sit at +1 and +2.
            Case 2092
                If TextBox2094.TextLength = 0 And Mask2092.TextLength = 8 Then
                    zip = Mask2092.Value
                    row = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If Not IsDBNull(row.Item("都道府県")) Then
                        buf = row.Item("都道府県")
                        ComboBox2093.Text = buf
                    End If
                    If Not IsDBNull(row.Item("住所")) Then
                        buf = row.Item("住所")
                        TextBox2094.Text = buf
                    End If
                End If
            Case 2105
                If TextBox2107.TextLength = 0 And Mask2105.TextLength = 8 Then
                    zip = Mask2105.Value
                    row = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If Not IsDBNull(row.Item("都道府県")) Then
                        buf = row.Item("都道府県")
                        ComboBox2106.Text = buf
                    End If
                    If Not IsDBNull(row.Item("住所")) Then
                        buf = row.Item("住所")
                        TextBox2107.Text = buf
                    End If
                End If
            Case 2118
                If TextBox2120.TextLength = 0 And Mask2118.TextLength = 8 Then
                    zip = Mask2118.Value
                    row = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If Not IsDBNull(row.Item("都道府県")) Then
                        buf = row.Item("都道府県")
                        ComboBox2119.Text = buf
                    End If
                    If Not IsDBNull(row.Item("住所")) Then
                        buf = row.Item("住所")
                        TextBox2120.Text = buf
                    End If
                End If
            Case 2125
                If TextBox2127.TextLength = 0 And Mask2125.TextLength = 8 Then
                    zip = Mask2125.Value
                    row = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If Not IsDBNull(row.Item("都道府県")) Then
                        buf = row.Item("都道府県")
                        ComboBox2126.Text = buf
                    End If
                    If Not IsDBNull(row.Item("住所")) Then
                        buf = row.Item("住所")
                        TextBox2127.Text = buf
                    End If
                End If
            Case 2133
                If TextBox2135.TextLength = 0 And Mask2133.TextLength = 8 Then
                    zip = Mask2133.Value
                    row = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If Not IsDBNull(row.Item("都道府県")) Then
                        buf = row.Item("都道府県")
                        ComboBox2134.Text = buf
                    End If
                    If Not IsDBNull(row.Item("住所")) Then
                        buf = row.Item("住所")
                        TextBox2135.Text = buf
                    End If
                End If
            Case 2141
                If TextBox2143.TextLength = 0 And Mask2141.TextLength = 8 Then
                    zip = Mask2141.Value
                    row = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If Not IsDBNull(row.Item("都道府県")) Then
                        buf = row.Item("都道府県")
                        ComboBox2142.Text = buf
                    End If
                    If Not IsDBNull(row.Item("住所")) Then
                        buf = row.Item("住所")
                        TextBox2143.Text = buf
                    End If
                End If
            Case 2149
                If TextBox2151.TextLength = 0 And Mask2149.TextLength = 8 Then
                    zip = Mask2149.Value
                    row = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If Not IsDBNull(row.Item("都道府県")) Then
                        buf = row.Item("都道府県")
                        ComboBox2150.Text = buf
                    End If
                    If Not IsDBNull(row.Item("住所")) Then
                        buf = row.Item("住所")
                        TextBox2151.Text = buf
                    End If
                End If
            ' Last branch. A postal-code box whose TabIndex is not listed in a Case does nothing,
            ' even if it is wired to this handler.
            Case 2159
                If TextBox2161.TextLength = 0 And Mask2159.TextLength = 8 Then
                    zip = Mask2159.Value
                    row = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If Not IsDBNull(row.Item("都道府県")) Then
                        buf = row.Item("都道府県")
                        ComboBox2160.Text = buf
                    End If
                    If Not IsDBNull(row.Item("住所")) Then
                        buf = row.Item("住所")
                        TextBox2161.Text = buf
                    End If
                End If
        End Select
        ' Keeps the normal path from running into the error label.
        Exit Sub
' Errors land here without Resume or a message. Nothing is written before the failing read, so a
' missing postal code leaves both fields unchanged.
err_:
    End Sub

    'フィールドの表示制御フラグ初期化
    Private Sub ClearDispFlag()
        ' Writes 0 to DispFlag indexes 0 through 32, which is 33 entries. If the array is shorter,
        ' SetValue throws to the caller, because this routine has no error handler.
        Dim i As Integer
        For i = 0 To 32
            DispFlag.SetValue(0, i)
        Next
    End Sub

    ''' <summary>
    ''' Enter handling for the TextBox101–108 group. TabIndex 108 jumps back to TextBox101, so Enter
    ''' cycles through the group instead of leaving it.
    ''' </summary>
    Private Sub MixedControl_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox101.KeyPress, TextBox102.KeyPress, TextBox103.KeyPress, TextBox104.KeyPress, TextBox105.KeyPress, TextBox106.KeyPress, TextBox107.KeyPress, TextBox108.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            ' Marking the key press as handled stops the control from processing the Enter
            ' character itself. A multiline box therefore gets no new line, and a single-line box
            ' gets no beep.
            e.Handled = True
            ' Late-bound TabIndex read, as in the Leave handler. The wrap only works while
            ' TextBox108 keeps TabIndex 108.
            Select Case sender.tabindex
                Case 108
                    TextBox101.Focus()
                Case Else
                    ' ActiveControl is the control that has focus, normally the sender. The
                    ' arguments mean: move forward, stop only on TabStop controls, include nested
                    ' containers, and wrap at the end of the container.
                    SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Enter handling for the 2002–2163 group of address fields. The Mask postal-code boxes are not
    ''' listed, so Enter in them gets the control's default behaviour. Leaving them by Tab or click
    ''' still triggers the postal-code fill above.
    ''' </summary>
    Private Sub MixedControl_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2068.KeyPress, TextBox2064.KeyPress, TextBox2061.KeyPress, TextBox2060.KeyPress, TextBox2065.KeyPress, ComboBox2063.KeyPress, ComboBox2059.KeyPress, ComboBox2062.KeyPress, TextBox2070.KeyPress, ComboBox2058.KeyPress,
            TextBox2069.KeyPress, ComboBox2067.KeyPress, TextBox2055.KeyPress, TextBox2051.KeyPress, TextBox2048.KeyPress, TextBox2047.KeyPress, TextBox2052.KeyPress, ComboBox2050.KeyPress, ComboBox2046.KeyPress, ComboBox2049.KeyPress,
            TextBox2057.KeyPress, ComboBox2045.KeyPress, TextBox2056.KeyPress, ComboBox2054.KeyPress, TextBox2031.KeyPress, TextBox2162.KeyPress, TextBox2158.KeyPress, TextBox2030.KeyPress, TextBox2026.KeyPress, TextBox2022.KeyPress,
            TextBox2018.KeyPress, TextBox2014.KeyPress, TextBox2010.KeyPress, TextBox2006.KeyPress, ComboBox2156.KeyPress, ComboBox2024.KeyPress, ComboBox2012.KeyPress, ComboBox2020.KeyPress, ComboBox2008.KeyPress, ComboBox2023.KeyPress,
            ComboBox2011.KeyPress, ComboBox2019.KeyPress, ComboBox2007.KeyPress, ComboBox2160.KeyPress, ComboBox2028.KeyPress, ComboBox2016.KeyPress, ComboBox2004.KeyPress, TextBox2163.KeyPress, TextBox2161.KeyPress, TextBox2157.KeyPress,
            TextBox2155.KeyPress, TextBox2029.KeyPress, TextBox2025.KeyPress, TextBox2021.KeyPress, TextBox2017.KeyPress, TextBox2013.KeyPress, TextBox2009.KeyPress, TextBox2005.KeyPress, TextBox2002.KeyPress, TextBox2042.KeyPress,
            TextBox2038.KeyPress, TextBox2035.KeyPress, TextBox2034.KeyPress, TextBox2039.KeyPress, ComboBox2037.KeyPress, ComboBox2033.KeyPress, ComboBox2036.KeyPress, TextBox2044.KeyPress, ComboBox2032.KeyPress, TextBox2043.KeyPress,
            ComboBox2041.KeyPress, TextBox2122.KeyPress, TextBox2121.KeyPress, TextBox2117.KeyPress, TextBox2113.KeyPress, ComboBox2115.KeyPress, ComboBox2111.KeyPress, ComboBox2114.KeyPress, ComboBox2110.KeyPress, ComboBox2119.KeyPress,
            TextBox2120.KeyPress, TextBox2116.KeyPress, TextBox2112.KeyPress, TextBox2109.KeyPress, TextBox2108.KeyPress, TextBox2104.KeyPress, TextBox2100.KeyPress, ComboBox2102.KeyPress, ComboBox2098.KeyPress, ComboBox2101.KeyPress,
            ComboBox2097.KeyPress, ComboBox2106.KeyPress, TextBox2107.KeyPress, TextBox2103.KeyPress, TextBox2099.KeyPress, TextBox2096.KeyPress, TextBox2095.KeyPress, TextBox2091.KeyPress, TextBox2087.KeyPress, ComboBox2089.KeyPress,
            ComboBox2085.KeyPress, ComboBox2088.KeyPress, ComboBox2084.KeyPress, ComboBox2093.KeyPress, TextBox2094.KeyPress, TextBox2090.KeyPress, TextBox2086.KeyPress, TextBox2083.KeyPress, TextBox2154.KeyPress, TextBox2152.KeyPress,
            ComboBox2150.KeyPress, TextBox2151.KeyPress, TextBox2148.KeyPress, TextBox2147.KeyPress, TextBox2153.KeyPress, TextBox2146.KeyPress, TextBox2144.KeyPress, ComboBox2142.KeyPress, TextBox2143.KeyPress, TextBox2140.KeyPress,
            TextBox2139.KeyPress, TextBox2145.KeyPress, TextBox2138.KeyPress, TextBox2136.KeyPress, ComboBox2134.KeyPress, TextBox2135.KeyPress, TextBox2132.KeyPress, TextBox2131.KeyPress, TextBox2137.KeyPress, TextBox2130.KeyPress,
            TextBox2082.KeyPress, TextBox2078.KeyPress, TextBox2074.KeyPress, TextBox2128.KeyPress, ComboBox2076.KeyPress, ComboBox2072.KeyPress, ComboBox2075.KeyPress, ComboBox2071.KeyPress, ComboBox2080.KeyPress, ComboBox2126.KeyPress,
            TextBox2081.KeyPress, TextBox2077.KeyPress, TextBox2073.KeyPress, TextBox2127.KeyPress, TextBox2124.KeyPress, TextBox2123.KeyPress, TextBox2129.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            e.Handled = True
            ' Only the control with TabIndex 2163 is special-cased; every other sender moves
            ' forward in tab order.
            Select Case sender.tabindex
                Case 2163
                    ' Wraps to Edit2001 at the start of the group. Edit2001 is not wired to this
                    ' handler, so Enter pressed there gets no forward move from here.
                    Edit2001.Focus()
                Case Else
                    SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Enter handling for the 301–350 group, a mix of text boxes and combo boxes. Controls not
    ''' named in the Handles list get no Enter navigation from this handler.
    ''' </summary>
    Private Sub MixedControl_KeyPress3(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox302.KeyPress, TextBox304.KeyPress, TextBox307.KeyPress, TextBox308.KeyPress, TextBox309.KeyPress, TextBox310.KeyPress, TextBox311.KeyPress, TextBox313.KeyPress, TextBox314.KeyPress, TextBox315.KeyPress, TextBox316.KeyPress, TextBox317.KeyPress, TextBox318.KeyPress, TextBox319.KeyPress, TextBox320.KeyPress, TextBox321.KeyPress, TextBox322.KeyPress, TextBox326.KeyPress, TextBox327.KeyPress, TextBox330.KeyPress, TextBox331.KeyPress, TextBox332.KeyPress, TextBox333.KeyPress, TextBox334.KeyPress, TextBox335.KeyPress, TextBox336.KeyPress, TextBox337.KeyPress, TextBox340.KeyPress, TextBox341.KeyPress, TextBox342.KeyPress, TextBox343.KeyPress, TextBox344.KeyPress, TextBox345.KeyPress, TextBox346.KeyPress, TextBox347.KeyPress, TextBox348.KeyPress, TextBox349.KeyPress, TextBox350.KeyPress, ComboBox301.KeyPress, ComboBox303.KeyPress, ComboBox305.KeyPress, ComboBox312.KeyPress, ComboBox324.KeyPress, ComboBox325.KeyPress, ComboBox328.KeyPress, ComboBox329.KeyPress, ComboBox338.KeyPress, ComboBox339.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            e.Handled = True
            Select Case sender.tabindex
                ' TabIndex 350 belongs to TextBox350, the group's last control. From there focus
                ' returns to ComboBox301.
                Case 350
                    ComboBox301.Focus()
                Case Else
                    ' For a combo box, Handled suppresses the Enter character before the focus
                    ' moves to the next control.
                    SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Enter handling for the TextBox401–455 group, 55 text boxes in all.
    ''' </summary>
    Private Sub MixedControl_KeyPress4(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox401.KeyPress, TextBox402.KeyPress, TextBox403.KeyPress, TextBox404.KeyPress, TextBox405.KeyPress, TextBox406.KeyPress, TextBox407.KeyPress, TextBox408.KeyPress, TextBox409.KeyPress, TextBox410.KeyPress, TextBox411.KeyPress, TextBox412.KeyPress, TextBox413.KeyPress, TextBox414.KeyPress, TextBox415.KeyPress, TextBox416.KeyPress, TextBox417.KeyPress, TextBox418.KeyPress, TextBox419.KeyPress, TextBox420.KeyPress, TextBox421.KeyPress, TextBox422.KeyPress, TextBox423.KeyPress, TextBox424.KeyPress, TextBox425.KeyPress, TextBox426.KeyPress, TextBox427.KeyPress, TextBox428.KeyPress, TextBox429.KeyPress, TextBox430.KeyPress, TextBox431.KeyPress, TextBox432.KeyPress, TextBox433.KeyPress, TextBox434.KeyPress, TextBox435.KeyPress, TextBox436.KeyPress, TextBox437.KeyPress, TextBox438.KeyPress, TextBox439.KeyPress, TextBox440.KeyPress, TextBox441.KeyPress, TextBox442.KeyPress, TextBox443.KeyPress, TextBox444.KeyPress, TextBox445.KeyPress, TextBox446.KeyPress, TextBox447.KeyPress, TextBox448.KeyPress, TextBox449.KeyPress, TextBox450.KeyPress, TextBox451.KeyPress, TextBox452.KeyPress, TextBox453.KeyPress, TextBox454.KeyPress, TextBox455.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            e.Handled = True
            Select Case sender.tabindex
                ' TabIndex 455 wraps back to TextBox401. If a box is added after 455, this Case
                ' value and the Handles list both need to change to keep the loop closed.
                Case 455
                    TextBox401.Focus()
                Case Else
                    ' Uses the same forward, tab-stop-only, nested, wrapping move as the other
                    ' groups.
                    SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub

End Class
