' Keeps two groups of form read-outs current: an adjusted total area with its percentage of the
' site area, and a ten-row, two-column floor-area grid with row, column and grand totals. Each
' grid input's ValueChanged handler stores its value in FloorArea, using 0 when the box is empty.
' It then rebuilds that row's total and that column's total, and each of those rebuilds ends by
' recomputing the grand total from the ten row totals, so every grid display is current after a
' single edit. In FloorArea, rows 0 to 9 hold the two inputs in columns 0 and 1 and the row total
' in column 2, and row 10 holds the totals. DispTotalAreaCapacity reads the TotalAreaTotal left by
' DispTotalAreaTotal, so it must run after it to see the current total.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class AppliForm01
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Builds the adjusted total from column 2 of TotalArea rows 0 to 4. Row 0 is the base, and
	''' rows 1, 2 and 3 are subtracted after each is capped: row 1 by a third of row 4, and rows 2
	''' and 3 each by a fifth of row 0. Example: base 200, row 4 at 120, rows 1 to 3 at 50, 30 and
	''' 50 give caps of 40, 40 and 40, so 200 − 40 − 30 − 40 = 90.
	''' </summary>
	Private Sub DispTotalAreaTotal()

        ' Working copy, so the caps below change only these values and leave TotalArea as it was.
        Dim TotalAreaBuf(4) As Double
        TotalAreaBuf(0) = TotalArea(0, 2)
        TotalAreaBuf(1) = TotalArea(1, 2)
        TotalAreaBuf(2) = TotalArea(2, 2)
        TotalAreaBuf(3) = TotalArea(3, 2)
        TotalAreaBuf(4) = TotalArea(4, 2)

        If TotalAreaBuf(1) > TotalAreaBuf(4) / 3 Then
            TotalAreaBuf(1) = TotalAreaBuf(4) / 3
        End If
        If TotalAreaBuf(2) > TotalAreaBuf(0) / 5 Then
            TotalAreaBuf(2) = TotalAreaBuf(0) / 5
        End If
        If TotalAreaBuf(3) > TotalAreaBuf(0) / 5 Then
            TotalAreaBuf(3) = TotalAreaBuf(0) / 5
        End If

        ' Only the subtractions are capped, not the result, so the total goes negative when row 1
        ' takes away more than three fifths of row 0.
        TotalAreaTotal = TotalAreaBuf(0) - TotalAreaBuf(1) - TotalAreaBuf(2) - TotalAreaBuf(3)
        ' Adding 1e-9 before rounding lifts values that binary floating point stores just under a
        ' midpoint, so 1.005, held as 1.00499999…, rounds to 1.01 at two places. It also moves
        ' exact midpoints off the tie that Math.Round would otherwise send to the even digit. The
        ' result keeps one more decimal place than NumberDigits(1).
        TotalAreaTotal = System.Math.Round(TotalAreaTotal + 0.000000001, NumberDigits(1) + 1)
        ' A zero or negative total is shown as 0 in Number3071.
        If TotalAreaTotal > 0 Then
            ' Only the display is clamped; TotalAreaTotal keeps a negative value, and
            ' DispTotalAreaCapacity divides that value.
            Me.Number3071.Value = TotalAreaTotal
        Else
            Me.Number3071.Value = 0
        End If

        ' The two fields are enabled only when the rounded total is strictly above 10; a total of
        ' exactly 10 disables them.
        If TotalAreaTotal > 10 Then
            Me.Number3073.Enabled = True
            Me.Number3074.Enabled = True
        Else
            Me.Number3073.Enabled = False
            Me.Number3074.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' Expresses TotalAreaTotal as a percentage of SiteAreaTotal1, applies the mode named in
    ''' NumericRound(0), and shows the result in Number3072. Example: a total of 90 on a site of 240
    ''' gives 37.5.
    ''' </summary>
    Private Sub DispTotalAreaCapacity()

        ' Dividing a Double by zero gives Infinity or NaN rather than an error, so a zero site
        ' area sets the ratio to 0 instead.
        If SiteAreaTotal1 = 0 Then
            TotalAreaCapacity = 0
        Else
            TotalAreaCapacity = TotalAreaTotal / SiteAreaTotal1 * 100 + 0.000000001
        End If
        ' The ratio is first rounded to one place beyond NumberDigits(2). The configured mode below
        ' then works on that value. If NumericRound(0) matches none of the three cases, only this
        ' rounding applies.
        TotalAreaCapacity = System.Math.Round(TotalAreaCapacity + 0.000000001, NumberDigits(2) + 1)

        ' The cases compare exact strings, and only the first two use ROUNDKEISUP(0) as the scale
        ' factor.
        Select Case NumericRound(0)
            Case "切り上げ"
                ' Round-up case: ROUNDKEISUM(0) is added, the sum is multiplied by ROUNDKEISUP(0),
                ' floored with Int, and divided back. With a factor of 10 and an addend of 0.09,
                ' 37.43 becomes 37.52, then 375.2, which floors to 375 and gives 37.5.
                TotalAreaCapacity = Int((TotalAreaCapacity + ROUNDKEISUM(0)) * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
            Case "切り捨て"
                ' Truncation case: multiply, floor with Int, divide back. With a factor of 10,
                ' 37.58 gives 375.8, which floors to 375 and gives 37.5. Int floors toward
                ' negative infinity, so a negative ratio moves away from zero.
                TotalAreaCapacity = Int(TotalAreaCapacity * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
            Case "四捨五入"
                ' Math.Round is told to round an exact midpoint away from zero, so a tie goes up.
                TotalAreaCapacity = System.Math.Round(TotalAreaCapacity, NumberDigits(2), MidpointRounding.AwayFromZero)
        End Select
        ' Unlike Number3071, this display gets the ratio without a zero clamp.
        Me.Number3072.Value = TotalAreaCapacity

    End Sub


	''' <summary>
	''' Rechecks the structure choice each time focus leaves ComboBox4019.
	''' </summary>
	Private Sub ComboBox4019_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBox4019.Leave

		Call SetStructureFlag()

	End Sub

	''' <summary>
	''' StructureFlag is reset to 0 first, so it is 1 only while the combo text is exactly "木造". Any
	''' other text, an empty box or added spaces gives 0 and disables TextBox5003 and TextBox5004.
	''' </summary>
	Private Sub SetStructureFlag()

		StructureFlag = 0
		If Me.ComboBox4019.Text = "木造" Then
			StructureFlag = 1
		End If

		If StructureFlag = 1 Then
			Me.TextBox5003.Enabled = True
			Me.TextBox5004.Enabled = True
		Else
			Me.TextBox5003.Enabled = False
			Me.TextBox5004.Enabled = False
		End If

	End Sub

	Private Sub Number4036_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4036.ValueChanged

		Call Layer4SetFloorArea0101()

	End Sub

	''' <summary>
	''' Stores row 0, column 0. An empty box counts as 0 instead of reading Value, so clearing the
	''' field removes its share from every total. Then the row 0 total and the column 0 total are
	''' rebuilt.
	''' </summary>
	Private Sub Layer4SetFloorArea0101()

		If Number4036.TextLength = 0 Then
			FloorArea(0, 0) = 0
		Else
			FloorArea(0, 0) = Number4036.Value
		End If
		Call DispFloorAreaHTotal01()
		Call DispFloorAreaVTotal01()

	End Sub

	Private Sub Number4037_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4037.ValueChanged

		Call Layer4SetFloorArea0102()

	End Sub

	''' <summary>
	''' Same steps for row 0, column 1, which feeds the column 1 total through
	''' DispFloorAreaVTotal02.
	''' </summary>
	Private Sub Layer4SetFloorArea0102()

		If Number4037.TextLength = 0 Then
			FloorArea(0, 1) = 0
		Else
			FloorArea(0, 1) = Number4037.Value
		End If
		Call DispFloorAreaHTotal01()
		Call DispFloorAreaVTotal02()

	End Sub



	''' <summary>
	''' Row 0 total. The cell is reset before the loop because the sum builds up in place. Example:
	''' inputs of 12.5 and 7.5 give 20, shown in Number4038.
	''' </summary>
	Private Sub DispFloorAreaHTotal01()

		Dim LoopCou As Integer
		FloorArea(0, 2) = 0
		For LoopCou = 0 To 1
			FloorArea(0, 2) = FloorArea(0, 2) + FloorArea(0, LoopCou)
		Next LoopCou
        Me.Number4038.Value = FloorArea(0, 2)

        ' The grand total sums the row totals, so it is rebuilt whenever a row total changes.
        Call DispFloorAreaVTotal03()

	End Sub

	Private Sub Number4040_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4040.ValueChanged

		Call Layer4SetFloorArea0201()

	End Sub

	''' <summary>
	''' Row 1 stores its inputs from Number4040 and Number4041 the same way as row 0. Each row's
	''' controls sit four numbers after the previous row's.
	''' </summary>
	Private Sub Layer4SetFloorArea0201()

		If Number4040.TextLength = 0 Then
			FloorArea(1, 0) = 0
		Else
			FloorArea(1, 0) = Number4040.Value
		End If
		Call DispFloorAreaHTotal02()
		Call DispFloorAreaVTotal01()

	End Sub

	Private Sub Number4041_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4041.ValueChanged

		Call Layer4SetFloorArea0202()

	End Sub

	Private Sub Layer4SetFloorArea0202()

		If Number4041.TextLength = 0 Then
			FloorArea(1, 1) = 0
		Else
			FloorArea(1, 1) = Number4041.Value
		End If
		Call DispFloorAreaHTotal02()
		Call DispFloorAreaVTotal02()

	End Sub


	''' <summary>
	''' Row 1 total, shown in Number4042.
	''' </summary>
	Private Sub DispFloorAreaHTotal02()

		Dim LoopCou As Integer
		FloorArea(1, 2) = 0
		For LoopCou = 0 To 1
			FloorArea(1, 2) = FloorArea(1, 2) + FloorArea(1, LoopCou)
		Next LoopCou
        Me.Number4042.Value = FloorArea(1, 2)

        Call DispFloorAreaVTotal03()

	End Sub

	Private Sub Number4044_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4044.ValueChanged

		Call Layer4SetFloorArea0301()

	End Sub

	''' <summary>
	''' Row 2 inputs come from Number4044 and Number4045, and the row total goes to Number4046.
	''' </summary>
	Private Sub Layer4SetFloorArea0301()

		If Number4044.TextLength = 0 Then
			FloorArea(2, 0) = 0
		Else
			FloorArea(2, 0) = Number4044.Value
		End If
		Call DispFloorAreaHTotal03()
		Call DispFloorAreaVTotal01()

	End Sub

	Private Sub Number4045_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4045.ValueChanged

		Call Layer4SetFloorArea0302()

	End Sub

	Private Sub Layer4SetFloorArea0302()

		If Number4045.TextLength = 0 Then
			FloorArea(2, 1) = 0
		Else
			FloorArea(2, 1) = Number4045.Value
		End If
		Call DispFloorAreaHTotal03()
		Call DispFloorAreaVTotal02()

	End Sub


	Private Sub DispFloorAreaHTotal03()

		Dim LoopCou As Integer
		FloorArea(2, 2) = 0
		For LoopCou = 0 To 1
			FloorArea(2, 2) = FloorArea(2, 2) + FloorArea(2, LoopCou)
		Next LoopCou
        Me.Number4046.Value = FloorArea(2, 2)

        Call DispFloorAreaVTotal03()

	End Sub

	Private Sub Number4048_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4048.ValueChanged

		Call Layer4SetFloorArea0401()

	End Sub

	''' <summary>
	''' Row 3 inputs come from Number4048 and Number4049, and the row total goes to Number4050.
	''' </summary>
	Private Sub Layer4SetFloorArea0401()

		If Number4048.TextLength = 0 Then
			FloorArea(3, 0) = 0
		Else
			FloorArea(3, 0) = Number4048.Value
		End If
		Call DispFloorAreaHTotal04()
		Call DispFloorAreaVTotal01()

	End Sub

	Private Sub Number4049_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4049.ValueChanged

		Call Layer4SetFloorArea0402()

	End Sub

	Private Sub Layer4SetFloorArea0402()

		If Number4049.TextLength = 0 Then
			FloorArea(3, 1) = 0
		Else
			FloorArea(3, 1) = Number4049.Value
		End If
		Call DispFloorAreaHTotal04()
		Call DispFloorAreaVTotal02()

	End Sub


	Private Sub DispFloorAreaHTotal04()

		Dim LoopCou As Integer
		FloorArea(3, 2) = 0
		For LoopCou = 0 To 1
			FloorArea(3, 2) = FloorArea(3, 2) + FloorArea(3, LoopCou)
		Next LoopCou
        Me.Number4050.Value = FloorArea(3, 2)

        Call DispFloorAreaVTotal03()

	End Sub


	Private Sub Number4052_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4052.ValueChanged

		Call Layer4SetFloorArea0501()

	End Sub

	''' <summary>
	''' Row 4 inputs come from Number4052 and Number4053, and the row total goes to Number4054.
	''' </summary>
	Private Sub Layer4SetFloorArea0501()

		If Number4052.TextLength = 0 Then
			FloorArea(4, 0) = 0
		Else
			FloorArea(4, 0) = Number4052.Value
		End If
		Call DispFloorAreaHTotal05()
		Call DispFloorAreaVTotal01()

	End Sub

	Private Sub Number4053_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4053.ValueChanged

		Call Layer4SetFloorArea0502()

	End Sub

	Private Sub Layer4SetFloorArea0502()

		If Number4053.TextLength = 0 Then
			FloorArea(4, 1) = 0
		Else
			FloorArea(4, 1) = Number4053.Value
		End If
		Call DispFloorAreaHTotal05()
		Call DispFloorAreaVTotal02()

	End Sub


	Private Sub DispFloorAreaHTotal05()

		Dim LoopCou As Integer
		FloorArea(4, 2) = 0
		For LoopCou = 0 To 1
			FloorArea(4, 2) = FloorArea(4, 2) + FloorArea(4, LoopCou)
		Next LoopCou
        Me.Number4054.Value = FloorArea(4, 2)

        Call DispFloorAreaVTotal03()

	End Sub

	Private Sub Number4056_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4056.ValueChanged

		Call Layer4SetFloorArea0601()

	End Sub

	''' <summary>
	''' Row 5 inputs come from Number4056 and Number4057, and the row total goes to Number4058.
	''' </summary>
	Private Sub Layer4SetFloorArea0601()

		If Number4056.TextLength = 0 Then
			FloorArea(5, 0) = 0
		Else
			FloorArea(5, 0) = Number4056.Value
		End If
		Call DispFloorAreaHTotal06()
		Call DispFloorAreaVTotal01()

	End Sub

	Private Sub Number4057_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4057.ValueChanged

		Call Layer4SetFloorArea0602()

	End Sub

	Private Sub Layer4SetFloorArea0602()

		If Number4057.TextLength = 0 Then
			FloorArea(5, 1) = 0
		Else
			FloorArea(5, 1) = Number4057.Value
		End If
		Call DispFloorAreaHTotal06()
		Call DispFloorAreaVTotal02()

	End Sub


	Private Sub DispFloorAreaHTotal06()

		Dim LoopCou As Integer
		FloorArea(5, 2) = 0
		For LoopCou = 0 To 1
			FloorArea(5, 2) = FloorArea(5, 2) + FloorArea(5, LoopCou)
		Next LoopCou
        Me.Number4058.Value = FloorArea(5, 2)

        Call DispFloorAreaVTotal03()

	End Sub

	Private Sub Number4060_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4060.ValueChanged

		Call Layer4SetFloorArea0701()

	End Sub

	''' <summary>
	''' Row 6 inputs come from Number4060 and Number4061, and the row total goes to Number4062.
	''' </summary>
	Private Sub Layer4SetFloorArea0701()

		If Number4060.TextLength = 0 Then
			FloorArea(6, 0) = 0
		Else
			FloorArea(6, 0) = Number4060.Value
		End If
		Call DispFloorAreaHTotal07()
		Call DispFloorAreaVTotal01()

	End Sub

	Private Sub Number4061_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4061.ValueChanged

		Call Layer4SetFloorArea0702()

	End Sub

	Private Sub Layer4SetFloorArea0702()

		If Number4061.TextLength = 0 Then
			FloorArea(6, 1) = 0
		Else
			FloorArea(6, 1) = Number4061.Value
		End If
		Call DispFloorAreaHTotal07()
		Call DispFloorAreaVTotal02()

	End Sub


	Private Sub DispFloorAreaHTotal07()

		Dim LoopCou As Integer
		FloorArea(6, 2) = 0
		For LoopCou = 0 To 1
			FloorArea(6, 2) = FloorArea(6, 2) + FloorArea(6, LoopCou)
		Next LoopCou
        Me.Number4062.Value = FloorArea(6, 2)

        Call DispFloorAreaVTotal03()

	End Sub

	Private Sub Number4064_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4064.ValueChanged

		Call Layer4SetFloorArea0801()

	End Sub

	''' <summary>
	''' Row 7 inputs come from Number4064 and Number4065, and the row total goes to Number4066.
	''' </summary>
	Private Sub Layer4SetFloorArea0801()

		If Number4064.TextLength = 0 Then
			FloorArea(7, 0) = 0
		Else
			FloorArea(7, 0) = Number4064.Value
		End If
		Call DispFloorAreaHTotal08()
		Call DispFloorAreaVTotal01()

	End Sub

	Private Sub Number4065_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4065.ValueChanged

		Call Layer4SetFloorArea0802()

	End Sub

	Private Sub Layer4SetFloorArea0802()

		If Number4065.TextLength = 0 Then
			FloorArea(7, 1) = 0
		Else
			FloorArea(7, 1) = Number4065.Value
		End If
		Call DispFloorAreaHTotal08()
		Call DispFloorAreaVTotal02()

	End Sub


	Private Sub DispFloorAreaHTotal08()

		Dim LoopCou As Integer
		FloorArea(7, 2) = 0
		For LoopCou = 0 To 1
			FloorArea(7, 2) = FloorArea(7, 2) + FloorArea(7, LoopCou)
		Next LoopCou
        Me.Number4066.Value = FloorArea(7, 2)

        Call DispFloorAreaVTotal03()

	End Sub

	Private Sub Number4068_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4068.ValueChanged

		Call Layer4SetFloorArea0901()

	End Sub

	''' <summary>
	''' Row 8 inputs come from Number4068 and Number4069, and the row total goes to Number4070.
	''' </summary>
	Private Sub Layer4SetFloorArea0901()

		If Number4068.TextLength = 0 Then
			FloorArea(8, 0) = 0
		Else
			FloorArea(8, 0) = Number4068.Value
		End If
		Call DispFloorAreaHTotal09()
		Call DispFloorAreaVTotal01()

	End Sub

	Private Sub Number4069_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4069.ValueChanged

		Call Layer4SetFloorArea0902()

	End Sub

	Private Sub Layer4SetFloorArea0902()

		If Number4069.TextLength = 0 Then
			FloorArea(8, 1) = 0
		Else
			FloorArea(8, 1) = Number4069.Value
		End If
		Call DispFloorAreaHTotal09()
		Call DispFloorAreaVTotal02()

	End Sub

	Private Sub DispFloorAreaHTotal09()

		Dim LoopCou As Integer
		FloorArea(8, 2) = 0
		For LoopCou = 0 To 1
			FloorArea(8, 2) = FloorArea(8, 2) + FloorArea(8, LoopCou)
		Next LoopCou
        Me.Number4070.Value = FloorArea(8, 2)

        Call DispFloorAreaVTotal03()

	End Sub

	Private Sub Number4072_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4072.ValueChanged

		Call Layer4SetFloorArea1001()

	End Sub

	''' <summary>
	''' Row 9 is the last data row. Its inputs come from Number4072 and Number4073, and its total
	''' goes to Number4074.
	''' </summary>
	Private Sub Layer4SetFloorArea1001()

		If Number4072.TextLength = 0 Then
			FloorArea(9, 0) = 0
		Else
			FloorArea(9, 0) = Number4072.Value
		End If
		Call DispFloorAreaHTotal10()
		Call DispFloorAreaVTotal01()

	End Sub

	Private Sub Number4073_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number4073.ValueChanged

		Call Layer4SetFloorArea1002()

	End Sub

	Private Sub Layer4SetFloorArea1002()

		If Number4073.TextLength = 0 Then
			FloorArea(9, 1) = 0
		Else
			FloorArea(9, 1) = Number4073.Value
		End If
		Call DispFloorAreaHTotal10()
		Call DispFloorAreaVTotal02()

	End Sub


	Private Sub DispFloorAreaHTotal10()

		Dim LoopCou As Integer
		FloorArea(9, 2) = 0
		For LoopCou = 0 To 1
			FloorArea(9, 2) = FloorArea(9, 2) + FloorArea(9, LoopCou)
		Next LoopCou
        Me.Number4074.Value = FloorArea(9, 2)

        Call DispFloorAreaVTotal03()

	End Sub

	''' <summary>
	''' Column 0 total: sums FloorArea(r, 0) over data rows 0 to 9 into row 10 and shows it in
	''' Number4075. The loop stops at 9, so row 10 is never added to itself.
	''' </summary>
	Private Sub DispFloorAreaVTotal01()

		Dim LoopCou As Integer
		FloorArea(10, 0) = 0
		For LoopCou = 0 To 9
			FloorArea(10, 0) = FloorArea(10, 0) + FloorArea(LoopCou, 0)
		Next LoopCou
        Me.Number4075.Value = FloorArea(10, 0)

        Call DispFloorAreaVTotal03()

	End Sub

	''' <summary>
	''' Column 1 total: the same sum over FloorArea(r, 1), shown in Number4076.
	''' </summary>
	Private Sub DispFloorAreaVTotal02()

		Dim LoopCou As Integer
		FloorArea(10, 1) = 0
		For LoopCou = 0 To 9
			FloorArea(10, 1) = FloorArea(10, 1) + FloorArea(LoopCou, 1)
		Next LoopCou
        Me.Number4076.Value = FloorArea(10, 1)

        Call DispFloorAreaVTotal03()

	End Sub

	''' <summary>
	''' Grand total of the ten row totals, stored in FloorArea(10, 2) and shown in Number4077. Each
	''' edit reaches this method twice, once through the row total and once through the column
	''' total. Both calls rebuild the sum from scratch, so they give the same value. It matches the
	''' sum of the two column totals while every row total is current.
	''' </summary>
	Private Sub DispFloorAreaVTotal03()

		Dim LoopCou As Integer
		FloorArea(10, 2) = 0
		For LoopCou = 0 To 9
			FloorArea(10, 2) = FloorArea(10, 2) + FloorArea(LoopCou, 2)
		Next LoopCou
        Me.Number4077.Value = FloorArea(10, 2)

    End Sub

End Class
