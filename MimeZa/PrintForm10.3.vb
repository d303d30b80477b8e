' Loads one housing record for a print form from three filtered data views into the shared
' structures Layer19, Layer65 and Layer65_1, and keeps the check marks of a seven-item range menu
' in step. Each PushTable routine filters its view on HousingID equal to SelectIndex and copies
' the first matching row field by field. The copying goes through a reader per view that turns
' database nulls into an empty string or zero. When nothing matches, the routine falls back to the
' matching Clear routine. Because the readers and the Clear routines use the same defaults, code
' that reads the layers sees the same values for a missing record as for one whose columns are all
' null. SelectIndex must hold the wanted housing before a PushTable call, and each view keeps its
' filter after the call returns.
Option Strict Off
Option Explicit On
Partial Public Class PrintForm10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers elsewhere in the partial class bind to these items with Handles
    ''' clauses. The declaration order (1, 4, 5, 6, 2, 3, 7) has no effect, because SetMenuItem
    ''' addresses each item by name.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem

#Region "テーブルから読込（19,65,65-1)"
    ''' <summary>
    ''' Fills Layer19 from the first DataView19 row whose HousingID equals SelectIndex, or blanks
    ''' every Layer19 field when there is none. Layer19 is shared form state, so running this again
    ''' for another housing overwrites or clears everything from the previous call.
    ''' </summary>
    Private Sub PushTable19()
        Dim w_sql As String
        Dim w_cnt As Integer
        '*********************************************
        '○抽出条件作成
        '*********************************************
        '     配列DataView19のセット
        '*********************************************
        w_sql = "HousingID = " & SelectIndex
        ' Setting RowFilter re-filters the view at once, so the Count on the next line counts only
        ' matching rows. With SelectIndex 12 the filter is "HousingID = 12". The filter stays on
        ' DataView19 after this routine, so other code that reads the view sees only this housing.
        DataView19.RowFilter = w_sql
        w_cnt = DataView19.Count
        ' The Count check guards the Item(0) reads below, which would fail on an empty view. When
        ' several rows match, only the first in the view's current order is used and the rest are
        ' ignored.
        If w_cnt > 0 Then
            With Layer19
                ' Every field passes through ReadDataView19, so a null column becomes an empty
                ' string instead of raising a conversion error on the String assignment.
                .Director = ReadDataView19(0, "Director")                   '代表、責任者、管理者名
                .Numb = ReadDataView19(0, "Numb")
                .PassesYear = ReadDataView19(0, "PassesYear")
                .PassesMonth = ReadDataView19(0, "PassesMonth")
                .PassesDay = ReadDataView19(0, "PassesDay")
                .Applicant = ReadDataView19(0, "Applicant")
                .Applicant2 = ReadDataView19(0, "Applicant2")
                .BondNumber = ReadDataView19(0, "BondNumber")
                .BondDateYear = ReadDataView19(0, "BondDateYear")
                .BondDateMonth = ReadDataView19(0, "BondDateMonth")
                .BondDateDay = ReadDataView19(0, "BondDateDay")
                .BonderName = ReadDataView19(0, "BonderName")
                .BondNote = ReadDataView19(0, "BondNote")
            End With
        Else
            ' Blanking here stops values from a previously selected housing from staying in
            ' Layer19 when the new one has no row.
            Layer19Clear()
        End If
    End Sub
    ''' <summary>
    ''' Returns column itm of row rn in the filtered DataView19 as a string, or an empty string for
    ''' DBNull. rn counts within the filtered rows, not the whole table. Callers pass 0 only after
    ''' checking that Count is above zero.
    ''' </summary>
    Private Function ReadDataView19(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView19.Item(rn).Item(itm)) Then
            ReadDataView19 = ""
        Else
            ' With Option Strict Off, CType goes through the runtime conversion, so a numeric
            ' column such as 5 comes back as "5" rather than failing.
            ReadDataView19 = CType(DataView19.Item(rn).Item(itm), String)
        End If
    End Function

    '*********************************************
    '       配列DataView65のセット
    Private Sub PushTable65()
        ' PushTable65 fills Layer65 from DataView65 and then, independently, Layer65_1 from
        ' DataView65_1, both keyed on the same SelectIndex. One layer can end up filled while the
        ' other is cleared, depending on which view has a match.
        Dim w_sql As String
        Dim w_cnt As Integer
        '*********************************************
        '○抽出条件作成
        '*********************************************
        '     配列DataView65のセット
        '*********************************************
        w_sql = "HousingID = " & SelectIndex
        ' Same filter form as PushTable19. It narrows only DataView65 and leaves that filter in
        ' place afterwards.
        DataView65.RowFilter = w_sql
        w_cnt = DataView65.Count
        ' The check protects the row 0 reads. When no row matches, the else branch resets all of
        ' Layer65.
        If w_cnt > 0 Then
            ' All Layer65 fields are strings. Each one goes through ReadDataView65, so a null
            ' column yields an empty string.
            With Layer65
                .OwnerKana = ReadDataView65(0, "OwnerKana")             'オーナー氏名
                .OwnerName = ReadDataView65(0, "OwnerName")
                .OwnerMail = ReadDataView65(0, "OwnerMail")             '郵便番号
                .OwnerAddress1 = ReadDataView65(0, "OwnerAddress1")     '所在地
                .OwnerAddress2 = ReadDataView65(0, "OwnerAddress2")     '所在地
                .OwnerTel = ReadDataView65(0, "OwnerTel")               '電話番号
                .RepreQuolification = ReadDataView65(0, "RepreQuolification") '建築士代表者資格
                .RepreRegist1 = ReadDataView65(0, "RepreRegist1")       '建築士代表者登録
                .RepreNum1 = ReadDataView65(0, "RepreNum1")             '建築士代表者登録
                .RepreName = ReadDataView65(0, "RepreName")
                .RepreOffice = ReadDataView65(0, "RepreOffice")
                .RepreRegist2 = ReadDataView65(0, "RepreRegist2")
                .RepreNum2 = ReadDataView65(0, "RepreNum2")
                .RepreOfficeName = ReadDataView65(0, "RepreOfficeName") '建築士代表者事務所名
                .RepreMail = ReadDataView65(0, "RepreMail")             '建築士代表者郵便番号
                .RepreAddress1 = ReadDataView65(0, "RepreAddress1")     '建築士代表者所在地
                .RepreAddress2 = ReadDataView65(0, "RepreAddress2")     '建築士代表者所在地
                .RepreTel = ReadDataView65(0, "RepreTel")               '建築士代表者電話番号
                .Designer1Quolification = ReadDataView65(0, "Designer1Quolification") '設計者1資格級
                .Designer1Regist1 = ReadDataView65(0, "Designer1Regist1") '設計者1資格都道府県
                .Designer1Num1 = ReadDataView65(0, "Designer1Num1")     '設計者1資格登録番号
                .Designer1Name = ReadDataView65(0, "Designer1Name")     '設計者1氏名
                .Designer1Office = ReadDataView65(0, "Designer1Office") '設計者1所属事務所資格級
                .Designer1Regist2 = ReadDataView65(0, "Designer1Regist2")
                .Designer1Num2 = ReadDataView65(0, "Designer1Num2")     '設計者1所属事務所資格番号
                .Designer1OfficeName = ReadDataView65(0, "Designer1OfficeName") '設計者1所属事務所名
                .Designer1Mail = ReadDataView65(0, "Designer1Mail")     '設計者1所属事務所郵便番号
                .Designer1Address1 = ReadDataView65(0, "Designer1Address1") '設計者1所属事務所所在地
                .Designer1Address2 = ReadDataView65(0, "Designer1Address2") '設計者1所属事務所所在地
                .Designer1Tel = ReadDataView65(0, "Designer1Tel")       '設計者1所属事務所電話番号
                .Designer1Books = ReadDataView65(0, "Designer1Books")   '設計者1工大蔵書
                .Designer2Quolification = ReadDataView65(0, "Designer2Quolification") '設計者2資格級
                .Designer2Regist1 = ReadDataView65(0, "Designer2Regist1") '設計者2資格都道府県
                .Designer2Num1 = ReadDataView65(0, "Designer2Num1")     '設計者2資格登録番号
                .Designer2Name = ReadDataView65(0, "Designer2Name")     '設計者2氏名
                .Designer2Office = ReadDataView65(0, "Designer2Office") '設計者2所属事務所資格級
                .Designer2Regist2 = ReadDataView65(0, "Designer2Regist2")
                .Designer2Num2 = ReadDataView65(0, "Designer2Num2")     '設計者2所属事務所資格番号
                .Designer2OfficeName = ReadDataView65(0, "Designer2OfficeName") '設計者2所属事務所名
                .Designer2Mail = ReadDataView65(0, "Designer2Mail")     '設計者2所属事務所郵便番号
                .Designer2Address1 = ReadDataView65(0, "Designer2Address1") '設計者2所属事務所所在地
                .Designer2Address2 = ReadDataView65(0, "Designer2Address2") '設計者2所属事務所所在地
                .Designer2Tel = ReadDataView65(0, "Designer2Tel")       '設計者2所属事務所電話番号
                .Designer2Books = ReadDataView65(0, "Designer2Books")   '設計者2工大蔵書
                .Designer3Quolification = ReadDataView65(0, "Designer3Quolification") '設計者3資格級
                .Designer3Regist1 = ReadDataView65(0, "Designer3Regist1") '設計者3資格都道府県
                .Designer3Num1 = ReadDataView65(0, "Designer3Num1")     '設計者3資格登録番号
                .Designer3Name = ReadDataView65(0, "Designer3Name")     '設計者3氏名
                .Designer3Office = ReadDataView65(0, "Designer3Office") '設計者3所属事務所資格級
                .Designer3Regist2 = ReadDataView65(0, "Designer3Regist2")
                .Designer3Num2 = ReadDataView65(0, "Designer3Num2")     '設計者3所属事務所資格番号
                .Designer3OfficeName = ReadDataView65(0, "Designer3OfficeName") '設計者3所属事務所名
                .Designer3Mail = ReadDataView65(0, "Designer3Mail")     '設計者3所属事務所郵便番号
                .Designer3Address1 = ReadDataView65(0, "Designer3Address1") '設計者3所属事務所所在地
                .Designer3Address2 = ReadDataView65(0, "Designer3Address2") '設計者3所属事務所所在地
                .Designer3Tel = ReadDataView65(0, "Designer3Tel")       '設計者3所属事務所電話番号
                .Designer3Books = ReadDataView65(0, "Designer3Books")   '設計者3工大蔵書
                .Designer4Quolification = ReadDataView65(0, "Designer4Quolification") '設計者4資格級
                .Designer4Regist1 = ReadDataView65(0, "Designer4Regist1") '設計者4資格都道府県
                .Designer4Num1 = ReadDataView65(0, "Designer4Num1")     '設計者4資格登録番号
                .Designer4Name = ReadDataView65(0, "Designer4Name")     '設計者4氏名
                .Designer4Office = ReadDataView65(0, "Designer4Office") '設計者4所属事務所資格級
                .Designer4Regist2 = ReadDataView65(0, "Designer4Regist2")
                .Designer4Num2 = ReadDataView65(0, "Designer4Num2")     '設計者4所属事務所資格番号
                .Designer4OfficeName = ReadDataView65(0, "Designer4OfficeName") '設計者4所属事務所名
                .Designer4Mail = ReadDataView65(0, "Designer4Mail")     '設計者4所属事務所郵便番号
                .Designer4Address1 = ReadDataView65(0, "Designer4Address1") '設計者4所属事務所所在地
                .Designer4Address2 = ReadDataView65(0, "Designer4Address2") '設計者4所属事務所所在地
                .Designer4Tel = ReadDataView65(0, "Designer4Tel")       '設計者4所属事務所電話番号
                .Designer4Books = ReadDataView65(0, "Designer4Books")   '設計者4工大蔵書
            End With
        Else
            ' Clearing keeps owner, representative and designer data from an earlier housing out
            ' of Layer65.
            Layer65Clear()
        End If
        '（65-1)を検索
        '
        w_sql = "HousingID = " & SelectIndex
        ' The filter text is rebuilt with the same value and applied to the second view. This
        ' lookup runs whatever the outcome of the Layer65 step was.
        DataView65_1.RowFilter = w_sql
        w_cnt = DataView65_1.Count
        ' As above, only the first matching DataView65_1 row is copied. When none matches,
        ' Layer65_1 is reset.
        If w_cnt > 0 Then
            With Layer65_1
                .ConstName = ReadDataView65_1(0, "ConstName")           '施主名称　ConstName
                .ConstRegist = ReadDataView65_1(0, "ConstRegist")       '施主資格登録　ConstRegist
                .ConstNum = ReadDataView65_1(0, "ConstNum")             '施主資格登録番号　ConstNum
                .ConstOfficeName = ReadDataView65_1(0, "ConstOfficeName") '施主事務所名　ConstOfficeName
                .ConstMail = ReadDataView65_1(0, "ConstMail")           '施主郵便番号　ConstMail
                .ConstAddress1 = ReadDataView65_1(0, "ConstAddress1")   '施主住所　ConstAddress1
                .ConstAddress2 = ReadDataView65_1(0, "ConstAddress2")   '施主その他住所　ConstAddress2
                .ConstTel = ReadDataView65_1(0, "ConstTel")             '施主電話番号　ConstTel
                .InstallationAddress1 = ReadDataView65_1(0, "InstallationAddress1") '主たる所在地　InstallationAddress1
                .InstallationAddress2 = ReadDataView65_1(0, "InstallationAddress2") '主たる所在地　InstallationAddress2
                .InstallationKana = ReadDataView65_1(0, "InstallationKana") '管理組合等名称　InstallationKana
                .InstallationName = ReadDataView65_1(0, "InstallationName") '管理組合等名称　InstallationName
                .InstallationUse = ReadDataView65_1(0, "InstallationUse") '用途　InstallationUse
                ' Numeric fields use the Integer or Long readers, which map a null to 0 rather
                ' than to an empty string.
                .ElevatorNumber = ReadDataView65_1int(0, "ElevatorNumber") 'ElevatorNumber
                .ElevatorKind = ReadDataView65_1(0, "ElevatorKind")     '種別　ElevatorKind
                .ElevatorUse = ReadDataView65_1(0, "ElevatorUse")       '種類　ElevatorUse
                ' ElevatorLoad is read through the Long variant, while the other three numeric
                ' fields use the Integer variant.
                .ElevatorLoad = ReadDataView65_1lng(0, "ElevatorLoad")  '積載量　ElevatorLoad
                .ElevatorCapacity = ReadDataView65_1int(0, "ElevatorCapacity") '定員　ElevatorCapacity
                .ElevatorSpeed = ReadDataView65_1int(0, "ElevatorSpeed") '速度　ElevatorSpeed
                .ElevatorOther = ReadDataView65_1(0, "ElevatorOther")   'その他　ElevatorOther
                .StartDateYear = ReadDataView65_1(0, "StartDateYear")   '着工予定年　StartDateYear
                .StartDateMonth = ReadDataView65_1(0, "StartDateMonth") '着工予定月　StartDateMonth
                .StartDateDay = ReadDataView65_1(0, "StartDateDay")     '着工予定日　StartDateDay
                .CompletDateYear = ReadDataView65_1(0, "CompletDateYear") '竣工予定年　CompletDateYear
                .CompletDateMonth = ReadDataView65_1(0, "CompletDateMonth") '竣工予定月　CompletDateMonth
                .CompletDateDay = ReadDataView65_1(0, "CompletDateDay") '竣工予定日　CompletDateDay
                .SpecDate01Num = ReadDataView65_1(0, "SpecDate01Num")   '主要工程01　SpecDate01Num
                .SpecDate01Year = ReadDataView65_1(0, "SpecDate01Year") '主要工程01　SpecDate01Year
                .SpecDate01Month = ReadDataView65_1(0, "SpecDate01Month") '主要工程01　SpecDate01Month
                .SpecDate01Day = ReadDataView65_1(0, "SpecDate01Day")   '主要工程01　SpecDate01Day
                .SpecDate01Name = ReadDataView65_1(0, "SpecDate01Name") '主要工程01　SpecDate01Name
                .SpecDate02Num = ReadDataView65_1(0, "SpecDate02Num")   '主要工程02　SpecDate02Num
                .SpecDate02Year = ReadDataView65_1(0, "SpecDate02Year") '主要工程02　SpecDate02Year
                .SpecDate02Month = ReadDataView65_1(0, "SpecDate02Month") '主要工程02　SpecDate02Month
                .SpecDate02Day = ReadDataView65_1(0, "SpecDate02Day")   '主要工程02　SpecDate02Day
                .SpecDate02Name = ReadDataView65_1(0, "SpecDate02Name") '主要工程02　SpecDate02Name
                .Note = ReadDataView65_1(0, "Note")                     '特記事項　Note
            End With
        Else
            ' Resets both the string and the numeric fields of Layer65_1, in the same way a row
            ' with all nulls would.
            Layer65_1Clear()
        End If
    End Sub
    ''' <summary>
    ''' Same null-to-empty rule as ReadDataView19, applied to DataView65 under its current filter.
    ''' </summary>
    Private Function ReadDataView65(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView65.Item(rn).Item(itm)) Then
            ReadDataView65 = ""
        Else
            ReadDataView65 = CType(DataView65.Item(rn).Item(itm), String)
        End If
    End Function
    ''' <summary>
    ''' Same null-to-empty rule, applied to DataView65_1. The string fields of Layer65_1 use it.
    ''' </summary>
    Private Function ReadDataView65_1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView65_1.Item(rn).Item(itm)) Then
            ReadDataView65_1 = ""
        Else
            ReadDataView65_1 = CType(DataView65_1.Item(rn).Item(itm), String)
        End If
    End Function

    '数値項目専用２種類
    Private Function ReadDataView65_1int(ByVal rn As Integer, ByVal itm As String) As Integer
        ' DBNull yields 0, so a missing number cannot be told apart from a stored zero once it is
        ' in Layer65_1.
        If IsDBNull(DataView65_1.Item(rn).Item(itm)) Then
            ReadDataView65_1int = 0
        Else
            ' The runtime conversion accepts other numeric types and numeric strings. A value
            ' outside the Int32 range raises an OverflowException instead of being truncated.
            ReadDataView65_1int = CType(DataView65_1.Item(rn).Item(itm), Int32)
        End If
    End Function
    ''' <summary>
    ''' Long counterpart of ReadDataView65_1int. It has the same DBNull-to-0 rule and the same row
    ''' index rule.
    ''' </summary>
    Private Function ReadDataView65_1lng(ByVal rn As Integer, ByVal itm As String) As Long
        If IsDBNull(DataView65_1.Item(rn).Item(itm)) Then
            ReadDataView65_1lng = 0
        Else
            ' Int64 allows values beyond the Integer range. A non-numeric string in the column
            ' still makes the conversion throw.
            ReadDataView65_1lng = CType(DataView65_1.Item(rn).Item(itm), Int64)
        End If
    End Function

    '// Layer19の項目初期化
    Private Sub Layer19Clear()
        ' Sets every field that PushTable19 copies to an empty string, which is the same result
        ' ReadDataView19 gives for null columns. A field added to PushTable19 should be added here
        ' too, or it will keep stale data when no row matches.
        With Layer19
            .Director = ""
            .Numb = ""
            .PassesYear = ""
            .PassesMonth = ""
            .PassesDay = ""
            .Applicant = ""
            .Applicant2 = ""
            .BondNumber = ""
            .BondDateYear = ""
            .BondDateMonth = ""
            .BondDateDay = ""
            .BonderName = ""
            .BondNote = ""
        End With
    End Sub

    '// Layer65の項目初期化
    Private Sub Layer65Clear()
        ' Covers exactly the fields that PushTable65 assigns, each reset to the empty string that
        ' ReadDataView65 returns for a null.
        With Layer65
            .OwnerKana = ""
            .OwnerName = ""
            .OwnerMail = ""
            .OwnerAddress1 = ""
            .OwnerAddress2 = ""
            .OwnerTel = ""
            .RepreQuolification = ""      '建築士代表者資格
            .RepreRegist1 = ""       '建築士代表者登録
            .RepreNum1 = ""             '建築士代表者登録
            .RepreName = ""
            .RepreOffice = ""
            .RepreRegist2 = ""
            .RepreNum2 = ""
            .RepreOfficeName = "" '建築士代表者事務所名
            .RepreMail = ""             '建築士代表者郵便番号
            .RepreAddress1 = ""     '建築士代表者所在地
            .RepreAddress2 = ""     '建築士代表者所在地
            .RepreTel = ""               '建築士代表者電話番号
            .Designer1Quolification = "" '設計者1資格級
            .Designer1Regist1 = "" '設計者1資格都道府県
            .Designer1Num1 = ""     '設計者1資格登録番号
            .Designer1Name = ""     '設計者1氏名
            .Designer1Office = "" '設計者1所属事務所資格級
            .Designer1Regist2 = ""
            .Designer1Num2 = ""     '設計者1所属事務所資格番号
            .Designer1OfficeName = "" '設計者1所属事務所名
            .Designer1Mail = ""     '設計者1所属事務所郵便番号
            .Designer1Address1 = "" '設計者1所属事務所所在地
            .Designer1Address2 = "" '設計者1所属事務所所在地
            .Designer1Tel = ""       '設計者1所属事務所電話番号
            .Designer1Books = ""   '設計者1工大蔵書
            .Designer2Quolification = "" '設計者2資格級
            .Designer2Regist1 = "" '設計者2資格都道府県
            .Designer2Num1 = ""     '設計者2資格登録番号
            .Designer2Name = ""     '設計者2氏名
            .Designer2Office = "" '設計者2所属事務所資格級
            .Designer2Regist2 = ""
            .Designer2Num2 = ""     '設計者2所属事務所資格番号
            .Designer2OfficeName = "" '設計者2所属事務所名
            .Designer2Mail = ""     '設計者2所属事務所郵便番号
            .Designer2Address1 = "" '設計者2所属事務所所在地
            .Designer2Address2 = "" '設計者2所属事務所所在地
            .Designer2Tel = ""       '設計者2所属事務所電話番号
            .Designer2Books = ""   '設計者2工大蔵書
            .Designer3Quolification = "" '設計者3資格級
            .Designer3Regist1 = "" '設計者3資格都道府県
            .Designer3Num1 = ""     '設計者3資格登録番号
            .Designer3Name = ""     '設計者3氏名
            .Designer3Office = "" '設計者3所属事務所資格級
            .Designer3Regist2 = ""
            .Designer3Num2 = ""     '設計者3所属事務所資格番号
            .Designer3OfficeName = "" '設計者3所属事務所名
            .Designer3Mail = ""     '設計者3所属事務所郵便番号
            .Designer3Address1 = "" '設計者3所属事務所所在地
            .Designer3Address2 = "" '設計者3所属事務所所在地
            .Designer3Tel = ""       '設計者3所属事務所電話番号
            .Designer3Books = ""   '設計者3工大蔵書
            .Designer4Quolification = "" '設計者4資格級
            .Designer4Regist1 = "" '設計者4資格都道府県
            .Designer4Num1 = ""     '設計者4資格登録番号
            .Designer4Name = ""     '設計者4氏名
            .Designer4Office = "" '設計者4所属事務所資格級
            .Designer4Regist2 = ""
            .Designer4Num2 = ""     '設計者4所属事務所資格番号
            .Designer4OfficeName = "" '設計者4所属事務所名
            .Designer4Mail = ""     '設計者4所属事務所郵便番号
            .Designer4Address1 = "" '設計者4所属事務所所在地
            .Designer4Address2 = "" '設計者4所属事務所所在地
            .Designer4Tel = ""       '設計者4所属事務所電話番号
            .Designer4Books = ""   '設計者4工大蔵書
        End With
    End Sub
    Private Sub Layer65_1Clear() '// Layer65_1の項目初期化
        ' String fields become empty and the numeric fields (ElevatorNumber, ElevatorLoad,
        ' ElevatorCapacity, ElevatorSpeed) become 0. These are the defaults the three DataView65_1
        ' readers return for null.
        With Layer65_1
            .ConstName = ""         '施主名称　ConstName
            .ConstRegist = ""       '施主資格登録　ConstRegist
            .ConstNum = ""             '施主資格登録番号　ConstNum
            .ConstOfficeName = "" '施主事務所名　ConstOfficeName
            .ConstMail = ""           '施主郵便番号　ConstMail
            .ConstAddress1 = ""   '施主住所　ConstAddress1
            .ConstAddress2 = ""   '施主その他住所　ConstAddress2
            .ConstTel = ""             '施主電話番号　ConstTel
            .InstallationAddress1 = "" '主たる所在地　InstallationAddress1
            .InstallationAddress2 = "" '主たる所在地　InstallationAddress2
            .InstallationKana = "" '管理組合等名称　InstallationKana
            .InstallationName = "" '管理組合等名称　InstallationName
            .InstallationUse = "" '用途　InstallationUse
            .ElevatorNumber = 0 'ElevatorNumber
            .ElevatorKind = ""     '種別　ElevatorKind
            .ElevatorUse = ""       '種類　ElevatorUse
            .ElevatorLoad = 0  '積載量　ElevatorLoad
            .ElevatorCapacity = 0 '定員　ElevatorCapacity
            .ElevatorSpeed = 0 '速度　ElevatorSpeed
            .ElevatorOther = ""   'その他　ElevatorOther
            .StartDateYear = ""   '着工予定年　StartDateYear
            .StartDateMonth = "" '着工予定月　StartDateMonth
            .StartDateDay = ""     '着工予定日　StartDateDay
            .CompletDateYear = "" '竣工予定年　CompletDateYear
            .CompletDateMonth = "" '竣工予定月　CompletDateMonth
            .CompletDateDay = "" '竣工予定日　CompletDateDay
            .SpecDate01Num = ""   '主要工程01　SpecDate01Num
            .SpecDate01Year = "" '主要工程01　SpecDate01Year
            .SpecDate01Month = "" '主要工程01　SpecDate01Month
            .SpecDate01Day = ""   '主要工程01　SpecDate01Day
            .SpecDate01Name = "" '主要工程01　SpecDate01Name
            .SpecDate02Num = ""   '主要工程02　SpecDate02Num
            .SpecDate02Year = "" '主要工程02　SpecDate02Year
            .SpecDate02Month = "" '主要工程02　SpecDate02Month
            .SpecDate02Day = ""   '主要工程02　SpecDate02Day
            .SpecDate02Name = "" '主要工程02　SpecDate02Name
            .Note = ""                     '特記事項　Note
        End With
    End Sub

#End Region
#Region "範囲選択メニューのボタン"
    ''' <summary>
    ''' Makes the range menu behave like a single choice: at most one of the seven items is checked
    ''' after the call.
    ''' </summary>
    Private Sub SetMenuItem(ByVal n As Integer)
        ' All seven items are unchecked first, so whichever item was checked before is cleared
        ' without being tracked.
        MenuItem1.Checked = False
        MenuItem2.Checked = False
        MenuItem3.Checked = False
        MenuItem4.Checked = False
        MenuItem5.Checked = False
        MenuItem6.Checked = False
        MenuItem7.Checked = False
        ' For n = 3, every item is unchecked and then MenuItem3 alone is checked. Any n outside 1
        ' to 7 matches no Case, which leaves every item unchecked.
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

#End Region

End Class
