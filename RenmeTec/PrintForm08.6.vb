' Fills in printed form pages and loads the saved records behind them. PrintDataLayer43 draws the
' Layer43 fields at fixed offsets from posx and posy. PrintDataLayer44 draws the 9-by-6 SuperSitu
' table and a note. PushTable41 and PushTable42 filter their DataViews by the current HousingID
' and Item. They copy the first matching row into Layer41, Layer42, Layer42_1 and Layer42_2, or
' call the matching Clear routine when nothing matches. The loaders and printers share form-level
' state (SelectIndex, BuildingItem, posx, posy and the font settings), so these must be set before
' any of them run.
Option Strict Off
Option Explicit On

Partial Public Class PrintForm08
	Inherits System.Windows.Forms.Form
	
	
	'建築計画概要書 第３面
	
	'第１面データ
	Friend WithEvents DataView41 As System.Data.DataView
	''' <summary>
	''' PushTable42 filters DataView42, DataView42_1 and DataView42_2 with one shared HousingID/Item
	''' filter. It reads only row 0 of each and fills Layer42, Layer42_1 and Layer42_2 respectively.
	''' </summary>
	Friend WithEvents DataView42 As System.Data.DataView
	Friend WithEvents DataView42_1 As System.Data.DataView
	Friend WithEvents DataView42_2 As System.Data.DataView
	
	''' <summary>
	''' A grid of 9 rows by 6 columns. PrintDataLayer44 draws every cell, placing row j at vertical
	''' offset H_col(j) and column i at horizontal offset W_col(i).
	''' </summary>
	Private SuperSitu(8, 5) As String
	
	
    ''' <summary>
    ''' Draws the Layer43 fields onto the page. Each field is positioned relative to posx and posy.
    ''' Date parts are right-aligned to fixed edges, and most optional fields are skipped when they
    ''' are empty text or zero. Nothing is measured or wrapped here; the Draw helpers place each
    ''' string.
    ''' </summary>
    Private Sub PrintDataLayer43(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' One slot per bit 0 through 6 of Layer43.ConstClass; each slot ends up holding 0 or 1.
        Dim CheckExistenceBit(6) As Integer
        Dim ii, iii As Integer
        Dim tmp As Integer
        Dim Str As String
        Dim tmpcon As Integer
        Dim iiii As Single

        ' iiii first holds the x position shared by both address lines; later it is reused as the
        ' y position of each row. Each address line joins its two parts with no separator.
        iiii = posx + 40
        Call DrawStr(e, Layer43.Address0101 + Layer43.Address0102, iiii, posy + 16.5!, PrintFontSize, PrintFontBold)
        Call DrawStr(e, Layer43.Address0201 + Layer43.Address0202, iiii, posy + 21.5!, PrintFontSize, PrintFontBold)

        'txtCheckExistenceNum1
        Call DrawPositionStr(e, Layer43.CheckExistenceNum1, posx + 119, posy + 34.0!, 17.5!, PrintFontSize, PrintFontBold)

        '用途対比
        '建築構造
        tmpcon = Layer43.ConstClass
        ' Splits ConstClass into bits 0 to 6. For example, ConstClass = 65 sets bits 0 and 6. That
        ' draws a mark at posx+38.5 on the first row and at posx+98.5 on the second row. Bits
        ' above 6 are never looked at.
        For ii = 0 To 6
            tmp = tmpcon >> ii
            CheckExistenceBit(ii) = tmp And &H1
        Next ii
        iiii = posy + 39.0!
        ' The first row takes bits 6 down to 3, left to right, at x offsets 38.5, 55.5, 72.5 and
        ' 89.5.
        If CheckExistenceBit(6) = 1 Then
            Call DrawCheckMark(e, posx + 38.5!, iiii)
        End If
        If CheckExistenceBit(5) = 1 Then
            Call DrawCheckMark(e, posx + 55.5!, iiii)
        End If
        If CheckExistenceBit(4) = 1 Then
            Call DrawCheckMark(e, posx + 72.5!, iiii)
        End If
        If CheckExistenceBit(3) = 1 Then
            Call DrawCheckMark(e, posx + 89.5!, iiii)
        End If
        iiii = posy + 44.0!
        ' The second row takes bits 2, 1 and 0 at x offsets 38.5, 66.5 and 98.5.
        If CheckExistenceBit(2) = 1 Then
            Call DrawCheckMark(e, posx + 38.5!, iiii)
        End If
        If CheckExistenceBit(1) = 1 Then
            Call DrawCheckMark(e, posx + 66.5!, iiii)
        End If
        If CheckExistenceBit(0) = 1 Then
            Call DrawCheckMark(e, posx + 98.5!, iiii)
        End If

        'txtCheckExistenceNum2
        Call DrawStr(e, Layer43.CheckExistenceNum2, posx + 47, posy + 54.0!, PrintFontSize, PrintFontBold)

        'txtBondNumber
        Call DrawPositionStr(e, Layer43.BondNumber, posx + 52.5!, posy + 61.5!, 24.5!, PrintFontSize, PrintFontBold)

        '構造計算適合性判定申請年月日
        iiii = posy + 69.0!
        ' Each date part is drawn only when non-empty. It is right-aligned, so its right edge sits
        ' at posx+59, +68.5 or +78, which are 9.5 apart. This keeps short and long numbers flush
        ' against the same boundary.
        If Layer43.BondDateYear <> "" Then
            Call DrawRightStr(e, Layer43.BondDateYear, posx + 59, iiii, PrintFontSize, PrintFontBold)
        End If
        If Layer43.BondDateMonth <> "" Then
            Call DrawRightStr(e, Layer43.BondDateMonth, posx + 68.5!, iiii, PrintFontSize, PrintFontBold)
        End If
        If Layer43.BondDateDay <> "" Then
            Call DrawRightStr(e, Layer43.BondDateDay, posx + 78, iiii, PrintFontSize, PrintFontBold)
        End If

        'txtBonderName
        Call DrawStr(e, Layer43.BonderName, posx + 47, posy + 76.5!, PrintFontSize, PrintFontBold)

        '工事着手予定年月日
        iiii = posy + 84.0!
        ' Uses the same year/month/day right edges as the date above, 15 units lower.
        If Layer43.StartDateYear <> "" Then
            Call DrawRightStr(e, Layer43.StartDateYear, posx + 59, iiii, PrintFontSize, PrintFontBold)
        End If
        If Layer43.StartDateMonth <> "" Then
            Call DrawRightStr(e, Layer43.StartDateMonth, posx + 68.5!, iiii, PrintFontSize, PrintFontBold)
        End If
        If Layer43.StartDateDay <> "" Then
            Call DrawRightStr(e, Layer43.StartDateDay, posx + 78, iiii, PrintFontSize, PrintFontBold)
        End If

        '工事完了予定年月日
        iiii = posy + 91.5!
        ' Uses the same three right edges again, another 7.5 units down.
        If Layer43.CompletDateYear <> "" Then
            Call DrawRightStr(e, Layer43.CompletDateYear, posx + 59, iiii, PrintFontSize, PrintFontBold)
        End If
        If Layer43.CompletDateMonth <> "" Then
            Call DrawRightStr(e, Layer43.CompletDateMonth, posx + 68.5!, iiii, PrintFontSize, PrintFontBold)
        End If
        If Layer43.CompletDateDay <> "" Then
            Call DrawRightStr(e, Layer43.CompletDateDay, posx + 78, iiii, PrintFontSize, PrintFontBold)
        End If

        '床面積
        If Layer43.FloorArea <> 0 Then
            ' A floor area of exactly 0 suppresses the whole line, so an entered zero prints
            ' blank. Any other value is formatted with NumericFmt(1) and given a square-metre
            ' suffix.
            Str = String.Format(NumericFmt(1), Layer43.FloorArea) + " ㎡"
            Call DrawStr(e, Str, posx + 50, posy + 99, PrintFontSize, PrintFontBold)
        End If

        '省エネルギー判定適合番号
        '第
        iiii = posy + 106.5!
        ' Unlike CheckExistenceNum1 and BondNumber above, these numbered fields go through
        ' DrawPositionStr only when non-empty. The width passed is 28.
        If Layer43.Inspec01Num1 <> "" Then
            Call DrawPositionStr(e, Layer43.Inspec01Num1, posx + 67, iiii, 28.0!, PrintFontSize, PrintFontBold)
        End If
        '号
        If Layer43.Inspec01Num2 <> "" Then
            ' The second number sits 42 units right of the first (109 versus 67), on the same
            ' line.
            Call DrawPositionStr(e, Layer43.Inspec01Num2, posx + 109, iiii, 28.0!, PrintFontSize, PrintFontBold)
        End If


        ' Two inspection columns follow, at posx+64 and posx+106, 42 apart. Their name,
        ' registrant, registration number and date rows sit 5 units apart, at 111.5, 116.5, 121.5
        ' and 126.5.
        iiii = posy + 111.5!
        '氏名
        Call DrawStr(e, Layer43.Inspec01Name1, posx + 64, iiii, PrintFontSize, PrintFontBold)
        '氏名
        Call DrawStr(e, Layer43.Inspec01Name2, posx + 106, iiii, PrintFontSize, PrintFontBold)
        '登録者名
        iiii = posy + 116.5!
        ' Drawn unconditionally; empty strings go straight to DrawStr.
        Call DrawStr(e, Layer43.Inspec01Bonder1, posx + 64, iiii, PrintFontSize, PrintFontBold)
        '登録者名
        Call DrawStr(e, Layer43.Inspec01Bonder2, posx + 106, iiii, PrintFontSize, PrintFontBold)
        '登録番号
        iiii = posy + 121.5!
        ' Drawn unconditionally, on the same row for both columns.
        Call DrawStr(e, Layer43.Inspec01BondNum1, posx + 64, iiii, PrintFontSize, PrintFontBold)
        '登録番号
        Call DrawStr(e, Layer43.Inspec01BondNum2, posx + 106, iiii, PrintFontSize, PrintFontBold)

        '適合判定年月日
        iiii = posy + 126.5!
        ' The first column's date parts are right-aligned at 74, 83.5 and 93. That is the same 9.5
        ' spacing as the earlier dates, shifted 15 units right.
        If Layer43.Inspec01Year1 <> "" Then
            Call DrawRightStr(e, Layer43.Inspec01Year1, posx + 74, iiii, PrintFontSize, PrintFontBold)
        End If
        If Layer43.Inspec01Month1 <> "" Then
            Call DrawRightStr(e, Layer43.Inspec01Month1, posx + 83.5!, iiii, PrintFontSize, PrintFontBold)
        End If
        If Layer43.Inspec01Day1 <> "" Then
            Call DrawRightStr(e, Layer43.Inspec01Day1, posx + 93, iiii, PrintFontSize, PrintFontBold)
        End If

        '適合判定年月日
        If Layer43.Inspec01Year2 <> "" Then
            ' The second column repeats the first column's edges plus 42 (116, 125.5, 135),
            ' matching the 64-to-106 shift of the text above.
            Call DrawRightStr(e, Layer43.Inspec01Year2, posx + 116, iiii, PrintFontSize, PrintFontBold)
        End If
        If Layer43.Inspec01Month2 <> "" Then
            Call DrawRightStr(e, Layer43.Inspec01Month2, posx + 125.5!, iiii, PrintFontSize, PrintFontBold)
        End If
        If Layer43.Inspec01Day2 <> "" Then
            Call DrawRightStr(e, Layer43.Inspec01Day2, posx + 135, iiii, PrintFontSize, PrintFontBold)
        End If

        '変更等の種類
        Call DrawStr(e, Layer43.ChangeKind, posx + 70, posy + 139.5!, PrintFontSize, PrintFontBold)
        '変更等の内容および理
        Call DrawStr(e, Layer43.ChangeOutline, posx + 20, posy + 149.0!, PrintFontSize, PrintFontBold)
        '備考
        Call DrawStr(e, Layer43.Note, posx + 20, posy + 161.5!, PrintFontSize, PrintFontBold)

    End Sub

    ''' <summary>
    ''' Draws the whole SuperSitu table as a fixed grid and then Layer44_2.Note below it. The cell
    ''' text comes entirely from SuperSitu, so it must be filled before this runs.
    ''' </summary>
    Private Sub PrintDataLayer44(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim i, j As Integer
        Dim D_col(5) As Integer
        Dim W_col(5) As Single
        Dim H_col(8) As Single
        Dim str As String
        Dim W, H As Single



        ' Horizontal offsets from posx for the six columns. They are spaced about 21 apart, except
        ' for a 26.5 gap between columns 3 and 4.
        W_col(0) = 28.5!      '改-4
        W_col(1) = 49.5!      '地下  階
        W_col(2) = 70.5!      '地上  階
        W_col(3) = 91.5!      '階 建
        W_col(4) = 118.0!      '一-物
        W_col(5) = 139.0!      '一-地

        ' Vertical offsets from posy for the nine rows. The gaps are uneven (19.1, 27.65 or 24.8),
        ' so each row lines up with its own printed band rather than a regular pitch.
        H_col(0) = 26.425!        'これまで - 届 or 通-物
        H_col(1) = 45.525!        'これまで - 通-地
        H_col(2) = 73.175!        '確認済証 - 届 or 完-物
        H_col(3) = 100.825!        '確認済証 - 完-地
        H_col(4) = 119.925!        '増　　築 - 届 
        H_col(5) = 139.025!        '増　　築 - 通
        H_col(6) = 163.825!        '増　　築 - 完 未完了区複
        H_col(7) = 188.625!        '増　　築 - 原
        H_col(8) = 207.725!        '増　　築 - 用完

        ' Per-column value passed as the fourth argument to DrawDivisionStr. Columns 3 and 5 get
        ' 6; the other four get 5.
        D_col(0) = 5   '改-4
        D_col(1) = 5
        D_col(2) = 5
        D_col(3) = 6
        D_col(4) = 5
        D_col(5) = 6

        ' Row-major loop with 9 × 6 = 54 DrawDivisionStr calls. Every cell is passed on, including
        ' empty ones, because there is no emptiness check here.
        For j = 0 To 8
            H = posy + H_col(j)
            For i = 0 To 5
                W = posx + W_col(i)
                str = SuperSitu(j, i)
                ' Row j and column i combine into one point. For example, cell (2,1) is drawn at
                ' posx+49.5, posy+73.175, using column value 5.
                Call DrawDivisionStr(e, str, W, H, D_col(i), PrintFontSize, PrintFontBold)
            Next i
        Next j

        '備考
        Call DrawStr(e, Layer44_2.Note, posx + 28.5!, posy + 236.8!, PrintFontSize, PrintFontBold)

    End Sub

    '**************************************************************************
    '機能　：建築計画概要書第１面保存データを読み込む
    '**************************************************************************
    Private Sub PushTable41()

        ' Loads the saved Layer41 record for the current HousingID and Item. When no row matches,
        ' Layer41Clear resets it so stale values from an earlier selection are not kept.
        Dim DataTablecnt As Integer
        Dim Position As String

        'データ取得
        Position = "HousingID = " & SelectIndex & " And " & "Item = " & BuildingItem
        DataView41.RowFilter = Position

        'データが存在しない場合、初期化する
        DataTablecnt = DataView41.Count
        ' Only the first matching row is used; any further rows matching the same filter are
        ' ignored.
        If DataTablecnt > 0 Then

            ' Text columns are read through ReadDataView41, so a database null arrives as an empty
            ' string, never as DBNull.
            Layer41.Director = ReadDataView41(0, "Director")
            Layer41.PassesYear = ReadDataView41(0, "PassesYear")
            Layer41.PassesMonth = ReadDataView41(0, "PassesMonth")
            Layer41.PassesDay = ReadDataView41(0, "PassesDay")
            Layer41.Applicant = ReadDataView41(0, "Applicant")
            Layer41.Applicant2 = ReadDataView41(0, "Applicant2")
            Layer41.SuperName = ReadDataView41(0, "SuperName")
            Layer41.SuperName2 = ReadDataView41(0, "SuperName2")

            ' Item goes through the int reader, so null becomes "0" before CInt. Non-numeric text
            ' in this column would make CInt throw.
            Layer41.Item = CInt(ReadDataView41int(0, "Item"))

        Else
            'データがない場合の処理
            Call Layer41Clear()

        End If

    End Sub
    ''' <summary>
    ''' Returns the column as text, with DBNull mapped to "". rn must be below DataView41.Count, and
    ''' itm must name an existing column, or the indexer throws.
    ''' </summary>
    Private Function ReadDataView41(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView41.Item(rn).Item(itm)) Then
            ReadDataView41 = ""
        Else
            ReadDataView41 = CStr(DataView41.Item(rn).Item(itm))
        End If
    End Function
    ''' <summary>
    ''' Same lookup as ReadDataView41, except that null becomes "0" instead of "", so callers can
    ''' pass the result to CInt safely when the column is null.
    ''' </summary>
    Private Function ReadDataView41int(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView41.Item(rn).Item(itm)) Then
            ReadDataView41int = CStr(0)
        Else
            ReadDataView41int = CStr(DataView41.Item(rn).Item(itm))
        End If
    End Function

    '**************************************************************************
    '機能　：建築計画概要書第２面保存データを読み込む
    '**************************************************************************
    Private Sub PushTable42()

        Dim DataTablecnt As Integer
        Dim Position As String

        'データ取得
        Position = "HousingID = " & SelectIndex & " And " & "Item = " & BuildingItem
        DataView42.RowFilter = Position
        'データが存在しない場合、初期化する
        DataTablecnt = DataView42.Count
        ' The owner, representative and four designer groups all come from DataView42 row 0.
        If DataTablecnt > 0 Then

            Layer42.OwnerKana = ReadDataView42(0, "OwnerKana")
            Layer42.OwnerName = ReadDataView42(0, "OwnerName")
            Layer42.OwnerMail = ReadDataView42(0, "OwnerMail")
            Layer42.OwnerAddress1 = ReadDataView42(0, "OwnerAddress1")
            Layer42.OwnerAddress2 = ReadDataView42(0, "OwnerAddress2")
            Layer42.OwnerTel = ReadDataView42(0, "OwnerTel")

            ' Each person group reads the same set of columns, with the group number embedded in
            ' the column name. Any column added to one group must exist in the table under that
            ' exact name.
            Layer42.RepreQuolification = ReadDataView42(0, "RepreQuolification")
            Layer42.RepreRegist1 = ReadDataView42(0, "RepreRegist1")
            Layer42.RepreNum1 = ReadDataView42(0, "RepreNum1")
            Layer42.RepreName = ReadDataView42(0, "RepreName")
            Layer42.RepreOffice = ReadDataView42(0, "RepreOffice")
            Layer42.RepreRegist2 = ReadDataView42(0, "RepreRegist2")
            Layer42.RepreNum2 = ReadDataView42(0, "RepreNum2")
            Layer42.RepreOfficeName = ReadDataView42(0, "RepreOfficeName")
            Layer42.RepreMail = ReadDataView42(0, "RepreMail")
            Layer42.RepreAddress1 = ReadDataView42(0, "RepreAddress1")
            Layer42.RepreAddress2 = ReadDataView42(0, "RepreAddress2")
            Layer42.RepreTel = ReadDataView42(0, "RepreTel")

            Layer42.Designer1Quolification = ReadDataView42(0, "Designer1Quolification")
            Layer42.Designer1Regist1 = ReadDataView42(0, "Designer1Regist1")
            Layer42.Designer1Num1 = ReadDataView42(0, "Designer1Num1")
            Layer42.Designer1Name = ReadDataView42(0, "Designer1Name")
            Layer42.Designer1Office = ReadDataView42(0, "Designer1Office")
            Layer42.Designer1Regist2 = ReadDataView42(0, "Designer1Regist2")
            Layer42.Designer1Num2 = ReadDataView42(0, "Designer1Num2")
            Layer42.Designer1OfficeName = ReadDataView42(0, "Designer1OfficeName")
            Layer42.Designer1Mail = ReadDataView42(0, "Designer1Mail")
            Layer42.Designer1Address1 = ReadDataView42(0, "Designer1Address1")
            Layer42.Designer1Address2 = ReadDataView42(0, "Designer1Address2")
            Layer42.Designer1Tel = ReadDataView42(0, "Designer1Tel")
            Layer42.Designer1Books = ReadDataView42(0, "Designer1Books")

            Layer42.Designer2Quolification = ReadDataView42(0, "Designer2Quolification")
            Layer42.Designer2Regist1 = ReadDataView42(0, "Designer2Regist1")
            Layer42.Designer2Num1 = ReadDataView42(0, "Designer2Num1")
            Layer42.Designer2Name = ReadDataView42(0, "Designer2Name")
            Layer42.Designer2Office = ReadDataView42(0, "Designer2Office")
            Layer42.Designer2Regist2 = ReadDataView42(0, "Designer2Regist2")
            Layer42.Designer2Num2 = ReadDataView42(0, "Designer2Num2")
            Layer42.Designer2OfficeName = ReadDataView42(0, "Designer2OfficeName")
            Layer42.Designer2Mail = ReadDataView42(0, "Designer2Mail")
            Layer42.Designer2Address1 = ReadDataView42(0, "Designer2Address1")
            Layer42.Designer2Address2 = ReadDataView42(0, "Designer2Address2")
            Layer42.Designer2Tel = ReadDataView42(0, "Designer2Tel")
            Layer42.Designer2Books = ReadDataView42(0, "Designer2Books")

            Layer42.Designer3Quolification = ReadDataView42(0, "Designer3Quolification")
            Layer42.Designer3Regist1 = ReadDataView42(0, "Designer3Regist1")
            Layer42.Designer3Num1 = ReadDataView42(0, "Designer3Num1")
            Layer42.Designer3Name = ReadDataView42(0, "Designer3Name")
            Layer42.Designer3Office = ReadDataView42(0, "Designer3Office")
            Layer42.Designer3Regist2 = ReadDataView42(0, "Designer3Regist2")
            Layer42.Designer3Num2 = ReadDataView42(0, "Designer3Num2")
            Layer42.Designer3OfficeName = ReadDataView42(0, "Designer3OfficeName")
            Layer42.Designer3Mail = ReadDataView42(0, "Designer3Mail")
            Layer42.Designer3Address1 = ReadDataView42(0, "Designer3Address1")
            Layer42.Designer3Address2 = ReadDataView42(0, "Designer3Address2")
            Layer42.Designer3Tel = ReadDataView42(0, "Designer3Tel")
            Layer42.Designer3Books = ReadDataView42(0, "Designer3Books")

            Layer42.Designer4Quolification = ReadDataView42(0, "Designer4Quolification")
            Layer42.Designer4Regist1 = ReadDataView42(0, "Designer4Regist1")
            Layer42.Designer4Num1 = ReadDataView42(0, "Designer4Num1")
            Layer42.Designer4Name = ReadDataView42(0, "Designer4Name")
            Layer42.Designer4Office = ReadDataView42(0, "Designer4Office")
            Layer42.Designer4Regist2 = ReadDataView42(0, "Designer4Regist2")
            Layer42.Designer4Num2 = ReadDataView42(0, "Designer4Num2")
            Layer42.Designer4OfficeName = ReadDataView42(0, "Designer4OfficeName")
            Layer42.Designer4Mail = ReadDataView42(0, "Designer4Mail")
            Layer42.Designer4Address1 = ReadDataView42(0, "Designer4Address1")
            Layer42.Designer4Address2 = ReadDataView42(0, "Designer4Address2")
            Layer42.Designer4Tel = ReadDataView42(0, "Designer4Tel")
            Layer42.Designer4Books = ReadDataView42(0, "Designer4Books")


        Else
            'データがない場合の処理
            Call Layer42Clear()

        End If

        'データ取得
        DataView42_1.RowFilter = Position
        'データが存在しない場合、初期化する
        DataTablecnt = DataView42_1.Count

        ' Each view is checked on its own. One layer can be filled while another is cleared when
        ' only some tables hold a row for this selection.
        If DataTablecnt > 0 Then

            ' The four supervisor groups and the first equipment group come from DataView42_1.
            Layer42_1.Super1Quolification = ReadDataView42_1(0, "Super1Quolification")
            Layer42_1.Super1Regist1 = ReadDataView42_1(0, "Super1Regist1")
            Layer42_1.Super1Num1 = ReadDataView42_1(0, "Super1Num1")
            Layer42_1.Super1Name = ReadDataView42_1(0, "Super1Name")
            Layer42_1.Super1Office = ReadDataView42_1(0, "Super1Office")
            Layer42_1.Super1Regist2 = ReadDataView42_1(0, "Super1Regist2")
            Layer42_1.Super1Num2 = ReadDataView42_1(0, "Super1Num2")
            Layer42_1.Super1OfficeName = ReadDataView42_1(0, "Super1OfficeName")
            Layer42_1.Super1Mail = ReadDataView42_1(0, "Super1Mail")
            Layer42_1.Super1Address1 = ReadDataView42_1(0, "Super1Address1")
            Layer42_1.Super1Address2 = ReadDataView42_1(0, "Super1Address2")
            Layer42_1.Super1Tel = ReadDataView42_1(0, "Super1Tel")
            Layer42_1.Super1Books = ReadDataView42_1(0, "Super1Books")

            Layer42_1.Super2Quolification = ReadDataView42_1(0, "Super2Quolification")
            Layer42_1.Super2Regist1 = ReadDataView42_1(0, "Super2Regist1")
            Layer42_1.Super2Num1 = ReadDataView42_1(0, "Super2Num1")
            Layer42_1.Super2Name = ReadDataView42_1(0, "Super2Name")
            Layer42_1.Super2Office = ReadDataView42_1(0, "Super2Office")
            Layer42_1.Super2Regist2 = ReadDataView42_1(0, "Super2Regist2")
            Layer42_1.Super2Num2 = ReadDataView42_1(0, "Super2Num2")
            Layer42_1.Super2OfficeName = ReadDataView42_1(0, "Super2OfficeName")
            Layer42_1.Super2Mail = ReadDataView42_1(0, "Super2Mail")
            Layer42_1.Super2Address1 = ReadDataView42_1(0, "Super2Address1")
            Layer42_1.Super2Address2 = ReadDataView42_1(0, "Super2Address2")
            Layer42_1.Super2Tel = ReadDataView42_1(0, "Super2Tel")
            Layer42_1.Super2Books = ReadDataView42_1(0, "Super2Books")

            Layer42_1.Super3Quolification = ReadDataView42_1(0, "Super3Quolification")
            Layer42_1.Super3Regist1 = ReadDataView42_1(0, "Super3Regist1")
            Layer42_1.Super3Num1 = ReadDataView42_1(0, "Super3Num1")
            Layer42_1.Super3Name = ReadDataView42_1(0, "Super3Name")
            Layer42_1.Super3Office = ReadDataView42_1(0, "Super3Office")
            Layer42_1.Super3Regist2 = ReadDataView42_1(0, "Super3Regist2")
            Layer42_1.Super3Num2 = ReadDataView42_1(0, "Super3Num2")
            Layer42_1.Super3OfficeName = ReadDataView42_1(0, "Super3OfficeName")
            Layer42_1.Super3Mail = ReadDataView42_1(0, "Super3Mail")
            Layer42_1.Super3Address1 = ReadDataView42_1(0, "Super3Address1")
            Layer42_1.Super3Address2 = ReadDataView42_1(0, "Super3Address2")
            Layer42_1.Super3Tel = ReadDataView42_1(0, "Super3Tel")
            Layer42_1.Super3Books = ReadDataView42_1(0, "Super3Books")

            Layer42_1.Super4Quolification = ReadDataView42_1(0, "Super4Quolification")
            Layer42_1.Super4Regist1 = ReadDataView42_1(0, "Super4Regist1")
            Layer42_1.Super4Num1 = ReadDataView42_1(0, "Super4Num1")
            Layer42_1.Super4Name = ReadDataView42_1(0, "Super4Name")
            Layer42_1.Super4Office = ReadDataView42_1(0, "Super4Office")
            Layer42_1.Super4Regist2 = ReadDataView42_1(0, "Super4Regist2")
            Layer42_1.Super4Num2 = ReadDataView42_1(0, "Super4Num2")
            Layer42_1.Super4OfficeName = ReadDataView42_1(0, "Super4OfficeName")
            Layer42_1.Super4Mail = ReadDataView42_1(0, "Super4Mail")
            Layer42_1.Super4Address1 = ReadDataView42_1(0, "Super4Address1")
            Layer42_1.Super4Address2 = ReadDataView42_1(0, "Super4Address2")
            Layer42_1.Super4Tel = ReadDataView42_1(0, "Super4Tel")
            Layer42_1.Super4Books = ReadDataView42_1(0, "Super4Books")

            ' The Equip1 fields have no qualification or registration columns, unlike the person
            ' groups above.
            Layer42_1.Equip1Name = ReadDataView42_1(0, "Equip1Name")
            Layer42_1.Equip1OfficeName = ReadDataView42_1(0, "Equip1OfficeName")
            Layer42_1.Equip1Mail = ReadDataView42_1(0, "Equip1Mail")
            Layer42_1.Equip1Address1 = ReadDataView42_1(0, "Equip1Address1")
            Layer42_1.Equip1Address2 = ReadDataView42_1(0, "Equip1Address2")
            Layer42_1.Equip1Tel = ReadDataView42_1(0, "Equip1Tel")
            Layer42_1.Equip1Num = ReadDataView42_1(0, "Equip1Num")
            Layer42_1.Equip1Books = ReadDataView42_1(0, "Equip1Books")

        Else
            'データがない場合の処理
            Call Layer42_1Clear()

        End If

        'データ取得
        DataView42_2.RowFilter = Position
        'データが存在しない場合、初期化する

        DataTablecnt = DataView42_2.Count

        ' The last three equipment groups and the contractor come from DataView42_2; Clear runs
        ' when that view is empty after filtering.
        If DataTablecnt > 0 Then

            Layer42_2.Equip2Name = ReadDataView42_2(0, "Equip2Name")
            Layer42_2.Equip2OfficeName = ReadDataView42_2(0, "Equip2OfficeName")
            Layer42_2.Equip2Mail = ReadDataView42_2(0, "Equip2Mail")
            Layer42_2.Equip2Address1 = ReadDataView42_2(0, "Equip2Address1")
            Layer42_2.Equip2Address2 = ReadDataView42_2(0, "Equip2Address2")
            Layer42_2.Equip2Tel = ReadDataView42_2(0, "Equip2Tel")
            Layer42_2.Equip2Num = ReadDataView42_2(0, "Equip2Num")
            Layer42_2.Equip2Books = ReadDataView42_2(0, "Equip2Books")

            Layer42_2.Equip3Name = ReadDataView42_2(0, "Equip3Name")
            Layer42_2.Equip3OfficeName = ReadDataView42_2(0, "Equip3OfficeName")
            Layer42_2.Equip3Mail = ReadDataView42_2(0, "Equip3Mail")
            Layer42_2.Equip3Address1 = ReadDataView42_2(0, "Equip3Address1")
            Layer42_2.Equip3Address2 = ReadDataView42_2(0, "Equip3Address2")
            Layer42_2.Equip3Tel = ReadDataView42_2(0, "Equip3Tel")
            Layer42_2.Equip3Num = ReadDataView42_2(0, "Equip3Num")
            Layer42_2.Equip3Books = ReadDataView42_2(0, "Equip3Books")

            Layer42_2.Equip4Name = ReadDataView42_2(0, "Equip4Name")
            Layer42_2.Equip4OfficeName = ReadDataView42_2(0, "Equip4OfficeName")
            Layer42_2.Equip4Mail = ReadDataView42_2(0, "Equip4Mail")
            Layer42_2.Equip4Address1 = ReadDataView42_2(0, "Equip4Address1")
            Layer42_2.Equip4Address2 = ReadDataView42_2(0, "Equip4Address2")
            Layer42_2.Equip4Tel = ReadDataView42_2(0, "Equip4Tel")
            Layer42_2.Equip4Num = ReadDataView42_2(0, "Equip4Num")
            Layer42_2.Equip4Books = ReadDataView42_2(0, "Equip4Books")

            ' Unlike the Equip groups, the contractor has a registration field and no Books field.
            Layer42_2.ConstName = ReadDataView42_2(0, "ConstName")
            Layer42_2.ConstRegist = ReadDataView42_2(0, "ConstRegist")
            Layer42_2.ConstNum = ReadDataView42_2(0, "ConstNum")
            Layer42_2.ConstOfficeName = ReadDataView42_2(0, "ConstOfficeName")
            Layer42_2.ConstMail = ReadDataView42_2(0, "ConstMail")
            Layer42_2.ConstAddress1 = ReadDataView42_2(0, "ConstAddress1")
            Layer42_2.ConstAddress2 = ReadDataView42_2(0, "ConstAddress2")
            Layer42_2.ConstTel = ReadDataView42_2(0, "ConstTel")
            ' Note is read from DataView42_2, and only this view supplies Layer42_2.Note.
            Layer42_2.Note = ReadDataView42_2(0, "Note")

        Else
            'データがない場合の処理
            Call Layer42_2Clear()

        End If

    End Sub
    ''' <summary>
    ''' Reads one column of DataView42 as text, with DBNull becoming "". It has the same index and
    ''' column preconditions as ReadDataView41.
    ''' </summary>
    Private Function ReadDataView42(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView42.Item(rn).Item(itm)) Then
            ReadDataView42 = ""
        Else
            ReadDataView42 = CStr(DataView42.Item(rn).Item(itm))
        End If
    End Function
    ''' <summary>
    ''' Same as ReadDataView42 but reads DataView42_1, so it depends on the filter PushTable42 last
    ''' applied to that view.
    ''' </summary>
    Private Function ReadDataView42_1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView42_1.Item(rn).Item(itm)) Then
            ReadDataView42_1 = ""
        Else
            ReadDataView42_1 = CStr(DataView42_1.Item(rn).Item(itm))
        End If
    End Function
    ''' <summary>
    ''' Same as ReadDataView42 but reads DataView42_2; null columns come back as empty strings.
    ''' </summary>
    Private Function ReadDataView42_2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView42_2.Item(rn).Item(itm)) Then
            ReadDataView42_2 = ""
        Else
            ReadDataView42_2 = CStr(DataView42_2.Item(rn).Item(itm))
        End If
    End Function
End Class
