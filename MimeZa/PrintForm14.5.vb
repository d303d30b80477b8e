' Prints the data of the seventh sheet onto a page: PrintDataLayer71 fills the left half and
' PrintDataLayer72 the right half. Both get their values from the Layer71 or Layer72 objects and
' from class-level arrays and totals. Each value goes to the DrawStr, DrawRightStr,
' DrawPositionStr or DrawCheckMark helpers at a point that adds a fixed offset to posx and posy.
' So posx, posy, PrintFontSize and PrintFontBold must be set before either routine runs. Numbers
' equal to zero and empty date parts are not drawn, so those boxes stay blank.
Partial Public Class PrintForm14
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' 第７面（左）出力
    ''' </summary>
    Private Sub PrintDataLayer71(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim start_point As Single

        ' All five law fields share one row. DrawPositionStr takes one more number than DrawStr
        ' after the coordinates: 8.5 for Law10 and 5.5 for the other four fields.
        start_point = posy + 37.5
        DrawPositionStr(e, Layer71.Law10, posx + 26, start_point, 8.5, PrintFontSize, PrintFontBold)      '法第10条1項
        DrawPositionStr(e, Layer71.Law11, posx + 40, start_point, 5.5, PrintFontSize, PrintFontBold)      '法第11条1項
        DrawPositionStr(e, Layer71.Law20, posx + 50.5, start_point, 5.5, PrintFontSize, PrintFontBold)    '法第20条
        DrawPositionStr(e, Layer71.Law21, posx + 61, start_point, 5.5, PrintFontSize, PrintFontBold)      '法第21条
        DrawPositionStr(e, Layer71.Law30, posx + 71.5, start_point, 5.5, PrintFontSize, PrintFontBold)    '法第30条

        DrawStr(e, Layer71.Director, posx + 26, posy + 52, PrintFontSize, PrintFontBold)                  '知事
        ' The year, month and day of issue end at x offsets 113.5, 124.5 and 135.5, which are 11
        ' apart. An empty part skips the draw call.
        start_point = posy + 61
        If Layer71.PassesYear <> "" Then DrawRightStr(e, Layer71.PassesYear, posx + 113.5, start_point, PrintFontSize, PrintFontBold) '交付_年
        If Layer71.PassesMonth <> "" Then DrawRightStr(e, Layer71.PassesMonth, posx + 124.5, start_point, PrintFontSize, PrintFontBold) '交付_月
        If Layer71.PassesDay <> "" Then DrawRightStr(e, Layer71.PassesDay, posx + 135.5, start_point, PrintFontSize, PrintFontBold) '交付_日

        DrawStr(e, Layer71.Applicant, posx + 33, posy + 75, PrintFontSize, PrintFontBold)                     '申請者
        DrawStr(e, Layer71.Applicant2, posx + 33, posy + 80, PrintFontSize, PrintFontBold)                     '申請者２

        ' From here start_point holds an x value, not a y value. The column stays at posx + 43
        ' while each row moves down by 4 (97.5, 101.5, 105.5 …).
        start_point = posx + 43
        DrawStr(e, Layer71.ApplicantKana, start_point, posy + 97.5, PrintFontSize, PrintFontBold)         '申請者ふりがな
        DrawStr(e, Layer71.ApplicantName, start_point, posy + 101.5, PrintFontSize, PrintFontBold)        '申請者氏名
        DrawStr(e, Layer71.ApplicantMail, start_point, posy + 105.5, PrintFontSize, PrintFontBold)        '申請者郵便番号
        ' The two address parts are joined into one string, so the whole address is drawn as a
        ' single line starting at the same x.
        DrawStr(e, Layer71.ApplicantAddress1 + Layer71.ApplicantAddress2, start_point, posy + 109.5, PrintFontSize, PrintFontBold) '申請者住所
        DrawStr(e, Layer71.ApplicantTel, start_point, posy + 113.5, PrintFontSize, PrintFontBold)        '申請者電話番号

        ' Qualification, registration and number share y offset 126. The office row repeats the
        ' same three x positions at y offset 134, with a size value of 15 in place of 21.5 for the
        ' registration field.
        start_point = posy + 126
        DrawPositionStr(e, Layer71.DesignerQuolification, posx + 44, start_point, 11, PrintFontSize, PrintFontBold)    '設計者資格 
        DrawPositionStr(e, Layer71.DesignerRegist1, posx + 83.5, start_point, 21.5, PrintFontSize, PrintFontBold)          '設計者の知事登録
        DrawStr(e, Layer71.DesignerNum1, posx + 122.5, start_point, PrintFontSize, PrintFontBold)        '設計者登録番号
        DrawStr(e, Layer71.DesignerName, posx + 43, posy + 130, PrintFontSize, PrintFontBold)            '設計者名
        start_point = posy + 134
        DrawPositionStr(e, Layer71.DesignerOffice, posx + 44, start_point, 11, PrintFontSize, PrintFontBold)    '設計者事務所資格   
        DrawPositionStr(e, Layer71.DesignerRegist2, posx + 83.5, start_point, 15, PrintFontSize, PrintFontBold)    '設計者事務所知事登録
        DrawStr(e, Layer71.DesignerNum2, posx + 122.5, start_point, PrintFontSize, PrintFontBold)        '設計者事務所登録番号

        start_point = posx + 43
        DrawStr(e, Layer71.DesignerOfficeName, start_point, posy + 138, PrintFontSize, PrintFontBold)    '設計者事務所名
        DrawStr(e, Layer71.DesignerMail, start_point, posy + 142, PrintFontSize, PrintFontBold)          '設計者郵便番号
        DrawStr(e, Layer71.DesignerAddress1 + Layer71.DesignerAddress2, start_point, posy + 146, PrintFontSize, PrintFontBold)   '設計者住所
        DrawStr(e, Layer71.DesignerTel, start_point, posy + 150, PrintFontSize, PrintFontBold)            '設計者電話番号

    End Sub

    ''' <summary>
    ''' 第７面（右）出カ
    ''' </summary>
    Private Sub PrintDataLayer72(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Dim chPosAry(6) gives seven elements, indices 0 to 6. These hold one bit each of
        ' ConstClass, decoded further down.
        Dim chPosAry(6) As Integer          '０：左詰　１：定型
        Dim i As Integer, st_point As Single
        Dim str, str2 As String
        Dim num As Integer

        '1-1 工事施工場所
        st_point = posx + 31.8
        DrawStr(e, Layer72.Address0101 + Layer72.Address0102, st_point, posy + 11, PrintFontSize, PrintFontBold)  '住所１
        DrawStr(e, Layer72.Address0201 + Layer72.Address0202, st_point, posy + 18.5, PrintFontSize, PrintFontBold)  '住所２
        ' Only the values 1, 2 and 3 draw a check mark. Any other value of Fire leaves all three
        ' boxes unmarked.
        Select Case Layer72.Fire
            Case 1
                DrawCheckMark(e, posx + 28.2, posy + 26)    '耐火
            Case 2
                DrawCheckMark(e, posx + 50.5, posy + 26)   '耐火以外
            Case 3
                DrawCheckMark(e, posx + 76.7, posy + 26)
        End Select
        DrawStr(e, Layer72.OtherAddress, posx + 80, posy + 33.5, PrintFontSize, PrintFontBold)


        '1-2 道路位置指定図欄
        st_point = posx + 85
        ' The road width and frontage length are formatted with NumericFmt(0), followed by
        ' Me.meter. Each is right-aligned at posx + 85, one 4 units below the other.
        If Layer72.LoadWidth <> 0 Then
            str = CStr(String.Format(NumericFmt(0), Layer72.LoadWidth) & Me.meter)
            DrawRightStr(e, str, st_point, posy + 45, PrintFontSize, PrintFontBold)            '道路幅員
        End If
        If Layer72.LoadLength <> 0 Then
            str = CStr(String.Format(NumericFmt(0), Layer72.LoadLength) & Me.meter)
            DrawRightStr(e, str, st_point, posy + 49, PrintFontSize, PrintFontBold)            '接道長さ
        End If

        '1-3 敷地ごとの地域その他の区分別面積
        '区分名１
        st_point = posy + 60.5
        ' Each column lies 23.5 from the last. The x position is posx + 55 + 23.5 × i, so i = 2
        ' gives posx + 102 and i = 3 gives posx + 125.5. Zero cells are left empty.
        For i = 0 To 3
            If SiteArea(0, i) <> 0 Then
                str = CStr(String.Format(NumericFmt(1), SiteArea(0, i)))
                DrawRightStr(e, str, posx + i * 23.5 + 55, st_point, PrintFontSize, PrintFontBold)
            End If
        Next
        '区分名２
        st_point = posy + 64.5
        For i = 0 To 3
            If SiteArea(1, i) <> 0 Then
                str = CStr(String.Format(NumericFmt(1), SiteArea(1, i)))
                DrawRightStr(e, str, posx + i * 23.5 + 55, st_point, PrintFontSize, PrintFontBold)
            End If
        Next
        '区分名３
        st_point = posy + 68.5
        ' The four use-zone names sit on one row, also 23.5 apart (39.5, 63, 86.5, 110). This
        ' lines each name up over the area columns drawn above.
        DrawPositionStr(e, Layer72.SiteAreaUse01, posx + 39.5, st_point, 16.5, PrintFontSize, PrintFontBold)   '区分名１
        DrawPositionStr(e, Layer72.SiteAreaUse02, posx + 63, st_point, 16.5, PrintFontSize, PrintFontBold)   '区分名２
        DrawPositionStr(e, Layer72.SiteAreaUse03, posx + 86.5, st_point, 16.5, PrintFontSize, PrintFontBold)   '区分名３
        DrawPositionStr(e, Layer72.SiteAreaUse04, posx + 110, st_point, 16.5, PrintFontSize, PrintFontBold)   '区分名４

        '区分名の容積率算定に係る敷地面積
        st_point = posy + 76.5
        ' Area values for the floor-area-ratio base use NumericFmt(2), while the building-coverage
        ' base uses NumericFmt(3). Both share the same four column positions.
        For i = 0 To 3
            If SiteAreaCapacityArr(i) <> 0 Then
                str = CStr(String.Format(NumericFmt(2), SiteAreaCapacityArr(i)))
                DrawRightStr(e, str, posx + i * 23.5 + 55, st_point, PrintFontSize, PrintFontBold)
            End If
        Next
        '区分名の建ぺい率算定に係る敷地面積
        st_point = posy + 84.5
        For i = 0 To 3
            If SiteAreaRatioArr(i) <> 0 Then
                str = CStr(String.Format(NumericFmt(3), SiteAreaRatioArr(i)))
                DrawRightStr(e, str, posx + i * 23.5 + 55, st_point, PrintFontSize, PrintFontBold)
            End If
        Next
        '計
        st_point = posx + 55
        If SiteAreaTotal1 <> 0 Then
            str = CStr(String.Format(NumericFmt(1), SiteAreaTotal1)) + Me.hebe
            ' PadLeft pads the string with the first character of Me.pad on the left, up to
            ' NumericFmtLen(1) + 2 characters. This lets the left-aligned DrawStr put totals of
            ' different lengths in the same place. A string already that long is left as it is.
            ' For example, a 6-character string padded to width 10 gets four pad characters in
            ' front.
            str2 = str.PadLeft(NumericFmtLen(1) + 2, CChar(Me.pad))
            DrawStr(e, str2, st_point, posy + 88.5, PrintFontSize, PrintFontBold)            '敷地面積の合計 
        End If
        If SiteAreaTotal2 <> 0 Then
            str = CStr(String.Format(NumericFmt(1), SiteAreaTotal2)) + Me.hebe
            str2 = str.PadLeft(NumericFmtLen(1) + 2, CChar(Me.pad))
            DrawStr(e, str2, st_point, posy + 92.5, PrintFontSize, PrintFontBold)            '容積率算定に係る敷地面積の合計
        End If
        st_point = posx + 100
        ' The ratio totals move to x = posx + 100 and get the Me.psnt suffix. Each is padded to
        ' the length of its own format, NumericFmtLen(2) or NumericFmtLen(3), plus 2.
        If SiteAreaTotalCapacity <> 0 Then
            str = CStr(String.Format(NumericFmt(2), SiteAreaTotalCapacity)) + Me.psnt
            str2 = str.PadLeft(NumericFmtLen(2) + 2, CChar(Me.pad))
            DrawStr(e, str2, st_point, posy + 96.5, PrintFontSize, PrintFontBold)           '容積率
        End If
        If SiteAreaTotalRatio <> 0 Then
            str = CStr(String.Format(NumericFmt(3), SiteAreaTotalRatio)) + Me.psnt
            str2 = str.PadLeft(NumericFmtLen(3) + 2, CChar(Me.pad))
            DrawStr(e, str2, st_point, posy + 100.5, PrintFontSize, PrintFontBold)         '建ぺい率
        End If
        ' The note is drawn whether or not it is empty.
        DrawStr(e, Layer72.SiteAreaNote, posx + 30, posy + 104.5, PrintFontSize, PrintFontBold)             '備考

        '1-4
        '規模概要
        st_point = posy + 112
        ' The use class goes through DrawPositionStr with size 16. The main use name follows on
        ' the same row at posx + 65.
        DrawPositionStr(e, Layer72.MainUseClass, posx + 43, st_point, 16, PrintFontSize, PrintFontBold)     '建築物の用途
        DrawStr(e, Layer72.MainUseName, posx + 65, st_point, PrintFontSize, PrintFontBold)                  '主要な用途

        '構造・防火等区分
        num = Layer72.ConstClass
        ' Bit i of ConstClass is copied into chPosAry(i). For example, ConstClass = 72 (binary
        ' 1001000) sets bits 6 and 3, which gives marks at posx + 5.7 and posx + 45.2. Bits above
        ' 6 are ignored.
        For i = 0 To 6
            chPosAry(i) = (num >> i) And &H1
        Next
        st_point = posy + 123.5
        If chPosAry(6) = 1 Then DrawCheckMark(e, posx + 5.7, st_point)          '鉄骨鉄筋等耐火造
        If chPosAry(5) = 1 Then DrawCheckMark(e, posx + 18.8, st_point)         '鉄筋コンクリート造
        If chPosAry(4) = 1 Then DrawCheckMark(e, posx + 32, st_point)           '鉄骨造
        If chPosAry(3) = 1 Then DrawCheckMark(e, posx + 45.2, st_point)         '木造
        If chPosAry(2) = 1 Then DrawCheckMark(e, posx + 58.5, st_point)         '防火
        If chPosAry(1) = 1 Then DrawCheckMark(e, posx + 79.2, st_point)         '準防火
        If chPosAry(0) = 1 Then DrawCheckMark(e, posx + 107.5, st_point)        '無指定

        '占有面積
        st_point = posy + 135
        ' The three area columns are 33.5 apart, starting at posx + 65. The coverage total below
        ' is padded the same way as the other ratio totals.
        For i = 0 To 2
            If ConstArea(i) <> 0 Then
                str = CStr(String.Format(NumericFmt(1), ConstArea(i)))
                DrawRightStr(e, str, posx + i * 33.5 + 65, st_point, PrintFontSize, PrintFontBold)
            End If
        Next
        If ConstAreaRatio <> 0 Then
            str = CStr(String.Format(NumericFmt(3), ConstAreaRatio)) + Me.psnt
            str2 = str.PadLeft(NumericFmtLen(3) + 2, CChar(Me.pad))
            DrawStr(e, str2, posx + 45, posy + 139, PrintFontSize, PrintFontBold)            '計
        End If

        '1-5
        '建築物全体の床面積
        'a-1 法第１４条第１項第１号に掲げる床面積
        st_point = posy + 150.5
        ' The five rows of TotalArea share three columns 31 apart, starting at posx + 73.5. Rows 0
        ' and 1 are at y 150.5 and 154.5. Rows 2 to 4 start after a gap, at 162.5, 166.5 and
        ' 170.5.
        For i = 0 To 2
            If TotalArea(0, i) <> 0 Then
                str = CStr(String.Format(NumericFmt(1), TotalArea(0, i)))
                DrawRightStr(e, str, posx + i * 31 + 73.5, st_point, PrintFontSize, PrintFontBold)
            End If
        Next
        'a-2 法第１４条第１項第２号に掲げる床面積の合計
        st_point = posy + 154.5
        For i = 0 To 2
            If TotalArea(1, i) <> 0 Then
                str = CStr(String.Format(NumericFmt(1), TotalArea(1, i)))
                DrawRightStr(e, str, posx + i * 31 + 73.5, st_point, PrintFontSize, PrintFontBold)
            End If
        Next
        'b-1法第３条第１項第一号に規定する範囲内の建築物に限り備考の　１ )自動車車庫等部分
        st_point = posy + 162.5
        For i = 0 To 2
            If TotalArea(2, i) <> 0 Then
                str = CStr(String.Format(NumericFmt(1), TotalArea(2, i)))
                DrawRightStr(e, str, posx + i * 31 + 73.5, st_point, PrintFontSize, PrintFontBold)
            End If
        Next
        'b-2法第３条第１項第一号に規定する範囲内の建築物に限り備考の　　５ )備蓄倉庫部分
        st_point = posy + 166.5
        For i = 0 To 2
            If TotalArea(3, i) <> 0 Then
                str = CStr(String.Format(NumericFmt(1), TotalArea(3, i)))
                DrawRightStr(e, str, posx + i * 31 + 73.5, st_point, PrintFontSize, PrintFontBold)
            End If
        Next
        'b-3法第３条第１項第一号に規定する範囲内の建築物に限り備考の　１２）貯水槽設置部分
        st_point = posy + 170.5
        For i = 0 To 2
            If TotalArea(4, i) <> 0 Then
                str = CStr(String.Format(NumericFmt(1), TotalArea(4, i)))
                DrawRightStr(e, str, posx + i * 31 + 73.5, st_point, PrintFontSize, PrintFontBold)
            End If
        Next
        '計
        'c-1
        st_point = posx + 70
        ' start_point = posx + 70 is reused for the c rows and d rows. The c rows are
        ' right-aligned there with DrawRightStr, while the d rows are drawn left-aligned from the
        ' same x with DrawStr.
        If TotalAreaTotal <> 0 Then
            str = CStr(String.Format(NumericFmt(1), TotalAreaTotal)) + Me.hebe
            DrawRightStr(e, str, st_point, posy + 174.5, PrintFontSize, PrintFontBold)
        End If
        'c-2
        If TotalAreaCapacity <> 0 Then
            str = CStr(String.Format(NumericFmt(2), TotalAreaCapacity)) + Me.psnt
            DrawRightStr(e, str, st_point, posy + 178.5, PrintFontSize, PrintFontBold)
        End If

        '建築物の数
        'd-1
        If Layer72.BuildingNumb <> 0 Then
            ' "{0:n0}" gives an integer with group separators and no decimals. PadLeft(2) puts a
            ' one-digit count behind one pad character, so 3 becomes pad + "3", while 12 is
            ' unchanged.
            str = CStr(String.Format("{0:n0}", Layer72.BuildingNumb))
            str2 = str.PadLeft(2, CChar(Me.pad))
            DrawStr(e, str2, st_point, posy + 190, PrintFontSize, PrintFontBold)        '申請部分の棟数 
        End If
        'd-2 
        If Layer72.BuildingOther <> 0 Then
            str = CStr(String.Format("{0:n0}", Layer72.BuildingOther))
            str2 = str.PadLeft(2, CChar(Me.pad))
            DrawStr(e, str2, st_point, posy + 194, PrintFontSize, PrintFontBold)        '申請以外の部分の棟数
        End If

        '建築物の工事着手予定年月日
        st_point = posy + 201.5
        ' The year, month and day of the start date are right-aligned so they end at 61, 70.5 and
        ' 80.5. The completion row below reuses these x positions at y offset 209.
        If Layer72.StartDateYear <> "" Then DrawRightStr(e, Layer72.StartDateYear, posx + 61, st_point, PrintFontSize, PrintFontBold)   '建築物の工事着手予定年月日_年
        If Layer72.StartDateMonth <> "" Then DrawRightStr(e, Layer72.StartDateMonth, posx + 70.5, st_point, PrintFontSize, PrintFontBold) '建築物の工事着手予定年月日_月
        If Layer72.StartDateDay <> "" Then DrawRightStr(e, Layer72.StartDateDay, posx + 80.5, st_point, PrintFontSize, PrintFontBold)     '建築物の工事着手予定年月日_日

        '建築物の工事完了予定年月日
        st_point = posy + 209
        If Layer72.CompletDateYear <> "" Then DrawRightStr(e, Layer72.CompletDateYear, posx + 61, st_point, PrintFontSize, PrintFontBold)   '建築物の工事完了予定年月日_年
        If Layer72.CompletDateMonth <> "" Then DrawRightStr(e, Layer72.CompletDateMonth, posx + 70.5, st_point, PrintFontSize, PrintFontBold) '建築物の工事完了予定年月日_月
        If Layer72.CompletDateDay <> "" Then DrawRightStr(e, Layer72.CompletDateDay, posx + 80.5, st_point, PrintFontSize, PrintFontBold)     '建築物の工事完了予定年月日_日

        '受付欄
        '備考
        DrawStr(e, Layer72.Other, posx + 48.5, posy + 216.5, PrintFontSize, PrintFontBold)             '建築物の数備考（その他）
        ' The closing note goes at posx + 20, posy + 228. Like the other text fields, it is drawn
        ' even when empty.
        DrawStr(e, Layer72.Note, posx + 20, posy + 228, PrintFontSize, PrintFontBold)                  '備考

    End Sub


End Class
