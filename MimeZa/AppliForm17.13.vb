' Keeps a large data-entry form consistent: each SetCheckBoxNN routine makes one group of check
' boxes behave like radio buttons, and a few of them also clear the inputs of the options not
' chosen, toggle a combo box and show one of two buttons. DateCalc turns the span between two
' dates into rough years and months. The event handlers fill prefecture and address from a zip
' code when a postal-code mask loses focus, make Enter move focus like Tab, and hide six list
' boxes from a menu item. ClearDispFlag zeroes DispFlag. The handlers choose their branch by the
' sender's TabIndex, so the controls' tab order and these case values must stay in step. The zip
' lookup needs dsMail's zip code table to be filled and to have a primary key first.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.VBMath
Imports GrapeCity.Win.Input

Partial Public Class AppliForm17
    Inherits System.Windows.Forms.Form

#Region " コードで使用するメソッドを定義しています。 "

    ''' <summary>
    ''' Clears both boxes, then checks the one for n. Choice 1 sets the form field MaxPanelNum to 4
    ''' and choice 2 sets it to 3. Any other n leaves both boxes unchecked and MaxPanelNum
    ''' unchanged.
    ''' </summary>
    Private Sub SetCheckBox01(ByVal n As Integer)
        CheckBox1201.Checked = False
        CheckBox1202.Checked = False

        Select Case n
            Case 1
                CheckBox1201.Checked = True
                MaxPanelNum = 4
            Case 2
                CheckBox1202.Checked = True
                MaxPanelNum = 3
        End Select

    End Sub

    ''' <summary>
    ''' Same exclusive pattern as SetCheckBox01 with six options: n from 1 to 6 checks
    ''' CheckBox2100+n. Clearing every box first keeps at most one checked. Setting Checked raises a
    ''' box's CheckedChanged event whenever the value actually changes.
    ''' </summary>
    Private Sub SetCheckBox02(ByVal n As Integer)
        CheckBox2101.Checked = False
        CheckBox2102.Checked = False
        CheckBox2103.Checked = False
        CheckBox2104.Checked = False
        CheckBox2105.Checked = False
        CheckBox2106.Checked = False

        Select Case n
            Case 1
                CheckBox2101.Checked = True
            Case 2
                CheckBox2102.Checked = True
            Case 3
                CheckBox2103.Checked = True
            Case 4
                CheckBox2104.Checked = True
            Case 5
                CheckBox2105.Checked = True
            Case 6
                CheckBox2106.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Fifteen-option group. n maps to CheckBox2110+n, so n=1 checks CheckBox2111 and n=15 checks
    ''' CheckBox2125. With n=0 or any value above 15, the whole group is left clear.
    ''' </summary>
    Private Sub SetCheckBox03(ByVal n As Integer)
        CheckBox2111.Checked = False
        CheckBox2112.Checked = False
        CheckBox2113.Checked = False
        CheckBox2114.Checked = False
        CheckBox2115.Checked = False
        CheckBox2116.Checked = False
        CheckBox2117.Checked = False
        CheckBox2118.Checked = False
        CheckBox2119.Checked = False
        CheckBox2120.Checked = False
        CheckBox2121.Checked = False
        CheckBox2122.Checked = False
        CheckBox2123.Checked = False
        CheckBox2124.Checked = False
        CheckBox2125.Checked = False

        Select Case n
            Case 1
                CheckBox2111.Checked = True
            Case 2
                CheckBox2112.Checked = True
            Case 3
                CheckBox2113.Checked = True
            Case 4
                CheckBox2114.Checked = True
            Case 5
                CheckBox2115.Checked = True
            Case 6
                CheckBox2116.Checked = True
            Case 7
                CheckBox2117.Checked = True
            Case 8
                CheckBox2118.Checked = True
            Case 9
                CheckBox2119.Checked = True
            Case 10
                CheckBox2120.Checked = True
            Case 11
                CheckBox2121.Checked = True
            Case 12
                CheckBox2122.Checked = True
            Case 13
                CheckBox2123.Checked = True
            Case 14
                CheckBox2124.Checked = True
            Case 15
                CheckBox2125.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Five options. n from 1 to 5 checks CheckBox2130+n, and any other n leaves all five
    ''' unchecked.
    ''' </summary>
    Private Sub SetCheckBox04(ByVal n As Integer)
        CheckBox2131.Checked = False
        CheckBox2132.Checked = False
        CheckBox2133.Checked = False
        CheckBox2134.Checked = False
        CheckBox2135.Checked = False

        Select Case n
            Case 1
                CheckBox2131.Checked = True
            Case 2
                CheckBox2132.Checked = True
            Case 3
                CheckBox2133.Checked = True
            Case 4
                CheckBox2134.Checked = True
            Case 5
                CheckBox2135.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Four options. n from 1 to 4 checks CheckBox2140+n.
    ''' </summary>
    Private Sub SetCheckBox05(ByVal n As Integer)
        CheckBox2141.Checked = False
        CheckBox2142.Checked = False
        CheckBox2143.Checked = False
        CheckBox2144.Checked = False

        Select Case n
            Case 1
                CheckBox2141.Checked = True
            Case 2
                CheckBox2142.Checked = True
            Case 3
                CheckBox2143.Checked = True
            Case 4
                CheckBox2144.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Three options, each owning its own inputs. Option 1 owns ComboBox217 and TextBox217. Option
    ''' 2 owns TextBox218, TextBox2180 and Button202. Option 3 owns TextBox219, TextBox2190 and
    ''' Button203. Choosing an option blanks the other options' fields, so only the chosen option's
    ''' data remains, and shows only its own button. Only option 1 enables the combo box. For n
    ''' outside 1 to 3, the boxes are cleared but the fields, the combo's Enabled state and the
    ''' buttons stay as they were.
    ''' </summary>
    Private Sub SetCheckBox06(ByVal n As Integer)
        CheckBox2151.Checked = False
        CheckBox2152.Checked = False
        CheckBox2153.Checked = False

        Select Case n
            Case 1
                CheckBox2151.Checked = True
                ComboBox217.Enabled = True

                ' TextBox217 is deliberately not cleared here, because it belongs to option 1.
                TextBox218.Text = ""
                TextBox219.Text = ""
                TextBox2180.Text = ""
                TextBox2190.Text = ""
                Button202.Visible = False
                Button203.Visible = False

            Case 2
                CheckBox2152.Checked = True
                ComboBox217.Enabled = False

                ' The combo box is blanked as well as disabled, so a value picked under option 1
                ' does not linger after switching.
                ComboBox217.Text = ""
                TextBox217.Text = ""
                TextBox219.Text = ""
                TextBox2190.Text = ""
                Button202.Visible = True
                Button203.Visible = False

            Case 3
                CheckBox2153.Checked = True
                ComboBox217.Enabled = False

                ComboBox217.Text = ""
                TextBox217.Text = ""
                TextBox218.Text = ""
                TextBox2180.Text = ""
                Button202.Visible = False
                Button203.Visible = True

        End Select

    End Sub

    ''' <summary>
    ''' Seven options. n from 1 to 7 checks CheckBox2160+n.
    ''' </summary>
    Private Sub SetCheckBox07(ByVal n As Integer)
        CheckBox2161.Checked = False
        CheckBox2162.Checked = False
        CheckBox2163.Checked = False
        CheckBox2164.Checked = False
        CheckBox2165.Checked = False
        CheckBox2166.Checked = False
        CheckBox2167.Checked = False

        Select Case n
            Case 1
                CheckBox2161.Checked = True
            Case 2
                CheckBox2162.Checked = True
            Case 3
                CheckBox2163.Checked = True
            Case 4
                CheckBox2164.Checked = True
            Case 5
                CheckBox2165.Checked = True
            Case 6
                CheckBox2166.Checked = True
            Case 7
                CheckBox2167.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Seven options. n from 1 to 7 checks CheckBox2170+n.
    ''' </summary>
    Private Sub SetCheckBox08(ByVal n As Integer)
        CheckBox2171.Checked = False
        CheckBox2172.Checked = False
        CheckBox2173.Checked = False
        CheckBox2174.Checked = False
        CheckBox2175.Checked = False
        CheckBox2176.Checked = False
        CheckBox2177.Checked = False

        Select Case n
            Case 1
                CheckBox2171.Checked = True
            Case 2
                CheckBox2172.Checked = True
            Case 3
                CheckBox2173.Checked = True
            Case 4
                CheckBox2174.Checked = True
            Case 5
                CheckBox2175.Checked = True
            Case 6
                CheckBox2176.Checked = True
            Case 7
                CheckBox2177.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Seven options. n from 1 to 7 checks CheckBox2180+n.
    ''' </summary>
    Private Sub SetCheckBox09(ByVal n As Integer)
        CheckBox2181.Checked = False
        CheckBox2182.Checked = False
        CheckBox2183.Checked = False
        CheckBox2184.Checked = False
        CheckBox2185.Checked = False
        CheckBox2186.Checked = False
        CheckBox2187.Checked = False

        Select Case n
            Case 1
                CheckBox2181.Checked = True
            Case 2
                CheckBox2182.Checked = True
            Case 3
                CheckBox2183.Checked = True
            Case 4
                CheckBox2184.Checked = True
            Case 5
                CheckBox2185.Checked = True
            Case 6
                CheckBox2186.Checked = True
            Case 7
                CheckBox2187.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Six options. n from 1 to 6 checks CheckBox2190+n.
    ''' </summary>
    Private Sub SetCheckBox10(ByVal n As Integer)
        CheckBox2191.Checked = False
        CheckBox2192.Checked = False
        CheckBox2193.Checked = False
        CheckBox2194.Checked = False
        CheckBox2195.Checked = False
        CheckBox2196.Checked = False

        Select Case n
            Case 1
                CheckBox2191.Checked = True
            Case 2
                CheckBox2192.Checked = True
            Case 3
                CheckBox2193.Checked = True
            Case 4
                CheckBox2194.Checked = True
            Case 5
                CheckBox2195.Checked = True
            Case 6
                CheckBox2196.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Six options. n from 1 to 6 checks CheckBox2200+n.
    ''' </summary>
    Private Sub SetCheckBox11(ByVal n As Integer)
        CheckBox2201.Checked = False
        CheckBox2202.Checked = False
        CheckBox2203.Checked = False
        CheckBox2204.Checked = False
        CheckBox2205.Checked = False
        CheckBox2206.Checked = False

        Select Case n
            Case 1
                CheckBox2201.Checked = True
            Case 2
                CheckBox2202.Checked = True
            Case 3
                CheckBox2203.Checked = True
            Case 4
                CheckBox2204.Checked = True
            Case 5
                CheckBox2205.Checked = True
            Case 6
                CheckBox2206.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Six options. n from 1 to 6 checks CheckBox2210+n.
    ''' </summary>
    Private Sub SetCheckBox12(ByVal n As Integer)
        CheckBox2211.Checked = False
        CheckBox2212.Checked = False
        CheckBox2213.Checked = False
        CheckBox2214.Checked = False
        CheckBox2215.Checked = False
        CheckBox2216.Checked = False

        Select Case n
            Case 1
                CheckBox2211.Checked = True
            Case 2
                CheckBox2212.Checked = True
            Case 3
                CheckBox2213.Checked = True
            Case 4
                CheckBox2214.Checked = True
            Case 5
                CheckBox2215.Checked = True
            Case 6
                CheckBox2216.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Five options. n from 1 to 5 checks CheckBox3000+n.
    ''' </summary>
    Private Sub SetCheckBox13(ByVal n As Integer)
        CheckBox3001.Checked = False
        CheckBox3002.Checked = False
        CheckBox3003.Checked = False
        CheckBox3004.Checked = False
        CheckBox3005.Checked = False

        Select Case n
            Case 1
                CheckBox3001.Checked = True
            Case 2
                CheckBox3002.Checked = True
            Case 3
                CheckBox3003.Checked = True
            Case 4
                CheckBox3004.Checked = True
            Case 5
                CheckBox3005.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Five options. n from 1 to 5 checks CheckBox3010+n.
    ''' </summary>
    Private Sub SetCheckBox14(ByVal n As Integer)

        CheckBox3011.Checked = False
        CheckBox3012.Checked = False
        CheckBox3013.Checked = False
        CheckBox3014.Checked = False
        CheckBox3015.Checked = False

        Select Case n
            Case 1
                CheckBox3011.Checked = True
            Case 2
                CheckBox3012.Checked = True
            Case 3
                CheckBox3013.Checked = True
            Case 4
                CheckBox3014.Checked = True
            Case 5
                CheckBox3015.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Three options. n from 1 to 3 checks CheckBox3020+n.
    ''' </summary>
    Private Sub SetCheckBox15(ByVal n As Integer)
        CheckBox3021.Checked = False
        CheckBox3022.Checked = False
        CheckBox3023.Checked = False

        Select Case n
            Case 1
                CheckBox3021.Checked = True
            Case 2
                CheckBox3022.Checked = True
            Case 3
                CheckBox3023.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Nine options. n from 1 to 9 checks CheckBox3030+n.
    ''' </summary>
    Private Sub SetCheckBox16(ByVal n As Integer)
        CheckBox3031.Checked = False
        CheckBox3032.Checked = False
        CheckBox3033.Checked = False
        CheckBox3034.Checked = False
        CheckBox3035.Checked = False
        CheckBox3036.Checked = False
        CheckBox3037.Checked = False
        CheckBox3038.Checked = False
        CheckBox3039.Checked = False

        Select Case n
            Case 1
                CheckBox3031.Checked = True
            Case 2
                CheckBox3032.Checked = True
            Case 3
                CheckBox3033.Checked = True
            Case 4
                CheckBox3034.Checked = True
            Case 5
                CheckBox3035.Checked = True
            Case 6
                CheckBox3036.Checked = True
            Case 7
                CheckBox3037.Checked = True
            Case 8
                CheckBox3038.Checked = True
            Case 9
                CheckBox3039.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Four options, each paired with a text box and a number field. Choice n keeps TextBox306+n
    ''' and Number310+n and blanks the other three pairs. For example, n=2 keeps TextBox308 and
    ''' Number312 and clears 307, 309, 310, 311, 313 and 314. Unlike SetCheckBox06, nothing is
    ''' enabled or hidden, and an n outside 1 to 4 clears only the boxes.
    ''' </summary>
    Private Sub SetCheckBox17(ByVal n As Integer)
        CheckBox3041.Checked = False
        CheckBox3042.Checked = False
        CheckBox3043.Checked = False
        CheckBox3044.Checked = False

        Select Case n
            Case 1
                CheckBox3041.Checked = True
                TextBox308.Text = ""
                TextBox309.Text = ""
                TextBox310.Text = ""
                Number312.Text = ""
                Number313.Text = ""
                Number314.Text = ""
            Case 2
                CheckBox3042.Checked = True
                TextBox307.Text = ""
                TextBox309.Text = ""
                TextBox310.Text = ""
                Number311.Text = ""
                Number313.Text = ""
                Number314.Text = ""
            Case 3
                CheckBox3043.Checked = True
                TextBox307.Text = ""
                TextBox308.Text = ""
                TextBox310.Text = ""
                Number311.Text = ""
                Number312.Text = ""
                Number314.Text = ""
            Case 4
                CheckBox3044.Checked = True
                TextBox307.Text = ""
                TextBox308.Text = ""
                TextBox309.Text = ""
                Number311.Text = ""
                Number312.Text = ""
                Number313.Text = ""
        End Select

    End Sub

    ''' <summary>
    ''' Mirrors SetCheckBox06 for a second set of controls. Option 1 owns ComboBox461 and
    ''' TextBox451. Option 2 owns TextBox452, TextBox462 and Button401. Option 3 owns TextBox453,
    ''' TextBox463 and Button402. Each choice blanks the others' fields and shows only its own
    ''' button.
    ''' </summary>
    Private Sub SetCheckBox18(ByVal n As Integer)
        CheckBox4001.Checked = False
        CheckBox4002.Checked = False
        CheckBox4003.Checked = False

        Select Case n
            Case 1
                CheckBox4001.Checked = True
                ComboBox461.Enabled = True

                TextBox452.Text = ""
                TextBox462.Text = ""
                TextBox453.Text = ""
                TextBox463.Text = ""
                Button401.Visible = False
                Button402.Visible = False

            Case 2
                CheckBox4002.Checked = True
                ComboBox461.Enabled = False

                ' Disabling ComboBox461 alone would keep its old text, so it is blanked too.
                ComboBox461.Text = ""
                TextBox451.Text = ""
                TextBox453.Text = ""
                TextBox463.Text = ""
                Button401.Visible = True
                Button402.Visible = False

            Case 3
                CheckBox4003.Checked = True
                ComboBox461.Enabled = False

                ComboBox461.Text = ""
                TextBox451.Text = ""
                TextBox452.Text = ""
                TextBox462.Text = ""
                Button401.Visible = False
                Button402.Visible = True

        End Select

    End Sub

    ''' <summary>
    ''' Two options. n=1 checks CheckBox4011 and n=2 checks CheckBox4012.
    ''' </summary>
    Private Sub SetCheckBox19(ByVal n As Integer)
        CheckBox4011.Checked = False
        CheckBox4012.Checked = False

        Select Case n
            Case 1
                CheckBox4011.Checked = True
            Case 2
                CheckBox4012.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Two options. n=1 checks CheckBox4021 and n=2 checks CheckBox4022.
    ''' </summary>
    Private Sub SetCheckBox20(ByVal n As Integer)
        CheckBox4021.Checked = False
        CheckBox4022.Checked = False

        Select Case n
            Case 1
                CheckBox4021.Checked = True
            Case 2
                CheckBox4022.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Three options. n from 1 to 3 checks CheckBox4030+n.
    ''' </summary>
    Private Sub SetCheckBox21(ByVal n As Integer)
        CheckBox4031.Checked = False
        CheckBox4032.Checked = False
        CheckBox4033.Checked = False

        Select Case n
            Case 1
                CheckBox4031.Checked = True
            Case 2
                CheckBox4032.Checked = True
            Case 3
                CheckBox4033.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Returns the rough elapsed years and months through the ByRef arguments RetY and RetM,
    ''' measured from the first date to the second. It treats every year as 365 days and every month
    ''' as 30 days, so leap days and real month lengths are ignored. DateSerial rolls out-of-range
    ''' parts over, so month 13 becomes January of the next year.
    ''' </summary>
    Private Sub DateCalc(ByRef RetY As Integer, ByRef RetM As Integer, ByVal y1 As Integer, ByVal m1 As Integer, ByVal d1 As Integer, ByVal y2 As Integer, ByVal m2 As Integer, ByVal d2 As Integer)
        Dim d01, d02 As Date, DateDiff01 As Long

        d01 = DateSerial(y1, m1, d1)
        d02 = DateSerial(y2, m2, d2)

        ' Counts whole days from d01 to d02. The count is negative when the second date is
        ' earlier.
        DateDiff01 = DateDiff(DateInterval.Day, d01, d02)

        ' Worked example: 800 days gives RetY = 800 \ 365 = 2.
        RetY = DateDiff01 \ 365
        ' The days left after whole years become 30-day months, and any remainder under 30 is
        ' dropped. For 800 days, 800 Mod 365 = 70 and 70 \ 30 = 2, so 10 days are lost. For -400
        ' days, Mod keeps the sign: -35 \ 30 = -1, and RetY is -1.
        RetM = (DateDiff01 Mod 365) \ 30

    End Sub


#End Region

#Region " コードが自動生成したイベント処理（コードは直接変更しないでください。） "

    ''' <summary>
    ''' Hides all six pop-up list boxes at once. Their contents are left untouched.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ListBox1102.Visible = False
        ListBox1103.Visible = False
        ListBox1105.Visible = False
        ListBox2001.Visible = False
        ListBox2002.Visible = False
        ListBox3001.Visible = False
    End Sub

    ''' <summary>
    ''' Fills in an address from a zip code when one of four postal-code masks loses focus. The
    ''' branch is chosen by the sender's late-bound TabIndex, which compiles only with Option Strict
    ''' Off, so each mask's TabIndex must stay 106, 112, 118 or 129. Each branch works only when its
    ''' address text box is empty and its mask holds 8 characters, so an address the user has
    ''' already typed is never overwritten.
    ''' </summary>
    Private Sub MixedControl_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mask106.Leave, Mask112.Leave, Mask129.Leave, Mask118.Leave

        Dim Address, Zipcode As String
        Dim drNew As System.Data.DataRow

        ' Any runtime error jumps to MRet01 and the fields are simply left unfilled. For example,
        ' Rows.Find returns Nothing for an unknown code, and indexing that Nothing throws.
        On Error GoTo MRet01

        'イベントを起こしたコントロールのタブオーダーを取得します。
        Select Case CInt(sender.tabindex)

            Case 106
                ' The address text box must be empty and the mask must hold exactly 8 characters
                ' before the lookup runs.
                If TextBox108.TextLength = 0 And Mask106.TextLength = 8 Then
                    Zipcode = Mask106.Value
                    ' DataRowCollection.Find needs a primary key on the table, and it matches the
                    ' mask's Value against that key.
                    drNew = dsMail.郵便番号テーブル.Rows.Find(Zipcode)
                    ' Each column is checked for DBNull separately, so a row holding only one of
                    ' the two values still fills that one. The prefecture is written before the
                    ' address.
                    If Not IsDBNull(drNew("都道府県")) Then
                        Address = drNew("都道府県")
                        ComboBox107.Text = Address
                    End If
                    If Not IsDBNull(drNew("住所")) Then
                        Address = drNew("住所")
                        TextBox108.Text = Address
                    End If
                    Exit Sub
                End If

            ' Same lookup for the second pair: Mask112 fills ComboBox113 and TextBox114.
            Case 112
                If TextBox114.TextLength = 0 And Mask112.TextLength = 8 Then
                    Zipcode = Mask112.Value
                    drNew = dsMail.郵便番号テーブル.Rows.Find(Zipcode)
                    If Not IsDBNull(drNew("都道府県")) Then
                        Address = drNew("都道府県")
                        ComboBox113.Text = Address
                    End If
                    If Not IsDBNull(drNew("住所")) Then
                        Address = drNew("住所")
                        TextBox114.Text = Address
                    End If
                    Exit Sub
                End If

            ' Same lookup for the third pair: Mask118 fills ComboBox119 and TextBox120.
            Case 118
                If TextBox120.TextLength = 0 And Mask118.TextLength = 8 Then
                    Zipcode = Mask118.Value
                    drNew = dsMail.郵便番号テーブル.Rows.Find(Zipcode)
                    If Not IsDBNull(drNew("都道府県")) Then
                        Address = drNew("都道府県")
                        ComboBox119.Text = Address
                    End If
                    If Not IsDBNull(drNew("住所")) Then
                        Address = drNew("住所")
                        TextBox120.Text = Address
                    End If
                    Exit Sub
                End If

            ' Same lookup for the fourth pair: Mask129 fills ComboBox130 and TextBox131. It falls
            ' through to the label instead of using Exit Sub.
            Case 129
                If TextBox131.TextLength = 0 And Mask129.TextLength = 8 Then
                    Zipcode = Mask129.Value
                    drNew = dsMail.郵便番号テーブル.Rows.Find(Zipcode)
                    If Not IsDBNull(drNew("都道府県")) Then
                        Address = drNew("都道府県")
                        ComboBox130.Text = Address
                    End If
                    If Not IsDBNull(drNew("住所")) Then
                        Address = drNew("住所")
                        TextBox131.Text = Address
                    End If
                End If
        End Select

' Both the normal path and the error path end here.
MRet01:
        Exit Sub

    End Sub

#End Region

#Region " Form_Load からコールされます。 "

    ''' <summary>
    ''' Resets DispFlag(0) through DispFlag(13), which is 14 entries. The array must have an upper
    ''' bound of at least 13, or the loop throws.
    ''' </summary>
    Private Sub ClearDispFlag()
        Dim i As Integer

        For i = 0 To 13
            DispFlag(i) = 0
        Next i

    End Sub

#End Region

#Region " イベントが発生してからコールされます。 "


    ''' <summary>
    ''' Makes Enter behave like Tab across the first section. Setting e.Handled stops the carriage
    ''' return from reaching the control. SelectNextControl moves forward among tab stops, enters
    ''' nested containers and wraps around.
    ''' </summary>
    Private Sub MixedControl_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox109.KeyPress, TextBox115.KeyPress, ComboBox113.KeyPress, TextBox114.KeyPress, TextBox111.KeyPress, TextBox110.KeyPress, ComboBox107.KeyPress, TextBox108.KeyPress, TextBox105.KeyPress, TextBox104.KeyPress, TextBox103.KeyPress, TextBox102.KeyPress, TextBox101.KeyPress, TextBox125.KeyPress, TextBox124.KeyPress, TextBox123.KeyPress, ComboBox126.KeyPress, TextBox132.KeyPress, ComboBox130.KeyPress, TextBox131.KeyPress, TextBox128.KeyPress, TextBox127.KeyPress, TextBox122.KeyPress, TextBox121.KeyPress, ComboBox119.KeyPress, TextBox120.KeyPress, TextBox117.KeyPress, TextBox116.KeyPress

        If CStr(e.KeyChar) = vbCr Then

            e.Handled = True

            ' The control with TabIndex 132 is the last in the section, so Enter there sends focus
            ' back to TextBox101, and the user cycles through the section instead of leaving it.
            Select Case CInt(sender.tabindex)
                Case 132
                    TextBox101.Focus()
                Case Else
                    SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Same Enter-as-Tab behaviour for the second section's controls.
    ''' </summary>
    Private Sub MixedControl_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox243.KeyPress, TextBox242.KeyPress, TextBox241.KeyPress, TextBox240.KeyPress, TextBox239.KeyPress, TextBox238.KeyPress, ComboBox225.KeyPress, ComboBox224.KeyPress, ComboBox223.KeyPress, ComboBox222.KeyPress, ComboBox221.KeyPress, ComboBox220.KeyPress, ComboBox217.KeyPress, ComboBox204.KeyPress, TextBox205.KeyPress, TextBox209.KeyPress, TextBox208.KeyPress, TextBox207.KeyPress, TextBox212.KeyPress, TextBox211.KeyPress, TextBox210.KeyPress, Number244.KeyPress

        If CStr(e.KeyChar) = vbCr Then

            e.Handled = True

            ' TabIndex 244 belongs to the section's last field. From there, focus returns to
            ' Number203.
            Select Case CInt(sender.tabindex)
                Case 244
                    Number203.Focus()
                Case Else
                    SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select

        End If
    End Sub

    ''' <summary>
    ''' Same Enter-as-Tab behaviour for the third section. The control with TabIndex 314 returns
    ''' focus to TextBox307.
    ''' </summary>
    Private Sub MixedControl_KeyPress3(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox307.KeyPress, TextBox308.KeyPress, TextBox309.KeyPress, TextBox310.KeyPress, Number314.KeyPress

        If CStr(e.KeyChar) = vbCr Then

            e.Handled = True

            Select Case CInt(sender.tabindex)
                Case 314
                    TextBox307.Focus()
                Case Else
                    SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select

        End If
    End Sub

    ''' <summary>
    ''' Same Enter-as-Tab behaviour for the fourth section. A sender whose TabIndex is 481 sends
    ''' focus back to ComboBox461, and every other handled control advances to the next tab stop.
    ''' </summary>
    Private Sub MixedControl_KeyPress4(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox408.KeyPress, TextBox407.KeyPress, ComboBox461.KeyPress, Number411.KeyPress

        If CStr(e.KeyChar) = vbCr Then

            e.Handled = True

            Select Case CInt(sender.tabindex)
                Case 481
                    ComboBox461.Focus()
                Case Else
                    SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select

        End If
    End Sub


#End Region


End Class
