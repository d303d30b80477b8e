' Keeps a form's calculated totals and several checkbox groups in step with integer codes held in
' labels, and adds data-entry helpers. ReCalc3 runs the Disp* total routines, then redraws each
' checkbox group from the code text in Label3005, Label3011, Label3045, Label3083 and Label3085,
' so those labels hold the state and the checkboxes only mirror it. Most groups are one-of-N
' codes; the Label3045 group is a 7-bit mask that SetCheckBox23 toggles and writes back before
' redrawing. Leave handlers fill a combo box and text box from dsMail.郵便番号テーブル, and KeyPress
' handlers make Enter move to the next field.
Imports System.Math
Imports C1.Win.C1FlexGrid
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices.Marshal
Imports GrapeCity.Win
Imports GrapeCity.Win.Input

Partial Public Class AppliForm06
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads column itm of row rn of DataView3 as text, giving "" for DBNull. rn is a position in
    ''' the view's current sort and filter order, not in the underlying table, and an index past the
    ''' view's Count throws.
    ''' </summary>
    Private Function ReadDataView3(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView3.Item(rn).Item(itm)) Then
            Return ""
        End If
        ' The cell is converted to String implicitly through late binding, so a number comes back
        ' as its text.
        Return DataView3.Item(rn).Item(itm)
    End Function

    ''' <summary>
    ''' Same read as ReadDataView3 but yields 0 for DBNull. The implicit Object-to-Integer
    ''' conversion rounds a fractional value with halves going to even (2.5 gives 2, 3.5 gives 4),
    ''' and numeric text such as "12" is parsed.
    ''' </summary>
    Private Function ReadDataView3int(ByVal rn As Integer, ByVal itm As String) As Integer

        If IsDBNull(DataView3.Item(rn).Item(itm)) Then
            Return 0
        End If
        Return DataView3.Item(rn).Item(itm)
    End Function

    ''' <summary>
    ''' Same read again, yielding 0 for DBNull and the cell converted to Double otherwise.
    ''' </summary>
    Private Function ReadDataView3dbl(ByVal rn As Integer, ByVal itm As String) As Double

        If IsDBNull(DataView3.Item(rn).Item(itm)) Then
            Return 0
        End If
        Return DataView3.Item(rn).Item(itm)
    End Function

    ''' <summary>
    ''' Recomputes the displayed totals and then redraws every checkbox group from its code label.
    ''' The Disp* calls come first and the label reads follow, so the checkboxes reflect whatever
    ''' the labels hold once the totals are done.
    ''' </summary>
    Private Sub ReCalc3()
        DispSiteAreaTotal01()
        DispSiteAreaTotal02()
        DispConstAreaTotal()
        DispConstAreaRatio()

        DispTotalAreaTotal01()
        DispTotalAreaTotal02()
        DispTotalAreaTotal03()
        DispTotalAreaTotal04()
        DispTotalAreaTotal05()

        DispTotalAreaTotal()
        DispTotalAreaCapacity()

        Dim ip As Integer = 0

        ' An empty label counts as code 0. Each SetCheckBox routine clears its boxes before
        ' matching, and 0 matches no case, so the group ends fully unchecked. Label text that is
        ' neither empty nor numeric makes CInt throw.
        If Label3005.Text = "" Then
            ip = 0
        Else
            ip = CInt(Label3005.Text)
        End If
        SetCheckBox21(ip)

        If Label3011.Text = "" Then
            ip = 0
        Else
            ip = CInt(Label3011.Text)
        End If
        SetCheckBox22(ip)

        If Label3045.Text = "" Then
            ip = 0
        Else
            ip = CInt(Label3045.Text)
        End If
        ' The display-only SetCheckBox23Sub is used here; SetCheckBox23 would toggle a bit and
        ' rewrite Label3045 instead of just showing its value.
        SetCheckBox23Sub(ip)

        If Label3083.Text = "" Then
            ip = 0
        Else
            ip = CInt(Label3083.Text)
        End If
        SetCheckBox24(ip)

        If Label3085.Text = "" Then
            ip = 0
        Else
            ip = CInt(Label3085.Text)
        End If
        SetCheckBox25(ip)

    End Sub

    ''' <summary>
    ''' Maps a flag to CheckBox2001: the box is cleared first, so only n = 1 leaves it checked, and
    ''' 0 or any other value leaves it unchecked.
    ''' </summary>
    Private Sub SetCheckBox11(ByVal n As Integer)
        CheckBox2001.Checked = False

        Select Case n
            Case 0
                CheckBox2001.Checked = False
            Case 1
                CheckBox2001.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Same 0/1 mapping as SetCheckBox11, applied to CheckBox2002.
    ''' </summary>
    Private Sub SetCheckBox12(ByVal n As Integer)
        CheckBox2002.Checked = False

        Select Case n
            Case 0
                CheckBox2002.Checked = False
            Case 1
                CheckBox2002.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Same 0/1 mapping, applied to CheckBox2003.
    ''' </summary>
    Private Sub SetCheckBox13(ByVal n As Integer)
        CheckBox2003.Checked = False

        Select Case n
            Case 0
                CheckBox2003.Checked = False
            Case 1
                CheckBox2003.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Same 0/1 mapping, applied to CheckBox2004.
    ''' </summary>
    Private Sub SetCheckBox14(ByVal n As Integer)
        CheckBox2004.Checked = False

        Select Case n
            Case 0
                CheckBox2004.Checked = False
            Case 1
                CheckBox2004.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Shows code n over six boxes. Codes 1 to 4 all check CheckBox3005, and 2, 3 and 4 add
    ''' CheckBox3006, 3007 and 3008 respectively (n = 3 gives 3005 and 3007). Code 5 checks only
    ''' 3009 and code 6 only 3010. Any other value leaves all six cleared by the reset above.
    ''' </summary>
    Private Sub SetCheckBox21(ByVal n As Integer)
        CheckBox3005.Checked = False
        CheckBox3006.Checked = False
        CheckBox3007.Checked = False
        CheckBox3008.Checked = False
        CheckBox3009.Checked = False
        CheckBox3010.Checked = False

        Select Case n
            Case 1
                CheckBox3005.Checked = True
            Case 2
                CheckBox3005.Checked = True
                CheckBox3006.Checked = True
                CheckBox3007.Checked = False
                CheckBox3008.Checked = False
            Case 3
                CheckBox3005.Checked = True
                CheckBox3007.Checked = True
                CheckBox3006.Checked = False
                CheckBox3008.Checked = False
            Case 4
                CheckBox3005.Checked = True
                CheckBox3008.Checked = True
                CheckBox3006.Checked = False
                CheckBox3007.Checked = False
            Case 5
                CheckBox3009.Checked = True
                CheckBox3006.Checked = False
                CheckBox3007.Checked = False
                CheckBox3008.Checked = False
            Case 6
                CheckBox3010.Checked = True
                CheckBox3006.Checked = False
                CheckBox3007.Checked = False
                CheckBox3008.Checked = False
        End Select
    End Sub

    ''' <summary>
    ''' One-of-four display: codes 1 to 4 check CheckBox3011 to CheckBox3014 in order, and any other
    ''' code leaves all four unchecked.
    ''' </summary>
    Private Sub SetCheckBox22(ByVal n As Integer)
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
    ''' Toggles item n (1 to 7) of the mask stored in Label3045, not in a parameter. Item 1 is bit 6
    ''' (64) and item 7 is bit 0 (1). Item 1 is exclusive: turning it on clears bits 0 to 5, and
    ''' turning any other item on clears bit 6. Example: label "64", n = 3 sets bit 4 and clears bit
    ''' 6, giving 16; n = 1 next gives 64 again. Turning an item off leaves the others alone.
    ''' </summary>
    Private Sub SetCheckBox23(ByVal n As Integer)
        Dim bt(6) As Integer
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer

        If Label3045.Text = "" Then
            i = 0
        Else
            i = CInt(Label3045.Text)
        End If

        ' Splits the stored value into bits 0 to 6; bits above 6 are not read, so they are dropped
        ' when the value is rebuilt below.
        For j = 0 To 6
            k = i >> j
            bt(j) = k And 1
        Next

        Select Case n
            Case 1
                If bt(6) = 1 Then
                    bt(6) = 0
                Else
                    bt(6) = 1
                    For j = 0 To 5
                        bt(j) = 0
                    Next
                End If
            Case 2
                If bt(5) = 1 Then
                    bt(5) = 0
                Else
                    bt(5) = 1
                    bt(6) = 0
                End If
            Case 3
                If bt(4) = 1 Then
                    bt(4) = 0
                Else
                    bt(4) = 1
                    bt(6) = 0
                End If
            Case 4
                If bt(3) = 1 Then
                    bt(3) = 0
                Else
                    bt(3) = 1
                    bt(6) = 0
                End If
            Case 5
                If bt(2) = 1 Then
                    bt(2) = 0
                Else
                    bt(2) = 1
                    bt(6) = 0
                End If
            Case 6
                If bt(1) = 1 Then
                    bt(1) = 0
                Else
                    bt(1) = 1
                    bt(6) = 0
                End If
            Case 7
                If bt(0) = 1 Then
                    bt(0) = 0
                Else
                    bt(0) = 1
                    bt(6) = 0
                End If
        End Select

        ' Rebuilds the value from the seven bits, e.g. bits 5 and 0 set gives 32 + 1 = 33.
        i = bt(6) * 64 + bt(5) * 32 + bt(4) * 16 + bt(3) * 8 + bt(2) * 4 + bt(1) * 2 + bt(0)
        ' Label3045 is where the mask lives; ReCalc3 reads it back from here on the next
        ' recalculation.
        Label3045.Text = CStr(i)
        SetCheckBox23Sub(i)
    End Sub

    ''' <summary>
    ''' Shows mask n on seven boxes, highest bit first: bit 6 checks CheckBox3045 and bit 0 checks
    ''' CheckBox3051, so n = 33 checks CheckBox3046 and CheckBox3051. It only displays; the item-1
    ''' exclusivity is kept by SetCheckBox23, not here.
    ''' </summary>
    Private Sub SetCheckBox23Sub(ByVal n As Integer)
        Dim bt(6) As Integer
        Dim j As Integer
        Dim k As Integer

        CheckBox3045.Checked = False
        CheckBox3046.Checked = False
        CheckBox3047.Checked = False
        CheckBox3048.Checked = False
        CheckBox3049.Checked = False
        CheckBox3050.Checked = False
        CheckBox3051.Checked = False

        For j = 0 To 6
            k = n >> j
            bt(j) = k And 1
        Next

        If bt(6) = 1 Then
            CheckBox3045.Checked = True
        End If
        If bt(5) = 1 Then
            CheckBox3046.Checked = True
        End If
        If bt(4) = 1 Then
            CheckBox3047.Checked = True
        End If
        If bt(3) = 1 Then
            CheckBox3048.Checked = True
        End If
        If bt(2) = 1 Then
            CheckBox3049.Checked = True
        End If
        If bt(1) = 1 Then
            CheckBox3050.Checked = True
        End If
        If bt(0) = 1 Then
            CheckBox3051.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' One-of-two display: 1 checks CheckBox3083, 2 checks CheckBox3084, anything else leaves both
    ''' unchecked.
    ''' </summary>
    Private Sub SetCheckBox24(ByVal n As Integer)
        CheckBox3083.Checked = False
        CheckBox3084.Checked = False

        Select Case n
            Case 1
                CheckBox3083.Checked = True
            Case 2
                CheckBox3084.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' One-of-three display: 1 to 3 check CheckBox3085 to CheckBox3087 in order, and any other code
    ''' leaves all three unchecked.
    ''' </summary>
    Private Sub SetCheckBox25(ByVal n As Integer)
        CheckBox3085.Checked = False
        CheckBox3086.Checked = False
        CheckBox3087.Checked = False

        Select Case n
            Case 1
                CheckBox3085.Checked = True
            Case 2
                CheckBox3086.Checked = True
            Case 3
                CheckBox3087.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Hides the listed list boxes on both pages and makes Button2316 visible.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ListBox2201.Visible = False
        ListBox2211.Visible = False
        ListBox2231.Visible = False
        ListBox2241.Visible = False
        Button2316.Visible = True

        ListBox3201.Visible = False
        ListBox3203.Visible = False
        ListBox3204.Visible = False
        ListBox3205.Visible = False
    End Sub

    ''' <summary>
    ''' Each result event appends its string to TextBox2002 rather than replacing the text, so
    ''' successive results build up in the box.
    ''' </summary>
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString
        TextBox2002.Text = TextBox2002.Text + e.ReadString
    End Sub

    ''' <summary>
    ''' Fills the combo box and text box paired with a masked field when that field loses focus.
    ''' Pairing is by number: mask N goes with ComboBox N+1 and TextBox N+2.
    ''' </summary>
    Private Sub MixedControl_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mask2066.Leave, Mask2053.Leave, Mask2040.Leave, Mask2027.Leave, Mask2015.Leave, Mask2003.Leave, Mask2175.Leave, Mask2166.Leave, Mask2153.Leave, Mask2140.Leave, Mask2127.Leave, Mask2113.Leave, Mask2105.Leave, Mask2097.Leave, Mask2089.Leave
        ' Any error anywhere below, including a lookup that finds no row, jumps to L0 and ends the
        ' handler with nothing further changed.
        On Error GoTo L0
        Dim d As DataRow
        Dim ws As String
        Dim c As String

        ' Dispatches on the sender's TabIndex, read late-bound, so each mask's TabIndex must equal
        ' its control number; changing the tab order breaks the lookup.
        Select Case CInt(sender.tabindex)
            Case 2003
                ' The fill runs only when the text box is still empty and the mask holds all 8
                ' characters, so text already in the box is never overwritten by a partial code.
                If (TextBox2005.TextLength = 0) And (Mask2003.TextLength = 8) Then
                    ws = Mask2003.Value
                    ' Rows.Find searches by the table's primary key and returns Nothing when no
                    ' row matches; the d.Item call that follows then raises, and the handler exits
                    ' through L0.
                    d = dsMail.郵便番号テーブル.Rows.Find(ws)
                    ' Each column is copied only when it is not DBNull, so the combo box can be
                    ' filled even when the other column is null.
                    If Not IsDBNull(d.Item("都道府県")) Then
                        c = d.Item("都道府県")
                        ComboBox2004.Text = c
                    End If
                    If Not IsDBNull(d.Item("住所")) Then
                        c = d.Item("住所")
                        TextBox2005.Text = c
                    End If

                End If

            Case 2015
                If (TextBox2017.TextLength = 0) And (Mask2015.TextLength = 8) Then
                    ws = Mask2015.Value
                    d = dsMail.郵便番号テーブル.Rows.Find(ws)
                    If Not IsDBNull(d.Item("都道府県")) Then
                        c = d.Item("都道府県")
                        ComboBox2016.Text = c
                    End If
                    If Not IsDBNull(d.Item("住所")) Then
                        c = d.Item("住所")
                        TextBox2017.Text = c
                    End If

                End If

            Case 2027
                If (TextBox2029.TextLength = 0) And (Mask2027.TextLength = 8) Then
                    ws = Mask2027.Value
                    d = dsMail.郵便番号テーブル.Rows.Find(ws)
                    If Not IsDBNull(d.Item("都道府県")) Then
                        c = d.Item("都道府県")
                        ComboBox2028.Text = c
                    End If
                    If Not IsDBNull(d.Item("住所")) Then
                        c = d.Item("住所")
                        TextBox2029.Text = c
                    End If

                End If

            Case 2040
                If (TextBox2042.TextLength = 0) And (Mask2040.TextLength = 8) Then
                    ws = Mask2040.Value
                    d = dsMail.郵便番号テーブル.Rows.Find(ws)
                    If Not IsDBNull(d.Item("都道府県")) Then
                        c = d.Item("都道府県")
                        ComboBox2041.Text = c
                    End If
                    If Not IsDBNull(d.Item("住所")) Then
                        c = d.Item("住所")
                        TextBox2042.Text = c
                    End If

                End If

            Case 2053
                If (TextBox2055.TextLength = 0) And (Mask2053.TextLength = 8) Then
                    ws = Mask2053.Value
                    d = dsMail.郵便番号テーブル.Rows.Find(ws)
                    If Not IsDBNull(d.Item("都道府県")) Then
                        c = d.Item("都道府県")
                        ComboBox2054.Text = c
                    End If
                    If Not IsDBNull(d.Item("住所")) Then
                        c = d.Item("住所")
                        TextBox2055.Text = c
                    End If

                End If

            Case 2066
                If (TextBox2068.TextLength = 0) And (Mask2066.TextLength = 8) Then
                    ws = Mask2066.Value
                    d = dsMail.郵便番号テーブル.Rows.Find(ws)
                    If Not IsDBNull(d.Item("都道府県")) Then
                        c = d.Item("都道府県")
                        ComboBox2067.Text = c
                    End If
                    If Not IsDBNull(d.Item("住所")) Then
                        c = d.Item("住所")
                        TextBox2068.Text = c
                    End If

                End If

            Case 2089
                If (TextBox2091.TextLength = 0) And (Mask2089.TextLength = 8) Then
                    ws = Mask2089.Value
                    d = dsMail.郵便番号テーブル.Rows.Find(ws)
                    If Not IsDBNull(d.Item("都道府県")) Then
                        c = d.Item("都道府県")
                        ComboBox2090.Text = c
                    End If
                    If Not IsDBNull(d.Item("住所")) Then
                        c = d.Item("住所")
                        TextBox2091.Text = c
                    End If

                End If

            Case 2097
                If (TextBox2099.TextLength = 0) And (Mask2097.TextLength = 8) Then
                    ws = Mask2097.Value
                    d = dsMail.郵便番号テーブル.Rows.Find(ws)
                    If Not IsDBNull(d.Item("都道府県")) Then
                        c = d.Item("都道府県")
                        ComboBox2098.Text = c
                    End If
                    If Not IsDBNull(d.Item("住所")) Then
                        c = d.Item("住所")
                        TextBox2099.Text = c
                    End If

                End If

            Case 2105
                If (TextBox2107.TextLength = 0) And (Mask2105.TextLength = 8) Then
                    ws = Mask2105.Value
                    d = dsMail.郵便番号テーブル.Rows.Find(ws)
                    If Not IsDBNull(d.Item("都道府県")) Then
                        c = d.Item("都道府県")
                        ComboBox2106.Text = c
                    End If
                    If Not IsDBNull(d.Item("住所")) Then
                        c = d.Item("住所")
                        TextBox2107.Text = c
                    End If

                End If

            Case 2113
                If (TextBox2115.TextLength = 0) And (Mask2113.TextLength = 8) Then
                    ws = Mask2113.Value
                    d = dsMail.郵便番号テーブル.Rows.Find(ws)
                    If Not IsDBNull(d.Item("都道府県")) Then
                        c = d.Item("都道府県")
                        ComboBox2114.Text = c
                    End If
                    If Not IsDBNull(d.Item("住所")) Then
                        c = d.Item("住所")
                        TextBox2115.Text = c
                    End If

                End If

            Case 2127
                If (TextBox2129.TextLength = 0) And (Mask2127.TextLength = 8) Then
                    ws = Mask2127.Value
                    d = dsMail.郵便番号テーブル.Rows.Find(ws)
                    If Not IsDBNull(d.Item("都道府県")) Then
                        c = d.Item("都道府県")
                        ComboBox2128.Text = c
                    End If
                    If Not IsDBNull(d.Item("住所")) Then
                        c = d.Item("住所")
                        TextBox2129.Text = c
                    End If

                End If

            Case 2140
                If (TextBox2142.TextLength = 0) And (Mask2140.TextLength = 8) Then
                    ws = Mask2140.Value
                    d = dsMail.郵便番号テーブル.Rows.Find(ws)
                    If Not IsDBNull(d.Item("都道府県")) Then
                        c = d.Item("都道府県")
                        ComboBox2141.Text = c
                    End If
                    If Not IsDBNull(d.Item("住所")) Then
                        c = d.Item("住所")
                        TextBox2142.Text = c
                    End If

                End If

            Case 2153
                If (TextBox2155.TextLength = 0) And (Mask2153.TextLength = 8) Then
                    ws = Mask2153.Value
                    d = dsMail.郵便番号テーブル.Rows.Find(ws)
                    If Not IsDBNull(d.Item("都道府県")) Then
                        c = d.Item("都道府県")
                        ComboBox2154.Text = c
                    End If
                    If Not IsDBNull(d.Item("住所")) Then
                        c = d.Item("住所")
                        TextBox2155.Text = c
                    End If

                End If

            Case 2166
                If (TextBox2168.TextLength = 0) And (Mask2166.TextLength = 8) Then
                    ws = Mask2166.Value
                    d = dsMail.郵便番号テーブル.Rows.Find(ws)
                    If Not IsDBNull(d.Item("都道府県")) Then
                        c = d.Item("都道府県")
                        ComboBox2167.Text = c
                    End If
                    If Not IsDBNull(d.Item("住所")) Then
                        c = d.Item("住所")
                        TextBox2168.Text = c
                    End If

                End If

            Case 2175
                If (TextBox2177.TextLength = 0) And (Mask2175.TextLength = 8) Then
                    ws = Mask2175.Value
                    d = dsMail.郵便番号テーブル.Rows.Find(ws)
                    If Not IsDBNull(d.Item("都道府県")) Then
                        c = d.Item("都道府県")
                        ComboBox2176.Text = c
                    End If
                    If Not IsDBNull(d.Item("住所")) Then
                        c = d.Item("住所")
                        TextBox2177.Text = c
                    End If

                End If

        End Select

        ' Keeps the normal path from running into the handler label; L0 has no code, so an error
        ' simply ends the sub.
        Exit Sub
L0:
    End Sub

    ''' <summary>
    ''' Resets DispFlag(0) through DispFlag(26), 27 entries in all, so DispFlag must have at least
    ''' that many elements.
    ''' </summary>
    Private Sub ClearDispFlag()
        Dim n As Integer
        For n = 0 To 26
            DispFlag(n) = 0
        Next
    End Sub

    ''' <summary>
    ''' Makes Enter act like Tab on the first page's fields. The key is marked handled so the
    ''' carriage return is not typed into the control.
    ''' </summary>
    Private Sub MixedControl_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2068.KeyPress, TextBox2064.KeyPress, TextBox2061.KeyPress, TextBox2060.KeyPress, TextBox2065.KeyPress, ComboBox2063.KeyPress, ComboBox2059.KeyPress, ComboBox2062.KeyPress, TextBox2070.KeyPress, ComboBox2058.KeyPress, TextBox2069.KeyPress, ComboBox2067.KeyPress, TextBox2055.KeyPress, TextBox2051.KeyPress, TextBox2048.KeyPress, TextBox2047.KeyPress, TextBox2052.KeyPress, ComboBox2050.KeyPress, ComboBox2046.KeyPress, ComboBox2049.KeyPress, TextBox2057.KeyPress, ComboBox2045.KeyPress, TextBox2056.KeyPress, ComboBox2054.KeyPress, TextBox2031.KeyPress, TextBox2030.KeyPress, TextBox2026.KeyPress, TextBox2022.KeyPress, TextBox2018.KeyPress, TextBox2014.KeyPress, TextBox2010.KeyPress, ComboBox2024.KeyPress, ComboBox2012.KeyPress, ComboBox2020.KeyPress, ComboBox2008.KeyPress, ComboBox2023.KeyPress, ComboBox2011.KeyPress, ComboBox2019.KeyPress, ComboBox2007.KeyPress, ComboBox2028.KeyPress, ComboBox2016.KeyPress, ComboBox2004.KeyPress, TextBox2029.KeyPress, TextBox2025.KeyPress, TextBox2021.KeyPress, TextBox2017.KeyPress, TextBox2013.KeyPress, TextBox2009.KeyPress, TextBox2005.KeyPress, TextBox2002.KeyPress, TextBox2042.KeyPress, TextBox2038.KeyPress, TextBox2035.KeyPress, TextBox2034.KeyPress, TextBox2039.KeyPress, ComboBox2037.KeyPress, ComboBox2033.KeyPress, ComboBox2036.KeyPress, TextBox2044.KeyPress, ComboBox2032.KeyPress, TextBox2043.KeyPress, ComboBox2041.KeyPress, TextBox2082.KeyPress, TextBox2081.KeyPress, TextBox2074.KeyPress, TextBox2073.KeyPress, TextBox2179.KeyPress, TextBox2178.KeyPress, TextBox2177.KeyPress, ComboBox2176.KeyPress, TextBox2174.KeyPress, TextBox2173.KeyPress, ComboBox2172.KeyPress, TextBox2171.KeyPress, TextBox2170.KeyPress, TextBox2169.KeyPress, TextBox2168.KeyPress, ComboBox2167.KeyPress, TextBox2165.KeyPress, TextBox2164.KeyPress, ComboBox2163.KeyPress, ComboBox2162.KeyPress, TextBox2161.KeyPress, TextBox2160.KeyPress, ComboBox2159.KeyPress, ComboBox2158.KeyPress, TextBox2157.KeyPress, TextBox2156.KeyPress, TextBox2155.KeyPress, ComboBox2154.KeyPress, TextBox2152.KeyPress, TextBox2151.KeyPress, ComboBox2150.KeyPress, ComboBox2149.KeyPress, TextBox2148.KeyPress, TextBox2147.KeyPress, ComboBox2146.KeyPress, ComboBox2145.KeyPress, TextBox2144.KeyPress, TextBox2143.KeyPress, TextBox2142.KeyPress, ComboBox2141.KeyPress, TextBox2139.KeyPress, TextBox2138.KeyPress, ComboBox2137.KeyPress, ComboBox2136.KeyPress, TextBox2135.KeyPress, TextBox2134.KeyPress, ComboBox2133.KeyPress, ComboBox2132.KeyPress, TextBox2131.KeyPress, TextBox2130.KeyPress, TextBox2129.KeyPress, ComboBox2128.KeyPress, TextBox2126.KeyPress, TextBox2125.KeyPress, ComboBox2124.KeyPress, ComboBox2123.KeyPress, TextBox2122.KeyPress, TextBox2121.KeyPress, ComboBox2120.KeyPress, ComboBox2119.KeyPress, TextBox2118.KeyPress, TextBox2117.KeyPress, TextBox2116.KeyPress, TextBox2115.KeyPress, ComboBox2114.KeyPress, TextBox2112.KeyPress, TextBox2111.KeyPress, TextBox2110.KeyPress, TextBox2109.KeyPress, TextBox2108.KeyPress, TextBox2107.KeyPress, ComboBox2106.KeyPress, TextBox2104.KeyPress, TextBox2103.KeyPress, TextBox2102.KeyPress, TextBox2101.KeyPress, TextBox2100.KeyPress, TextBox2099.KeyPress, ComboBox2098.KeyPress, TextBox2096.KeyPress, TextBox2095.KeyPress, TextBox2094.KeyPress, TextBox2093.KeyPress, TextBox2092.KeyPress, TextBox2091.KeyPress, ComboBox2090.KeyPress, TextBox2088.KeyPress, TextBox2087.KeyPress, TextBox2086.KeyPress, TextBox2085.KeyPress, TextBox2084.KeyPress, TextBox2083.KeyPress, TextBox2080.KeyPress, TextBox2079.KeyPress, TextBox2078.KeyPress, TextBox2077.KeyPress, TextBox2076.KeyPress, TextBox2071.KeyPress, TextBox2072.KeyPress, TextBox2075.KeyPress
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            ' TabIndex 2179 is the field that wraps focus back to Edit2001 instead of following
            ' the tab order.
            If CInt(sender.tabindex) = 2179 Then
                Edit2001.Focus()
            Else
                ' Moves forward among tab-stop controls, searching nested containers and wrapping
                ' at the end.
                SelectNextControl(ActiveControl, True, True, True, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The same Enter-as-Tab handling for the second page's fields, with the field at TabIndex 3111
    ''' returning focus to ComboBox3001.
    ''' </summary>
    Private Sub MixedControl_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox3082.KeyPress, ComboBox3029.KeyPress, ComboBox3028.KeyPress, ComboBox3027.KeyPress, ComboBox3026.KeyPress, ComboBox3044.KeyPress, ComboBox3003.KeyPress, ComboBox3001.KeyPress, ComboBox3081.KeyPress, TextBox3088.KeyPress, TextBox3042.KeyPress, TextBox3015.KeyPress, TextBox3004.KeyPress, TextBox3002.KeyPress, TextBox3111.KeyPress, TextBox3110.KeyPress, TextBox3109.KeyPress, TextBox3108.KeyPress, TextBox3107.KeyPress, ComboBox3106.KeyPress, TextBox3105.KeyPress, TextBox3104.KeyPress, TextBox3103.KeyPress, TextBox3102.KeyPress, ComboBox3101.KeyPress, TextBox3100.KeyPress, TextBox3099.KeyPress, TextBox3098.KeyPress, TextBox3097.KeyPress, ComboBox3096.KeyPress, TextBox3095.KeyPress, TextBox3094.KeyPress, TextBox3093.KeyPress, TextBox3092.KeyPress, TextBox3091.KeyPress, TextBox3090.KeyPress, TextBox3089.KeyPress
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            If CInt(sender.tabindex) = 3111 Then
                ComboBox3001.Focus()
            Else
                SelectNextControl(ActiveControl, True, True, True, True)
            End If
        End If
    End Sub

End Class
