' Form-side input helpers for the application form, covering data copy-out, display of stored
' codes, postal-code auto-fill and Enter-key navigation. PopTable5 copies the Layer5 record into
' one row of dataView5. The SetCheckBox routines turn stored integer codes into check-box states,
' and SetCheckBox33 and SetCheckBox41 keep a 7-bit mask as decimal text in a label between clicks.
' The Leave and KeyPress handlers pick their action from the sender's TabIndex, read late-bound
' because Option Strict is off, so each control's TabIndex must stay equal to the number in its
' name. MenuItem1_Click hides the pop-up list boxes and resets the DispFlag array through
' ClearDispFlag.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports VB = Microsoft.VisualBasic
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.Input.UI
Imports GrapeCity.Win.Input.Design
Imports GrapeCity.Win.Input.ComponentModel
Imports GrapeCity.Win.Input.Resources

Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes every Layer5 field into the row at position rn of dataView5, one column per field, so
    ''' each column name used here must exist in the view's table. rn counts rows in the view's
    ''' current sort and filter order, not in the underlying table's order. Layer5 must already hold
    ''' the values to save when this is called.
    ''' </summary>
    Private Sub PopTable5(ByVal rn As Integer)
        dataView5(rn).Item("HousingID") = Layer5.HousingID          '照会対象住宅住所ID
        dataView5(rn).Item("Numb") = Layer5.Numb                    '照会対象住宅通し番号
        dataView5(rn).Item("Floor") = Layer5.Floor                  '照会対象階通し番号
        dataView5(rn).Item("Diameter") = Layer5.Diameter            '直径
        dataView5(rn).Item("Vdistance") = Layer5.Vdistance          '垂直距離
        dataView5(rn).Item("FloorHeight") = Layer5.FloorHeight      '階高
        dataView5(rn).Item("CeilingHeight") = Layer5.CeilingHeight  '天井高
        dataView5(rn).Item("UseClass1") = Layer5.UseClass1          '用途コード1
        dataView5(rn).Item("UseName1") = Layer5.UseName1            '用途名称1
        dataView5(rn).Item("UseArea1") = Layer5.UseArea1            '用途床面積1
        dataView5(rn).Item("UseClass2") = Layer5.UseClass2          '用途コード2
        dataView5(rn).Item("UseName2") = Layer5.UseName2            '用途名称2
        dataView5(rn).Item("UseArea2") = Layer5.UseArea2            '用途床面積2
        dataView5(rn).Item("UseClass3") = Layer5.UseClass3          '用途コード3
        dataView5(rn).Item("UseName3") = Layer5.UseName3            '用途名称3
        dataView5(rn).Item("UseArea3") = Layer5.UseArea3            '用途床面積3
        dataView5(rn).Item("UseClass4") = Layer5.UseClass4          '用途コード4
        dataView5(rn).Item("UseName4") = Layer5.UseName4            '用途名称4
        dataView5(rn).Item("UseArea4") = Layer5.UseArea4            '用途床面積4
        dataView5(rn).Item("UseClass5") = Layer5.UseClass5          '用途コード5
        dataView5(rn).Item("UseName5") = Layer5.UseName5            '用途名称5
        dataView5(rn).Item("UseArea5") = Layer5.UseArea5            '用途床面積5
        dataView5(rn).Item("UseClass6") = Layer5.UseClass6          '用途コード6
        dataView5(rn).Item("UseName6") = Layer5.UseName6            '用途名称6
        dataView5(rn).Item("UseArea6") = Layer5.UseArea6            '用途床面積6
        dataView5(rn).Item("Other") = Layer5.Other                  'その他
        dataView5(rn).Item("Note") = Layer5.Note                    '備考
    End Sub

    ''' <summary>
    ''' Shows the exclude flag for this address part: 0 leaves the box unchecked and 1 checks it.
    ''' Because the box is cleared first, any other value also leaves it unchecked.
    ''' </summary>
    Private Sub SetCheckBox21(ByVal n As Integer)                               '番地
        CheckBox2001.Checked = False
        Select Case n
            Case 0      '除外なし
                CheckBox2001.Checked = False
            Case 1      '除外する
                CheckBox2001.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Same 0/1 rule as SetCheckBox21, applied to CheckBox2002. Values other than 0 and 1 leave the
    ''' box cleared.
    ''' </summary>
    Private Sub SetCheckBox22(ByVal n As Integer)                               '住居表示
        CheckBox2002.Checked = False
        Select Case n
            Case 0      '除外なし
                CheckBox2002.Checked = False
            Case 1      '除外する
                CheckBox2002.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Same 0/1 rule as SetCheckBox21, applied to CheckBox2003.
    ''' </summary>
    Private Sub SetCheckBox23(ByVal n As Integer)                               '建物名称
        CheckBox2003.Checked = False
        Select Case n
            Case 0      '除外なし
                CheckBox2003.Checked = False
            Case 1      '除外する
                CheckBox2003.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Same 0/1 rule as SetCheckBox21, applied to CheckBox2004.
    ''' </summary>
    Private Sub SetCheckBox24(ByVal n As Integer)                               '郵便番号
        CheckBox2004.Checked = False
        Select Case n
            Case 0      '除外なし
                CheckBox2004.Checked = False
            Case 1      '除外する
                CheckBox2004.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Displays the match-type code for the building-state text. All six boxes are cleared first,
    ''' so n = 0 or any value above 6 shows nothing checked.
    ''' </summary>
    Private Sub SetCheckBox31(ByVal n As Integer)                               '建物状態を示す文字
        CheckBox3005.Checked = False                                            '一致
        CheckBox3006.Checked = False                                            '一致以外
        CheckBox3007.Checked = False                                            '開始
        CheckBox3008.Checked = False                                            '終了
        CheckBox3009.Checked = False                                            '以降
        CheckBox3010.Checked = False                                            '以前
        Select Case n
            ' Codes 1 to 4 each check CheckBox3005 as well as their own box. For example, n = 3
            ' ends with CheckBox3005 and CheckBox3007 checked and the other four boxes clear.
            Case 1                                                              '一致
                CheckBox3005.Checked = True
            Case 2                                                              '一致以外
                CheckBox3005.Checked = True
                CheckBox3006.Checked = True
                CheckBox3007.Checked = False
                CheckBox3008.Checked = False
            Case 3                                                              '開始
                CheckBox3005.Checked = True
                CheckBox3007.Checked = True
                CheckBox3006.Checked = False
                CheckBox3008.Checked = False
            Case 4                                                              '終了
                CheckBox3005.Checked = True
                CheckBox3008.Checked = True
                CheckBox3006.Checked = False
                CheckBox3007.Checked = False
            ' Codes 5 and 6 check only their own box, so CheckBox3005 stays cleared for them.
            Case 5     '以降
                CheckBox3009.Checked = True
                CheckBox3006.Checked = False
                CheckBox3007.Checked = False
                CheckBox3008.Checked = False
            Case 6     '以前
                CheckBox3010.Checked = True
                CheckBox3006.Checked = False
                CheckBox3007.Checked = False
                CheckBox3008.Checked = False
        End Select
    End Sub

    ''' <summary>
    ''' Exactly one of the four boxes is checked for n = 1 to 4, and none for any other value,
    ''' because all four are cleared first.
    ''' </summary>
    Private Sub SetCheckBox32(ByVal n As Integer)                               '所在地該当番号
        CheckBox3011.Checked = False
        CheckBox3012.Checked = False
        CheckBox3013.Checked = False
        CheckBox3014.Checked = False
        Select Case n
            Case 1
                CheckBox3011.Checked = True
            Case 2
                CheckBox3012.Checked = True
            Case 3
                CheckBox3013.Checked = True
            Case 4
                CheckBox3014.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Toggles one option in a 7-bit mask kept as decimal text in Label3045, then redraws the boxes
    ''' from the new mask. Bit 6 means ALL, and bits 5 down to 0 are the individual items, so code n
    ''' (2 to 7) maps to bit 7 − n. ALL and the individual items exclude each other whenever one of
    ''' them is switched on.
    ''' </summary>
    Private Sub SetCheckBox33(ByVal n As Integer)                               '所在地定義    'V8.4.0.0
        Dim k(6) As Integer, Data As Integer, i As Integer

        '現在のチェックビットをデータから取り出す
        If Label3045.Text = "" Then
            Data = 0
        Else
            Data = CInt(Label3045.Text)
        End If
        ' Unpacks bits 0 to 6 into k(0) to k(6). For example, Data = 40 (32 + 8) gives k(5) = 1
        ' and k(3) = 1. Bits above 6 are not read, so the repack below drops them: Data = 200
        ' comes back as 72.
        For i = 0 To 6
            Dim x As Integer
            x = Data >> i
            k(i) = x And &H1
        Next
        Select Case n
            ' Turning ALL off leaves the other bits as they were (all zero if ALL had been set
            ' here). Turning ALL on clears bits 0 to 5.
            Case 1                  'ALL
                If k(6) = 1 Then
                    k(6) = 0
                Else
                    k(6) = 1
                    For i = 0 To 5
                        k(i) = 0
                    Next
                End If
            ' Each individual option flips its own bit, and turning one on also clears ALL. For
            ' example, mask 64 (ALL) with n = 2 becomes 32.
            Case 2                  '市区郡        
                If k(5) = 1 Then
                    k(5) = 0
                Else
                    k(5) = 1
                    k(6) = 0
                End If
            Case 3                  '町丁目        
                If k(4) = 1 Then
                    k(4) = 0
                Else
                    k(4) = 1
                    k(6) = 0
                End If
            Case 4                  '大字
                If k(3) = 1 Then
                    k(3) = 0
                Else
                    k(3) = 1
                    k(6) = 0
                End If
            Case 5                  '字
                If k(2) = 1 Then
                    k(2) = 0
                Else
                    k(2) = 1
                    k(6) = 0
                End If
            Case 6                  '小字
                If k(1) = 1 Then
                    k(1) = 0
                Else
                    k(1) = 1
                    k(6) = 0
                End If
            Case 7                  '地番
                If k(0) = 1 Then
                    k(0) = 0
                Else
                    k(0) = 1
                    k(6) = 0
                End If
        End Select
        ' Repacks the bits into a mask. For example, starting from 40 with n = 7 sets k(0), giving
        ' 41. Pressing n = 1 on 41 instead gives 64.
        Data = k(6) * 64 + k(5) * 32 + k(4) * 16 + k(3) * 8 + k(2) * 4 + k(1) * 2 + k(0)
        ' The label text is the only place the mask is stored, so the next call reads the value
        ' written here.
        Label3045.Text = CStr(Data)
        ' Redraws the boxes from the stored mask, so on screen they always match the label even if
        ' a click has already toggled a box.
        SetCheckBox33Sub(Data)
    End Sub

    ''' <summary>
    ''' Draws a 7-bit mask onto the seven boxes without changing the mask: bit 6 controls
    ''' CheckBox3045 (ALL), and bits 5 to 0 control CheckBox3046 to CheckBox3051 in that order.
    ''' </summary>
    Private Sub SetCheckBox33Sub(ByVal n As Integer)                            '所在地定義    'V8.4.0.0
        Dim k(6) As Integer, i As Integer
        CheckBox3045.Checked = False                                            'ALL
        CheckBox3046.Checked = False                                            '市区郡        
        CheckBox3047.Checked = False                                            '町丁目        
        CheckBox3048.Checked = False                                            '大字
        CheckBox3049.Checked = False                                            '字
        CheckBox3050.Checked = False                                            '小字
        CheckBox3051.Checked = False                                            '地番
        ' For example, n = 33 (32 + 1) checks only CheckBox3046 and CheckBox3051. n = 0 leaves all
        ' seven boxes cleared.
        For i = 0 To 6
            Dim x As Integer
            x = n >> i
            k(i) = x And &H1
        Next
        If k(6) = 1 Then CheckBox3045.Checked = True
        If k(5) = 1 Then CheckBox3046.Checked = True
        If k(4) = 1 Then CheckBox3047.Checked = True
        If k(3) = 1 Then CheckBox3048.Checked = True
        If k(2) = 1 Then CheckBox3049.Checked = True
        If k(1) = 1 Then CheckBox3050.Checked = True
        If k(0) = 1 Then CheckBox3051.Checked = True
    End Sub

    ''' <summary>
    ''' Checks one of two boxes for n = 1 or 2. Any other value leaves both cleared.
    ''' </summary>
    Private Sub SetCheckBox34(ByVal n As Integer)                               '屋外階段番号種別
        CheckBox3083.Checked = False                                            '１本目
        CheckBox3084.Checked = False                                            '２本目
        Select Case n
            Case 1                                                              '１本目
                CheckBox3083.Checked = True
            Case 2                                                              '２本目
                CheckBox3084.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Checks one of three boxes for n = 1 to 3. Any other value leaves all three cleared.
    ''' </summary>
    Private Sub SetCheckBox35(ByVal n As Integer)                               '屋外階段位置種別
        CheckBox3085.Checked = False                                            '避難設備階
        CheckBox3086.Checked = False                                            '直上階
        CheckBox3087.Checked = False                                            '直下階
        Select Case n
            Case 1                                                              '避難設備階
                CheckBox3085.Checked = True
            Case 2                                                              '直上階
                CheckBox3086.Checked = True
            Case 3                                                              '直下階
                CheckBox3087.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Uses the same toggle-and-repack scheme as SetCheckBox33, but keeps its mask in Label4012 and
    ''' draws it through SetCheckBox41Sub. n = 1 toggles ALL (bit 6), and n = 2 to 7 toggle bits 5
    ''' down to 0.
    ''' </summary>
    Private Sub SetCheckBox41(ByVal n As Integer)                                 '寄棟比率定義    'V8.4.0.0
        Dim k(6) As Integer, Data As Integer, i As Integer

        '現在のチェックビットをデータから取り出す
        If Label4012.Text = "" Then
            Data = 0
        Else
            Data = CInt(Label4012.Text)
        End If
        For i = 0 To 6
            Dim x As Integer
            x = Data >> i
            k(i) = x And &H1
        Next
        ' Switching ALL on clears every ratio bit, and switching any ratio on clears ALL, so ALL
        ' and individual ratios never remain set together after a switch-on.
        Select Case n
            Case 1                  'ALL
                If k(6) = 1 Then
                    k(6) = 0
                Else
                    k(6) = 1
                    For i = 0 To 5
                        k(i) = 0
                    Next
                End If
            Case 2                  '1/2     
                If k(5) = 1 Then
                    k(5) = 0
                Else
                    k(5) = 1
                    k(6) = 0
                End If
            Case 3                  '1/3        
                If k(4) = 1 Then
                    k(4) = 0
                Else
                    k(4) = 1
                    k(6) = 0
                End If
            Case 4                  '1/4
                If k(3) = 1 Then
                    k(3) = 0
                Else
                    k(3) = 1
                    k(6) = 0
                End If
            Case 5                  '1/5
                If k(2) = 1 Then
                    k(2) = 0
                Else
                    k(2) = 1
                    k(6) = 0
                End If
            Case 6                  '1/6
                If k(1) = 1 Then
                    k(1) = 0
                Else
                    k(1) = 1
                    k(6) = 0
                End If
            Case 7                  '1/8
                If k(0) = 1 Then
                    k(0) = 0
                Else
                    k(0) = 1
                    k(6) = 0
                End If
        End Select
        ' For example, Label4012 = "64" with n = 3 gives k(4) = 1 and k(6) = 0, so 16 is written
        ' back. With n = 1 instead, the result is 0.
        Data = k(6) * 64 + k(5) * 32 + k(4) * 16 + k(3) * 8 + k(2) * 4 + k(1) * 2 + k(0)
        Label4012.Text = CStr(Data)
        SetCheckBox41Sub(Data)
    End Sub

    ''' <summary>
    ''' Draws the Label4012 mask: bit 6 controls CheckBox4012, and bits 5 to 0 control CheckBox4013
    ''' to CheckBox4018.
    ''' </summary>
    Private Sub SetCheckBox41Sub(ByVal n As Integer)                            '寄棟比率定義    'V8.4.0.0
        Dim k(6) As Integer, i As Integer
        CheckBox4012.Checked = False                                            'ALL
        CheckBox4013.Checked = False                                            '1/2        
        CheckBox4014.Checked = False                                            '1/3        
        CheckBox4015.Checked = False                                            '1/4
        CheckBox4016.Checked = False                                            '1/5
        CheckBox4017.Checked = False                                            '1/6
        CheckBox4018.Checked = False                                            '1/8
        ' For example, n = 20 (16 + 4) checks CheckBox4014 and CheckBox4016.
        For i = 0 To 6
            Dim x As Integer
            x = n >> i
            k(i) = x And &H1
        Next
        If k(6) = 1 Then CheckBox4012.Checked = True
        If k(5) = 1 Then CheckBox4013.Checked = True
        If k(4) = 1 Then CheckBox4014.Checked = True
        If k(3) = 1 Then CheckBox4015.Checked = True
        If k(2) = 1 Then CheckBox4016.Checked = True
        If k(1) = 1 Then CheckBox4017.Checked = True
        If k(0) = 1 Then CheckBox4018.Checked = True
    End Sub

    ''' <summary>
    ''' Sets the two mutually exclusive status boxes and the related input controls. Values of n
    ''' other than 0, 1 and 2 change nothing.
    ''' </summary>
    Private Sub SetCheckBox07(ByVal n As Integer)                               '７号
        Select Case n
            ' Code 0 unchecks both boxes, empties the three fields and leaves them editable.
            Case 0      'クリア
                CheckBox4030.Checked = False
                CheckBox4031.Checked = False
                ComboBox4032.Text = ""
                TextBox4033.Text = ""
                TextBox4034.Text = ""
                ComboBox4032.Enabled = True
                TextBox4033.Enabled = True
                TextBox4034.Enabled = True
            ' Code 1 re-enables the three fields but keeps whatever text they already hold.
            Case 1      '空家
                CheckBox4030.Checked = True
                CheckBox4031.Checked = False
                ComboBox4032.Enabled = True
                TextBox4033.Enabled = True
                TextBox4034.Enabled = True
            ' Code 2 empties the three fields and disables them, so they cannot be filled in while
            ' this status is set.
            Case 2      '建替中
                CheckBox4030.Checked = False
                CheckBox4031.Checked = True
                ComboBox4032.Text = ""
                TextBox4033.Text = ""
                TextBox4034.Text = ""
                ComboBox4032.Enabled = False
                TextBox4033.Enabled = False
                TextBox4034.Enabled = False
        End Select
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        '各コントロール非表示
        ListBox1101.Visible = False
        ' Hides the pop-up selection lists so that none remains open after the menu command.
        ListBox2201.Visible = False
        ListBox2211.Visible = False
        ListBox2231.Visible = False
        ListBox2241.Visible = False
        ' Button2316 is the one control here that is made visible rather than hidden.
        Button2316.Visible = True
        ListBox3201.Visible = False
        ListBox3203.Visible = False
        ListBox3204.Visible = False
        ListBox3205.Visible = False
        ListBox4101.Visible = False
        ListBox4102.Visible = False
        ListBox4103.Visible = False
        ' Resets the display flags so that the next request for a list shows it from scratch.
        ClearDispFlag()                                                         '各種表示フラグのクリア
    End Sub

    ''' <summary>
    ''' Appends each reading string delivered by the Furigana component to TextBox2002. Because it
    ''' appends rather than replaces, successive results build up in the box.
    ''' </summary>
    Private Sub Furigana_ResultString( _
                                sender As Object, e As GrapeCity.Win.Input.ResultStringEventArgs) _
                                Handles Furigana.ResultString
        TextBox2002.Text &= e.ReadString
    End Sub

    ''' <summary>
    ''' Fills in the prefecture and address when focus leaves a postal-code mask field. The fields
    ''' to fill are found by TabIndex: the mask at N pairs with ComboBox N+1 and TextBox N+2.
    ''' </summary>
    Private Sub MixedControl_Leave( _
                                sender As Object, e As System.EventArgs) _
                                Handles Mask2089.Leave, Mask2097.Leave, Mask2105.Leave, _
                                Mask2113.Leave, Mask2127.Leave, Mask2140.Leave, Mask2153.Leave, _
                                Mask2166.Leave, Mask2175.Leave, Mask2027.Leave, Mask2040.Leave, _
                                Mask2053.Leave, Mask2066.Leave, Mask2015.Leave, Mask2003.Leave

        Dim str As String
        Dim rw As DataRow

        ' Any error, such as a code missing from the table, jumps straight to the exit. Fields
        ' already assigned before the error keep their new values.
        On Error GoTo ExitFromHere

        ' TabIndex is read late-bound from sender. A mask whose TabIndex matches no case does
        ' nothing.
        Select Case sender.tabindex
            ' Runs only when the address box is still empty and the mask holds 8 characters, so an
            ' address the user typed is never overwritten.
            Case 2003
                If TextBox2005.TextLength = 0 And Mask2003.TextLength = 8 Then
                    ' The mask's Value, not its Text, is the key passed to Rows.Find, which
                    ' searches the table's primary key.
                    str = Mask2003.Value
                    ' Find returns Nothing when no row has this key. The Item call on the next
                    ' line then raises an error, which exits through ExitFromHere.
                    rw = dsMail.郵便番号テーブル.Rows.Find(str)
                    ' Null columns are skipped, so the matching control keeps its current content.
                    If IsDBNull(rw.Item("都道府県")) = False Then
                        str = CType(rw.Item("都道府県"), String)
                        ComboBox2004.Text = str
                    End If
                    If IsDBNull(rw.Item("住所")) = False Then
                        str = CType(rw.Item("住所"), String)
                        TextBox2005.Text = str
                    End If
                End If
            ' The remaining cases repeat the same lookup, each filling the combo and text box
            ' numbered one and two above its mask.
            Case 2015
                If TextBox2017.TextLength = 0 And Mask2015.TextLength = 8 Then
                    str = Mask2015.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(str)
                    If IsDBNull(rw.Item("都道府県")) = False Then
                        str = CType(rw.Item("都道府県"), String)
                        ComboBox2016.Text = str
                    End If
                    If IsDBNull(rw.Item("住所")) = False Then
                        str = CType(rw.Item("住所"), String)
                        TextBox2017.Text = str
                    End If
                End If
            Case 2027
                If TextBox2029.TextLength = 0 And Mask2027.TextLength = 8 Then
                    str = Mask2027.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(str)
                    If IsDBNull(rw.Item("都道府県")) = False Then
                        str = CType(rw.Item("都道府県"), String)
                        ComboBox2028.Text = str
                    End If
                    If IsDBNull(rw.Item("住所")) = False Then
                        str = CType(rw.Item("住所"), String)
                        TextBox2029.Text = str
                    End If
                End If
            Case 2040
                If TextBox2042.TextLength = 0 And Mask2040.TextLength = 8 Then
                    str = Mask2040.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(str)
                    If IsDBNull(rw.Item("都道府県")) = False Then
                        str = CType(rw.Item("都道府県"), String)
                        ComboBox2041.Text = str
                    End If
                    If IsDBNull(rw.Item("住所")) = False Then
                        str = CType(rw.Item("住所"), String)
                        TextBox2042.Text = str
                    End If
                End If
            Case 2053
                If TextBox2055.TextLength = 0 And Mask2053.TextLength = 8 Then
                    str = Mask2053.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(str)
                    If IsDBNull(rw.Item("都道府県")) = False Then
                        str = CType(rw.Item("都道府県"), String)
                        ComboBox2054.Text = str
                    End If
                    If IsDBNull(rw.Item("住所")) = False Then
                        str = CType(rw.Item("住所"), String)
                        TextBox2055.Text = str
                    End If
                End If
            Case 2066
                If TextBox2068.TextLength = 0 And Mask2066.TextLength = 8 Then
                    str = Mask2066.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(str)
                    If IsDBNull(rw.Item("都道府県")) = False Then
                        str = CType(rw.Item("都道府県"), String)
                        ComboBox2067.Text = str
                    End If
                    If IsDBNull(rw.Item("住所")) = False Then
                        str = CType(rw.Item("住所"), String)
                        TextBox2068.Text = str
                    End If
                End If
            Case 2089
                If TextBox2091.TextLength = 0 And Mask2089.TextLength = 8 Then
                    str = Mask2089.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(str)
                    If IsDBNull(rw.Item("都道府県")) = False Then
                        str = CType(rw.Item("都道府県"), String)
                        ComboBox2090.Text = str
                    End If
                    If IsDBNull(rw.Item("住所")) = False Then
                        str = CType(rw.Item("住所"), String)
                        TextBox2091.Text = str
                    End If
                End If
            Case 2097
                If TextBox2099.TextLength = 0 And Mask2097.TextLength = 8 Then
                    str = Mask2097.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(str)
                    If IsDBNull(rw.Item("都道府県")) = False Then
                        str = CType(rw.Item("都道府県"), String)
                        ComboBox2098.Text = str
                    End If
                    If IsDBNull(rw.Item("住所")) = False Then
                        str = CType(rw.Item("住所"), String)
                        TextBox2099.Text = str
                    End If
                End If
            Case 2105
                If TextBox2107.TextLength = 0 And Mask2105.TextLength = 8 Then
                    str = Mask2105.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(str)
                    If IsDBNull(rw.Item("都道府県")) = False Then
                        str = CType(rw.Item("都道府県"), String)
                        ComboBox2106.Text = str
                    End If
                    If IsDBNull(rw.Item("住所")) = False Then
                        str = CType(rw.Item("住所"), String)
                        TextBox2107.Text = str
                    End If
                End If
            Case 2113
                If TextBox2115.TextLength = 0 And Mask2113.TextLength = 8 Then
                    str = Mask2113.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(str)
                    If IsDBNull(rw.Item("都道府県")) = False Then
                        str = CType(rw.Item("都道府県"), String)
                        ComboBox2114.Text = str
                    End If
                    If IsDBNull(rw.Item("住所")) = False Then
                        str = CType(rw.Item("住所"), String)
                        TextBox2115.Text = str
                    End If
                End If
            Case 2127
                If TextBox2129.TextLength = 0 And Mask2127.TextLength = 8 Then
                    str = Mask2127.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(str)
                    If IsDBNull(rw.Item("都道府県")) = False Then
                        str = CType(rw.Item("都道府県"), String)
                        ComboBox2128.Text = str
                    End If
                    If IsDBNull(rw.Item("住所")) = False Then
                        str = CType(rw.Item("住所"), String)
                        TextBox2129.Text = str
                    End If
                End If
            Case 2140
                If TextBox2142.TextLength = 0 And Mask2140.TextLength = 8 Then
                    str = Mask2140.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(str)
                    If IsDBNull(rw.Item("都道府県")) = False Then
                        str = CType(rw.Item("都道府県"), String)
                        ComboBox2141.Text = str
                    End If
                    If IsDBNull(rw.Item("住所")) = False Then
                        str = CType(rw.Item("住所"), String)
                        TextBox2142.Text = str
                    End If
                End If
            Case 2153
                If TextBox2155.TextLength = 0 And Mask2153.TextLength = 8 Then
                    str = Mask2153.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(str)
                    If IsDBNull(rw.Item("都道府県")) = False Then
                        str = CType(rw.Item("都道府県"), String)
                        ComboBox2154.Text = str
                    End If
                    If IsDBNull(rw.Item("住所")) = False Then
                        str = CType(rw.Item("住所"), String)
                        TextBox2155.Text = str
                    End If
                End If
            Case 2166
                If TextBox2168.TextLength = 0 And Mask2166.TextLength = 8 Then
                    str = Mask2166.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(str)
                    If IsDBNull(rw.Item("都道府県")) = False Then
                        str = CType(rw.Item("都道府県"), String)
                        ComboBox2167.Text = str
                    End If
                    If IsDBNull(rw.Item("住所")) = False Then
                        str = CType(rw.Item("住所"), String)
                        TextBox2168.Text = str
                    End If
                End If
            Case 2175
                If TextBox2177.TextLength = 0 And Mask2175.TextLength = 8 Then
                    str = Mask2175.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(str)
                    If IsDBNull(rw.Item("都道府県")) = False Then
                        str = CType(rw.Item("都道府県"), String)
                        ComboBox2176.Text = str
                    End If
                    If IsDBNull(rw.Item("住所")) = False Then
                        str = CType(rw.Item("住所"), String)
                        TextBox2177.Text = str
                    End If
                End If
        End Select

' Shared exit for normal completion and for errors trapped by On Error.
ExitFromHere:
        Exit Sub

    End Sub

    ''' <summary>
    ''' Resets DispFlag(0) through DispFlag(34) to 0, so the array must have at least 35 elements.
    ''' </summary>
    Private Sub ClearDispFlag()
        Dim i As Integer
        For i = 0 To 34
            DispFlag(i) = 0
        Next
    End Sub

    '******************************************
    '***  外観サンプルセクション（スクロール）*****
    '******************************************
    Private Sub MixedControl_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles _
    TextBox1001.KeyPress, TextBox1002.KeyPress, TextBox1003.KeyPress, TextBox1004.KeyPress, _
    TextBox1005.KeyPress, TextBox1006.KeyPress, TextBox1007.KeyPress, TextBox1008.KeyPress

        ' Holds the sender's TabIndex, which stands for the text box number.
        Dim n As Integer        'テキストボックス番号
        ' Only Enter is handled, and every other key passes through unchanged.
        If CStr(e.KeyChar) = vbCr Then
            ' Marking the key handled stops the carriage return from reaching the text box.
            e.Handled = True
            n = sender.tabindex
            Select Case n
                ' The last box of the section, at TabIndex 1008, sends focus back to TextBox1001
                ' so that Enter cycles within the section.
                Case 1008
                    TextBox1001.Focus()
                Case Else
                    ' Moves forward to the next tab-stop control, searching nested containers and
                    ' wrapping at the end.
                    SelectNextControl(ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub

    '******************************************
    '***  外観サンプルセクション     ***********
    '******************************************
    Private Sub MixedControl_KeyPress2(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles _
    TextBox2002.KeyPress, ComboBox2004.KeyPress, TextBox2005.KeyPress, TextBox2006.KeyPress, _
    ComboBox2007.KeyPress, ComboBox2008.KeyPress, TextBox2009.KeyPress, TextBox2010.KeyPress, _
    ComboBox2011.KeyPress, ComboBox2012.KeyPress, TextBox2013.KeyPress, TextBox2014.KeyPress, _
    ComboBox2016.KeyPress, TextBox2017.KeyPress, TextBox2018.KeyPress, ComboBox2019.KeyPress, _
    ComboBox2020.KeyPress, TextBox2021.KeyPress, TextBox2022.KeyPress, ComboBox2023.KeyPress, _
    ComboBox2024.KeyPress, TextBox2025.KeyPress, TextBox2026.KeyPress, ComboBox2028.KeyPress, _
    TextBox2029.KeyPress, TextBox2030.KeyPress, TextBox2031.KeyPress, ComboBox2032.KeyPress, _
    ComboBox2033.KeyPress, TextBox2034.KeyPress, TextBox2035.KeyPress, ComboBox2036.KeyPress, _
    ComboBox2037.KeyPress, TextBox2038.KeyPress, TextBox2039.KeyPress, ComboBox2041.KeyPress, _
    TextBox2042.KeyPress, TextBox2043.KeyPress, TextBox2044.KeyPress, ComboBox2045.KeyPress, _
    ComboBox2046.KeyPress, TextBox2047.KeyPress, TextBox2048.KeyPress, ComboBox2049.KeyPress, _
    ComboBox2050.KeyPress, TextBox2051.KeyPress, TextBox2052.KeyPress, ComboBox2054.KeyPress, _
    TextBox2055.KeyPress, TextBox2056.KeyPress, TextBox2057.KeyPress, ComboBox2058.KeyPress, _
    ComboBox2059.KeyPress, TextBox2060.KeyPress, TextBox2061.KeyPress, ComboBox2062.KeyPress, _
    ComboBox2063.KeyPress, TextBox2064.KeyPress, TextBox2065.KeyPress, ComboBox2067.KeyPress, _
    TextBox2068.KeyPress, TextBox2069.KeyPress, TextBox2070.KeyPress, TextBox2071.KeyPress, _
    TextBox2072.KeyPress, TextBox2073.KeyPress, TextBox2074.KeyPress, TextBox2075.KeyPress, _
    TextBox2076.KeyPress, TextBox2077.KeyPress, TextBox2078.KeyPress, TextBox2079.KeyPress, _
    TextBox2080.KeyPress, TextBox2081.KeyPress, TextBox2082.KeyPress, TextBox2083.KeyPress, _
    TextBox2084.KeyPress, TextBox2085.KeyPress, TextBox2086.KeyPress, TextBox2087.KeyPress, _
    TextBox2088.KeyPress, ComboBox2090.KeyPress, TextBox2091.KeyPress, TextBox2092.KeyPress, _
    TextBox2093.KeyPress, TextBox2094.KeyPress, TextBox2095.KeyPress, TextBox2096.KeyPress, _
    ComboBox2098.KeyPress, TextBox2099.KeyPress, TextBox2100.KeyPress, TextBox2101.KeyPress, _
    TextBox2102.KeyPress, TextBox2103.KeyPress, TextBox2104.KeyPress, ComboBox2106.KeyPress, _
    TextBox2107.KeyPress, TextBox2108.KeyPress, TextBox2109.KeyPress, TextBox2110.KeyPress, _
    TextBox2111.KeyPress, TextBox2112.KeyPress, ComboBox2114.KeyPress, TextBox2115.KeyPress, _
    TextBox2116.KeyPress, TextBox2117.KeyPress, TextBox2118.KeyPress, ComboBox2119.KeyPress, _
    ComboBox2120.KeyPress, TextBox2121.KeyPress, TextBox2122.KeyPress, ComboBox2123.KeyPress, _
    ComboBox2124.KeyPress, TextBox2125.KeyPress, TextBox2126.KeyPress, ComboBox2128.KeyPress, _
    TextBox2129.KeyPress, TextBox2130.KeyPress, TextBox2131.KeyPress, ComboBox2132.KeyPress, _
    ComboBox2133.KeyPress, TextBox2134.KeyPress, TextBox2135.KeyPress, ComboBox2136.KeyPress, _
    ComboBox2137.KeyPress, TextBox2138.KeyPress, TextBox2139.KeyPress, ComboBox2141.KeyPress, _
    TextBox2142.KeyPress, TextBox2143.KeyPress, TextBox2144.KeyPress, ComboBox2145.KeyPress, _
    ComboBox2146.KeyPress, TextBox2147.KeyPress, TextBox2148.KeyPress, ComboBox2149.KeyPress, _
    ComboBox2150.KeyPress, TextBox2151.KeyPress, TextBox2152.KeyPress, ComboBox2154.KeyPress, _
    TextBox2155.KeyPress, TextBox2156.KeyPress, TextBox2157.KeyPress, ComboBox2158.KeyPress, _
    ComboBox2159.KeyPress, TextBox2160.KeyPress, TextBox2161.KeyPress, ComboBox2162.KeyPress, _
    ComboBox2163.KeyPress, TextBox2164.KeyPress, TextBox2165.KeyPress, ComboBox2167.KeyPress, _
    TextBox2168.KeyPress, TextBox2169.KeyPress, TextBox2170.KeyPress, TextBox2171.KeyPress, _
    ComboBox2172.KeyPress, TextBox2173.KeyPress, TextBox2174.KeyPress, ComboBox2176.KeyPress, _
    TextBox2177.KeyPress, TextBox2178.KeyPress, TextBox2179.KeyPress

        ' Holds the sender's TabIndex, which identifies the control.
        Dim n As Integer        'テキストボックス番号
        ' Enter moves focus just as Tab would, and the key itself is suppressed.
        If CStr(e.KeyChar) = vbCr Then
            e.Handled = True
            n = sender.tabindex
            Select Case n
                ' Enter on the control at TabIndex 2179 sends focus to Edit2001.
                Case 2179
                    Edit2001.Focus()
                Case Else
                    ' Every other control advances to the next tab stop, in the same way as in
                    ' MixedControl_KeyPress1.
                    SelectNextControl(ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub

End Class
