' Loads one building's floor-area record for the selected housing and ridge from two filtered data
' views into the Layer73 and Layer73_1 structures, and copies the numeric area pairs into the
' FloorArea25 grid. PushTable73 puts the same row filter on both views and reads the first
' matching row through small typed readers that turn database nulls into empty strings or zeros.
' When a view has no match, it calls a clear routine instead. The first view fills grid rows 0 to
' 11 and the second fills rows 12 to 24, each row taking two doubles in columns 0 and 1.
' SelectIndex and RidgeNum must be set, and both views bound, before PushTable73 runs; the filters
' it sets stay on the views afterward.
Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

    '-------------------------------------------------------------------------------
    '　　棟情報を登録　73ConstClass
    '-------------------------------------------------------------------------------
    Private Sub PushTable73()
        ' PushTable73 fills Layer73 from DataView73 and then Layer73_1 from DataView73_1. The two
        ' halves are independent, so one view can match while the other is cleared.
        Dim buf As String
        ' The values are concatenated as bare text with no quotes, so both columns are compared as
        ' numbers; for example SelectIndex 3 and RidgeNum 2 give "HousingID = 3 And Number = 2".
        buf = "HousingID = " & SelectIndex & " And Number = " & RidgeNum
        ' Assigning RowFilter re-evaluates the view at once, so the Count read next already
        ' reflects only the matching rows.
        DataView73.RowFilter = buf
        Dim pCount As Integer
        pCount = DataView73.Count
        ' Only row 0 of the filtered view is read. If several rows share this HousingID and
        ' Number, the others are ignored, and which one comes first depends on the view's sort.
        If pCount > 0 Then
            ' ConstClass goes through the integer reader, the two structure fields through the
            ' string reader, and the heights through the double reader. Each reader returns its
            ' empty default for a null cell.
            Layer73.ConstClass = ReadDataView73int(0, "ConstClass")
            Layer73.Structure1 = ReadDataView73(0, "Structure1")
            Layer73.Structure2 = ReadDataView73(0, "Structure2")
            Layer73.HeightMax = ReadDataView73dbl(0, "HeightMax")
            Layer73.HeightEavesMax = ReadDataView73dbl(0, "HeightEavesMax")

            ' Every block follows the same pattern: columns ending 01 to 03 are read as strings,
            ' and 04 and 05 are read as doubles. Only the first block for each leading digit has
            ' an 01 column. Each double is also copied into FloorArea25 straight after it is
            ' stored.
            Layer73.FloorArea1101 = ReadDataView73(0, "FloorArea1101")
            Layer73.FloorArea1102 = ReadDataView73(0, "FloorArea1102")
            Layer73.FloorArea1103 = ReadDataView73(0, "FloorArea1103")
            Layer73.FloorArea1104 = ReadDataView73dbl(0, "FloorArea1104")
            ' Grid row = (first digit - 1) * 4 + (second digit - 1); the 04 value goes to column 0
            ' and the 05 value to column 1. For example, FloorArea3204 gives (3-1)*4 + (2-1) = 9,
            ' so it lands in FloorArea25(9, 0).
            FloorArea25(0, 0) = Layer73.FloorArea1104
            Layer73.FloorArea1105 = ReadDataView73dbl(0, "FloorArea1105")
            FloorArea25(0, 1) = Layer73.FloorArea1105

            Layer73.FloorArea1202 = ReadDataView73(0, "FloorArea1202")
            Layer73.FloorArea1203 = ReadDataView73(0, "FloorArea1203")
            Layer73.FloorArea1204 = ReadDataView73dbl(0, "FloorArea1204")
            FloorArea25(1, 0) = Layer73.FloorArea1204
            Layer73.FloorArea1205 = ReadDataView73dbl(0, "FloorArea1205")
            FloorArea25(1, 1) = Layer73.FloorArea1205

            Layer73.FloorArea1302 = ReadDataView73(0, "FloorArea1302")
            Layer73.FloorArea1303 = ReadDataView73(0, "FloorArea1303")
            Layer73.FloorArea1304 = ReadDataView73dbl(0, "FloorArea1304")
            FloorArea25(2, 0) = Layer73.FloorArea1304
            Layer73.FloorArea1305 = ReadDataView73dbl(0, "FloorArea1305")
            FloorArea25(2, 1) = Layer73.FloorArea1305

            Layer73.FloorArea1402 = ReadDataView73(0, "FloorArea1402")
            Layer73.FloorArea1403 = ReadDataView73(0, "FloorArea1403")
            Layer73.FloorArea1404 = ReadDataView73dbl(0, "FloorArea1404")
            FloorArea25(3, 0) = Layer73.FloorArea1404
            Layer73.FloorArea1405 = ReadDataView73dbl(0, "FloorArea1405")
            FloorArea25(3, 1) = Layer73.FloorArea1405

            Layer73.FloorArea2101 = ReadDataView73(0, "FloorArea2101")
            Layer73.FloorArea2102 = ReadDataView73(0, "FloorArea2102")
            Layer73.FloorArea2103 = ReadDataView73(0, "FloorArea2103")
            Layer73.FloorArea2104 = ReadDataView73dbl(0, "FloorArea2104")
            FloorArea25(4, 0) = Layer73.FloorArea2104
            Layer73.FloorArea2105 = ReadDataView73dbl(0, "FloorArea2105")
            FloorArea25(4, 1) = Layer73.FloorArea2105

            Layer73.FloorArea2202 = ReadDataView73(0, "FloorArea2202")
            Layer73.FloorArea2203 = ReadDataView73(0, "FloorArea2203")
            Layer73.FloorArea2204 = ReadDataView73dbl(0, "FloorArea2204")
            FloorArea25(5, 0) = Layer73.FloorArea2204
            Layer73.FloorArea2205 = ReadDataView73dbl(0, "FloorArea2205")
            FloorArea25(5, 1) = Layer73.FloorArea2205

            Layer73.FloorArea2302 = ReadDataView73(0, "FloorArea2302")
            Layer73.FloorArea2303 = ReadDataView73(0, "FloorArea2303")
            Layer73.FloorArea2304 = ReadDataView73dbl(0, "FloorArea2304")
            FloorArea25(6, 0) = Layer73.FloorArea2304
            Layer73.FloorArea2305 = ReadDataView73dbl(0, "FloorArea2305")
            FloorArea25(6, 1) = Layer73.FloorArea2305

            Layer73.FloorArea2402 = ReadDataView73(0, "FloorArea2402")
            Layer73.FloorArea2403 = ReadDataView73(0, "FloorArea2403")
            Layer73.FloorArea2404 = ReadDataView73dbl(0, "FloorArea2404")
            FloorArea25(7, 0) = Layer73.FloorArea2404
            Layer73.FloorArea2405 = ReadDataView73dbl(0, "FloorArea2405")
            FloorArea25(7, 1) = Layer73.FloorArea2405

            Layer73.FloorArea3101 = ReadDataView73(0, "FloorArea3101")
            Layer73.FloorArea3102 = ReadDataView73(0, "FloorArea3102")
            Layer73.FloorArea3103 = ReadDataView73(0, "FloorArea3103")
            Layer73.FloorArea3104 = ReadDataView73dbl(0, "FloorArea3104")
            FloorArea25(8, 0) = Layer73.FloorArea3104
            Layer73.FloorArea3105 = ReadDataView73dbl(0, "FloorArea3105")
            FloorArea25(8, 1) = Layer73.FloorArea3105

            Layer73.FloorArea3202 = ReadDataView73(0, "FloorArea3202")
            Layer73.FloorArea3203 = ReadDataView73(0, "FloorArea3203")
            Layer73.FloorArea3204 = ReadDataView73dbl(0, "FloorArea3204")
            FloorArea25(9, 0) = Layer73.FloorArea3204
            Layer73.FloorArea3205 = ReadDataView73dbl(0, "FloorArea3205")
            FloorArea25(9, 1) = Layer73.FloorArea3205

            Layer73.FloorArea3302 = ReadDataView73(0, "FloorArea3302")
            Layer73.FloorArea3303 = ReadDataView73(0, "FloorArea3303")
            Layer73.FloorArea3304 = ReadDataView73dbl(0, "FloorArea3304")
            FloorArea25(10, 0) = Layer73.FloorArea3304
            Layer73.FloorArea3305 = ReadDataView73dbl(0, "FloorArea3305")
            FloorArea25(10, 1) = Layer73.FloorArea3305

            Layer73.FloorArea3402 = ReadDataView73(0, "FloorArea3402")
            Layer73.FloorArea3403 = ReadDataView73(0, "FloorArea3403")
            Layer73.FloorArea3404 = ReadDataView73dbl(0, "FloorArea3404")
            FloorArea25(11, 0) = Layer73.FloorArea3404
            Layer73.FloorArea3405 = ReadDataView73dbl(0, "FloorArea3405")
            FloorArea25(11, 1) = Layer73.FloorArea3405
        Else
            ' With no matching row, Layer73 is reset to empty strings and zeros. FloorArea25 rows
            ' 0 to 11 are not written on this path, so they keep whatever values an earlier call
            ' left in them.
            Layer73Clear()
        End If
        ' The second view gets the identical filter, so it must also expose HousingID and Number
        ' columns or setting RowFilter fails.
        buf = "HousingID = " & SelectIndex & " And Number = " & RidgeNum
        DataView73_1.RowFilter = buf
        pCount = DataView73_1.Count
        If pCount > 0 Then
            ' HousingID comes back from the string reader and is converted to Long. A row that
            ' passed the filter has HousingID equal to SelectIndex, so the cell is not null here.
            Layer73_1.HousingID = CType(ReadDataView73_1(0, "HousingID"), Long)
            ' Number is taken from RidgeNum rather than read from the row; the filter guarantees
            ' the two are equal.
            Layer73_1.Number = RidgeNum
            ' The grid continues where the first view stopped, using the same formula: 4x blocks
            ' fill rows 12 to 15 and 5x blocks fill rows 16 to 19. For example, FloorArea5404
            ' gives (5-1)*4 + (4-1) = 19.
            Layer73_1.FloorArea4101 = ReadDataView73_1(0, "FloorArea4101")
            Layer73_1.FloorArea4102 = ReadDataView73_1(0, "FloorArea4102")
            Layer73_1.FloorArea4103 = ReadDataView73_1(0, "FloorArea4103")
            Layer73_1.FloorArea4104 = ReadDataView73_1dbl(0, "FloorArea4104")
            FloorArea25(12, 0) = Layer73_1.FloorArea4104
            Layer73_1.FloorArea4105 = ReadDataView73_1dbl(0, "FloorArea4105")
            FloorArea25(12, 1) = Layer73_1.FloorArea4105

            Layer73_1.FloorArea4202 = ReadDataView73_1(0, "FloorArea4202")
            Layer73_1.FloorArea4203 = ReadDataView73_1(0, "FloorArea4203")
            Layer73_1.FloorArea4204 = ReadDataView73_1dbl(0, "FloorArea4204")
            FloorArea25(13, 0) = Layer73_1.FloorArea4204
            Layer73_1.FloorArea4205 = ReadDataView73_1dbl(0, "FloorArea4205")
            FloorArea25(13, 1) = Layer73_1.FloorArea4205

            Layer73_1.FloorArea4302 = ReadDataView73_1(0, "FloorArea4302")
            Layer73_1.FloorArea4303 = ReadDataView73_1(0, "FloorArea4303")
            Layer73_1.FloorArea4304 = ReadDataView73_1dbl(0, "FloorArea4304")
            FloorArea25(14, 0) = Layer73_1.FloorArea4304
            Layer73_1.FloorArea4305 = ReadDataView73_1dbl(0, "FloorArea4305")
            FloorArea25(14, 1) = Layer73_1.FloorArea4305

            Layer73_1.FloorArea4402 = ReadDataView73_1(0, "FloorArea4402")
            Layer73_1.FloorArea4403 = ReadDataView73_1(0, "FloorArea4403")
            Layer73_1.FloorArea4404 = ReadDataView73_1dbl(0, "FloorArea4404")
            FloorArea25(15, 0) = Layer73_1.FloorArea4404
            Layer73_1.FloorArea4405 = ReadDataView73_1dbl(0, "FloorArea4405")
            FloorArea25(15, 1) = Layer73_1.FloorArea4405

            Layer73_1.FloorArea5101 = ReadDataView73_1(0, "FloorArea5101")
            Layer73_1.FloorArea5102 = ReadDataView73_1(0, "FloorArea5102")
            Layer73_1.FloorArea5103 = ReadDataView73_1(0, "FloorArea5103")
            Layer73_1.FloorArea5104 = ReadDataView73_1dbl(0, "FloorArea5104")
            FloorArea25(16, 0) = Layer73_1.FloorArea5104
            Layer73_1.FloorArea5105 = ReadDataView73_1dbl(0, "FloorArea5105")
            FloorArea25(16, 1) = Layer73_1.FloorArea5105

            Layer73_1.FloorArea5202 = ReadDataView73_1(0, "FloorArea5202")
            Layer73_1.FloorArea5203 = ReadDataView73_1(0, "FloorArea5203")
            Layer73_1.FloorArea5204 = ReadDataView73_1dbl(0, "FloorArea5204")
            FloorArea25(17, 0) = Layer73_1.FloorArea5204
            Layer73_1.FloorArea5205 = ReadDataView73_1dbl(0, "FloorArea5205")
            FloorArea25(17, 1) = Layer73_1.FloorArea5205

            Layer73_1.FloorArea5302 = ReadDataView73_1(0, "FloorArea5302")
            Layer73_1.FloorArea5303 = ReadDataView73_1(0, "FloorArea5303")
            Layer73_1.FloorArea5304 = ReadDataView73_1dbl(0, "FloorArea5304")
            FloorArea25(18, 0) = Layer73_1.FloorArea5304
            Layer73_1.FloorArea5305 = ReadDataView73_1dbl(0, "FloorArea5305")
            FloorArea25(18, 1) = Layer73_1.FloorArea5305

            Layer73_1.FloorArea5402 = ReadDataView73_1(0, "FloorArea5402")
            Layer73_1.FloorArea5403 = ReadDataView73_1(0, "FloorArea5403")
            Layer73_1.FloorArea5404 = ReadDataView73_1dbl(0, "FloorArea5404")
            FloorArea25(19, 0) = Layer73_1.FloorArea5404
            Layer73_1.FloorArea5405 = ReadDataView73_1dbl(0, "FloorArea5405")
            FloorArea25(19, 1) = Layer73_1.FloorArea5405

            ' The 6x blocks use a different layout: 01 and 02 are strings, 03 and 04 are doubles,
            ' and there is no 05 column. Their grid row is 20 + (second digit - 1), with 03 in
            ' column 0 and 04 in column 1; for example, FloorArea6503 lands in FloorArea25(24, 0).
            Layer73_1.FloorArea6101 = ReadDataView73_1(0, "FloorArea6101")
            Layer73_1.FloorArea6102 = ReadDataView73_1(0, "FloorArea6102")
            Layer73_1.FloorArea6103 = ReadDataView73_1dbl(0, "FloorArea6103")
            FloorArea25(20, 0) = Layer73_1.FloorArea6103
            Layer73_1.FloorArea6104 = ReadDataView73_1dbl(0, "FloorArea6104")
            FloorArea25(20, 1) = Layer73_1.FloorArea6104

            Layer73_1.FloorArea6201 = ReadDataView73_1(0, "FloorArea6201")
            Layer73_1.FloorArea6202 = ReadDataView73_1(0, "FloorArea6202")
            Layer73_1.FloorArea6203 = ReadDataView73_1dbl(0, "FloorArea6203")
            FloorArea25(21, 0) = Layer73_1.FloorArea6203
            Layer73_1.FloorArea6204 = ReadDataView73_1dbl(0, "FloorArea6204")
            FloorArea25(21, 1) = Layer73_1.FloorArea6204

            Layer73_1.FloorArea6301 = ReadDataView73_1(0, "FloorArea6301")
            Layer73_1.FloorArea6302 = ReadDataView73_1(0, "FloorArea6302")
            Layer73_1.FloorArea6303 = ReadDataView73_1dbl(0, "FloorArea6303")
            FloorArea25(22, 0) = Layer73_1.FloorArea6303
            Layer73_1.FloorArea6304 = ReadDataView73_1dbl(0, "FloorArea6304")
            FloorArea25(22, 1) = Layer73_1.FloorArea6304

            Layer73_1.FloorArea6401 = ReadDataView73_1(0, "FloorArea6401")
            Layer73_1.FloorArea6402 = ReadDataView73_1(0, "FloorArea6402")
            Layer73_1.FloorArea6403 = ReadDataView73_1dbl(0, "FloorArea6403")
            FloorArea25(23, 0) = Layer73_1.FloorArea6403
            Layer73_1.FloorArea6404 = ReadDataView73_1dbl(0, "FloorArea6404")
            FloorArea25(23, 1) = Layer73_1.FloorArea6404

            Layer73_1.FloorArea6501 = ReadDataView73_1(0, "FloorArea6501")
            Layer73_1.FloorArea6502 = ReadDataView73_1(0, "FloorArea6502")
            Layer73_1.FloorArea6503 = ReadDataView73_1dbl(0, "FloorArea6503")
            FloorArea25(24, 0) = Layer73_1.FloorArea6503
            Layer73_1.FloorArea6504 = ReadDataView73_1dbl(0, "FloorArea6504")
            FloorArea25(24, 1) = Layer73_1.FloorArea6504

            ' Other and Note exist only in the second view and are read as plain strings after the
            ' last grid row has been filled.
            Layer73_1.Other = ReadDataView73_1(0, "Other")
            Layer73_1.Note = ReadDataView73_1(0, "Note")
        Else
            ' Layer73_1Clear resets the area fields and Other and Note, but leaves HousingID and
            ' Number as they were. FloorArea25 rows 12 to 24 are not written on this path.
            Layer73_1Clear()
        End If
    End Sub
    ''' <summary>
    ''' Each reader returns its type's empty value when the cell is DBNull, and otherwise the cell
    ''' converted implicitly to the return type. rn indexes the filtered view, so it must be below
    ''' its Count; PushTable73 only passes 0 after checking Count &gt; 0. itm must name a column of
    ''' the view's table.
    ''' </summary>
    Private Function ReadDataView73(ByVal rn As Integer, ByVal itm As String) As String
        ReadDataView73 = ""
        If IsDBNull(DataView73(rn).Item(itm)) Then Exit Function
        ' A numeric cell is returned as its string form, which is how area columns stored as
        ' numbers still fill the string fields.
        ReadDataView73 = DataView73(rn).Item(itm)
    End Function
    ''' <summary>
    ''' Used only for ConstClass. A null cell gives 0, while a non-null value that cannot convert to
    ''' Integer raises an exception instead of returning the default.
    ''' </summary>
    Private Function ReadDataView73int(ByVal rn As Integer, ByVal itm As String) As Integer
        ReadDataView73int = 0
        If IsDBNull(DataView73(rn).Item(itm)) Then Exit Function
        ReadDataView73int = DataView73(rn).Item(itm)
    End Function
    ''' <summary>
    ''' A null cell yields 0.0, so an empty area or height column shows up in Layer73 and in
    ''' FloorArea25 as zero, with no way to tell it apart from a stored zero.
    ''' </summary>
    Private Function ReadDataView73dbl(ByVal rn As Integer, ByVal itm As String) As Double
        ReadDataView73dbl = 0.0#
        If IsDBNull(DataView73(rn).Item(itm)) Then Exit Function
        ReadDataView73dbl = DataView73(rn).Item(itm)
    End Function
    ''' <summary>
    ''' Mirrors ReadDataView73 against DataView73_1. This view has only string and double readers,
    ''' so the caller converts HousingID to Long itself.
    ''' </summary>
    Private Function ReadDataView73_1(ByVal rn As Integer, ByVal itm As String) As String
        ReadDataView73_1 = ""
        If IsDBNull(DataView73_1(rn).Item(itm)) Then Exit Function
        ReadDataView73_1 = DataView73_1(rn).Item(itm)
    End Function
    ''' <summary>
    ''' Feeds every double in Layer73_1 and, through PushTable73, grid rows 12 to 24; a null cell
    ''' becomes 0.0 the same way as in ReadDataView73dbl.
    ''' </summary>
    Private Function ReadDataView73_1dbl(ByVal rn As Integer, ByVal itm As String) As Double
        ReadDataView73_1dbl = 0.0#
        If IsDBNull(DataView73_1(rn).Item(itm)) Then Exit Function
        ReadDataView73_1dbl = DataView73_1(rn).Item(itm)
    End Function
    ''' <summary>
    ''' Writes the same defaults the readers return for null cells, so an absent record and a record
    ''' whose cells are all null leave Layer73 in the same state. It resets exactly the fields
    ''' PushTable73 reads from DataView73 and does not touch FloorArea25.
    ''' </summary>
    Private Sub Layer73Clear()
        Layer73.ConstClass = 0
        Layer73.Structure1 = ""
        Layer73.Structure2 = ""
        Layer73.HeightMax = 0.0#
        Layer73.HeightEavesMax = 0.0#

        Layer73.FloorArea1101 = ""
        Layer73.FloorArea1102 = ""
        Layer73.FloorArea1103 = ""
        Layer73.FloorArea1104 = 0.0#
        Layer73.FloorArea1105 = 0.0#

        Layer73.FloorArea1202 = ""
        Layer73.FloorArea1203 = ""
        Layer73.FloorArea1204 = 0.0#
        Layer73.FloorArea1205 = 0.0#

        Layer73.FloorArea1302 = ""
        Layer73.FloorArea1303 = ""
        Layer73.FloorArea1304 = 0.0#
        Layer73.FloorArea1305 = 0.0#

        Layer73.FloorArea1402 = ""
        Layer73.FloorArea1403 = ""
        Layer73.FloorArea1404 = 0.0#
        Layer73.FloorArea1405 = 0.0#

        Layer73.FloorArea2101 = ""
        Layer73.FloorArea2102 = ""
        Layer73.FloorArea2103 = ""
        Layer73.FloorArea2104 = 0.0#
        Layer73.FloorArea2105 = 0.0#

        Layer73.FloorArea2202 = ""
        Layer73.FloorArea2203 = ""
        Layer73.FloorArea2204 = 0.0#
        Layer73.FloorArea2205 = 0.0#

        Layer73.FloorArea2302 = ""
        Layer73.FloorArea2303 = ""
        Layer73.FloorArea2304 = 0.0#
        Layer73.FloorArea2305 = 0.0#

        Layer73.FloorArea2402 = ""
        Layer73.FloorArea2403 = ""
        Layer73.FloorArea2404 = 0.0#
        Layer73.FloorArea2405 = 0.0#

        Layer73.FloorArea3101 = ""
        Layer73.FloorArea3102 = ""
        Layer73.FloorArea3103 = ""
        Layer73.FloorArea3104 = 0.0#
        Layer73.FloorArea3105 = 0.0#

        Layer73.FloorArea3202 = ""
        Layer73.FloorArea3203 = ""
        Layer73.FloorArea3204 = 0.0#
        Layer73.FloorArea3205 = 0.0#

        Layer73.FloorArea3302 = ""
        Layer73.FloorArea3303 = ""
        Layer73.FloorArea3304 = 0.0#
        Layer73.FloorArea3305 = 0.0#

        Layer73.FloorArea3402 = ""
        Layer73.FloorArea3403 = ""
        Layer73.FloorArea3404 = 0.0#
        Layer73.FloorArea3405 = 0.0#

    End Sub
    ''' <summary>
    ''' Resets every area field plus Other and Note to the readers' null defaults. Like
    ''' Layer73Clear, it leaves FloorArea25 alone, and it also leaves HousingID and Number
    ''' unchanged.
    ''' </summary>
    Private Sub Layer73_1Clear()
        Layer73_1.FloorArea4101 = ""
        Layer73_1.FloorArea4102 = ""
        Layer73_1.FloorArea4103 = ""
        Layer73_1.FloorArea4104 = 0.0#
        Layer73_1.FloorArea4105 = 0.0#
        Layer73_1.FloorArea4202 = ""
        Layer73_1.FloorArea4203 = ""
        Layer73_1.FloorArea4204 = 0.0#
        Layer73_1.FloorArea4205 = 0.0#
        Layer73_1.FloorArea4302 = ""
        Layer73_1.FloorArea4303 = ""
        Layer73_1.FloorArea4304 = 0.0#
        Layer73_1.FloorArea4305 = 0.0#
        Layer73_1.FloorArea4402 = ""
        Layer73_1.FloorArea4403 = ""
        Layer73_1.FloorArea4404 = 0.0#
        Layer73_1.FloorArea4405 = 0.0#
        Layer73_1.FloorArea5101 = ""
        Layer73_1.FloorArea5102 = ""
        Layer73_1.FloorArea5103 = ""
        Layer73_1.FloorArea5104 = 0.0#
        Layer73_1.FloorArea5105 = 0.0#
        Layer73_1.FloorArea5202 = ""
        Layer73_1.FloorArea5203 = ""
        Layer73_1.FloorArea5204 = 0.0#
        Layer73_1.FloorArea5205 = 0.0#
        Layer73_1.FloorArea5302 = ""
        Layer73_1.FloorArea5303 = ""
        Layer73_1.FloorArea5304 = 0.0#
        Layer73_1.FloorArea5305 = 0.0#
        Layer73_1.FloorArea5402 = ""
        Layer73_1.FloorArea5403 = ""
        Layer73_1.FloorArea5404 = 0.0#
        Layer73_1.FloorArea5405 = 0.0#
        Layer73_1.FloorArea6101 = ""
        Layer73_1.FloorArea6102 = ""
        Layer73_1.FloorArea6103 = 0.0#
        Layer73_1.FloorArea6104 = 0.0#
        Layer73_1.FloorArea6201 = ""
        Layer73_1.FloorArea6202 = ""
        Layer73_1.FloorArea6203 = 0.0#
        Layer73_1.FloorArea6204 = 0.0#
        Layer73_1.FloorArea6301 = ""
        Layer73_1.FloorArea6302 = ""
        Layer73_1.FloorArea6303 = 0.0#
        Layer73_1.FloorArea6304 = 0.0#
        Layer73_1.FloorArea6401 = ""
        Layer73_1.FloorArea6402 = ""
        Layer73_1.FloorArea6403 = 0.0#
        Layer73_1.FloorArea6404 = 0.0#
        Layer73_1.FloorArea6501 = ""
        Layer73_1.FloorArea6502 = ""
        Layer73_1.FloorArea6503 = 0.0#
        Layer73_1.FloorArea6504 = 0.0#
        Layer73_1.Other = ""
        Layer73_1.Note = ""

    End Sub
End Class
