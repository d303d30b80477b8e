Imports System.Drawing.Printing

Partial Public Class PrintForm01
    Inherits System.Windows.Forms.Form

    '第一面
    Private Sub PrintLayer1(ByVal e As PrintPageEventArgs)
        ' With PageUnit in millimetres, this pen is 0.1 mm wide.
        Dim pen As New Pen(Color.Black, 0.1F)
        Dim x As Single

        e.Graphics.Clear(Color.White)
        ' The fixed wording of the form uses size 9, while the entered values further down use the
        ' user's PrintFontSize and PrintFontBold.
        DrawStr(e, "第二号様式（第一条の三、第二条、第三条、第三条の三関係）（Ａ４）", posx, posy, 9, 1)
        DrawPositionStr(e, "確認申請書（建築物）", posx, posy + 33, xmax, 16, 1)
        DrawPositionStr(e, "（第一面）", posx, posy + 45.5F, xmax, 9, 1)
        DrawStr(e, "建築基準法第６条第１項又は第６条の２第１項の規定による確認を申請します。この申請書", posx + 3.4F, posy + 60, 9, 1)
        DrawStr(e, "及び添付図書に記載の事項は、事実に相違ありません。", posx, posy + 65, 9, 1)
        DrawStr(e, "建築主事又は指定確認検査機関", posx + 3.4F, posy + 75, 9, 1)
        DrawStr(e, "様", posx + 98.8F, posy + 75, 9, 1)
        DrawStr(e, "平成　　年　　月　　日", posx + 100, posy + 85, 9, 1)
        DrawStr(e, "申請者氏名", posx + 10.5F, posy + 100, 9, 1)
        DrawStr(e, "印", posx + 138.5F, posy + 100, 9, 1)
        DrawStr(e, "設計者氏名", posx + 10.5F, posy + 115, 9, 1)
        DrawStr(e, "印", posx + 138.5F, posy + 115, 9, 1)

        '※欄
        e.Graphics.DrawRectangle(pen, posx, posy + 135, xmax, 70)
        ' The ※ box is 156 by 70 mm, running from posy + 135 to posy + 205. These two rules
        ' separate the 手数料 area above 160 and an 8 mm label band from 160 to 168.
        e.Graphics.DrawLine(pen, posx, posy + 160, posx + xmax, posy + 160)
        e.Graphics.DrawLine(pen, posx, posy + 168, posx + xmax, posy + 168)
        ' Rules at 39, 78 and 117 mm split the lower part into four columns of 39 mm each (156 −
        ' 117 = 39 for the last). Each label below sits 2.5 mm inside its column, for example 78 +
        ' 2.5 = 80.5.
        For Each x In New Single() {39, 78, 117}
            e.Graphics.DrawLine(pen, posx + x, posy + 160, posx + x, posy + 205)
        Next
        DrawStr(e, "※手数料欄", posx + 2.5F, posy + 136, 9, 1)
        DrawStr(e, "※受付欄", posx + 2.5F, posy + 162, 9, 1)
        DrawStr(e, "※消防関係同意欄", posx + 41.5F, posy + 162, 9, 1)
        DrawStr(e, "※決裁欄", posx + 80.5F, posy + 162, 9, 1)
        DrawStr(e, "※確認番号欄", posx + 119.5F, posy + 162, 9, 1)

        DrawStr(e, Layer1.Director, posx + 52, posy + 75, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer1.PassesYear, posx + 107.5F, posy + 85, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer1.PassesMonth, posx + 118, posy + 85, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer1.PassesDay, posx + 128.5F, posy + 85, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer1.Applicant, posx + 35, posy + 100, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer1.Applicant2, posx + 35, posy + 105, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer1.Designer, posx + 35, posy + 115, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer1.Designer2, posx + 35, posy + 120, PrintFontSize, PrintFontBold)
        pen.Dispose()
    End Sub

    '第二面（建築主等の概要）: sheet 1 and 2 from Table2, 3 from Table2-1, 4 from Table2-2
    Private Sub PrintLayer2(ByVal e As PrintPageEventArgs, ByVal sheet As Integer)
        ' Each sheet is one printed page. Rows are collected first and then laid out by PrintRows,
        ' so the order of the Add calls is the order on paper.
        Dim r As New List(Of String())
        Select Case sheet
            Case 1
                r.Add({"【1.建築主】", ""})
                r.Add({"【ｲ.氏名のフリガナ】", Layer2.OwnerKana})
                r.Add({"【ﾛ.氏名】", Layer2.OwnerName})
                r.Add({"【ﾊ.郵便番号】", Layer2.OwnerMail})
                r.Add({"【ﾆ.住所】", Layer2.OwnerAddress1 & Layer2.OwnerAddress2})
                r.Add({"【ﾎ.電話番号】", Layer2.OwnerTel})
                r.Add({"【2.代理者】", ""})
                ' The representative is given an empty books label, so no ﾄ row is added for them.
                AddKenchikushi(r, "", Layer2.RepreQuolification, Layer2.RepreRegist1, Layer2.RepreNum1, Layer2.RepreName, Layer2.RepreOffice, Layer2.RepreRegist2, Layer2.RepreNum2, Layer2.RepreOfficeName, Layer2.RepreMail, Layer2.RepreAddress1 & Layer2.RepreAddress2, Layer2.RepreTel, "", "")
                r.Add({"【3.設計者】", ""})
                AddKenchikushi(r, "(代表となる設計者)", Layer2.Designer1Quolification, Layer2.Designer1Regist1, Layer2.Designer1Num1, Layer2.Designer1Name, Layer2.Designer1Office, Layer2.Designer1Regist2, Layer2.Designer1Num2, Layer2.Designer1OfficeName, Layer2.Designer1Mail, Layer2.Designer1Address1 & Layer2.Designer1Address2, Layer2.Designer1Tel, "【ﾄ.作成又は確認した設計図書】", Layer2.Designer1Books)
                AddKenchikushi(r, "(その他の設計者)", Layer2.Designer2Quolification, Layer2.Designer2Regist1, Layer2.Designer2Num1, Layer2.Designer2Name, Layer2.Designer2Office, Layer2.Designer2Regist2, Layer2.Designer2Num2, Layer2.Designer2OfficeName, Layer2.Designer2Mail, Layer2.Designer2Address1 & Layer2.Designer2Address2, Layer2.Designer2Tel, "【ﾄ.作成又は確認した設計図書】", Layer2.Designer2Books)
                ' An empty title continues the block opened by the previous call, so designers 2
                ' and 3 appear under one (その他の設計者) heading.
                AddKenchikushi(r, "", Layer2.Designer3Quolification, Layer2.Designer3Regist1, Layer2.Designer3Num1, Layer2.Designer3Name, Layer2.Designer3Office, Layer2.Designer3Regist2, Layer2.Designer3Num2, Layer2.Designer3OfficeName, Layer2.Designer3Mail, Layer2.Designer3Address1 & Layer2.Designer3Address2, Layer2.Designer3Tel, "【ﾄ.作成又は確認した設計図書】", Layer2.Designer3Books)
            Case 2
                AddKenchikushi(r, "(その他の設計者)", Layer2.Designer4Quolification, Layer2.Designer4Regist1, Layer2.Designer4Num1, Layer2.Designer4Name, Layer2.Designer4Office, Layer2.Designer4Regist2, Layer2.Designer4Num2, Layer2.Designer4OfficeName, Layer2.Designer4Mail, Layer2.Designer4Address1 & Layer2.Designer4Address2, Layer2.Designer4Tel, "【ﾄ.作成又は確認した設計図書】", Layer2.Designer4Books)
                r.Add({"(構造設計一級建築士又は設備設計一級建築士である旨の表示をした者)", ""})
                r.Add({"上記の設計者のうち、", ""})
                ' Designers 5 and 6 pass one name each and 7 and 8 pass three each. AddHyoji adds
                ' a check-box line plus two rows per name, whether or not the box is ticked.
                AddHyoji(r, Layer2.Designer5sw, "建築士法第20条の２第１項", "構造", {Layer2.Designer5Name}, {Layer2.Designer5Quolification})
                AddHyoji(r, Layer2.Designer6sw, "建築士法第20条の２第３項", "構造", {Layer2.Designer6Name}, {Layer2.Designer6Quolification})
                AddHyoji(r, Layer2.Designer7sw, "建築士法第20条の３第１項", "設備", {Layer2.Designer7Name1, Layer2.Designer7Name2, Layer2.Designer7Name3}, {Layer2.Designer7Quolification1, Layer2.Designer7Quolification2, Layer2.Designer7Quolification3})
                AddHyoji(r, Layer2.Designer8sw, "建築士法第20条の３第３項", "設備", {Layer2.Designer8Name1, Layer2.Designer8Name2, Layer2.Designer8Name3}, {Layer2.Designer8Quolification1, Layer2.Designer8Quolification2, Layer2.Designer8Quolification3})
            Case 3
                r.Add({"【4.建築設備の設計に関し意見を聴いた者】", ""})
                AddSetsubi(r, "(代表となる建築設備の設計に関し意見を聴いた者)", Layer2_1.Equip1Name, Layer2_1.Equip1OfficeName, Layer2_1.Equip1Mail, Layer2_1.Equip1Address1 & Layer2_1.Equip1Address2, Layer2_1.Equip1Tel, Layer2_1.Equip1Num, Layer2_1.Equip1Books)
                AddSetsubi(r, "(その他の建築設備の設計に関し意見を聴いた者)", Layer2_1.Equip2Name, Layer2_1.Equip2OfficeName, Layer2_1.Equip2Mail, Layer2_1.Equip2Address1 & Layer2_1.Equip2Address2, Layer2_1.Equip2Tel, Layer2_1.Equip2Num, Layer2_1.Equip2Books)
                AddSetsubi(r, "", Layer2_1.Equip3Name, Layer2_1.Equip3OfficeName, Layer2_1.Equip3Mail, Layer2_1.Equip3Address1 & Layer2_1.Equip3Address2, Layer2_1.Equip3Tel, Layer2_1.Equip3Num, Layer2_1.Equip3Books)
                AddSetsubi(r, "", Layer2_1.Equip4Name, Layer2_1.Equip4OfficeName, Layer2_1.Equip4Mail, Layer2_1.Equip4Address1 & Layer2_1.Equip4Address2, Layer2_1.Equip4Tel, Layer2_1.Equip4Num, Layer2_1.Equip4Books)
                r.Add({"【5.工事監理者】", ""})
                AddKenchikushi(r, "(代表となる工事監理者)", Layer2_1.Super1Quolification, Layer2_1.Super1Regist1, Layer2_1.Super1Num1, Layer2_1.Super1Name, Layer2_1.Super1Office, Layer2_1.Super1Regist2, Layer2_1.Super1Num2, Layer2_1.Super1OfficeName, Layer2_1.Super1Mail, Layer2_1.Super1Address1 & Layer2_1.Super1Address2, Layer2_1.Super1Tel, "【ﾄ.工事と照合する設計図書】", Layer2_1.Super1Books)
                AddKenchikushi(r, "(その他の工事監理者)", Layer2_1.Super2Quolification, Layer2_1.Super2Regist1, Layer2_1.Super2Num1, Layer2_1.Super2Name, Layer2_1.Super2Office, Layer2_1.Super2Regist2, Layer2_1.Super2Num2, Layer2_1.Super2OfficeName, Layer2_1.Super2Mail, Layer2_1.Super2Address1 & Layer2_1.Super2Address2, Layer2_1.Super2Tel, "【ﾄ.工事と照合する設計図書】", Layer2_1.Super2Books)
            Case 4
                AddKenchikushi(r, "(その他の工事監理者)", Layer2_2.Super3Quolification, Layer2_2.Super3Regist1, Layer2_2.Super3Num1, Layer2_2.Super3Name, Layer2_2.Super3Office, Layer2_2.Super3Regist2, Layer2_2.Super3Num2, Layer2_2.Super3OfficeName, Layer2_2.Super3Mail, Layer2_2.Super3Address1 & Layer2_2.Super3Address2, Layer2_2.Super3Tel, "【ﾄ.工事と照合する設計図書】", Layer2_2.Super3Books)
                AddKenchikushi(r, "", Layer2_2.Super4Quolification, Layer2_2.Super4Regist1, Layer2_2.Super4Num1, Layer2_2.Super4Name, Layer2_2.Super4Office, Layer2_2.Super4Regist2, Layer2_2.Super4Num2, Layer2_2.Super4OfficeName, Layer2_2.Super4Mail, Layer2_2.Super4Address1 & Layer2_2.Super4Address2, Layer2_2.Super4Tel, "【ﾄ.工事と照合する設計図書】", Layer2_2.Super4Books)
                r.Add({"【6.工事施工者】", ""})
                r.Add({"【ｲ.氏名】", Layer2_2.ConstName})
                ' The 営業所名 item carries the licence text; the office name follows on an unlabelled
                ' row.
                r.Add({"【ﾛ.営業所名】", "建設業の許可（" & Layer2_2.ConstRegist & "）第 " & Layer2_2.ConstNum & " 号"})
                r.Add({"", Layer2_2.ConstOfficeName})
                r.Add({"【ﾊ.郵便番号】", Layer2_2.ConstMail})
                r.Add({"【ﾆ.所在地】", Layer2_2.ConstAddress1 & Layer2_2.ConstAddress2})
                r.Add({"【ﾎ.電話番号】", Layer2_2.ConstTel})
                r.Add({"【7.備考】", Layer2_2.Note})
        End Select
        PrintRows(e, "（第二面）", r)
    End Sub

    '第三面（建築物及びその敷地に関する事項）
    Private Sub PrintLayer3(ByVal e As PrintPageEventArgs, ByVal sheet As Integer)
        Dim r As New List(Of String())
        ' Layer3 is a structure, so L is a copy; it only shortens the lines below.
        Dim L As HousingTBL3 = Layer3
        Select Case sheet
            Case 1
                r.Add({"【1.地名地番】", L.Address0101 & L.Address0102})
                r.Add({"【2.住居表示】", L.Address0201 & L.Address0202})
                ' Choose picks by the stored 1-based index. An index of 0 or one beyond the list
                ' gives Nothing, which CStr turns into an empty string, so an unselected item
                ' prints blank.
                r.Add({"【3.都市計画区域及び準都市計画区域の内外の別等】", CStr(Choose(L.CityPlan, "都市計画区域内", "都市計画区域内（市街化区域）", "都市計画区域内（市街化調整区域）", "都市計画区域内（区域区分非設定）", "準都市計画区域内", "都市計画区域及び準都市計画区域外"))})
                ' The fourth choice is the name entered for it rather than fixed text.
                r.Add({"【4.防火地域等】", CStr(Choose(L.Fire, "防火地域", "準防火地域", "指定なし", L.Fire4Name))})
                r.Add({"【5.その他の区域、地域、地区又は街区】", L.OtherAddress})
                r.Add({"【6.道路】", ""})
                r.Add({"【ｲ.幅員】", NumStr(L.LoadWidth, 0, " ｍ")})
                r.Add({"【ﾛ.敷地と接している部分の長さ】", NumStr(L.LoadLength, 0, " ｍ")})
                r.Add({"【7.敷地面積】", ""})
                ' Cols writes one pair of parentheses per part, four here, each empty when that
                ' part is 0, and then the unit once.
                r.Add({"【ｲ.敷地面積】", "（1）" & Cols(1, " ㎡", L.SiteArea0101, L.SiteArea0102, L.SiteArea0103, L.SiteArea0104)})
                r.Add({"", "（2）" & Cols(1, " ㎡", L.SiteArea0201, L.SiteArea0202, L.SiteArea0203, L.SiteArea0204)})
                r.Add({"【ﾛ.用途地域等】", "（" & L.SiteAreaUse01 & "）（" & L.SiteAreaUse02 & "）（" & L.SiteAreaUse03 & "）（" & L.SiteAreaUse04 & "）"})
                r.Add({"【ﾊ.建築基準法第５２条第１項及び第２項の規定による建築物の容積率】", Cols(2, " ％", L.SiteAreaCapacity1, L.SiteAreaCapacity2, L.SiteAreaCapacity3, L.SiteAreaCapacity4)})
                r.Add({"【ﾆ.建築基準法第５３条第１項の規定による建築物の建ぺい率】", Cols(3, " ％", L.SiteAreaRatio1, L.SiteAreaRatio2, L.SiteAreaRatio3, L.SiteAreaRatio4)})
                ' Each total is computed here as the sum of the four parts of its row.
                r.Add({"【ﾎ.敷地面積の合計】", "（1）" & NumStr(L.SiteArea0101 + L.SiteArea0102 + L.SiteArea0103 + L.SiteArea0104, 1, " ㎡") & "　（2）" & NumStr(L.SiteArea0201 + L.SiteArea0202 + L.SiteArea0203 + L.SiteArea0204, 1, " ㎡")})
                ' The NumericFmt index follows the kind of value: 0 for lengths in m, cm and mm, 1
                ' for areas, 2 for capacity and 3 for coverage ratios.
                r.Add({"【ﾍ.敷地に建築可能な延べ面積を敷地面積で除した数値】", NumStr(L.SiteAreaCapacity, 2, " ％")})
                r.Add({"【ﾄ.敷地に建築可能な建築面積を敷地面積で除した数値】", NumStr(L.SiteAreaRatio, 3, " ％")})
                r.Add({"【ﾁ.備考】", L.SiteAreaNote})
                r.Add({"【8.主要用途】", "（区分 " & L.MainUseClass & "）" & L.MainUseName})
                r.Add({"【9.工事種別】", ConstClassName(L.ConstClass)})
                r.Add({"【10.建築面積】", "（申請部分）（申請以外の部分）（合計）"})
                ' The total column is computed as 申請部分 + 申請以外の部分, the same way for every area row.
                r.Add({"【ｲ.建築面積】", Cols(1, " ㎡", L.ConstAreaArea1, L.ConstAreaArea2, L.ConstAreaArea1 + L.ConstAreaArea2)})
            Case 2
                r.Add({"【11.延べ面積】", "（申請部分）（申請以外の部分）（合計）"})
                r.Add({"【ｲ.建築物全体】", Cols(1, " ㎡", L.TotalAreaAll1, L.TotalAreaAll2, L.TotalAreaAll1 + L.TotalAreaAll2)})
                r.Add({"【ﾛ.地階の住宅の部分】", Cols(1, " ㎡", L.TotalAreaUnder1, L.TotalAreaUnder2, L.TotalAreaUnder1 + L.TotalAreaUnder2)})
                r.Add({"【ﾊ.共同住宅の共用の廊下等の部分】", Cols(1, " ㎡", L.TotalAreaCommon1, L.TotalAreaCommon2, L.TotalAreaCommon1 + L.TotalAreaCommon2)})
                r.Add({"【ﾆ.自動車車庫等の部分】", Cols(1, " ㎡", L.TotalAreaGarage1, L.TotalAreaGarage2, L.TotalAreaGarage1 + L.TotalAreaGarage2)})
                r.Add({"【ﾎ.住宅の部分】", Cols(1, " ㎡", L.TotalAreaResidence1, L.TotalAreaResidence2, L.TotalAreaResidence1 + L.TotalAreaResidence2)})
                r.Add({"【12.建築物の数】", ""})
                r.Add({"【ｲ.申請に係る建築物の数】", NumStr(L.BuildingNumb, 0, " 棟")})
                r.Add({"【ﾛ.同一敷地内の他の建築物の数】", NumStr(L.BuildingOther, 0, " 棟")})
                r.Add({"【13.建築物の高さ等】", "（申請に係る建築物）（他の建築物）"})
                r.Add({"【ｲ.最高の高さ】", Cols(0, " ｍ", L.BuildingHeight1, L.BuildingHeight2)})
                ' Cols with k = -1 prints the floor counts as plain numbers, so 2 and 0 give
                ' （2）（）.
                r.Add({"【ﾛ.階数】", "地上 " & Cols(-1, "", L.BuildingLayer0101, L.BuildingLayer0102) & "　地下 " & Cols(-1, "", L.BuildingLayer0201, L.BuildingLayer0202)})
                r.Add({"【ﾊ.構造】", L.BuildingStructure1 & "　一部 " & L.BuildingStructure2})
                r.Add({"【ﾆ.建築基準法第５６条第７項の規定による特例の適用の有無】", CStr(Choose(L.SpecialCase, "有", "無"))})
                r.Add({"【ﾎ.適用があるときは、特例の区分】", CStr(Choose(L.SpecialCaseClass, "道路高さ制限不適用", "隣地高さ制限不適用", "北側高さ制限不適用"))})
                r.Add({"【14.許可・認定等】", L.Permission})
                r.Add({"", L.Permission2})
                ' Hizuke inserts the parts as stored, so the 平成 年 月 日 frame prints even when
                ' nothing is entered.
                r.Add({"【15.工事着手予定年月日】", Hizuke(L.StartDateYear, L.StartDateMonth, L.StartDateDay)})
                r.Add({"【16.工事完了予定年月日】", Hizuke(L.CompletDateYear, L.CompletDateMonth, L.CompletDateDay)})
                r.Add({"【17.特定工程工事終了予定年月日】", ""})
                r.Add({"（第 " & L.SpecDate01Num & " 回）", Hizuke(L.SpecDate01Year, L.SpecDate01Month, L.SpecDate01Day) & "（" & L.SpecDate01Name & "）"})
                r.Add({"（第 " & L.SpecDate02Num & " 回）", Hizuke(L.SpecDate02Year, L.SpecDate02Month, L.SpecDate02Day) & "（" & L.SpecDate02Name & "）"})
                r.Add({"（第 " & L.SpecDate03Num & " 回）", Hizuke(L.SpecDate03Year, L.SpecDate03Month, L.SpecDate03Day) & "（" & L.SpecDate03Name & "）"})
                r.Add({"【18.その他必要な事項】", L.Other})
                r.Add({"【19.備考】", L.Note})
        End Select
        PrintRows(e, "（第三面）", r)
    End Sub

    '第四面（建築物別概要）
    Private Sub PrintLayer4(ByVal e As PrintPageEventArgs)
        Dim r As New List(Of String())
        Dim L As HousingTBL4 = Layer4
        ' k = -1 uses CStr with no format, so 1 gives 1 棟.
        r.Add({"【1.番号】", NumStr(L.Number, -1, " 棟")})
        r.Add({"【2.用途】", "（区分 " & L.UseClass1 & "）" & L.UseName1})
        r.Add({"", "（区分 " & L.UseClass2 & "）" & L.UseName2})
        r.Add({"", "（区分 " & L.UseClass3 & "）" & L.UseName3})
        r.Add({"", "（区分 " & L.UseClass4 & "）" & L.UseName4})
        r.Add({"", "（区分 " & L.UseClass5 & "）" & L.UseName5})
        r.Add({"【3.工事種別】", ConstClassName(L.ConstClass)})
        r.Add({"【4.構造】", L.Structure1 & "　一部 " & L.Structure2})
        r.Add({"【5.耐火建築物】", L.FireResist})
        r.Add({"【6.階数】", ""})
        r.Add({"【ｲ.地階を除く階数】", NumStr(L.LayerNumb1, -1, " 階")})
        r.Add({"【ﾛ.地階の階数】", NumStr(L.LayerNumb2, -1, " 階")})
        r.Add({"【ﾊ.昇降機塔等の階の数】", NumStr(L.LayerNumb3, -1, " 階")})
        r.Add({"【ﾆ.地階の倉庫等の階の数】", NumStr(L.LayerNumb4, -1, " 階")})
        r.Add({"【7.高さ】", ""})
        r.Add({"【ｲ.最高の高さ】", NumStr(L.HeightMax, 0, " ｍ")})
        r.Add({"【ﾛ.最高の軒の高さ】", NumStr(L.HeightEavesMax, 0, " ｍ")})
        r.Add({"【8.建築設備の種類】", L.EquipmentKind1})
        r.Add({"", L.EquipmentKind2})
        r.Add({"【9.確認の特例】", ""})
        r.Add({"【ｲ.建築基準法第６条の３第１項の規定による確認の特例の適用の有無】", CStr(Choose(L.CheckExistence, "有", "無"))})
        r.Add({"【ﾛ.適用があるときは、建築基準法施行令第10条各号に掲げる建築物の区分】", "第 " & L.CheckExistenceClass & " 号"})
        r.Add({"【ﾊ.建築基準法施行令第10条第１号又は第２号に掲げる建築物に該当するときは、当該認定型式の認定番号】", L.CheckExistenceNum1})
        r.Add({"【ﾆ.建築基準法第６８条の２０第１項に掲げる認証型式部材等に該当するときは、当該認証番号】", L.CheckExistenceNum2})
        r.Add({"【10.床面積】", "（申請部分）（申請以外の部分）（合計）"})
        ' Ten floor rows are offered. AddYukamenseki drops any whose floor and both areas are 0,
        ' so only entered floors print.
        AddYukamenseki(r, L.FloorArea0101, L.FloorArea0102, L.FloorArea0103)
        AddYukamenseki(r, L.FloorArea0201, L.FloorArea0202, L.FloorArea0203)
        AddYukamenseki(r, L.FloorArea0301, L.FloorArea0302, L.FloorArea0303)
        AddYukamenseki(r, L.FloorArea0401, L.FloorArea0402, L.FloorArea0403)
        AddYukamenseki(r, L.FloorArea0501, L.FloorArea0502, L.FloorArea0503)
        AddYukamenseki(r, L.FloorArea0601, L.FloorArea0602, L.FloorArea0603)
        AddYukamenseki(r, L.FloorArea0701, L.FloorArea0702, L.FloorArea0703)
        AddYukamenseki(r, L.FloorArea0801, L.FloorArea0802, L.FloorArea0803)
        AddYukamenseki(r, L.FloorArea0901, L.FloorArea0902, L.FloorArea0903)
        AddYukamenseki(r, L.FloorArea1001, L.FloorArea1002, L.FloorArea1003)
        r.Add({"【11.屋根】", L.Roof})
        r.Add({"【12.外壁】", L.Wall})
        r.Add({"【13.軒裏】", L.Eaves})
        r.Add({"【14.居室の床の高さ】", NumStr(L.FloorHeight, 0, " mm")})
        r.Add({"【15.便所の種類】", L.RestRoom})
        r.Add({"【16.その他必要な事項】", L.Other})
        r.Add({"【17.備考】", L.Note})
        PrintRows(e, "（第四面）", r)
    End Sub

    '第五面（階別概要）
    Private Sub PrintLayer5(ByVal e As PrintPageEventArgs)
        Dim r As New List(Of String())
        Dim L As HousingTBL5 = Layer5
        ' Numb and Floor are the keys PrintPage filtered on. Floor goes through CStr rather than
        ' NumStr, so a floor of 0 still prints.
        r.Add({"【1.番号】", NumStr(L.Numb, -1, " 棟")})
        r.Add({"【2.階】", CStr(L.Floor) & " 階"})
        r.Add({"【3.柱の小径】", NumStr(L.Diameter, 0, " cm")})
        r.Add({"【4.横架材間の垂直距離】", NumStr(L.Vdistance, 0, " ｍ")})
        r.Add({"【5.階の高さ】", NumStr(L.FloorHeight, 0, " ｍ")})
        r.Add({"【6.天井の高さ】", NumStr(L.CeilingHeight, 0, " ｍ")})
        r.Add({"【7.用途別床面積】", "（用途の区分）（具体的な用途の名称）（床面積）"})
        ' Cols with a single value gives one （area） column followed by ㎡.
        r.Add({"【ｲ.】", "（" & L.UseClass1 & "）（" & L.UseName1 & "）" & Cols(1, " ㎡", L.UseArea1)})
        r.Add({"【ﾛ.】", "（" & L.UseClass2 & "）（" & L.UseName2 & "）" & Cols(1, " ㎡", L.UseArea2)})
        r.Add({"【ﾊ.】", "（" & L.UseClass3 & "）（" & L.UseName3 & "）" & Cols(1, " ㎡", L.UseArea3)})
        r.Add({"【ﾆ.】", "（" & L.UseClass4 & "）（" & L.UseName4 & "）" & Cols(1, " ㎡", L.UseArea4)})
        r.Add({"【ﾎ.】", "（" & L.UseClass5 & "）（" & L.UseName5 & "）" & Cols(1, " ㎡", L.UseArea5)})
        r.Add({"【ﾍ.】", "（" & L.UseClass6 & "）（" & L.UseName6 & "）" & Cols(1, " ㎡", L.UseArea6)})
        r.Add({"【8.その他必要な事項】", L.Other})
        r.Add({"【9.備考】", L.Note})
        PrintRows(e, "（第五面）", r)
    End Sub

    ''' <summary>
    ''' Draws a 面 as rows 4.8 mm apart under its title: r(i)(0) is the item and r(i)(1) the entered
    ''' value. An item 【n.…】 opens a section under a rule, an item in parentheses a block; the
    ''' value of an item longer than 16 characters goes on the next row.
    ''' </summary>
    Private Sub PrintRows(ByVal e As PrintPageEventArgs, ByVal title As String, ByVal r As List(Of String()))
        ' Rows start 9 mm below the title, and each row is 4.8 mm high.
        Dim y As Single = posy + 9
        Dim row() As String
        DrawPositionStr(e, title, posx, posy, xmax, 9, 1)
        For Each row In r
            ' "【#*" matches 【 followed by a digit, so numbered items such as 【1.建築主】 get a rule
            ' and start at the margin. Lettered items such as 【ｲ.氏名】 fail this test and fall to
            ' the last branch, 7 mm in. The second pattern matches only an ASCII "(", as used in
            ' block titles; full-width items such as （1階） are also indented 7 mm.
            If row(0) Like "【#*" Then
                DrawKeisen(e, posx, y - 0.3F, 1, xmax)
                DrawStr(e, row(0), posx, y, 9, 1)
            ElseIf row(0) Like "(*" Then
                DrawStr(e, row(0), posx + 3.5F, y, 9, 1)
            Else
                DrawStr(e, row(0), posx + 7, y, 9, 1)
            End If
            ' This keeps a value off the row of a long item. For example, a 20-character item with
            ' a value takes 9.6 mm, and with an empty value only 4.8 mm.
            If Len(row(0)) > 16 And row(1) <> "" Then y = y + 4.8F
            ' Values start 60 mm in and use the user's print font.
            If row(1) <> "" Then DrawStr(e, row(1), posx + 60, y, PrintFontSize, PrintFontBold)
            y = y + 4.8F
        Next
        ' A closing rule under the last row ends the table. Every row of r goes on this one page;
        ' a longer 面 is split by the callers' sheet numbers.
        DrawKeisen(e, posx, y - 0.3F, 1, xmax)
    End Sub

    '建築士の欄（代理者、設計者、工事監理者）
    Private Sub AddKenchikushi(ByVal r As List(Of String()), ByVal title As String, ByVal qualification As String, ByVal regist1 As String, ByVal num1 As String, ByVal name As String, ByVal office As String, ByVal regist2 As String, ByVal num2 As String, ByVal officeName As String, ByVal mail As String, ByVal address As String, ByVal tel As String, ByVal books As String, ByVal booksText As String)
        ' An empty title adds no heading, so this person continues the current block.
        If title <> "" Then r.Add({title, ""})
        ' The fixed 建築士 and 登録 wording surrounds the entered values, so this frame prints even
        ' when every field is empty.
        r.Add({"【ｲ.資格】", "（" & qualification & "）建築士（" & regist1 & "）登録第 " & num1 & " 号"})
        r.Add({"【ﾛ.氏名】", name})
        r.Add({"【ﾊ.建築士事務所名】", "（" & office & "）建築士事務所（" & regist2 & "）知事登録第 " & num2 & " 号"})
        r.Add({"", officeName})
        r.Add({"【ﾆ.郵便番号】", mail})
        r.Add({"【ﾎ.所在地】", address})
        r.Add({"【ﾍ.電話番号】", tel})
        ' The ﾄ row is added only when a books label is passed; its value may still be empty.
        If books <> "" Then r.Add({books, booksText})
    End Sub

    '建築設備の設計に関し意見を聴いた者の欄
    Private Sub AddSetsubi(ByVal r As List(Of String()), ByVal title As String, ByVal name As String, ByVal officeName As String, ByVal mail As String, ByVal address As String, ByVal tel As String, ByVal num As String, ByVal books As String)
        ' Same layout as AddKenchikushi but without the 建築士 wording: an optional heading, then
        ' seven rows, always including the ﾄ row.
        If title <> "" Then r.Add({title, ""})
        r.Add({"【ｲ.氏名】", name})
        r.Add({"【ﾛ.勤務先】", officeName})
        r.Add({"【ﾊ.郵便番号】", mail})
        r.Add({"【ﾆ.所在地】", address})
        r.Add({"【ﾎ.電話番号】", tel})
        r.Add({"【ﾍ.登録番号】", num})
        r.Add({"【ﾄ.意見を聴いた設計図書】", books})
    End Sub

    '構造設計一級建築士・設備設計一級建築士である旨の表示をした者
    Private Sub AddHyoji(ByVal r As List(Of String()), ByVal sw As Integer, ByVal article As String, ByVal kind As String, ByVal names() As String, ByVal numbers() As String)
        Dim i As Integer
        ' sw = 1 ticks the box and any other value leaves it empty. names and numbers are read
        ' with the same index, so numbers must be at least as long as names.
        r.Add({If(sw = 1, "■", "□") & article & "の表示をした者", ""})
        For i = 0 To names.Length - 1
            r.Add({"【ｲ.氏名】", names(i)})
            r.Add({"【ﾛ.資格】", kind & "設計一級建築士交付第 " & numbers(i) & " 号"})
        Next
    End Sub

    '階別の床面積（階、申請部分、申請以外の部分、合計）
    Private Sub AddYukamenseki(ByVal r As List(Of String()), ByVal floor As Integer, ByVal area1 As Double, ByVal area2 As Double)
        ' A floor with all three values 0 counts as an unused line.
        If floor = 0 And area1 = 0 And area2 = 0 Then Exit Sub
        ' The total is area1 + area2. An area of 0 prints as empty parentheses, because NumStr
        ' gives "" for 0; a floor of 2 gives （2階）.
        r.Add({"（" & floor & "階）", Cols(1, " ㎡", area1, area2, area1 + area2)})
    End Sub

    ''' <summary>
    ''' A number formatted with NumericFmt(k), or without decimals when k is -1, followed by the
    ''' unit; 0 counts as not entered and gives "".
    ''' </summary>
    Private Function NumStr(ByVal v As Double, ByVal k As Integer, ByVal unit As String) As String
        ' Because 0 counts as not entered, a real zero also prints blank.
        If v = 0 Then Return ""
        ' k = -1 bypasses NumericFmt, so NumStr(3, -1, " 棟") gives "3 棟".
        If k < 0 Then Return CStr(v) & unit
        Return System.String.Format(NumericFmt(k), v) & unit
    End Function

    '（値）（値）…単位
    Private Function Cols(ByVal k As Integer, ByVal unit As String, ByVal ParamArray v() As Double) As String
        ' Example: Cols(-1, "", 2, 0) gives （2）（）. Zeros leave empty parentheses, so the number of
        ' columns stays the same.
        Dim s As String = ""
        Dim x As Double
        For Each x In v
            s = s & "（" & NumStr(x, k, "") & "）"
        Next
        Return s & unit
    End Function

    Private Function Hizuke(ByVal y As String, ByVal m As String, ByVal d As String) As String
        ' The parts are not checked or converted; they are inserted as the stored strings.
        Return "平成 " & y & " 年 " & m & " 月 " & d & " 日"
    End Function

    '工事種別: bit 6 新築 … bit 0 大規模の模様替
    Private Function ConstClassName(ByVal n As Integer) As String
        Dim names() As String = {"大規模の模様替", "大規模の修繕", "用途変更", "移転", "改築", "増築", "新築"}
        Dim s As String = ""
        Dim i As Integer
        For i = 6 To 0 Step -1
            If ((n >> i) And 1) = 1 Then s = s & names(i) & "　"
        Next
        Return s
    End Function

End Class
