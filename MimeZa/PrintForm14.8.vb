' Resets four record objects, Layer71, Layer72, Layer73 and Layer73_1, field by field to blank
' values, and keeps a single check mark among seven menu items. Each Clear routine writes an empty
' string to text fields and zero to numeric fields, so after it runs the record holds no value
' left from an earlier entry. The floor area data is split across Layer73 and Layer73_1, so
' clearing all of it takes both of those routines. SetMenuItem works only on the Checked flags of
' MenuItem1 to MenuItem7.
Partial Public Class PrintForm14
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

#End Region
    ''' <summary>
    ''' Layer71テーブルをクリアする
    ''' </summary>
    Private Sub Layer71Clear()
        ' Every field in this routine is reset to an empty string, including the date of passing,
        ' which is held as three separate text parts for year, month and day.
        Layer71.Law10 = ""
        Layer71.Law11 = ""
        Layer71.Law20 = ""
        Layer71.Law21 = ""
        Layer71.Law30 = ""
        Layer71.Director = ""
        Layer71.PassesYear = ""
        Layer71.PassesMonth = ""
        Layer71.PassesDay = ""
        Layer71.Applicant = ""
        Layer71.Applicant2 = ""
        Layer71.ApplicantKana = ""
        Layer71.ApplicantName = ""
        Layer71.ApplicantMail = ""
        Layer71.ApplicantAddress1 = ""
        Layer71.ApplicantAddress2 = ""
        Layer71.ApplicantTel = ""

        ' The designer block has two registration and number pairs, ending 1 and 2; both pairs are
        ' cleared, or the second would keep the values of the previous record.
        Layer71.DesignerQuolification = ""
        Layer71.DesignerRegist1 = ""
        Layer71.DesignerNum1 = ""
        Layer71.DesignerName = ""
        Layer71.DesignerOffice = ""
        Layer71.DesignerRegist2 = ""
        Layer71.DesignerNum2 = ""
        Layer71.DesignerOfficeName = ""
        Layer71.DesignerMail = ""
        Layer71.DesignerAddress1 = ""
        Layer71.DesignerAddress2 = ""
        Layer71.DesignerTel = ""
    End Sub

    ''' <summary>
    ''' Layer72テーブルをクリアする
    ''' </summary>
    Private Sub Layer72Clear()
        Layer72.Address0101 = ""
        Layer72.Address0102 = ""
        Layer72.Address0201 = ""
        Layer72.Address0202 = ""
        ' Text and numeric fields are mixed here: Fire and Fire4 reset to 0 while Fire4Name resets
        ' to an empty string, each matching the type of its field.
        Layer72.Fire = 0
        Layer72.Fire4 = 0
        Layer72.Fire4Name = ""
        Layer72.OtherAddress = ""
        Layer72.LoadWidth = 0
        Layer72.LoadLength = 0

        ' Site areas form two rows of four columns, 01 to 04 after the row number; use, capacity
        ' and ratio repeat the same four columns, and the unsuffixed SiteAreaCapacity and
        ' SiteAreaRatio are cleared separately at the end.
        Layer72.SiteArea0101 = 0
        Layer72.SiteArea0102 = 0
        Layer72.SiteArea0103 = 0
        Layer72.SiteArea0104 = 0
        Layer72.SiteArea0201 = 0
        Layer72.SiteArea0202 = 0
        Layer72.SiteArea0203 = 0
        Layer72.SiteArea0204 = 0
        Layer72.SiteAreaUse01 = ""
        Layer72.SiteAreaUse02 = ""
        Layer72.SiteAreaUse03 = ""
        Layer72.SiteAreaUse04 = ""
        Layer72.SiteAreaCapacity1 = 0
        Layer72.SiteAreaCapacity2 = 0
        Layer72.SiteAreaCapacity3 = 0
        Layer72.SiteAreaCapacity4 = 0
        Layer72.SiteAreaRatio1 = 0
        Layer72.SiteAreaRatio2 = 0
        Layer72.SiteAreaRatio3 = 0
        Layer72.SiteAreaRatio4 = 0
        Layer72.SiteAreaNote = ""
        Layer72.SiteAreaCapacity = 0
        Layer72.SiteAreaRatio = 0

        Layer72.MainUseClass = ""
        Layer72.MainUseName = ""
        Layer72.ConstClass = 0
        ' Area figures come in pairs ending 1 and 2, and both members of each pair are reset so
        ' neither column keeps an old value.
        Layer72.ConstAreaArea1 = 0
        Layer72.ConstAreaArea2 = 0
        Layer72.TotalAreaAll1 = 0
        Layer72.TotalAreaAll2 = 0

        Layer72.TotalAreaUnder1 = 0
        Layer72.TotalAreaUnder2 = 0
        Layer72.TotalAreaCommon1 = 0
        Layer72.TotalAreaCommon2 = 0
        Layer72.TotalAreaGarage1 = 0
        Layer72.TotalAreaGarage2 = 0

        Layer72.TotalAreaResidence1 = 0
        Layer72.TotalAreaResidence2 = 0
        Layer72.BuildingNumb = 0
        Layer72.BuildingOther = 0
        ' Start and completion dates are stored as text parts, so they clear to empty strings
        ' rather than zero, unlike the numeric counts just above.
        Layer72.StartDateYear = ""
        Layer72.StartDateMonth = ""
        Layer72.StartDateDay = ""
        Layer72.CompletDateYear = ""
        Layer72.CompletDateMonth = ""
        Layer72.CompletDateDay = ""

        Layer72.Other = ""
        Layer72.Note = ""
    End Sub

    ''' <summary>
    ''' Layer73テーブルをクリアする
    ''' </summary>
    Private Sub Layer73Clear()
        Layer73.ConstClass = 0
        Layer73.Structure1 = ""
        Layer73.Structure2 = ""
        Layer73.HeightMax = 0
        Layer73.HeightEavesMax = 0

        ' Floor areas are grouped by the first digit and then by row in the second; in each group
        ' row 1 has five fields, 01 to 03 as text and 04 and 05 as numbers, while rows 2 to 4
        ' start at 02. For example FloorArea1101 is cleared here but no FloorArea1201 is.
        Layer73.FloorArea1101 = ""
        Layer73.FloorArea1102 = ""
        Layer73.FloorArea1103 = ""
        Layer73.FloorArea1104 = 0
        Layer73.FloorArea1105 = 0
        Layer73.FloorArea1202 = ""
        Layer73.FloorArea1203 = ""
        Layer73.FloorArea1204 = 0
        Layer73.FloorArea1205 = 0
        Layer73.FloorArea1302 = ""
        Layer73.FloorArea1303 = ""
        Layer73.FloorArea1304 = 0
        Layer73.FloorArea1305 = 0
        Layer73.FloorArea1402 = ""
        Layer73.FloorArea1403 = ""
        Layer73.FloorArea1404 = 0
        Layer73.FloorArea1405 = 0

        ' Group 2 repeats the layout of group 1: five fields in the first row, then four per row.
        Layer73.FloorArea2101 = ""
        Layer73.FloorArea2102 = ""
        Layer73.FloorArea2103 = ""
        Layer73.FloorArea2104 = 0
        Layer73.FloorArea2105 = 0
        Layer73.FloorArea2202 = ""
        Layer73.FloorArea2203 = ""
        Layer73.FloorArea2204 = 0
        Layer73.FloorArea2205 = 0
        Layer73.FloorArea2302 = ""
        Layer73.FloorArea2303 = ""
        Layer73.FloorArea2304 = 0
        Layer73.FloorArea2305 = 0
        Layer73.FloorArea2402 = ""
        Layer73.FloorArea2403 = ""
        Layer73.FloorArea2404 = 0
        Layer73.FloorArea2405 = 0

        ' Group 3 is the last group held in Layer73; groups 4 and up are cleared by
        ' Layer73_1Clear.
        Layer73.FloorArea3101 = ""
        Layer73.FloorArea3102 = ""
        Layer73.FloorArea3103 = ""
        Layer73.FloorArea3104 = 0
        Layer73.FloorArea3105 = 0
        Layer73.FloorArea3202 = ""
        Layer73.FloorArea3203 = ""
        Layer73.FloorArea3204 = 0
        Layer73.FloorArea3205 = 0
        Layer73.FloorArea3302 = ""
        Layer73.FloorArea3303 = ""
        Layer73.FloorArea3304 = 0
        Layer73.FloorArea3305 = 0
        Layer73.FloorArea3402 = ""
        Layer73.FloorArea3403 = ""
        Layer73.FloorArea3404 = 0
        Layer73.FloorArea3405 = 0
    End Sub

    ''' <summary>
    ''' Layer73_1テーブルをクリアする
    ''' </summary>
    Private Sub Layer73_1Clear()

        ' Groups 4 and 5 keep the same five-then-four layout as the groups in Layer73.
        Layer73_1.FloorArea4101 = ""
        Layer73_1.FloorArea4102 = ""
        Layer73_1.FloorArea4103 = ""
        Layer73_1.FloorArea4104 = 0
        Layer73_1.FloorArea4105 = 0
        Layer73_1.FloorArea4202 = ""
        Layer73_1.FloorArea4203 = ""
        Layer73_1.FloorArea4204 = 0
        Layer73_1.FloorArea4205 = 0
        Layer73_1.FloorArea4302 = ""
        Layer73_1.FloorArea4303 = ""
        Layer73_1.FloorArea4304 = 0
        Layer73_1.FloorArea4305 = 0
        Layer73_1.FloorArea4402 = ""
        Layer73_1.FloorArea4403 = ""
        Layer73_1.FloorArea4404 = 0
        Layer73_1.FloorArea4405 = 0

        Layer73_1.FloorArea5101 = ""
        Layer73_1.FloorArea5102 = ""
        Layer73_1.FloorArea5103 = ""
        Layer73_1.FloorArea5104 = 0
        Layer73_1.FloorArea5105 = 0
        Layer73_1.FloorArea5202 = ""
        Layer73_1.FloorArea5203 = ""
        Layer73_1.FloorArea5204 = 0
        Layer73_1.FloorArea5205 = 0
        Layer73_1.FloorArea5302 = ""
        Layer73_1.FloorArea5303 = ""
        Layer73_1.FloorArea5304 = 0
        Layer73_1.FloorArea5305 = 0
        Layer73_1.FloorArea5402 = ""
        Layer73_1.FloorArea5403 = ""
        Layer73_1.FloorArea5404 = 0
        Layer73_1.FloorArea5405 = 0

        ' Group 6 differs: five rows of four fields each, 01 and 02 as text and 03 and 04 as
        ' numbers, with every row starting at 01.
        Layer73_1.FloorArea6101 = ""
        Layer73_1.FloorArea6102 = ""
        Layer73_1.FloorArea6103 = 0
        Layer73_1.FloorArea6104 = 0
        Layer73_1.FloorArea6201 = ""
        Layer73_1.FloorArea6202 = ""
        Layer73_1.FloorArea6203 = 0
        Layer73_1.FloorArea6204 = 0
        Layer73_1.FloorArea6301 = ""
        Layer73_1.FloorArea6302 = ""
        Layer73_1.FloorArea6303 = 0
        Layer73_1.FloorArea6304 = 0
        Layer73_1.FloorArea6401 = ""
        Layer73_1.FloorArea6402 = ""
        Layer73_1.FloorArea6403 = 0
        Layer73_1.FloorArea6404 = 0
        Layer73_1.FloorArea6501 = ""
        Layer73_1.FloorArea6502 = ""
        Layer73_1.FloorArea6503 = 0
        Layer73_1.FloorArea6504 = 0

        ' Other and Note close the record as text, as they do in Layer72.
        Layer73_1.Other = ""
        Layer73_1.Note = ""
    End Sub

    ''' <summary>
    ''' メニューのチェック付け
    ''' </summary>
    Private Sub SetMenuItem(ByVal n As Integer)
        ' Every item is unchecked first so that at most one remains checked once the Select Case
        ' has run.
        MenuItem1.Checked = False
        MenuItem2.Checked = False
        MenuItem3.Checked = False
        MenuItem4.Checked = False
        MenuItem5.Checked = False
        MenuItem6.Checked = False
        MenuItem7.Checked = False


        ' Only 1 to 7 check an item; any other n, such as 0 or 8, matches no case and leaves all
        ' seven unchecked. For n = 3, the lines above clear all seven and this case then checks
        ' MenuItem3 alone.
        Select Case n
            Case 1
                MenuItem1.Checked = True
            Case 2
                MenuItem2.Checked = True
            Case 3
                MenuItem3.Checked = True
            Case 4
                MenuItem4.Checked = True
            Case 5
                MenuItem5.Checked = True
            Case 6
                MenuItem6.Checked = True
            Case 7
                MenuItem7.Checked = True
        End Select
    End Sub
End Class
