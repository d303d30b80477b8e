' Keeps per-row floor-area subtotals on the form in step with pairs of numeric input controls, and
' blanks the input panels on request. Each pair of Number controls feeds one row of the shared
' FloorArea25 array. Leaving the first control stores column 0, leaving the second stores column
' 1, and either path then calls that row's DispFloorAreaHTotal routine. That routine rewrites
' column 2 as the sum of columns 0 and 1 and shows it in a total control, Number1332 through
' Number1345 for array rows 11 through 24. ClearPanel works apart from this flow and only blanks
' control text for one panel.
Imports System.Data.OleDb
Imports GrapeCity.Win.Input

Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

    '建築物付属施設用床面積の計算_階ごと小計
    Private Sub DispFloorAreaHTotal12()
        ' Column 2 is both the accumulator and the stored result, so it must be zeroed first.
        ' Otherwise every call would add the two inputs onto the previous total, and repeated
        ' Leave events would keep inflating it.
        FloorArea25(11, 2) = 0
        ' Only columns 0 and 1 are summed; column 2 holds the total and is left out of the loop.
        ' For example, 30 and 15.5 give FloorArea25(11, 2) = 45.5.
        For k = 0 To 1
            FloorArea25(11, 2) = FloorArea25(11, 2) + FloorArea25(11, k)
        Next
        ' The total is pushed to the display control every time, so the control always reflects
        ' the array row rather than anything typed into it directly.
        Number1332.Value = FloorArea25(11, 2)
    End Sub

    ''' <summary>
    ''' Leave fires each time focus moves off the control, even when the value is unchanged. Because
    ''' the setter and subtotal recompute from scratch, repeated firing yields the same result.
    ''' </summary>
    Private Sub Number361_Leave(sender As Object, e As EventArgs) Handles Number361.Leave
        Call Layer3SetFloorArea1301()
    End Sub

    ''' <summary>
    ''' Maps Number361 to FloorArea25(12, 0), the first input column of the row whose subtotal is
    ''' shown in Number1333.
    ''' </summary>
    Private Sub Layer3SetFloorArea1301()
        ' An empty control counts as zero area, so a blank field clears its contribution to the
        ' subtotal instead of leaving the old value in the array.
        If Number361.TextLength = 0 Then
            FloorArea25(12, 0) = 0
        Else
            ' Reached only when the control has text; its Value is converted with CDbl before it
            ' is stored as the row's column 0.
            FloorArea25(12, 0) = CDbl(Number361.Value)
        End If
        ' The subtotal is refreshed right after the store, so the total control changes as soon as
        ' focus leaves the input.
        Call DispFloorAreaHTotal13()
    End Sub

    Private Sub Number362_Leave(sender As Object, e As EventArgs) Handles Number362.Leave
        Call Layer3SetFloorArea1302()
    End Sub

    ''' <summary>
    ''' Maps Number362 to FloorArea25(12, 1), the second input column of the same row as Number361.
    ''' </summary>
    Private Sub Layer3SetFloorArea1302()
        ' Emptying Number362 after entering 7.25 sets column 1 back to 0, so the subtotal falls
        ' back to whatever Number361 holds.
        If Number362.TextLength = 0 Then
            FloorArea25(12, 1) = 0
        Else
            FloorArea25(12, 1) = CDbl(Number362.Value)
        End If
        Call DispFloorAreaHTotal13()
    End Sub

    '建築物付属施設用床面積の計算_階ごと小計
    Private Sub DispFloorAreaHTotal13()
        ' Worked example: Number361 = 12.5 and Number362 = 7.25 give FloorArea25(12, 2) = 0 + 12.5
        ' + 7.25 = 19.75.
        FloorArea25(12, 2) = 0
        For k = 0 To 1
            FloorArea25(12, 2) = FloorArea25(12, 2) + FloorArea25(12, k)
        Next
        ' Row 12's total goes to Number1333; the display control number is always the row index
        ' plus 1321.
        Number1333.Value = FloorArea25(12, 2)
    End Sub

    Private Sub Number365_Leave(sender As Object, e As EventArgs) Handles Number365.Leave
        Call Layer3SetFloorArea1401()
    End Sub

    ''' <summary>
    ''' Number365 feeds FloorArea25(13, 0); its partner Number366 feeds column 1 and the pair totals
    ''' into Number1334.
    ''' </summary>
    Private Sub Layer3SetFloorArea1401()
        ' A blank field is stored as 0 rather than skipped, so an earlier value cannot survive
        ' once the text is removed.
        If Number365.TextLength = 0 Then
            FloorArea25(13, 0) = 0
        Else
            FloorArea25(13, 0) = CDbl(Number365.Value)
        End If
        Call DispFloorAreaHTotal14()
    End Sub

    Private Sub Number366_Leave(sender As Object, e As EventArgs) Handles Number366.Leave
        Call Layer3SetFloorArea1402()
    End Sub

    ''' <summary>
    ''' Number366 supplies column 1 of row 13; either input of the pair recomputes the same
    ''' subtotal.
    ''' </summary>
    Private Sub Layer3SetFloorArea1402()
        If Number366.TextLength = 0 Then
            FloorArea25(13, 1) = 0
        Else
            FloorArea25(13, 1) = CDbl(Number366.Value)
        End If
        Call DispFloorAreaHTotal14()
    End Sub

    '建築物付属施設用床面積の計算_階ごと小計
    Private Sub DispFloorAreaHTotal14()
        ' Row 13 subtotal, reset before summing for the same reason as the other rows.
        FloorArea25(13, 2) = 0
        For k = 0 To 1
            FloorArea25(13, 2) = FloorArea25(13, 2) + FloorArea25(13, k)
        Next
        ' With Number365 empty and Number366 = 8, FloorArea25(13, 2) becomes 0 + 8 = 8 and
        ' Number1334 shows 8.
        Number1334.Value = FloorArea25(13, 2)
    End Sub

    Private Sub Number369_Leave(sender As Object, e As EventArgs) Handles Number369.Leave
        Call Layer3SetFloorArea1501()
    End Sub

    ''' <summary>
    ''' Number369 feeds FloorArea25(14, 0); the subtotal for this row is shown in Number1335.
    ''' </summary>
    Private Sub Layer3SetFloorArea1501()
        If Number369.TextLength = 0 Then
            FloorArea25(14, 0) = 0
        Else
            FloorArea25(14, 0) = CDbl(Number369.Value)
        End If
        Call DispFloorAreaHTotal15()
    End Sub

    Private Sub Number370_Leave(sender As Object, e As EventArgs) Handles Number370.Leave
        Call Layer3SetFloorArea1502()
    End Sub

    ''' <summary>
    ''' Number370 feeds FloorArea25(14, 1) for the same row as Number369.
    ''' </summary>
    Private Sub Layer3SetFloorArea1502()
        If Number370.TextLength = 0 Then
            FloorArea25(14, 1) = 0
        Else
            FloorArea25(14, 1) = CDbl(Number370.Value)
        End If
        Call DispFloorAreaHTotal15()
    End Sub

    '建築物付属施設用床面積の計算_階ごと小計
    Private Sub DispFloorAreaHTotal15()
        ' Row 14 subtotal, computed only from the two stored columns, never from the displayed
        ' total.
        FloorArea25(14, 2) = 0
        For k = 0 To 1
            FloorArea25(14, 2) = FloorArea25(14, 2) + FloorArea25(14, k)
        Next
        Number1335.Value = FloorArea25(14, 2)
    End Sub

    Private Sub Number373_Leave(sender As Object, e As EventArgs) Handles Number373.Leave
        Call Layer3SetFloorArea1601()
    End Sub

    ''' <summary>
    ''' Number373 feeds FloorArea25(15, 0); the control numbers jump by four per row here because
    ''' each row on the panel also has a text box and combo box between the pairs.
    ''' </summary>
    Private Sub Layer3SetFloorArea1601()
        If Number373.TextLength = 0 Then
            FloorArea25(15, 0) = 0
        Else
            FloorArea25(15, 0) = CDbl(Number373.Value)
        End If
        Call DispFloorAreaHTotal16()
    End Sub

    Private Sub Number374_Leave(sender As Object, e As EventArgs) Handles Number374.Leave
        Call Layer3SetFloorArea1602()
    End Sub

    ''' <summary>
    ''' Number374 feeds FloorArea25(15, 1).
    ''' </summary>
    Private Sub Layer3SetFloorArea1602()
        If Number374.TextLength = 0 Then
            FloorArea25(15, 1) = 0
        Else
            FloorArea25(15, 1) = CDbl(Number374.Value)
        End If
        Call DispFloorAreaHTotal16()
    End Sub

    '建築物付属施設用床面積の計算_階ごと小計
    Private Sub DispFloorAreaHTotal16()
        ' Row 15 subtotal, written to Number1336.
        FloorArea25(15, 2) = 0
        For k = 0 To 1
            FloorArea25(15, 2) = FloorArea25(15, 2) + FloorArea25(15, k)
        Next
        Number1336.Value = FloorArea25(15, 2)
    End Sub

    Private Sub Number378_Leave(sender As Object, e As EventArgs) Handles Number378.Leave
        Call Layer3SetFloorArea1701()
    End Sub

    ''' <summary>
    ''' Number378 feeds FloorArea25(16, 0); from this row on, the gap between pairs is five control
    ''' numbers because of the extra combo box ComboBox375 and text box before it.
    ''' </summary>
    Private Sub Layer3SetFloorArea1701()
        If Number378.TextLength = 0 Then
            FloorArea25(16, 0) = 0
        Else
            FloorArea25(16, 0) = CDbl(Number378.Value)
        End If
        Call DispFloorAreaHTotal17()
    End Sub

    Private Sub Number379_Leave(sender As Object, e As EventArgs) Handles Number379.Leave
        Call Layer3SetFloorArea1702()
    End Sub

    ''' <summary>
    ''' Number379 feeds FloorArea25(16, 1).
    ''' </summary>
    Private Sub Layer3SetFloorArea1702()
        If Number379.TextLength = 0 Then
            FloorArea25(16, 1) = 0
        Else
            FloorArea25(16, 1) = CDbl(Number379.Value)
        End If
        Call DispFloorAreaHTotal17()
    End Sub

    '建築物付属施設用床面積の計算_階ごと小計
    Private Sub DispFloorAreaHTotal17()
        ' Row 16 subtotal, written to Number1337.
        FloorArea25(16, 2) = 0
        For k = 0 To 1
            FloorArea25(16, 2) = FloorArea25(16, 2) + FloorArea25(16, k)
        Next
        Number1337.Value = FloorArea25(16, 2)
    End Sub

    Private Sub Number382_Leave(sender As Object, e As EventArgs) Handles Number382.Leave
        Call Layer3SetFloorArea1801()
    End Sub

    ''' <summary>
    ''' Number382 feeds FloorArea25(17, 0).
    ''' </summary>
    Private Sub Layer3SetFloorArea1801()
        If Number382.TextLength = 0 Then
            FloorArea25(17, 0) = 0
        Else
            FloorArea25(17, 0) = CDbl(Number382.Value)
        End If
        Call DispFloorAreaHTotal18()
    End Sub

    Private Sub Number383_Leave(sender As Object, e As EventArgs) Handles Number383.Leave
        Call Layer3SetFloorArea1802()
    End Sub

    ''' <summary>
    ''' Number383 feeds FloorArea25(17, 1).
    ''' </summary>
    Private Sub Layer3SetFloorArea1802()
        If Number383.TextLength = 0 Then
            FloorArea25(17, 1) = 0
        Else
            FloorArea25(17, 1) = CDbl(Number383.Value)
        End If
        Call DispFloorAreaHTotal18()
    End Sub

    '建築物付属施設用床面積の計算_階ごと小計
    Private Sub DispFloorAreaHTotal18()
        ' Row 17 subtotal, written to Number1338.
        FloorArea25(17, 2) = 0
        For k = 0 To 1
            FloorArea25(17, 2) = FloorArea25(17, 2) + FloorArea25(17, k)
        Next
        Number1338.Value = FloorArea25(17, 2)
    End Sub

    Private Sub Number386_Leave(sender As Object, e As EventArgs) Handles Number386.Leave
        Call Layer3SetFloorArea1901()
    End Sub

    ''' <summary>
    ''' Number386 feeds FloorArea25(18, 0).
    ''' </summary>
    Private Sub Layer3SetFloorArea1901()
        If Number386.TextLength = 0 Then
            FloorArea25(18, 0) = 0
        Else
            FloorArea25(18, 0) = CDbl(Number386.Value)
        End If
        Call DispFloorAreaHTotal19()
    End Sub

    Private Sub Number387_Leave(sender As Object, e As EventArgs) Handles Number387.Leave
        Call Layer3SetFloorArea1902()
    End Sub

    ''' <summary>
    ''' Number387 feeds FloorArea25(18, 1).
    ''' </summary>
    Private Sub Layer3SetFloorArea1902()
        If Number387.TextLength = 0 Then
            FloorArea25(18, 1) = 0
        Else
            FloorArea25(18, 1) = CDbl(Number387.Value)
        End If
        Call DispFloorAreaHTotal19()
    End Sub

    '建築物付属施設用床面積の計算_階ごと小計
    Private Sub DispFloorAreaHTotal19()
        ' Row 18 subtotal, written to Number1339.
        FloorArea25(18, 2) = 0
        For k = 0 To 1
            FloorArea25(18, 2) = FloorArea25(18, 2) + FloorArea25(18, k)
        Next
        Number1339.Value = FloorArea25(18, 2)
    End Sub

    Private Sub Number390_Leave(sender As Object, e As EventArgs) Handles Number390.Leave
        Call Layer3SetFloorArea2001()
    End Sub

    ''' <summary>
    ''' Number390 feeds FloorArea25(19, 0).
    ''' </summary>
    Private Sub Layer3SetFloorArea2001()
        If Number390.TextLength = 0 Then
            FloorArea25(19, 0) = 0
        Else
            FloorArea25(19, 0) = CDbl(Number390.Value)
        End If
        Call DispFloorAreaHTotal20()
    End Sub

    Private Sub Number391_Leave(sender As Object, e As EventArgs) Handles Number391.Leave
        Call Layer3SetFloorArea2002()
    End Sub

    ''' <summary>
    ''' Number391 feeds FloorArea25(19, 1).
    ''' </summary>
    Private Sub Layer3SetFloorArea2002()
        If Number391.TextLength = 0 Then
            FloorArea25(19, 1) = 0
        Else
            FloorArea25(19, 1) = CDbl(Number391.Value)
        End If
        Call DispFloorAreaHTotal20()
    End Sub

    '建築物付属施設用床面積の計算_階ごと小計
    Private Sub DispFloorAreaHTotal20()
        ' Row 19 subtotal, written to Number1340.
        FloorArea25(19, 2) = 0
        For k = 0 To 1
            FloorArea25(19, 2) = FloorArea25(19, 2) + FloorArea25(19, k)
        Next
        Number1340.Value = FloorArea25(19, 2)
    End Sub

    Private Sub Number394_Leave(sender As Object, e As EventArgs) Handles Number394.Leave
        Call Layer3SetFloorArea2101()
    End Sub

    ''' <summary>
    ''' Number394 feeds FloorArea25(20, 0).
    ''' </summary>
    Private Sub Layer3SetFloorArea2101()
        If Number394.TextLength = 0 Then
            FloorArea25(20, 0) = 0
        Else
            FloorArea25(20, 0) = CDbl(Number394.Value)
        End If
        Call DispFloorAreaHTotal21()
    End Sub

    Private Sub Number395_Leave(sender As Object, e As EventArgs) Handles Number395.Leave
        Call Layer3SetFloorArea2102()
    End Sub

    ''' <summary>
    ''' Number395 feeds FloorArea25(20, 1).
    ''' </summary>
    Private Sub Layer3SetFloorArea2102()
        If Number395.TextLength = 0 Then
            FloorArea25(20, 1) = 0
        Else
            FloorArea25(20, 1) = CDbl(Number395.Value)
        End If
        Call DispFloorAreaHTotal21()
    End Sub

    '建築物付属施設用床面積の計算_階ごと小計
    Private Sub DispFloorAreaHTotal21()
        ' Row 20 subtotal, written to Number1341.
        FloorArea25(20, 2) = 0
        For k = 0 To 1
            FloorArea25(20, 2) = FloorArea25(20, 2) + FloorArea25(20, k)
        Next
        Number1341.Value = FloorArea25(20, 2)
    End Sub

    Private Sub Number398_Leave(sender As Object, e As EventArgs) Handles Number398.Leave
        Call Layer3SetFloorArea2201()
    End Sub

    ''' <summary>
    ''' Number398 feeds FloorArea25(21, 0).
    ''' </summary>
    Private Sub Layer3SetFloorArea2201()
        If Number398.TextLength = 0 Then
            FloorArea25(21, 0) = 0
        Else
            FloorArea25(21, 0) = CDbl(Number398.Value)
        End If
        Call DispFloorAreaHTotal22()
    End Sub

    Private Sub Number399_Leave(sender As Object, e As EventArgs) Handles Number399.Leave
        Call Layer3SetFloorArea2202()
    End Sub

    ''' <summary>
    ''' Number399 feeds FloorArea25(21, 1).
    ''' </summary>
    Private Sub Layer3SetFloorArea2202()
        If Number399.TextLength = 0 Then
            FloorArea25(21, 1) = 0
        Else
            FloorArea25(21, 1) = CDbl(Number399.Value)
        End If
        Call DispFloorAreaHTotal22()
    End Sub

    '建築物付属施設用床面積の計算_階ごと小計
    Private Sub DispFloorAreaHTotal22()
        ' Row 21 subtotal, written to Number1342.
        FloorArea25(21, 2) = 0
        For k = 0 To 1
            FloorArea25(21, 2) = FloorArea25(21, 2) + FloorArea25(21, k)
        Next
        Number1342.Value = FloorArea25(21, 2)
    End Sub

    Private Sub Number402_Leave(sender As Object, e As EventArgs) Handles Number402.Leave
        Call Layer3SetFloorArea2301()
    End Sub

    ''' <summary>
    ''' Number402 feeds FloorArea25(22, 0).
    ''' </summary>
    Private Sub Layer3SetFloorArea2301()
        If Number402.TextLength = 0 Then
            FloorArea25(22, 0) = 0
        Else
            FloorArea25(22, 0) = CDbl(Number402.Value)
        End If
        Call DispFloorAreaHTotal23()
    End Sub

    Private Sub Number403_Leave(sender As Object, e As EventArgs) Handles Number403.Leave
        Call Layer3SetFloorArea2302()
    End Sub

    ''' <summary>
    ''' Number403 feeds FloorArea25(22, 1).
    ''' </summary>
    Private Sub Layer3SetFloorArea2302()
        If Number403.TextLength = 0 Then
            FloorArea25(22, 1) = 0
        Else
            FloorArea25(22, 1) = CDbl(Number403.Value)
        End If
        Call DispFloorAreaHTotal23()
    End Sub

    '建築物付属施設用床面積の計算_階ごと小計
    Private Sub DispFloorAreaHTotal23()
        ' Row 22 subtotal, written to Number1343.
        FloorArea25(22, 2) = 0
        For k = 0 To 1
            FloorArea25(22, 2) = FloorArea25(22, 2) + FloorArea25(22, k)
        Next
        Number1343.Value = FloorArea25(22, 2)
    End Sub

    Private Sub Number406_Leave(sender As Object, e As EventArgs) Handles Number406.Leave
        Call Layer3SetFloorArea2401()
    End Sub

    ''' <summary>
    ''' Number406 feeds FloorArea25(23, 0).
    ''' </summary>
    Private Sub Layer3SetFloorArea2401()
        If Number406.TextLength = 0 Then
            FloorArea25(23, 0) = 0
        Else
            FloorArea25(23, 0) = CDbl(Number406.Value)
        End If
        Call DispFloorAreaHTotal24()
    End Sub

    Private Sub Number407_Leave(sender As Object, e As EventArgs) Handles Number407.Leave
        Call Layer3SetFloorArea2402()
    End Sub

    ''' <summary>
    ''' Number407 feeds FloorArea25(23, 1).
    ''' </summary>
    Private Sub Layer3SetFloorArea2402()
        If Number407.TextLength = 0 Then
            FloorArea25(23, 1) = 0
        Else
            FloorArea25(23, 1) = CDbl(Number407.Value)
        End If
        Call DispFloorAreaHTotal24()
    End Sub

    '建築物付属施設用床面積の計算_階ごと小計
    Private Sub DispFloorAreaHTotal24()
        ' Row 23 subtotal, written to Number1344.
        FloorArea25(23, 2) = 0
        For k = 0 To 1
            FloorArea25(23, 2) = FloorArea25(23, 2) + FloorArea25(23, k)
        Next
        Number1344.Value = FloorArea25(23, 2)
    End Sub

    Private Sub Number410_Leave(sender As Object, e As EventArgs) Handles Number410.Leave
        Call Layer3SetFloorArea2501()
    End Sub

    ''' <summary>
    ''' Number410 feeds FloorArea25(24, 0), the last row handled here.
    ''' </summary>
    Private Sub Layer3SetFloorArea2501()
        If Number410.TextLength = 0 Then
            FloorArea25(24, 0) = 0
        Else
            FloorArea25(24, 0) = CDbl(Number410.Value)
        End If
        Call DispFloorAreaHTotal25()
    End Sub

    Private Sub Number411_Leave(sender As Object, e As EventArgs) Handles Number411.Leave
        Call Layer3SetFloorArea2502()
    End Sub

    ''' <summary>
    ''' Number411 feeds FloorArea25(24, 1).
    ''' </summary>
    Private Sub Layer3SetFloorArea2502()
        If Number411.TextLength = 0 Then
            FloorArea25(24, 1) = 0
        Else
            FloorArea25(24, 1) = CDbl(Number411.Value)
        End If
        Call DispFloorAreaHTotal25()
    End Sub

    '建築物付属施設用床面積の計算_階ごと小計
    Private Sub DispFloorAreaHTotal25()
        ' Row 24 subtotal. As in every row, the loop bound of 1 must stay below 2, or the total
        ' would be added into itself.
        FloorArea25(24, 2) = 0
        For k = 0 To 1
            FloorArea25(24, 2) = FloorArea25(24, 2) + FloorArea25(24, k)
        Next
        ' Number1345 is the last subtotal control; ClearPanel panel 3 also blanks it.
        Number1345.Value = FloorArea25(24, 2)
    End Sub


    '-------------------------------------------------------------------------------
    '   入力欄クリア（ｎ：初期化するパネル番号：１～３）
    '-------------------------------------------------------------------------------
    Private Sub ClearPanel(n As Integer)
        ' Only 1, 2 and 3 match a Case; any other n falls through the Select without clearing
        ' anything and without raising an error.
        Select Case n

            '-------------------------------------------------------------------------------
            '   パネル１
            '-------------------------------------------------------------------------------
            Case 1
                ' Panel 1 holds only text, masked and combo inputs, so setting Text to an empty
                ' string is enough to reset each of them.
                TextBox101.Text = ""
                TextBox102.Text = ""
                TextBox103.Text = ""
                TextBox104.Text = ""
                TextBox105.Text = ""
                TextBox106.Text = ""
                TextBox107.Text = ""
                TextBox108.Text = ""
                TextBox109.Text = ""
                TextBox110.Text = ""
                TextBox111.Text = ""
                Edit112.Text = ""
                TextBox113.Text = ""
                Mask114.Text = ""
                ComboBox115.Text = ""
                TextBox116.Text = ""
                TextBox117.Text = ""
                ComboBox118.Text = ""
                ComboBox119.Text = ""
                TextBox120.Text = ""
                TextBox121.Text = ""
                ComboBox122.Text = ""
                ComboBox123.Text = ""
                TextBox124.Text = ""
                TextBox125.Text = ""
                Mask126.Text = ""
                ComboBox127.Text = ""
                TextBox128.Text = ""
                TextBox129.Text = ""

            '-------------------------------------------------------------------------------
            '   パネル２
            '-------------------------------------------------------------------------------
            Case 2
                ' Panel 2 mixes combo boxes, labels and Number controls; each is reset through its
                ' Text property, with the check-box groups reset through separate calls.
                ComboBox201.Text = ""
                TextBox202.Text = ""
                ComboBox203.Text = ""
                TextBox204.Text = ""
                Label205.Text = ""
                Call SetCheckBox01(0)                                   '建築物付属施設用　容積率不算入部分の面積
                TextBox206.Text = ""
                ' Blanking a Number control's text makes its TextLength 0, which the Leave setters
                ' treat as an area of 0.
                Number207.Text = ""
                Number208.Text = ""
                Number209.Text = ""
                Number210.Text = ""
                Number211.Text = ""
                Number212.Text = ""
                Number213.Text = ""
                Number214.Text = ""
                Number215.Text = ""
                Number216.Text = ""
                ComboBox217.Text = ""
                ComboBox218.Text = ""
                ComboBox219.Text = ""
                ComboBox220.Text = ""
                Number221.Text = ""
                Number222.Text = ""
                Number223.Text = ""
                Number224.Text = ""
                Number225.Text = ""
                Number226.Text = ""
                Number227.Text = ""
                Number228.Text = ""
                Number229.Text = ""
                Number230.Text = ""
                Number231.Text = ""
                Number232.Text = ""
                TextBox233.Text = ""
                TextBox234.Text = ""
                ComboBox235.Text = ""
                Label236.Text = ""
                Call SetCheckBox02(0)                                   '区画部分の面積
                Number237.Text = ""
                Number238.Text = ""
                Number239.Text = ""
                Number240.Text = ""
                Number241.Text = ""
                Number242.Text = ""
                Number243.Text = ""
                Number244.Text = ""
                Number245.Text = ""
                Number246.Text = ""
                Number247.Text = ""
                Number248.Text = ""
                Number249.Text = ""
                Number250.Text = ""
                Number251.Text = ""
                Number252.Text = ""
                Number253.Text = ""
                Number254.Text = ""
                Number255.Text = ""
                Number256.Text = ""
                Number257.Text = ""
                TextBox258.Text = ""
                TextBox259.Text = ""
                TextBox260.Text = ""
                TextBox261.Text = ""
                TextBox262.Text = ""
                TextBox263.Text = ""
                TextBox264.Text = ""
                TextBox265.Text = ""
                TextBox266.Text = ""
                TextBox267.Text = ""

            '-------------------------------------------------------------------------------
            '   パネル３
            '-------------------------------------------------------------------------------
            Case 3
                ' Panel 3 holds the floor-area rows. For each row, the descriptive inputs, the two
                ' Number inputs and the subtotal control are cleared together.
                TextBox301.Text = ""
                Label302.Text = ""
                Call SetCheckBox03(0)                                   '床面積の合計（容積率が適用される建築物）
                ComboBox303.Text = ""
                ComboBox304.Text = ""
                Number305.Text = ""
                Number306.Text = ""
                ComboBox307.Text = ""
                TextBox308.Text = ""
                ComboBox309.Text = ""
                Number310.Text = ""
                Number311.Text = ""
                ' Number1321 through Number1345 are subtotal controls and sit right after their
                ' input pair in this list.
                Number1321.Text = ""
                TextBox312.Text = ""
                ComboBox313.Text = ""
                Number314.Text = ""
                Number315.Text = ""
                Number1322.Text = ""
                TextBox316.Text = ""
                ComboBox317.Text = ""
                Number318.Text = ""
                Number319.Text = ""
                Number1323.Text = ""
                TextBox320.Text = ""
                ComboBox321.Text = ""
                Number322.Text = ""
                Number323.Text = ""
                Number1324.Text = ""
                ComboBox324.Text = ""
                TextBox325.Text = ""
                ComboBox326.Text = ""
                Number327.Text = ""
                Number328.Text = ""
                Number1325.Text = ""
                TextBox329.Text = ""
                ComboBox330.Text = ""
                Number331.Text = ""
                Number332.Text = ""
                Number1326.Text = ""
                TextBox333.Text = ""
                ComboBox334.Text = ""
                Number335.Text = ""
                Number336.Text = ""
                Number1327.Text = ""
                TextBox337.Text = ""
                ComboBox338.Text = ""
                Number339.Text = ""
                Number340.Text = ""
                Number1328.Text = ""
                ComboBox341.Text = ""
                TextBox342.Text = ""
                ComboBox343.Text = ""
                Number344.Text = ""
                Number345.Text = ""
                Number1329.Text = ""
                TextBox346.Text = ""
                ComboBox347.Text = ""
                Number348.Text = ""
                Number349.Text = ""
                Number1330.Text = ""
                TextBox350.Text = ""
                ComboBox351.Text = ""
                Number352.Text = ""
                Number353.Text = ""
                Number1331.Text = ""
                TextBox354.Text = ""
                ComboBox355.Text = ""
                Number356.Text = ""
                Number357.Text = ""
                Number1332.Text = ""
                ComboBox358.Text = ""
                TextBox359.Text = ""
                ComboBox360.Text = ""
                ' Clearing Number361 and Number362 changes only their text. FloorArea25 row 12
                ' keeps its stored values until a Leave event on either control runs the setter
                ' again.
                Number361.Text = ""
                Number362.Text = ""
                ' Number1333 is blanked directly here, not through DispFloorAreaHTotal13, so no
                ' total of 0 is written to it.
                Number1333.Text = ""
                TextBox363.Text = ""
                ComboBox364.Text = ""
                Number365.Text = ""
                Number366.Text = ""
                Number1334.Text = ""
                TextBox367.Text = ""
                ComboBox368.Text = ""
                Number369.Text = ""
                Number370.Text = ""
                Number1335.Text = ""
                TextBox371.Text = ""
                ComboBox372.Text = ""
                Number373.Text = ""
                Number374.Text = ""
                Number1336.Text = ""
                ComboBox375.Text = ""
                TextBox376.Text = ""
                ComboBox377.Text = ""
                Number378.Text = ""
                Number379.Text = ""
                Number1337.Text = ""
                TextBox380.Text = ""
                ComboBox381.Text = ""
                Number382.Text = ""
                Number383.Text = ""
                Number1338.Text = ""
                TextBox384.Text = ""
                ComboBox385.Text = ""
                Number386.Text = ""
                Number387.Text = ""
                Number1339.Text = ""
                TextBox388.Text = ""
                ComboBox389.Text = ""
                Number390.Text = ""
                Number391.Text = ""
                Number1340.Text = ""
                TextBox392.Text = ""
                ComboBox393.Text = ""
                Number394.Text = ""
                Number395.Text = ""
                Number1341.Text = ""
                TextBox396.Text = ""
                ComboBox397.Text = ""
                Number398.Text = ""
                Number399.Text = ""
                Number1342.Text = ""
                TextBox400.Text = ""
                ComboBox401.Text = ""
                Number402.Text = ""
                Number403.Text = ""
                Number1343.Text = ""
                TextBox404.Text = ""
                ComboBox405.Text = ""
                Number406.Text = ""
                Number407.Text = ""
                Number1344.Text = ""
                TextBox408.Text = ""
                ComboBox409.Text = ""
                Number410.Text = ""
                Number411.Text = ""
                ' Row 24's subtotal control, the last one tied to FloorArea25 in this panel.
                Number1345.Text = ""
                ' The two text boxes after the last row are cleared along with the rows.
                TextBox412.Text = ""
                TextBox413.Text = ""
        End Select
    End Sub
End Class
