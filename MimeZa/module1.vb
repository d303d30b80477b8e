''' <summary>
''' Holds the program's shared data and its print helpers. Record structures group the members of
''' one form or part of a form, most of them keyed by a HousingID, and one module-level Layer
''' variable holds each record type. Lookup lists hold document titles, prefecture names, use codes
''' and structure kinds. SysLoad reads the settings from the SYSDAT file and SysSave writes them
''' back, both in one fixed member order; when reading fails, SysLoad resets every setting and
''' rewrites the file. PrinterCondition checks for a default printer before printing, and the Draw
''' helpers then put text, rules, boxes, ticks and circles on a PrintPageEventArgs page, with all
''' text going through DrawStringAt.
''' </summary>
Public Module Module1

    ''' <summary>
    ''' One entry per housing item, keyed by ID where the other records use HousingID. In a
    ''' Structure, Dim declares Public members; a new value has its Strings set to Nothing and its
    ''' numbers to 0. No Layer variable of this type is declared below.
    ''' </summary>
    Public Structure HousingNameTBL
        ''' <summary>
        ''' ID is a Long, so it holds values past Integer.MaxValue (2,147,483,647), the same as
        ''' HousingID in every other record here.
        ''' </summary>
        Dim ID As Long
        Dim HousingName As String
        Dim MaxRidgeNum As Integer
        ''' <summary>
        ''' MaxFloorNum0101 to MaxFloorNum1002 are twenty separate Integers, not an array, in the
        ''' same 10 by 2 shape as the module array MaxFloorNum(9, 1). Code that walks them must name
        ''' each member, and member 0302 is the second of the third pair.
        ''' </summary>
        Dim MaxFloorNum0101 As Integer
        Dim MaxFloorNum0102 As Integer
        Dim MaxFloorNum0201 As Integer
        Dim MaxFloorNum0202 As Integer
        Dim MaxFloorNum0301 As Integer
        Dim MaxFloorNum0302 As Integer
        Dim MaxFloorNum0401 As Integer
        Dim MaxFloorNum0402 As Integer
        Dim MaxFloorNum0501 As Integer
        Dim MaxFloorNum0502 As Integer
        Dim MaxFloorNum0601 As Integer
        Dim MaxFloorNum0602 As Integer
        Dim MaxFloorNum0701 As Integer
        Dim MaxFloorNum0702 As Integer
        Dim MaxFloorNum0801 As Integer
        Dim MaxFloorNum0802 As Integer
        Dim MaxFloorNum0901 As Integer
        Dim MaxFloorNum0902 As Integer
        Dim MaxFloorNum1001 As Integer
        Dim MaxFloorNum1002 As Integer
    End Structure

    ''' <summary>
    ''' Header of one form: Director, the Passes date as year, month and day strings, two applicant
    ''' lines and two designer lines. The date parts are text, so this record does not check them as
    ''' a calendar date. HousingTBL16 repeats these nine members and adds a bond block.
    ''' </summary>
    Public Structure HousingTBL1
        Dim HousingID As Long
        Dim Director As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Applicant As String
        Dim Applicant2 As String
        Dim Designer As String
        Dim Designer2 As String
    End Structure

    ''' <summary>
    ''' The seven members of HousingTBL1 without the designer lines. HousingTBL13, HousingTBL64 and
    ''' HousingTBL66 declare the same members in the same order, but each is a distinct type. A
    ''' value of one therefore can't be assigned to another and has to be copied member by member.
    ''' </summary>
    Public Structure HousingTBL11
        Dim HousingID As Long
        Dim Director As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Applicant As String
        Dim Applicant2 As String
    End Structure

    ''' <summary>
    ''' People block of one form with 71 members: HousingID, six owner members, twelve
    ''' representative members, then four designer slots of thirteen members each (the
    ''' representative twelve plus Books). HousingTBL14, HousingTBL65, HousingTBL67 and HousingTBL82
    ''' declare this exact list. HousingTBL2 and HousingTBL21 extend it, and HousingTBL32 and
    ''' HousingTBL42 insert Item after HousingID.
    ''' </summary>
    Public Structure HousingTBL12
        Dim HousingID As Long
        ''' <summary>
        ''' The owner block is Kana, Name, Mail, two address lines and Tel; every record with an
        ''' owner block keeps this order, except HousingTBL21, which has no OwnerTel.
        ''' </summary>
        Dim OwnerKana As String
        Dim OwnerName As String
        Dim OwnerMail As String
        Dim OwnerAddress1 As String
        Dim OwnerAddress2 As String
        Dim OwnerTel As String
        Dim RepreQuolification As String
        Dim RepreRegist1 As String
        Dim RepreNum1 As String
        Dim RepreName As String
        Dim RepreOffice As String
        Dim RepreRegist2 As String
        Dim RepreNum2 As String
        Dim RepreOfficeName As String
        Dim RepreMail As String
        Dim RepreAddress1 As String
        Dim RepreAddress2 As String
        Dim RepreTel As String
        ''' <summary>
        ''' Designer1 to Designer4 are four copies of one thirteen-member group told apart only by
        ''' the digit in the name. A change to one group therefore has to be made to all four, and
        ''' to every record that repeats the block.
        ''' </summary>
        Dim Designer1Quolification As String
        Dim Designer1Regist1 As String
        Dim Designer1Num1 As String
        Dim Designer1Name As String
        Dim Designer1Office As String
        Dim Designer1Regist2 As String
        Dim Designer1Num2 As String
        Dim Designer1OfficeName As String
        Dim Designer1Mail As String
        Dim Designer1Address1 As String
        Dim Designer1Address2 As String
        Dim Designer1Tel As String
        Dim Designer1Books As String
        Dim Designer2Quolification As String
        Dim Designer2Regist1 As String
        Dim Designer2Num1 As String
        Dim Designer2Name As String
        Dim Designer2Office As String
        Dim Designer2Regist2 As String
        Dim Designer2Num2 As String
        Dim Designer2OfficeName As String
        Dim Designer2Mail As String
        Dim Designer2Address1 As String
        Dim Designer2Address2 As String
        Dim Designer2Tel As String
        Dim Designer2Books As String
        Dim Designer3Quolification As String
        Dim Designer3Regist1 As String
        Dim Designer3Num1 As String
        Dim Designer3Name As String
        Dim Designer3Office As String
        Dim Designer3Regist2 As String
        Dim Designer3Num2 As String
        Dim Designer3OfficeName As String
        Dim Designer3Mail As String
        Dim Designer3Address1 As String
        Dim Designer3Address2 As String
        Dim Designer3Tel As String
        Dim Designer3Books As String
        Dim Designer4Quolification As String
        Dim Designer4Regist1 As String
        Dim Designer4Num1 As String
        Dim Designer4Name As String
        Dim Designer4Office As String
        Dim Designer4Regist2 As String
        Dim Designer4Num2 As String
        Dim Designer4OfficeName As String
        Dim Designer4Mail As String
        Dim Designer4Address1 As String
        Dim Designer4Address2 As String
        Dim Designer4Tel As String
        Dim Designer4Books As String
    End Structure

    ''' <summary>
    ''' Construction part that goes with HousingTBL12 under the same HousingID. It holds the eight
    ''' constructor members, two site addresses of two lines each, the structure description, start
    ''' and completion dates, two special-date entries (number, year, month, day and name) and Note.
    ''' </summary>
    Public Structure HousingTBL12_1
        Dim HousingID As Long
        Dim ConstName As String
        Dim ConstRegist As String
        Dim ConstNum As String
        Dim ConstOfficeName As String
        Dim ConstMail As String
        Dim ConstAddress1 As String
        Dim ConstAddress2 As String
        Dim ConstTel As String
        Dim SiteAddress11 As String
        Dim SiteAddress12 As String
        Dim SiteAddress21 As String
        Dim SiteAddress22 As String
        Dim StructureNumber As String
        Dim StructureKind As String
        Dim StructureKindName As String
        ''' <summary>
        ''' StructureHeight is a Double and StructureConst1 an Integer while the neighbouring
        ''' members are text, so these two can't hold a blank: an unset value reads back as 0.
        ''' </summary>
        Dim StructureHeight As Double
        Dim StructureStructure As String
        Dim StructureConst1 As Integer
        Dim StructureConst2 As String
        Dim StructureOther As String
        ''' <summary>
        ''' Start and completion dates are three strings each, and nothing in the record keeps the
        ''' parts of a date consistent or places the start before completion.
        ''' </summary>
        Dim StartDateYear As String
        Dim StartDateMonth As String
        Dim StartDateDay As String
        Dim CompletDateYear As String
        Dim CompletDateMonth As String
        Dim CompletDateDay As String
        ''' <summary>
        ''' Each special-date entry is five strings (Num, Year, Month, Day, Name) with the entry
        ''' number in the member name, so a third entry would need five new members here and in
        ''' every matching record.
        ''' </summary>
        Dim SpecDate01Num As String
        Dim SpecDate01Year As String
        Dim SpecDate01Month As String
        Dim SpecDate01Day As String
        Dim SpecDate01Name As String
        Dim SpecDate02Num As String
        Dim SpecDate02Year As String
        Dim SpecDate02Month As String
        Dim SpecDate02Day As String
        Dim SpecDate02Name As String
        Dim Note As String
    End Structure

    ''' <summary>
    ''' Same seven members in the same order as HousingTBL11, but a separate type.
    ''' </summary>
    Public Structure HousingTBL13
        Dim HousingID As Long
        Dim Director As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Applicant As String
        Dim Applicant2 As String
    End Structure

    ''' <summary>
    ''' Same 71 members as HousingTBL12. Its construction part is HousingTBL14_1.
    ''' </summary>
    Public Structure HousingTBL14
        Dim HousingID As Long
        Dim OwnerKana As String
        Dim OwnerName As String
        Dim OwnerMail As String
        Dim OwnerAddress1 As String
        Dim OwnerAddress2 As String
        Dim OwnerTel As String
        Dim RepreQuolification As String
        Dim RepreRegist1 As String
        Dim RepreNum1 As String
        Dim RepreName As String
        Dim RepreOffice As String
        Dim RepreRegist2 As String
        Dim RepreNum2 As String
        Dim RepreOfficeName As String
        Dim RepreMail As String
        Dim RepreAddress1 As String
        Dim RepreAddress2 As String
        Dim RepreTel As String
        Dim Designer1Quolification As String
        Dim Designer1Regist1 As String
        Dim Designer1Num1 As String
        Dim Designer1Name As String
        Dim Designer1Office As String
        Dim Designer1Regist2 As String
        Dim Designer1Num2 As String
        Dim Designer1OfficeName As String
        Dim Designer1Mail As String
        Dim Designer1Address1 As String
        Dim Designer1Address2 As String
        Dim Designer1Tel As String
        Dim Designer1Books As String
        Dim Designer2Quolification As String
        Dim Designer2Regist1 As String
        Dim Designer2Num1 As String
        Dim Designer2Name As String
        Dim Designer2Office As String
        Dim Designer2Regist2 As String
        Dim Designer2Num2 As String
        Dim Designer2OfficeName As String
        Dim Designer2Mail As String
        Dim Designer2Address1 As String
        Dim Designer2Address2 As String
        Dim Designer2Tel As String
        Dim Designer2Books As String
        Dim Designer3Quolification As String
        Dim Designer3Regist1 As String
        Dim Designer3Num1 As String
        Dim Designer3Name As String
        Dim Designer3Office As String
        Dim Designer3Regist2 As String
        Dim Designer3Num2 As String
        Dim Designer3OfficeName As String
        Dim Designer3Mail As String
        Dim Designer3Address1 As String
        Dim Designer3Address2 As String
        Dim Designer3Tel As String
        Dim Designer3Books As String
        Dim Designer4Quolification As String
        Dim Designer4Regist1 As String
        Dim Designer4Num1 As String
        Dim Designer4Name As String
        Dim Designer4Office As String
        Dim Designer4Regist2 As String
        Dim Designer4Num2 As String
        Dim Designer4OfficeName As String
        Dim Designer4Mail As String
        Dim Designer4Address1 As String
        Dim Designer4Address2 As String
        Dim Designer4Tel As String
        Dim Designer4Books As String
    End Structure

    ''' <summary>
    ''' Construction part paired with HousingTBL14. Unlike its neighbours it declares no HousingID,
    ''' so the record alone does not say which item it belongs to. Compared with HousingTBL12_1, it
    ''' has StructureClass where that record has StructureKind and drops StructureNumber,
    ''' StructureStructure and Note. It adds SiteAreaUse, SiteAreaOtherAddress, two Double areas,
    ''' two Integer counts and Permission.
    ''' </summary>
    Public Structure HousingTBL14_1
        Dim ConstName As String
        Dim ConstRegist As String
        Dim ConstNum As String
        Dim ConstOfficeName As String
        Dim ConstMail As String
        Dim ConstAddress1 As String
        Dim ConstAddress2 As String
        Dim ConstTel As String
        Dim SiteAddress11 As String
        Dim SiteAddress12 As String
        Dim SiteAddress21 As String
        Dim SiteAddress22 As String
        Dim SiteAreaUse As String
        Dim SiteAreaOtherAddress As String
        Dim StructureClass As String
        Dim StructureClassName As String
        Dim StructureHeight As Double
        Dim StructureConst1 As Integer
        Dim StructureConst2 As String
        ''' <summary>
        ''' StructureArea1 and StructureArea2 are Doubles and StructureNum1 and StructureNum2 are
        ''' Integers, so all four start at 0, and a count above 2,147,483,647 can't be stored.
        ''' </summary>
        Dim StructureArea1 As Double
        Dim StructureArea2 As Double
        Dim StructureNum1 As Integer
        Dim StructureNum2 As Integer
        Dim StructureOther As String
        Dim StartDateYear As String
        Dim StartDateMonth As String
        Dim StartDateDay As String
        Dim CompletDateYear As String
        Dim CompletDateMonth As String
        Dim CompletDateDay As String
        Dim SpecDate01Num As String
        Dim SpecDate01Year As String
        Dim SpecDate01Month As String
        Dim SpecDate01Day As String
        Dim SpecDate01Name As String
        Dim SpecDate02Num As String
        Dim SpecDate02Year As String
        Dim SpecDate02Month As String
        Dim SpecDate02Day As String
        Dim SpecDate02Name As String
        Dim Permission As String
    End Structure

    ''' <summary>
    ''' HousingTBL1 plus a bond block: BondNumber, the bond date as three strings, BonderName and
    ''' BondNote.
    ''' </summary>
    Public Structure HousingTBL16
        Dim HousingID As Long
        Dim Director As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Applicant As String
        Dim Applicant2 As String
        Dim Designer As String
        Dim Designer2 As String
        ''' <summary>
        ''' The bond block has the same six members in HousingTBL17 to HousingTBL20. HousingTBL26,
        ''' HousingTBL33, HousingTBL43, HousingTBL54, HousingTBL56, HousingTBL62 and HousingTBL83
        ''' keep only its first five, without BondNote.
        ''' </summary>
        Dim BondNumber As String
        Dim BondDateYear As String
        Dim BondDateMonth As String
        Dim BondDateDay As String
        Dim BonderName As String
        Dim BondNote As String
    End Structure

    ''' <summary>
    ''' HousingTBL11 plus the HousingTBL16 bond block. HousingTBL18 declares exactly the same
    ''' members.
    ''' </summary>
    Public Structure HousingTBL17
        Dim HousingID As Long
        Dim Director As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Applicant As String
        Dim Applicant2 As String
        Dim BondNumber As String
        Dim BondDateYear As String
        Dim BondDateMonth As String
        Dim BondDateDay As String
        Dim BonderName As String
        Dim BondNote As String
    End Structure

    Public Structure HousingTBL18
        Dim HousingID As Long
        Dim Director As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Applicant As String
        Dim Applicant2 As String
        Dim BondNumber As String
        Dim BondDateYear As String
        Dim BondDateMonth As String
        Dim BondDateDay As String
        Dim BonderName As String
        Dim BondNote As String
    End Structure

    ''' <summary>
    ''' HousingTBL17 with Numb inserted after Director. HousingTBL20 declares the same members in
    ''' the same order.
    ''' </summary>
    Public Structure HousingTBL19
        Dim HousingID As Long
        Dim Director As String
        ''' <summary>
        ''' Numb is text here but an Integer in HousingTBL5, so copying between the two needs a
        ''' conversion.
        ''' </summary>
        Dim Numb As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Applicant As String
        Dim Applicant2 As String
        Dim BondNumber As String
        Dim BondDateYear As String
        Dim BondDateMonth As String
        Dim BondDateDay As String
        Dim BonderName As String
        Dim BondNote As String
    End Structure

    ''' <summary>
    ''' The largest people record, with 91 members: the 71 of HousingTBL12 followed by designer
    ''' slots 5 to 8. Slots 5 and 6 hold one name and qualification each and slots 7 and 8 hold
    ''' three each; every one of these slots begins with an Integer sw member. The rest of this
    ''' people and construction data continues in HousingTBL2_1 and HousingTBL2_2 under the same
    ''' HousingID.
    ''' </summary>
    Public Structure HousingTBL2
        Dim HousingID As Long
        Dim OwnerKana As String
        Dim OwnerName As String
        Dim OwnerMail As String
        Dim OwnerAddress1 As String
        Dim OwnerAddress2 As String
        Dim OwnerTel As String
        Dim RepreQuolification As String
        Dim RepreRegist1 As String
        Dim RepreNum1 As String
        Dim RepreName As String
        Dim RepreOffice As String
        Dim RepreRegist2 As String
        Dim RepreNum2 As String
        Dim RepreOfficeName As String
        Dim RepreMail As String
        Dim RepreAddress1 As String
        Dim RepreAddress2 As String
        Dim RepreTel As String
        Dim Designer1Quolification As String
        Dim Designer1Regist1 As String
        Dim Designer1Num1 As String
        Dim Designer1Name As String
        Dim Designer1Office As String
        Dim Designer1Regist2 As String
        Dim Designer1Num2 As String
        Dim Designer1OfficeName As String
        Dim Designer1Mail As String
        Dim Designer1Address1 As String
        Dim Designer1Address2 As String
        Dim Designer1Tel As String
        Dim Designer1Books As String
        Dim Designer2Quolification As String
        Dim Designer2Regist1 As String
        Dim Designer2Num1 As String
        Dim Designer2Name As String
        Dim Designer2Office As String
        Dim Designer2Regist2 As String
        Dim Designer2Num2 As String
        Dim Designer2OfficeName As String
        Dim Designer2Mail As String
        Dim Designer2Address1 As String
        Dim Designer2Address2 As String
        Dim Designer2Tel As String
        Dim Designer2Books As String
        Dim Designer3Quolification As String
        Dim Designer3Regist1 As String
        Dim Designer3Num1 As String
        Dim Designer3Name As String
        Dim Designer3Office As String
        Dim Designer3Regist2 As String
        Dim Designer3Num2 As String
        Dim Designer3OfficeName As String
        Dim Designer3Mail As String
        Dim Designer3Address1 As String
        Dim Designer3Address2 As String
        Dim Designer3Tel As String
        Dim Designer3Books As String
        Dim Designer4Quolification As String
        Dim Designer4Regist1 As String
        Dim Designer4Num1 As String
        Dim Designer4Name As String
        Dim Designer4Office As String
        Dim Designer4Regist2 As String
        Dim Designer4Num2 As String
        Dim Designer4OfficeName As String
        Dim Designer4Mail As String
        Dim Designer4Address1 As String
        Dim Designer4Address2 As String
        Dim Designer4Tel As String
        Dim Designer4Books As String
        ''' <summary>
        ''' Designer5sw to Designer8sw are Integers declared beside text members; as Structure
        ''' members they read 0 until set.
        ''' </summary>
        Dim Designer5sw As Integer
        Dim Designer5Name As String
        Dim Designer5Quolification As String
        Dim Designer6sw As Integer
        Dim Designer6Name As String
        Dim Designer6Quolification As String
        ''' <summary>
        ''' Slots 7 and 8 put the pair number at the end of the member name (Name1, Quolification1),
        ''' while slots 1 to 4 put it after Designer. Code that builds member names from a number
        ''' needs both patterns.
        ''' </summary>
        Dim Designer7sw As Integer
        Dim Designer7Name1 As String
        Dim Designer7Quolification1 As String
        Dim Designer7Name2 As String
        Dim Designer7Quolification2 As String
        Dim Designer7Name3 As String
        Dim Designer7Quolification3 As String
        Dim Designer8sw As Integer
        Dim Designer8Name1 As String
        Dim Designer8Quolification1 As String
        Dim Designer8Name2 As String
        Dim Designer8Quolification2 As String
        Dim Designer8Name3 As String
        Dim Designer8Quolification3 As String
    End Structure

    Public Structure HousingTBL20
        Dim HousingID As Long
        Dim Director As String
        Dim Numb As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Applicant As String
        Dim Applicant2 As String
        Dim BondNumber As String
        Dim BondDateYear As String
        Dim BondDateMonth As String
        Dim BondDateDay As String
        Dim BonderName As String
        Dim BondNote As String
    End Structure

    ''' <summary>
    ''' The same as HousingTBL2 but without OwnerTel, so it has 90 members. Code copying between the
    ''' two has one member in HousingTBL2 with no counterpart here.
    ''' </summary>
    Public Structure HousingTBL21
        Dim HousingID As Long
        Dim OwnerKana As String
        Dim OwnerName As String
        Dim OwnerMail As String
        Dim OwnerAddress1 As String
        Dim OwnerAddress2 As String
        Dim RepreQuolification As String
        Dim RepreRegist1 As String
        Dim RepreNum1 As String
        Dim RepreName As String
        Dim RepreOffice As String
        Dim RepreRegist2 As String
        Dim RepreNum2 As String
        Dim RepreOfficeName As String
        Dim RepreMail As String
        Dim RepreAddress1 As String
        Dim RepreAddress2 As String
        Dim RepreTel As String
        Dim Designer1Quolification As String
        Dim Designer1Regist1 As String
        Dim Designer1Num1 As String
        Dim Designer1Name As String
        Dim Designer1Office As String
        Dim Designer1Regist2 As String
        Dim Designer1Num2 As String
        Dim Designer1OfficeName As String
        Dim Designer1Mail As String
        Dim Designer1Address1 As String
        Dim Designer1Address2 As String
        Dim Designer1Tel As String
        Dim Designer1Books As String
        Dim Designer2Quolification As String
        Dim Designer2Regist1 As String
        Dim Designer2Num1 As String
        Dim Designer2Name As String
        Dim Designer2Office As String
        Dim Designer2Regist2 As String
        Dim Designer2Num2 As String
        Dim Designer2OfficeName As String
        Dim Designer2Mail As String
        Dim Designer2Address1 As String
        Dim Designer2Address2 As String
        Dim Designer2Tel As String
        Dim Designer2Books As String
        Dim Designer3Quolification As String
        Dim Designer3Regist1 As String
        Dim Designer3Num1 As String
        Dim Designer3Name As String
        Dim Designer3Office As String
        Dim Designer3Regist2 As String
        Dim Designer3Num2 As String
        Dim Designer3OfficeName As String
        Dim Designer3Mail As String
        Dim Designer3Address1 As String
        Dim Designer3Address2 As String
        Dim Designer3Tel As String
        Dim Designer3Books As String
        Dim Designer4Quolification As String
        Dim Designer4Regist1 As String
        Dim Designer4Num1 As String
        Dim Designer4Name As String
        Dim Designer4Office As String
        Dim Designer4Regist2 As String
        Dim Designer4Num2 As String
        Dim Designer4OfficeName As String
        Dim Designer4Mail As String
        Dim Designer4Address1 As String
        Dim Designer4Address2 As String
        Dim Designer4Tel As String
        Dim Designer4Books As String
        Dim Designer5sw As Integer
        Dim Designer5Name As String
        Dim Designer5Quolification As String
        Dim Designer6sw As Integer
        Dim Designer6Name As String
        Dim Designer6Quolification As String
        Dim Designer7sw As Integer
        Dim Designer7Name1 As String
        Dim Designer7Quolification1 As String
        Dim Designer7Name2 As String
        Dim Designer7Quolification2 As String
        Dim Designer7Name3 As String
        Dim Designer7Quolification3 As String
        Dim Designer8sw As Integer
        Dim Designer8Name1 As String
        Dim Designer8Quolification1 As String
        Dim Designer8Name2 As String
        Dim Designer8Quolification2 As String
        Dim Designer8Name3 As String
        Dim Designer8Quolification3 As String
    End Structure

    ''' <summary>
    ''' Continuation with the same members and order as HousingTBL2_1. It holds four equipment slots
    ''' of eight members (Name, OfficeName, Mail, two address lines, Tel, Num, Books) and supervisor
    ''' slots 1 and 2 of thirteen members each. Supervisor slots 3 and 4 follow in HousingTBL21_2.
    ''' </summary>
    Public Structure HousingTBL21_1
        Dim HousingID As Long
        Dim Equip1Name As String
        Dim Equip1OfficeName As String
        Dim Equip1Mail As String
        Dim Equip1Address1 As String
        Dim Equip1Address2 As String
        Dim Equip1Tel As String
        Dim Equip1Num As String
        Dim Equip1Books As String
        Dim Equip2Name As String
        Dim Equip2OfficeName As String
        Dim Equip2Mail As String
        Dim Equip2Address1 As String
        Dim Equip2Address2 As String
        Dim Equip2Tel As String
        Dim Equip2Num As String
        Dim Equip2Books As String
        Dim Equip3Name As String
        Dim Equip3OfficeName As String
        Dim Equip3Mail As String
        Dim Equip3Address1 As String
        Dim Equip3Address2 As String
        Dim Equip3Tel As String
        Dim Equip3Num As String
        Dim Equip3Books As String
        Dim Equip4Name As String
        Dim Equip4OfficeName As String
        Dim Equip4Mail As String
        Dim Equip4Address1 As String
        Dim Equip4Address2 As String
        Dim Equip4Tel As String
        Dim Equip4Num As String
        Dim Equip4Books As String
        ''' <summary>
        ''' Each supervisor slot has the same thirteen members, in the same order, as a designer
        ''' slot in HousingTBL12.
        ''' </summary>
        Dim Super1Quolification As String
        Dim Super1Regist1 As String
        Dim Super1Num1 As String
        Dim Super1Name As String
        Dim Super1Office As String
        Dim Super1Regist2 As String
        Dim Super1Num2 As String
        Dim Super1OfficeName As String
        Dim Super1Mail As String
        Dim Super1Address1 As String
        Dim Super1Address2 As String
        Dim Super1Tel As String
        Dim Super1Books As String
        Dim Super2Quolification As String
        Dim Super2Regist1 As String
        Dim Super2Num1 As String
        Dim Super2Name As String
        Dim Super2Office As String
        Dim Super2Regist2 As String
        Dim Super2Num2 As String
        Dim Super2OfficeName As String
        Dim Super2Mail As String
        Dim Super2Address1 As String
        Dim Super2Address2 As String
        Dim Super2Tel As String
        Dim Super2Books As String
    End Structure

    ''' <summary>
    ''' Last part of this set, identical to HousingTBL2_2: supervisor slots 3 and 4, the eight
    ''' constructor members and Note.
    ''' </summary>
    Public Structure HousingTBL21_2
        Dim HousingID As Long
        Dim Super3Quolification As String
        Dim Super3Regist1 As String
        Dim Super3Num1 As String
        Dim Super3Name As String
        Dim Super3Office As String
        Dim Super3Regist2 As String
        Dim Super3Num2 As String
        Dim Super3OfficeName As String
        Dim Super3Mail As String
        Dim Super3Address1 As String
        Dim Super3Address2 As String
        Dim Super3Tel As String
        Dim Super3Books As String
        Dim Super4Quolification As String
        Dim Super4Regist1 As String
        Dim Super4Num1 As String
        Dim Super4Name As String
        Dim Super4Office As String
        Dim Super4Regist2 As String
        Dim Super4Num2 As String
        Dim Super4OfficeName As String
        Dim Super4Mail As String
        Dim Super4Address1 As String
        Dim Super4Address2 As String
        Dim Super4Tel As String
        Dim Super4Books As String
        Dim ConstName As String
        Dim ConstRegist As String
        Dim ConstNum As String
        Dim ConstOfficeName As String
        Dim ConstMail As String
        Dim ConstAddress1 As String
        Dim ConstAddress2 As String
        Dim ConstTel As String
        Dim Note As String
    End Structure
    ''' <summary>
    ''' Site and building record with the same members and order as HousingTBL3 except Note. It
    ''' holds two address pairs, site areas, capacities and ratios, main use, floor area totals,
    ''' building heights and layers, structure, special case, permissions, dates, three special-date
    ''' entries, Other and the Fire4 pair.
    ''' </summary>
    Public Structure HousingTBL22
        Dim HousingID As Long
        Dim Address0101 As String
        Dim Address0102 As String
        Dim Address0201 As String
        Dim Address0202 As String
        Dim CityPlan As Integer
        Dim Fire As Integer
        Dim OtherAddress As String
        Dim LoadWidth As Double
        Dim LoadLength As Double
        ''' <summary>
        ''' SiteArea0101 to SiteArea0204 form a 2 by 4 grid, the same shape as the module array
        ''' SiteArea(1, 3).
        ''' </summary>
        Dim SiteArea0101 As Double
        Dim SiteArea0102 As Double
        Dim SiteArea0103 As Double
        Dim SiteArea0104 As Double
        Dim SiteArea0201 As Double
        Dim SiteArea0202 As Double
        Dim SiteArea0203 As Double
        Dim SiteArea0204 As Double
        Dim SiteAreaUse01 As String
        Dim SiteAreaUse02 As String
        Dim SiteAreaUse03 As String
        Dim SiteAreaUse04 As String
        ''' <summary>
        ''' The four capacity and four ratio members line up with the four-element module arrays
        ''' SiteAreaCapacityArr(3) and SiteAreaRatioArr(3). SiteAreaCapacity and SiteAreaRatio below
        ''' share names with module-level Doubles but are stored separately in each record.
        ''' </summary>
        Dim SiteAreaCapacity1 As Double
        Dim SiteAreaCapacity2 As Double
        Dim SiteAreaCapacity3 As Double
        Dim SiteAreaCapacity4 As Double
        Dim SiteAreaRatio1 As Double
        Dim SiteAreaRatio2 As Double
        Dim SiteAreaRatio3 As Double
        Dim SiteAreaRatio4 As Double
        Dim SiteAreaCapacity As Double
        Dim SiteAreaRatio As Double
        Dim SiteAreaNote As String
        Dim MainUseClass As String
        Dim MainUseName As String
        Dim ConstClass As Integer
        Dim ConstAreaArea1 As Double
        Dim ConstAreaArea2 As Double
        ''' <summary>
        ''' Five area kinds (All, Under, Common, Garage, Residence), each with a 1 and a 2 member,
        ''' make ten Doubles. The module array TotalArea(4, 2) also has five rows but three columns.
        ''' </summary>
        Dim TotalAreaAll1 As Double
        Dim TotalAreaAll2 As Double
        Dim TotalAreaUnder1 As Double
        Dim TotalAreaUnder2 As Double
        Dim TotalAreaCommon1 As Double
        Dim TotalAreaCommon2 As Double
        Dim TotalAreaGarage1 As Double
        Dim TotalAreaGarage2 As Double
        Dim TotalAreaResidence1 As Double
        Dim TotalAreaResidence2 As Double
        Dim BuildingNumb As Integer
        Dim BuildingOther As Integer
        Dim BuildingHeight1 As Double
        Dim BuildingHeight2 As Double
        ''' <summary>
        ''' BuildingLayer0101 to BuildingLayer0202 form a 2 by 2 grid of Integers.
        ''' </summary>
        Dim BuildingLayer0101 As Integer
        Dim BuildingLayer0102 As Integer
        Dim BuildingLayer0201 As Integer
        Dim BuildingLayer0202 As Integer
        Dim BuildingStructure1 As String
        Dim BuildingStructure2 As String
        Dim SpecialCase As Integer
        Dim SpecialCaseClass As Integer
        Dim Permission As String
        Dim Permission2 As String
        Dim StartDateYear As String
        Dim StartDateMonth As String
        Dim StartDateDay As String
        Dim CompletDateYear As String
        Dim CompletDateMonth As String
        Dim CompletDateDay As String
        Dim SpecDate01Num As String
        Dim SpecDate01Year As String
        Dim SpecDate01Month As String
        Dim SpecDate01Day As String
        Dim SpecDate01Name As String
        Dim SpecDate02Num As String
        Dim SpecDate02Year As String
        Dim SpecDate02Month As String
        Dim SpecDate02Day As String
        Dim SpecDate02Name As String
        Dim SpecDate03Num As String
        Dim SpecDate03Year As String
        Dim SpecDate03Month As String
        Dim SpecDate03Day As String
        Dim SpecDate03Name As String
        Dim Other As String
        Dim Fire4 As Integer
        Dim Fire4Name As String
    End Structure

    ''' <summary>
    ''' Keeps two picture entries as text only; the record holds no image data.
    ''' </summary>
    Public Structure HousingTBL23
        Dim HousingID As Long
        Dim Picture1 As String
        Dim Picture2 As String
    End Structure
    ''' <summary>
    ''' Record of one form that mixes contact blocks: the owner with Name, Mail, two address lines
    ''' and Tel, then constructor, supervisor and removal blocks that each add OfficeName after
    ''' Name. It also holds the passes date, Director, a bond block without BondNote, and
    ''' RemovelApplication as an Integer.
    ''' </summary>
    Public Structure HousingTBL26
        Dim HousingID As Long
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Director As String
        Dim OwnerName As String
        Dim OwnerMail As String
        Dim OwnerAddress1 As String
        Dim OwnerAddress2 As String
        Dim OwnerTel As String
        Dim ConstName As String
        Dim ConstOfficeName As String
        Dim ConstMail As String
        Dim ConstAddress1 As String
        Dim ConstAddress2 As String
        Dim ConstTel As String
        Dim SuperName As String
        Dim SuperOfficeName As String
        Dim SuperMail As String
        Dim SuperAddress1 As String
        Dim SuperAddress2 As String
        Dim SuperTel As String
        Dim BondNumber As String
        Dim BondDateYear As String
        Dim BondDateMonth As String
        Dim BondDateDay As String
        Dim BonderName As String
        Dim RemovalName As String
        Dim RemovalOfficeName As String
        Dim RemovalMail As String
        Dim RemovalAddress1 As String
        Dim RemovalAddress2 As String
        Dim RemovalTel As String
        Dim RemovelApplication As Integer
    End Structure

    ''' <summary>
    ''' Mostly numeric record: Integer and Long codes and counts, plus three buildings described by
    ''' parallel members numbered 1 to 3 (number, use class, use, structure, floor area, expense,
    ''' layers above and under). BuildingNum and BuildingUseClass are text, while BuildingUse,
    ''' BuildingStructure and the layer members are Integers.
    ''' </summary>
    Public Structure HousingTBL27
        Dim HousingID As Long
        Dim OwnerClass As Integer
        Dim OwnerType As Integer
        ''' <summary>
        ''' OwnerCapital and the three BuildingConstExpense members are Longs, so amounts above
        ''' 2,147,483,647 fit.
        ''' </summary>
        Dim OwnerCapital As Long
        Dim Address0101 As String
        Dim Address0102 As String
        Dim CityPlan As Integer
        Dim StartDateYear As String
        Dim StartDateMonth As String
        Dim StartDateDay As String
        Dim CompletDateYear As String
        Dim CompletDateMonth As String
        Dim CompletDateDay As String
        ''' <summary>
        ''' PeriodYear and PeriodMonth are Integers here, while every date elsewhere in these
        ''' records is three strings.
        ''' </summary>
        Dim PeriodYear As Integer
        Dim PeriodMonth As Integer
        Dim ConstClass As Integer
        Dim MainUseNum As Integer
        Dim MainUseClass1 As Integer
        Dim MainUseClass2 As Integer
        Dim MainUseClass3 As Integer
        Dim BuildingNum1 As String
        Dim BuildingNum2 As String
        Dim BuildingNum3 As String
        Dim BuildingUseClass1 As String
        Dim BuildingUseClass2 As String
        Dim BuildingUseClass3 As String
        Dim BuildingUse1 As Integer
        Dim BuildingUse2 As Integer
        Dim BuildingUse3 As Integer
        Dim BuildingStructure1 As Integer
        Dim BuildingStructure2 As Integer
        Dim BuildingStructure3 As Integer
        Dim BuildingFloorArea1 As Double
        Dim BuildingFloorArea2 As Double
        Dim BuildingFloorArea3 As Double
        Dim BuildingConstExpense1 As Long
        Dim BuildingConstExpense2 As Long
        Dim BuildingConstExpense3 As Long
        Dim BuildingLayer1 As Integer
        Dim BuildingLayer2 As Integer
        Dim BuildingLayer3 As Integer
        Dim BuildingLayerUnder1 As Integer
        Dim BuildingLayerUnder2 As Integer
        Dim BuildingLayerUnder3 As Integer
        Dim BuildingSiteArea As Double
    End Structure

    ''' <summary>
    ''' Number and five Integer codes, then four house counts and four floor areas whose suffixes 1
    ''' to 4 pair them up.
    ''' </summary>
    Public Structure HousingTBL28
        Dim HousingID As Long
        Dim Number As Integer
        Dim EstablishClass As Integer
        Dim FundKind As Integer
        Dim ConstMethod As Integer
        Dim ResidenceKind As Integer
        Dim UseKind As Integer
        Dim HouseNum1 As Integer
        Dim HouseNum2 As Integer
        Dim HouseNum3 As Integer
        Dim HouseNum4 As Integer
        Dim FloorArea1 As Double
        Dim FloorArea2 As Double
        Dim FloorArea3 As Double
        Dim FloorArea4 As Double
    End Structure
    ''' <summary>
    ''' Removal summary of Integer codes, with UseArea as a Double and BuildingPrise as a Long.
    ''' HousingTBL52 holds similar data under the names BuildingNumb, HouseNumb, HouseUse and
    ''' FloorArea, and adds the removal address and date.
    ''' </summary>
    Public Structure HousingTBL29
        Dim HousingID As Long
        Dim MainUseNum As Integer
        Dim MainUseClass1 As Integer
        Dim MainUseClass2 As Integer
        Dim MainUseClass3 As Integer
        Dim RemovalCause As Integer
        Dim StructureClass As Integer
        Dim BuildingNumber As Integer
        Dim ResidenceNumber As Integer
        Dim UseKind As Integer
        Dim UseArea As Double
        Dim BuildingPrise As Long
    End Structure

    ''' <summary>
    ''' Same members and order as HousingTBL21_1. It follows HousingTBL2 under the same HousingID
    ''' and is followed by HousingTBL2_2.
    ''' </summary>
    Public Structure HousingTBL2_1
        Dim HousingID As Long
        Dim Equip1Name As String
        Dim Equip1OfficeName As String
        Dim Equip1Mail As String
        Dim Equip1Address1 As String
        Dim Equip1Address2 As String
        Dim Equip1Tel As String
        Dim Equip1Num As String
        Dim Equip1Books As String
        Dim Equip2Name As String
        Dim Equip2OfficeName As String
        Dim Equip2Mail As String
        Dim Equip2Address1 As String
        Dim Equip2Address2 As String
        Dim Equip2Tel As String
        Dim Equip2Num As String
        Dim Equip2Books As String
        Dim Equip3Name As String
        Dim Equip3OfficeName As String
        Dim Equip3Mail As String
        Dim Equip3Address1 As String
        Dim Equip3Address2 As String
        Dim Equip3Tel As String
        Dim Equip3Num As String
        Dim Equip3Books As String
        Dim Equip4Name As String
        Dim Equip4OfficeName As String
        Dim Equip4Mail As String
        Dim Equip4Address1 As String
        Dim Equip4Address2 As String
        Dim Equip4Tel As String
        Dim Equip4Num As String
        Dim Equip4Books As String
        Dim Super1Quolification As String
        Dim Super1Regist1 As String
        Dim Super1Num1 As String
        Dim Super1Name As String
        Dim Super1Office As String
        Dim Super1Regist2 As String
        Dim Super1Num2 As String
        Dim Super1OfficeName As String
        Dim Super1Mail As String
        Dim Super1Address1 As String
        Dim Super1Address2 As String
        Dim Super1Tel As String
        Dim Super1Books As String
        Dim Super2Quolification As String
        Dim Super2Regist1 As String
        Dim Super2Num1 As String
        Dim Super2Name As String
        Dim Super2Office As String
        Dim Super2Regist2 As String
        Dim Super2Num2 As String
        Dim Super2OfficeName As String
        Dim Super2Mail As String
        Dim Super2Address1 As String
        Dim Super2Address2 As String
        Dim Super2Tel As String
        Dim Super2Books As String
    End Structure

    ''' <summary>
    ''' Same as HousingTBL21_2: supervisor slots 3 and 4, the constructor block and Note, which
    ''' completes the set begun in HousingTBL2.
    ''' </summary>
    Public Structure HousingTBL2_2
        Dim HousingID As Long
        Dim Super3Quolification As String
        Dim Super3Regist1 As String
        Dim Super3Num1 As String
        Dim Super3Name As String
        Dim Super3Office As String
        Dim Super3Regist2 As String
        Dim Super3Num2 As String
        Dim Super3OfficeName As String
        Dim Super3Mail As String
        Dim Super3Address1 As String
        Dim Super3Address2 As String
        Dim Super3Tel As String
        Dim Super3Books As String
        Dim Super4Quolification As String
        Dim Super4Regist1 As String
        Dim Super4Num1 As String
        Dim Super4Name As String
        Dim Super4Office As String
        Dim Super4Regist2 As String
        Dim Super4Num2 As String
        Dim Super4OfficeName As String
        Dim Super4Mail As String
        Dim Super4Address1 As String
        Dim Super4Address2 As String
        Dim Super4Tel As String
        Dim Super4Books As String
        Dim ConstName As String
        Dim ConstRegist As String
        Dim ConstNum As String
        Dim ConstOfficeName As String
        Dim ConstMail As String
        Dim ConstAddress1 As String
        Dim ConstAddress2 As String
        Dim ConstTel As String
        Dim Note As String
    End Structure

    ''' <summary>
    ''' Site and building record with 87 members: HousingTBL22 plus Note, which sits between Other
    ''' and Fire4.
    ''' </summary>
    Public Structure HousingTBL3
        Dim HousingID As Long
        Dim Address0101 As String
        Dim Address0102 As String
        Dim Address0201 As String
        Dim Address0202 As String
        Dim CityPlan As Integer
        Dim Fire As Integer
        Dim OtherAddress As String
        Dim LoadWidth As Double
        Dim LoadLength As Double
        Dim SiteArea0101 As Double
        Dim SiteArea0102 As Double
        Dim SiteArea0103 As Double
        Dim SiteArea0104 As Double
        Dim SiteArea0201 As Double
        Dim SiteArea0202 As Double
        Dim SiteArea0203 As Double
        Dim SiteArea0204 As Double
        Dim SiteAreaUse01 As String
        Dim SiteAreaUse02 As String
        Dim SiteAreaUse03 As String
        Dim SiteAreaUse04 As String
        Dim SiteAreaCapacity1 As Double
        Dim SiteAreaCapacity2 As Double
        Dim SiteAreaCapacity3 As Double
        Dim SiteAreaCapacity4 As Double
        Dim SiteAreaRatio1 As Double
        Dim SiteAreaRatio2 As Double
        Dim SiteAreaRatio3 As Double
        Dim SiteAreaRatio4 As Double
        Dim SiteAreaCapacity As Double
        Dim SiteAreaRatio As Double
        Dim SiteAreaNote As String
        Dim MainUseClass As String
        Dim MainUseName As String
        Dim ConstClass As Integer
        Dim ConstAreaArea1 As Double
        Dim ConstAreaArea2 As Double
        Dim TotalAreaAll1 As Double
        Dim TotalAreaAll2 As Double
        Dim TotalAreaUnder1 As Double
        Dim TotalAreaUnder2 As Double
        Dim TotalAreaCommon1 As Double
        Dim TotalAreaCommon2 As Double
        Dim TotalAreaGarage1 As Double
        Dim TotalAreaGarage2 As Double
        Dim TotalAreaResidence1 As Double
        Dim TotalAreaResidence2 As Double
        Dim BuildingNumb As Integer
        Dim BuildingOther As Integer
        Dim BuildingHeight1 As Double
        Dim BuildingHeight2 As Double
        Dim BuildingLayer0101 As Integer
        Dim BuildingLayer0102 As Integer
        Dim BuildingLayer0201 As Integer
        Dim BuildingLayer0202 As Integer
        Dim BuildingStructure1 As String
        Dim BuildingStructure2 As String
        Dim SpecialCase As Integer
        Dim SpecialCaseClass As Integer
        Dim Permission As String
        Dim Permission2 As String
        Dim StartDateYear As String
        Dim StartDateMonth As String
        Dim StartDateDay As String
        Dim CompletDateYear As String
        Dim CompletDateMonth As String
        Dim CompletDateDay As String
        Dim SpecDate01Num As String
        Dim SpecDate01Year As String
        Dim SpecDate01Month As String
        Dim SpecDate01Day As String
        Dim SpecDate01Name As String
        Dim SpecDate02Num As String
        Dim SpecDate02Year As String
        Dim SpecDate02Month As String
        Dim SpecDate02Day As String
        Dim SpecDate02Name As String
        Dim SpecDate03Num As String
        Dim SpecDate03Year As String
        Dim SpecDate03Month As String
        Dim SpecDate03Day As String
        Dim SpecDate03Name As String
        Dim Other As String
        ''' <summary>
        ''' Note is the member HousingTBL22 does not have, so copying from this record to that one
        ''' drops it.
        ''' </summary>
        Dim Note As String
        Dim Fire4 As Integer
        Dim Fire4Name As String
    End Structure

    ''' <summary>
    ''' HousingTBL11's members plus SuperName, SuperName2 and an Integer Item at the end.
    ''' HousingTBL41 declares exactly the same.
    ''' </summary>
    Public Structure HousingTBL31
        Dim HousingID As Long
        Dim Director As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Applicant As String
        Dim Applicant2 As String
        Dim SuperName As String
        Dim SuperName2 As String
        Dim Item As Integer
    End Structure

    ''' <summary>
    ''' HousingTBL12's 71 members with Item inserted after HousingID, 72 in all, so each record
    ''' carries both HousingID and Item. HousingTBL42 is identical.
    ''' </summary>
    Public Structure HousingTBL32
        Dim HousingID As Long
        Dim Item As Integer
        Dim OwnerKana As String
        Dim OwnerName As String
        Dim OwnerMail As String
        Dim OwnerAddress1 As String
        Dim OwnerAddress2 As String
        Dim OwnerTel As String
        Dim RepreQuolification As String
        Dim RepreRegist1 As String
        Dim RepreNum1 As String
        Dim RepreName As String
        Dim RepreOffice As String
        Dim RepreRegist2 As String
        Dim RepreNum2 As String
        Dim RepreOfficeName As String
        Dim RepreMail As String
        Dim RepreAddress1 As String
        Dim RepreAddress2 As String
        Dim RepreTel As String
        Dim Designer1Quolification As String
        Dim Designer1Regist1 As String
        Dim Designer1Num1 As String
        Dim Designer1Name As String
        Dim Designer1Office As String
        Dim Designer1Regist2 As String
        Dim Designer1Num2 As String
        Dim Designer1OfficeName As String
        Dim Designer1Mail As String
        Dim Designer1Address1 As String
        Dim Designer1Address2 As String
        Dim Designer1Tel As String
        Dim Designer1Books As String
        Dim Designer2Quolification As String
        Dim Designer2Regist1 As String
        Dim Designer2Num1 As String
        Dim Designer2Name As String
        Dim Designer2Office As String
        Dim Designer2Regist2 As String
        Dim Designer2Num2 As String
        Dim Designer2OfficeName As String
        Dim Designer2Mail As String
        Dim Designer2Address1 As String
        Dim Designer2Address2 As String
        Dim Designer2Tel As String
        Dim Designer2Books As String
        Dim Designer3Quolification As String
        Dim Designer3Regist1 As String
        Dim Designer3Num1 As String
        Dim Designer3Name As String
        Dim Designer3Office As String
        Dim Designer3Regist2 As String
        Dim Designer3Num2 As String
        Dim Designer3OfficeName As String
        Dim Designer3Mail As String
        Dim Designer3Address1 As String
        Dim Designer3Address2 As String
        Dim Designer3Tel As String
        Dim Designer3Books As String
        Dim Designer4Quolification As String
        Dim Designer4Regist1 As String
        Dim Designer4Num1 As String
        Dim Designer4Name As String
        Dim Designer4Office As String
        Dim Designer4Regist2 As String
        Dim Designer4Num2 As String
        Dim Designer4OfficeName As String
        Dim Designer4Mail As String
        Dim Designer4Address1 As String
        Dim Designer4Address2 As String
        Dim Designer4Tel As String
        Dim Designer4Books As String
    End Structure

    ''' <summary>
    ''' Item, supervisor slots 1 to 4 of thirteen members and equipment slot 1 of eight.
    ''' HousingTBL42_1 is identical. The split differs from HousingTBL2_1, which holds equipment
    ''' slots 1 to 4 and only supervisor slots 1 and 2.
    ''' </summary>
    Public Structure HousingTBL32_1
        Dim HousingID As Long
        Dim Item As Integer
        Dim Super1Quolification As String
        Dim Super1Regist1 As String
        Dim Super1Num1 As String
        Dim Super1Name As String
        Dim Super1Office As String
        Dim Super1Regist2 As String
        Dim Super1Num2 As String
        Dim Super1OfficeName As String
        Dim Super1Mail As String
        Dim Super1Address1 As String
        Dim Super1Address2 As String
        Dim Super1Tel As String
        Dim Super1Books As String
        Dim Super2Quolification As String
        Dim Super2Regist1 As String
        Dim Super2Num1 As String
        Dim Super2Name As String
        Dim Super2Office As String
        Dim Super2Regist2 As String
        Dim Super2Num2 As String
        Dim Super2OfficeName As String
        Dim Super2Mail As String
        Dim Super2Address1 As String
        Dim Super2Address2 As String
        Dim Super2Tel As String
        Dim Super2Books As String
        Dim Super3Quolification As String
        Dim Super3Regist1 As String
        Dim Super3Num1 As String
        Dim Super3Name As String
        Dim Super3Office As String
        Dim Super3Regist2 As String
        Dim Super3Num2 As String
        Dim Super3OfficeName As String
        Dim Super3Mail As String
        Dim Super3Address1 As String
        Dim Super3Address2 As String
        Dim Super3Tel As String
        Dim Super3Books As String
        Dim Super4Quolification As String
        Dim Super4Regist1 As String
        Dim Super4Num1 As String
        Dim Super4Name As String
        Dim Super4Office As String
        Dim Super4Regist2 As String
        Dim Super4Num2 As String
        Dim Super4OfficeName As String
        Dim Super4Mail As String
        Dim Super4Address1 As String
        Dim Super4Address2 As String
        Dim Super4Tel As String
        Dim Super4Books As String
        Dim Equip1Name As String
        Dim Equip1OfficeName As String
        Dim Equip1Mail As String
        Dim Equip1Address1 As String
        Dim Equip1Address2 As String
        Dim Equip1Tel As String
        Dim Equip1Num As String
        Dim Equip1Books As String
    End Structure

    ''' <summary>
    ''' Item, equipment slots 2 to 4, the constructor block and Note, which completes the set begun
    ''' in HousingTBL32 and HousingTBL32_1. HousingTBL42_2 is identical.
    ''' </summary>
    Public Structure HousingTBL32_2
        Dim HousingID As Long
        Dim Item As Integer
        Dim Equip2Name As String
        Dim Equip2OfficeName As String
        Dim Equip2Mail As String
        Dim Equip2Address1 As String
        Dim Equip2Address2 As String
        Dim Equip2Tel As String
        Dim Equip2Num As String
        Dim Equip2Books As String
        Dim Equip3Name As String
        Dim Equip3OfficeName As String
        Dim Equip3Mail As String
        Dim Equip3Address1 As String
        Dim Equip3Address2 As String
        Dim Equip3Tel As String
        Dim Equip3Num As String
        Dim Equip3Books As String
        Dim Equip4Name As String
        Dim Equip4OfficeName As String
        Dim Equip4Mail As String
        Dim Equip4Address1 As String
        Dim Equip4Address2 As String
        Dim Equip4Tel As String
        Dim Equip4Num As String
        Dim Equip4Books As String
        Dim ConstName As String
        Dim ConstRegist As String
        Dim ConstNum As String
        Dim ConstOfficeName As String
        Dim ConstMail As String
        Dim ConstAddress1 As String
        Dim ConstAddress2 As String
        Dim ConstTel As String
        Dim Note As String
    End Structure

    ''' <summary>
    ''' Inspection record keyed by HousingID and Item. It holds two address pairs, two
    ''' check-existence numbers with ConstClass between them, a bond block, dates, a special process
    ''' entry, FloorArea, two inspection groups, and the change kind, outline and Note. HousingTBL43
    ''' is the same without the SpecProcess members and the Inspec02 group.
    ''' </summary>
    Public Structure HousingTBL33
        Dim HousingID As Long
        Dim Item As Integer
        Dim Address0101 As String
        Dim Address0102 As String
        Dim Address0201 As String
        Dim Address0202 As String
        Dim CheckExistenceNum1 As String
        Dim ConstClass As Integer
        Dim CheckExistenceNum2 As String
        Dim BondNumber As String
        Dim BondDateYear As String
        Dim BondDateMonth As String
        Dim BondDateDay As String
        Dim BonderName As String
        Dim StartDateYear As String
        Dim StartDateMonth As String
        Dim StartDateDay As String
        Dim CompletDateYear As String
        Dim CompletDateMonth As String
        Dim CompletDateDay As String
        Dim SpecProcessName As String
        Dim SpecProcessYear As String
        Dim SpecProcessMonth As String
        Dim SpecProcessDay As String
        Dim FloorArea As Double
        ''' <summary>
        ''' Inspec01 keeps Num, Name, Bonder, BondNum and a date twice, numbered 1 and 2, for
        ''' fourteen members. Inspec02 keeps only Num, Name and the two dates, for ten.
        ''' </summary>
        Dim Inspec01Num1 As String
        Dim Inspec01Num2 As String
        Dim Inspec01Name1 As String
        Dim Inspec01Name2 As String
        Dim Inspec01Bonder1 As String
        Dim Inspec01Bonder2 As String
        Dim Inspec01BondNum1 As String
        Dim Inspec01BondNum2 As String
        Dim Inspec01Year1 As String
        Dim Inspec01Month1 As String
        Dim Inspec01Day1 As String
        Dim Inspec01Year2 As String
        Dim Inspec01Month2 As String
        Dim Inspec01Day2 As String
        Dim Inspec02Num1 As String
        Dim Inspec02Num2 As String
        Dim Inspec02Name1 As String
        Dim Inspec02Name2 As String
        Dim Inspec02Year1 As String
        Dim Inspec02Month1 As String
        Dim Inspec02Day1 As String
        Dim Inspec02Year2 As String
        Dim Inspec02Month2 As String
        Dim Inspec02Day2 As String
        Dim ChangeKind As String
        Dim ChangeOutline As String
        Dim Note As String
    End Structure

    ''' <summary>
    ''' A nine-by-six grid of Situation text cells is split over three records of three rows each:
    ''' this one holds rows 01 to 03, HousingTBL34_1 rows 04 to 06, and HousingTBL34_2 rows 07 to 09
    ''' plus Note. In each name the first two digits give the row and the last two the column.
    ''' HousingTBL44 to HousingTBL44_2 split the grid the same way.
    ''' </summary>
    Public Structure HousingTBL34
        Dim HousingID As Long
        Dim Item As Integer
        ''' <summary>
        ''' Each row is six separate String members, 01 to 06, so a row holds eighteen characters'
        ''' worth of names but no array that a loop could index.
        ''' </summary>
        Dim Situation0101 As String
        Dim Situation0102 As String
        Dim Situation0103 As String
        Dim Situation0104 As String
        Dim Situation0105 As String
        Dim Situation0106 As String
        Dim Situation0201 As String
        Dim Situation0202 As String
        Dim Situation0203 As String
        Dim Situation0204 As String
        Dim Situation0205 As String
        Dim Situation0206 As String
        Dim Situation0301 As String
        Dim Situation0302 As String
        Dim Situation0303 As String
        Dim Situation0304 As String
        Dim Situation0305 As String
        Dim Situation0306 As String
    End Structure

    ''' <summary>
    ''' Rows 04 to 06 of the Situation grid, eighteen cells, under the same HousingID and Item as
    ''' HousingTBL34.
    ''' </summary>
    Public Structure HousingTBL34_1
        Dim HousingID As Long
        Dim Item As Integer
        Dim Situation0401 As String
        Dim Situation0402 As String
        Dim Situation0403 As String
        Dim Situation0404 As String
        Dim Situation0405 As String
        Dim Situation0406 As String
        Dim Situation0501 As String
        Dim Situation0502 As String
        Dim Situation0503 As String
        Dim Situation0504 As String
        Dim Situation0505 As String
        Dim Situation0506 As String
        Dim Situation0601 As String
        Dim Situation0602 As String
        Dim Situation0603 As String
        Dim Situation0604 As String
        Dim Situation0605 As String
        Dim Situation0606 As String
    End Structure
    ''' <summary>
    ''' Rows 07 to 09 of the grid; this third part is the only one that carries Note.
    ''' </summary>
    Public Structure HousingTBL34_2
        Dim HousingID As Long
        Dim Item As Integer
        Dim Situation0701 As String
        Dim Situation0702 As String
        Dim Situation0703 As String
        Dim Situation0704 As String
        Dim Situation0705 As String
        Dim Situation0706 As String
        Dim Situation0801 As String
        Dim Situation0802 As String
        Dim Situation0803 As String
        Dim Situation0804 As String
        Dim Situation0805 As String
        Dim Situation0806 As String
        Dim Situation0901 As String
        Dim Situation0902 As String
        Dim Situation0903 As String
        Dim Situation0904 As String
        Dim Situation0905 As String
        Dim Situation0906 As String
        Dim Note As String
    End Structure
    ''' <summary>
    ''' Building outline record for one Number. It holds five use class and name pairs, ConstClass,
    ''' structure, fire resistance, four layer counts, maximum heights, equipment kinds,
    ''' check-existence data, a ten-row floor area table, Roof, Wall, Eaves, FloorHeight, RestRoom,
    ''' Other and Note.
    ''' </summary>
    Public Structure HousingTBL4
        Dim HousingID As Long
        Dim Number As Integer
        Dim UseClass1 As String
        Dim UseName1 As String
        Dim UseClass2 As String
        Dim UseName2 As String
        Dim UseClass3 As String
        Dim UseName3 As String
        Dim UseClass4 As String
        Dim UseName4 As String
        Dim UseClass5 As String
        Dim UseName5 As String
        Dim ConstClass As Integer
        Dim Structure1 As String
        Dim Structure2 As String
        Dim FireResist As String
        Dim LayerNumb1 As Integer
        Dim LayerNumb2 As Integer
        Dim LayerNumb3 As Integer
        Dim LayerNumb4 As Integer
        Dim HeightMax As Double
        Dim HeightEavesMax As Double
        Dim EquipmentKind1 As String
        Dim EquipmentKind2 As String
        Dim CheckExistence As Integer
        Dim CheckExistenceClass As String
        Dim CheckExistenceNum1 As String
        Dim CheckExistenceNum2 As String
        ''' <summary>
        ''' FloorArea0101 to FloorArea1003 are ten rows of three. The 01 member of each row is an
        ''' Integer and the 02 and 03 members are Doubles, so only the last two keep fractions.
        ''' Putting 12.5 into an 01 member converts it with VB's banker's rounding, giving 12.
        ''' </summary>
        Dim FloorArea0101 As Integer
        Dim FloorArea0102 As Double
        Dim FloorArea0103 As Double
        Dim FloorArea0201 As Integer
        Dim FloorArea0202 As Double
        Dim FloorArea0203 As Double
        Dim FloorArea0301 As Integer
        Dim FloorArea0302 As Double
        Dim FloorArea0303 As Double
        Dim FloorArea0401 As Integer
        Dim FloorArea0402 As Double
        Dim FloorArea0403 As Double
        Dim FloorArea0501 As Integer
        Dim FloorArea0502 As Double
        Dim FloorArea0503 As Double
        Dim FloorArea0601 As Integer
        Dim FloorArea0602 As Double
        Dim FloorArea0603 As Double
        Dim FloorArea0701 As Integer
        Dim FloorArea0702 As Double
        Dim FloorArea0703 As Double
        Dim FloorArea0801 As Integer
        Dim FloorArea0802 As Double
        Dim FloorArea0803 As Double
        Dim FloorArea0901 As Integer
        Dim FloorArea0902 As Double
        Dim FloorArea0903 As Double
        Dim FloorArea1001 As Integer
        Dim FloorArea1002 As Double
        Dim FloorArea1003 As Double
        Dim Roof As String
        Dim Wall As String
        Dim Eaves As String
        Dim FloorHeight As Double
        Dim RestRoom As String
        Dim Other As String
        Dim Note As String
    End Structure
    ''' <summary>
    ''' Identical to HousingTBL31: the HousingTBL11 members, two supervisor names and Item.
    ''' </summary>
    Public Structure HousingTBL41
        Dim HousingID As Long
        Dim Director As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Applicant As String
        Dim Applicant2 As String
        Dim SuperName As String
        Dim SuperName2 As String
        Dim Item As Integer
    End Structure

    ''' <summary>
    ''' Identical to HousingTBL32: Item after HousingID, then the 71 people members.
    ''' </summary>
    Public Structure HousingTBL42
        Dim HousingID As Long
        Dim Item As Integer
        Dim OwnerKana As String
        Dim OwnerName As String
        Dim OwnerMail As String
        Dim OwnerAddress1 As String
        Dim OwnerAddress2 As String
        Dim OwnerTel As String
        Dim RepreQuolification As String
        Dim RepreRegist1 As String
        Dim RepreNum1 As String
        Dim RepreName As String
        Dim RepreOffice As String
        Dim RepreRegist2 As String
        Dim RepreNum2 As String
        Dim RepreOfficeName As String
        Dim RepreMail As String
        Dim RepreAddress1 As String
        Dim RepreAddress2 As String
        Dim RepreTel As String
        Dim Designer1Quolification As String
        Dim Designer1Regist1 As String
        Dim Designer1Num1 As String
        Dim Designer1Name As String
        Dim Designer1Office As String
        Dim Designer1Regist2 As String
        Dim Designer1Num2 As String
        Dim Designer1OfficeName As String
        Dim Designer1Mail As String
        Dim Designer1Address1 As String
        Dim Designer1Address2 As String
        Dim Designer1Tel As String
        Dim Designer1Books As String
        Dim Designer2Quolification As String
        Dim Designer2Regist1 As String
        Dim Designer2Num1 As String
        Dim Designer2Name As String
        Dim Designer2Office As String
        Dim Designer2Regist2 As String
        Dim Designer2Num2 As String
        Dim Designer2OfficeName As String
        Dim Designer2Mail As String
        Dim Designer2Address1 As String
        Dim Designer2Address2 As String
        Dim Designer2Tel As String
        Dim Designer2Books As String
        Dim Designer3Quolification As String
        Dim Designer3Regist1 As String
        Dim Designer3Num1 As String
        Dim Designer3Name As String
        Dim Designer3Office As String
        Dim Designer3Regist2 As String
        Dim Designer3Num2 As String
        Dim Designer3OfficeName As String
        Dim Designer3Mail As String
        Dim Designer3Address1 As String
        Dim Designer3Address2 As String
        Dim Designer3Tel As String
        Dim Designer3Books As String
        Dim Designer4Quolification As String
        Dim Designer4Regist1 As String
        Dim Designer4Num1 As String
        Dim Designer4Name As String
        Dim Designer4Office As String
        Dim Designer4Regist2 As String
        Dim Designer4Num2 As String
        Dim Designer4OfficeName As String
        Dim Designer4Mail As String
        Dim Designer4Address1 As String
        Dim Designer4Address2 As String
        Dim Designer4Tel As String
        Dim Designer4Books As String
    End Structure

    ''' <summary>
    ''' Identical to HousingTBL32_1: supervisor slots 1 to 4 and equipment slot 1.
    ''' </summary>
    Public Structure HousingTBL42_1
        Dim HousingID As Long
        Dim Item As Integer
        Dim Super1Quolification As String
        Dim Super1Regist1 As String
        Dim Super1Num1 As String
        Dim Super1Name As String
        Dim Super1Office As String
        Dim Super1Regist2 As String
        Dim Super1Num2 As String
        Dim Super1OfficeName As String
        Dim Super1Mail As String
        Dim Super1Address1 As String
        Dim Super1Address2 As String
        Dim Super1Tel As String
        Dim Super1Books As String
        Dim Super2Quolification As String
        Dim Super2Regist1 As String
        Dim Super2Num1 As String
        Dim Super2Name As String
        Dim Super2Office As String
        Dim Super2Regist2 As String
        Dim Super2Num2 As String
        Dim Super2OfficeName As String
        Dim Super2Mail As String
        Dim Super2Address1 As String
        Dim Super2Address2 As String
        Dim Super2Tel As String
        Dim Super2Books As String
        Dim Super3Quolification As String
        Dim Super3Regist1 As String
        Dim Super3Num1 As String
        Dim Super3Name As String
        Dim Super3Office As String
        Dim Super3Regist2 As String
        Dim Super3Num2 As String
        Dim Super3OfficeName As String
        Dim Super3Mail As String
        Dim Super3Address1 As String
        Dim Super3Address2 As String
        Dim Super3Tel As String
        Dim Super3Books As String
        Dim Super4Quolification As String
        Dim Super4Regist1 As String
        Dim Super4Num1 As String
        Dim Super4Name As String
        Dim Super4Office As String
        Dim Super4Regist2 As String
        Dim Super4Num2 As String
        Dim Super4OfficeName As String
        Dim Super4Mail As String
        Dim Super4Address1 As String
        Dim Super4Address2 As String
        Dim Super4Tel As String
        Dim Super4Books As String
        Dim Equip1Name As String
        Dim Equip1OfficeName As String
        Dim Equip1Mail As String
        Dim Equip1Address1 As String
        Dim Equip1Address2 As String
        Dim Equip1Tel As String
        Dim Equip1Num As String
        Dim Equip1Books As String
    End Structure

    ''' <summary>
    ''' Identical to HousingTBL32_2: equipment slots 2 to 4, the constructor block and Note.
    ''' </summary>
    Public Structure HousingTBL42_2
        Dim HousingID As Long
        Dim Item As Integer
        Dim Equip2Name As String
        Dim Equip2OfficeName As String
        Dim Equip2Mail As String
        Dim Equip2Address1 As String
        Dim Equip2Address2 As String
        Dim Equip2Tel As String
        Dim Equip2Num As String
        Dim Equip2Books As String
        Dim Equip3Name As String
        Dim Equip3OfficeName As String
        Dim Equip3Mail As String
        Dim Equip3Address1 As String
        Dim Equip3Address2 As String
        Dim Equip3Tel As String
        Dim Equip3Num As String
        Dim Equip3Books As String
        Dim Equip4Name As String
        Dim Equip4OfficeName As String
        Dim Equip4Mail As String
        Dim Equip4Address1 As String
        Dim Equip4Address2 As String
        Dim Equip4Tel As String
        Dim Equip4Num As String
        Dim Equip4Books As String
        Dim ConstName As String
        Dim ConstRegist As String
        Dim ConstNum As String
        Dim ConstOfficeName As String
        Dim ConstMail As String
        Dim ConstAddress1 As String
        Dim ConstAddress2 As String
        Dim ConstTel As String
        Dim Note As String
    End Structure

    ''' <summary>
    ''' HousingTBL33 without the SpecProcess entry and the Inspec02 group, leaving 38 members.
    ''' </summary>
    Public Structure HousingTBL43
        Dim HousingID As Long
        Dim Item As Integer
        Dim Address0101 As String
        Dim Address0102 As String
        Dim Address0201 As String
        Dim Address0202 As String
        Dim CheckExistenceNum1 As String
        Dim ConstClass As Integer
        Dim CheckExistenceNum2 As String
        Dim BondNumber As String
        Dim BondDateYear As String
        Dim BondDateMonth As String
        Dim BondDateDay As String
        Dim BonderName As String
        Dim StartDateYear As String
        Dim StartDateMonth As String
        Dim StartDateDay As String
        Dim CompletDateYear As String
        Dim CompletDateMonth As String
        Dim CompletDateDay As String
        Dim FloorArea As Double
        Dim Inspec01Num1 As String
        Dim Inspec01Num2 As String
        Dim Inspec01Name1 As String
        Dim Inspec01Name2 As String
        Dim Inspec01Bonder1 As String
        Dim Inspec01Bonder2 As String
        Dim Inspec01BondNum1 As String
        Dim Inspec01BondNum2 As String
        Dim Inspec01Year1 As String
        Dim Inspec01Month1 As String
        Dim Inspec01Day1 As String
        Dim Inspec01Year2 As String
        Dim Inspec01Month2 As String
        Dim Inspec01Day2 As String
        Dim ChangeKind As String
        Dim ChangeOutline As String
        Dim Note As String
    End Structure
    ''' <summary>
    ''' Rows 01 to 03 of the same nine-by-six Situation grid as HousingTBL34.
    ''' </summary>
    Public Structure HousingTBL44
        Dim HousingID As Long
        Dim Item As Integer
        Dim Situation0101 As String
        Dim Situation0102 As String
        Dim Situation0103 As String
        Dim Situation0104 As String
        Dim Situation0105 As String
        Dim Situation0106 As String
        Dim Situation0201 As String
        Dim Situation0202 As String
        Dim Situation0203 As String
        Dim Situation0204 As String
        Dim Situation0205 As String
        Dim Situation0206 As String
        Dim Situation0301 As String
        Dim Situation0302 As String
        Dim Situation0303 As String
        Dim Situation0304 As String
        Dim Situation0305 As String
        Dim Situation0306 As String
    End Structure

    ''' <summary>
    ''' Rows 04 to 06 of the grid.
    ''' </summary>
    Public Structure HousingTBL44_1
        Dim HousingID As Long
        Dim Item As Integer
        Dim Situation0401 As String
        Dim Situation0402 As String
        Dim Situation0403 As String
        Dim Situation0404 As String
        Dim Situation0405 As String
        Dim Situation0406 As String
        Dim Situation0501 As String
        Dim Situation0502 As String
        Dim Situation0503 As String
        Dim Situation0504 As String
        Dim Situation0505 As String
        Dim Situation0506 As String
        Dim Situation0601 As String
        Dim Situation0602 As String
        Dim Situation0603 As String
        Dim Situation0604 As String
        Dim Situation0605 As String
        Dim Situation0606 As String
    End Structure
    ''' <summary>
    ''' Rows 07 to 09 of the grid and Note.
    ''' </summary>
    Public Structure HousingTBL44_2
        Dim HousingID As Long
        Dim Item As Integer
        Dim Situation0701 As String
        Dim Situation0702 As String
        Dim Situation0703 As String
        Dim Situation0704 As String
        Dim Situation0705 As String
        Dim Situation0706 As String
        Dim Situation0801 As String
        Dim Situation0802 As String
        Dim Situation0803 As String
        Dim Situation0804 As String
        Dim Situation0805 As String
        Dim Situation0806 As String
        Dim Situation0901 As String
        Dim Situation0902 As String
        Dim Situation0903 As String
        Dim Situation0904 As String
        Dim Situation0905 As String
        Dim Situation0906 As String
        Dim Note As String
    End Structure
    ''' <summary>
    ''' One floor row: Numb, Floor, four Double dimensions and six use entries of class, name and
    ''' area, then Other and Note. The six UseArea Doubles are kept separately, and the record has
    ''' no total member.
    ''' </summary>
    Public Structure HousingTBL5
        Dim HousingID As Long
        Dim Numb As Integer
        Dim Floor As Integer
        Dim Diameter As Double
        Dim Vdistance As Double
        Dim FloorHeight As Double
        Dim CeilingHeight As Double
        Dim UseClass1 As String
        Dim UseName1 As String
        Dim UseArea1 As Double
        Dim UseClass2 As String
        Dim UseName2 As String
        Dim UseArea2 As Double
        Dim UseClass3 As String
        Dim UseName3 As String
        Dim UseArea3 As Double
        Dim UseClass4 As String
        Dim UseName4 As String
        Dim UseArea4 As Double
        Dim UseClass5 As String
        Dim UseName5 As String
        Dim UseArea5 As Double
        Dim UseClass6 As String
        Dim UseName6 As String
        Dim UseArea6 As Double
        Dim Other As String
        Dim Note As String
    End Structure
    ''' <summary>
    ''' Completion header with the passes date and Director, followed by the constructor's Mail, two
    ''' address lines, Name and Tel. This order differs from the constructor blocks of the other
    ''' records, where Name comes first.
    ''' </summary>
    Public Structure HousingTBL51
        Dim HousingID As Long
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Director As String
        Dim ConstMail As String
        Dim ConstAddress1 As String
        Dim ConstAddress2 As String
        Dim ConstName As String
        Dim ConstTel As String
    End Structure

    ''' <summary>
    ''' Removal record: address, removal date as three strings, Integer codes and counts, FloorArea
    ''' as a Double and BuildingPrise as a Long.
    ''' </summary>
    Public Structure HousingTBL52
        Dim HousingID As Long
        Dim RemovalAddress1 As String
        Dim RemovalAddress2 As String
        Dim RemovalDateYear As String
        Dim RemovalDateMonth As String
        Dim RemovalDateDay As String
        Dim MainUseNum As Integer
        Dim MainUseClass1 As Integer
        Dim MainUseClass2 As Integer
        Dim MainUseClass3 As Integer
        Dim RemovalCause As Integer
        Dim StructureClass As Integer
        Dim BuildingNumb As Integer
        Dim HouseNumb As Integer
        Dim HouseUse As Integer
        Dim FloorArea As Double
        Dim BuildingPrise As Long
    End Structure
    ''' <summary>
    ''' HousingTBL11 with Item added at the end. HousingTBL55 is identical.
    ''' </summary>
    Public Structure HousingTBL53
        Dim HousingID As Long
        Dim Director As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Applicant As String
        Dim Applicant2 As String
        Dim Item As Integer
    End Structure

    ''' <summary>
    ''' Owner and representative blocks without designers, then a bond block, two address pairs,
    ''' installation address and name, Use, start and completion dates, a use period, Reason and
    ''' Note, keyed by HousingID and Item. HousingTBL56 is the same without the start and completion
    ''' dates.
    ''' </summary>
    Public Structure HousingTBL54
        Dim HousingID As Long
        Dim Item As Integer
        Dim OwnerKana As String
        Dim OwnerName As String
        Dim OwnerMail As String
        Dim OwnerAddress1 As String
        Dim OwnerAddress2 As String
        Dim OwnerTel As String
        Dim RepreQuolification As String
        Dim RepreRegist1 As String
        Dim RepreNum1 As String
        Dim RepreName As String
        Dim RepreOffice As String
        Dim RepreRegist2 As String
        Dim RepreNum2 As String
        Dim RepreOfficeName As String
        Dim RepreMail As String
        Dim RepreAddress1 As String
        Dim RepreAddress2 As String
        Dim RepreTel As String
        Dim BondNumber As String
        Dim BondDateYear As String
        Dim BondDateMonth As String
        Dim BondDateDay As String
        Dim BonderName As String
        Dim Address0101 As String
        Dim Address0102 As String
        Dim Address0201 As String
        Dim Address0202 As String
        Dim InstallationAddress1 As String
        Dim InstallationAddress2 As String
        Dim InstallationKana As String
        Dim InstallationName As String
        Dim Use As String
        Dim StartDateYear As String
        Dim StartDateMonth As String
        Dim StartDateDay As String
        Dim CompletDateYear As String
        Dim CompletDateMonth As String
        Dim CompletDateDay As String
        ''' <summary>
        ''' The use period is two three-string dates with suffixes 1 and 2, and nothing in the
        ''' record checks that the first comes before the second.
        ''' </summary>
        Dim UsePeriodYear1 As String
        Dim UsePeriodMonth1 As String
        Dim UsePeriodDay1 As String
        Dim UsePeriodYear2 As String
        Dim UsePeriodMonth2 As String
        Dim UsePeriodDay2 As String
        Dim Reason As String
        Dim Note As String
    End Structure

    ''' <summary>
    ''' Identical to HousingTBL53.
    ''' </summary>
    Public Structure HousingTBL55
        Dim HousingID As Long
        Dim Director As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Applicant As String
        Dim Applicant2 As String
        Dim Item As Integer
    End Structure

    ''' <summary>
    ''' HousingTBL54 without the six start and completion date members.
    ''' </summary>
    Public Structure HousingTBL56
        Dim HousingID As Long
        Dim Item As Integer
        Dim OwnerKana As String
        Dim OwnerName As String
        Dim OwnerMail As String
        Dim OwnerAddress1 As String
        Dim OwnerAddress2 As String
        Dim OwnerTel As String
        Dim RepreQuolification As String
        Dim RepreRegist1 As String
        Dim RepreNum1 As String
        Dim RepreName As String
        Dim RepreOffice As String
        Dim RepreRegist2 As String
        Dim RepreNum2 As String
        Dim RepreOfficeName As String
        Dim RepreMail As String
        Dim RepreAddress1 As String
        Dim RepreAddress2 As String
        Dim RepreTel As String
        Dim BondNumber As String
        Dim BondDateYear As String
        Dim BondDateMonth As String
        Dim BondDateDay As String
        Dim BonderName As String
        Dim Address0101 As String
        Dim Address0102 As String
        Dim Address0201 As String
        Dim Address0202 As String
        Dim InstallationAddress1 As String
        Dim InstallationAddress2 As String
        Dim InstallationKana As String
        Dim InstallationName As String
        Dim Use As String
        Dim UsePeriodYear1 As String
        Dim UsePeriodMonth1 As String
        Dim UsePeriodDay1 As String
        Dim UsePeriodYear2 As String
        Dim UsePeriodMonth2 As String
        Dim UsePeriodDay2 As String
        Dim Reason As String
        Dim Note As String
    End Structure
    ''' <summary>
    ''' Notification header with the same seven members as HousingTBL81, declared in a different
    ''' order: the passes date comes first and Director after it. Code that names the members is
    ''' unaffected by the order.
    ''' </summary>
    Public Structure HousingTBL61
        Dim HousingID As Long
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Director As String
        Dim NotificationName As String
        Dim NotificationName2 As String
    End Structure
    ''' <summary>
    ''' Owner and representative blocks followed by a site summary. It holds one address pair,
    ''' installation kana and name, Area and Use text, structure, two Integer layers, three area
    ''' Doubles, dates, a use period, a bond block, a temporary-use entry and Note.
    ''' </summary>
    Public Structure HousingTBL62
        Dim HousingID As Long
        Dim OwnerKana As String
        Dim OwnerName As String
        Dim OwnerMail As String
        Dim OwnerAddress1 As String
        Dim OwnerAddress2 As String
        Dim OwnerTel As String
        Dim RepreQuolification As String
        Dim RepreRegist1 As String
        Dim RepreNum1 As String
        Dim RepreName As String
        Dim RepreOffice As String
        Dim RepreRegist2 As String
        Dim RepreNum2 As String
        Dim RepreOfficeName As String
        Dim RepreMail As String
        Dim RepreAddress1 As String
        Dim RepreAddress2 As String
        Dim RepreTel As String
        Dim Address0101 As String
        Dim Address0102 As String
        Dim InstallationKana As String
        Dim InstallationName As String
        Dim Area As String
        Dim Use As String
        Dim BuildingStructure1 As String
        Dim BuildingStructure2 As String
        Dim BuildingLayer1 As Integer
        Dim BuildingLayer2 As Integer
        Dim SiteArea As Double
        Dim ConstAreaArea As Double
        Dim TotalArea As Double
        Dim StartDateYear As String
        Dim StartDateMonth As String
        Dim StartDateDay As String
        Dim CompletDateYear As String
        Dim CompletDateMonth As String
        Dim CompletDateDay As String
        Dim UsePeriodYear1 As String
        Dim UsePeriodMonth1 As String
        Dim UsePeriodDay1 As String
        Dim UsePeriodYear2 As String
        Dim UsePeriodMonth2 As String
        Dim UsePeriodDay2 As String
        Dim BondNumber As String
        Dim BondDateYear As String
        Dim BondDateMonth As String
        Dim BondDateDay As String
        Dim BonderName As String
        Dim TemporaryUseNum As String
        Dim TemporaryUseYear As String
        Dim TemporaryUseMonth As String
        Dim TemporaryUseDay As String
        Dim Note As String
    End Structure

    ''' <summary>
    ''' Identical to HousingTBL11.
    ''' </summary>
    Public Structure HousingTBL64
        Dim HousingID As Long
        Dim Director As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Applicant As String
        Dim Applicant2 As String
    End Structure

    ''' <summary>
    ''' Identical to HousingTBL12; its construction part is HousingTBL65_1.
    ''' </summary>
    Public Structure HousingTBL65
        Dim HousingID As Long
        Dim OwnerKana As String
        Dim OwnerName As String
        Dim OwnerMail As String
        Dim OwnerAddress1 As String
        Dim OwnerAddress2 As String
        Dim OwnerTel As String
        Dim RepreQuolification As String
        Dim RepreRegist1 As String
        Dim RepreNum1 As String
        Dim RepreName As String
        Dim RepreOffice As String
        Dim RepreRegist2 As String
        Dim RepreNum2 As String
        Dim RepreOfficeName As String
        Dim RepreMail As String
        Dim RepreAddress1 As String
        Dim RepreAddress2 As String
        Dim RepreTel As String
        Dim Designer1Quolification As String
        Dim Designer1Regist1 As String
        Dim Designer1Num1 As String
        Dim Designer1Name As String
        Dim Designer1Office As String
        Dim Designer1Regist2 As String
        Dim Designer1Num2 As String
        Dim Designer1OfficeName As String
        Dim Designer1Mail As String
        Dim Designer1Address1 As String
        Dim Designer1Address2 As String
        Dim Designer1Tel As String
        Dim Designer1Books As String
        Dim Designer2Quolification As String
        Dim Designer2Regist1 As String
        Dim Designer2Num1 As String
        Dim Designer2Name As String
        Dim Designer2Office As String
        Dim Designer2Regist2 As String
        Dim Designer2Num2 As String
        Dim Designer2OfficeName As String
        Dim Designer2Mail As String
        Dim Designer2Address1 As String
        Dim Designer2Address2 As String
        Dim Designer2Tel As String
        Dim Designer2Books As String
        Dim Designer3Quolification As String
        Dim Designer3Regist1 As String
        Dim Designer3Num1 As String
        Dim Designer3Name As String
        Dim Designer3Office As String
        Dim Designer3Regist2 As String
        Dim Designer3Num2 As String
        Dim Designer3OfficeName As String
        Dim Designer3Mail As String
        Dim Designer3Address1 As String
        Dim Designer3Address2 As String
        Dim Designer3Tel As String
        Dim Designer3Books As String
        Dim Designer4Quolification As String
        Dim Designer4Regist1 As String
        Dim Designer4Num1 As String
        Dim Designer4Name As String
        Dim Designer4Office As String
        Dim Designer4Regist2 As String
        Dim Designer4Num2 As String
        Dim Designer4OfficeName As String
        Dim Designer4Mail As String
        Dim Designer4Address1 As String
        Dim Designer4Address2 As String
        Dim Designer4Tel As String
        Dim Designer4Books As String
    End Structure

    ''' <summary>
    ''' Constructor, installation and elevator description, with dates, two special-date entries and
    ''' Note.
    ''' </summary>
    Public Structure HousingTBL65_1
        Dim HousingID As Long
        Dim ConstName As String
        Dim ConstRegist As String
        Dim ConstNum As String
        Dim ConstOfficeName As String
        Dim ConstMail As String
        Dim ConstAddress1 As String
        Dim ConstAddress2 As String
        Dim ConstTel As String
        Dim InstallationAddress1 As String
        Dim InstallationAddress2 As String
        Dim InstallationKana As String
        Dim InstallationName As String
        Dim InstallationUse As String
        ''' <summary>
        ''' The elevator figures mix types: ElevatorNumber, ElevatorCapacity and ElevatorSpeed are
        ''' Integers, ElevatorLoad is a Long, and ElevatorKind and ElevatorUse are text. Those last
        ''' two share names with the module arrays ElevatorKind() and ElevatorUse(), but a member is
        ''' reached through its record, so Layer65_1.ElevatorKind and ElevatorKind(0) are different
        ''' storage.
        ''' </summary>
        Dim ElevatorNumber As Integer
        Dim ElevatorKind As String
        Dim ElevatorUse As String
        Dim ElevatorLoad As Long
        Dim ElevatorCapacity As Integer
        Dim ElevatorSpeed As Integer
        Dim ElevatorOther As String
        Dim StartDateYear As String
        Dim StartDateMonth As String
        Dim StartDateDay As String
        Dim CompletDateYear As String
        Dim CompletDateMonth As String
        Dim CompletDateDay As String
        Dim SpecDate01Num As String
        Dim SpecDate01Year As String
        Dim SpecDate01Month As String
        Dim SpecDate01Day As String
        Dim SpecDate01Name As String
        Dim SpecDate02Num As String
        Dim SpecDate02Year As String
        Dim SpecDate02Month As String
        Dim SpecDate02Day As String
        Dim SpecDate02Name As String
        Dim Note As String
    End Structure
    ''' <summary>
    ''' Identical to HousingTBL11.
    ''' </summary>
    Public Structure HousingTBL66
        Dim HousingID As Long
        Dim Director As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Applicant As String
        Dim Applicant2 As String
    End Structure

    ''' <summary>
    ''' Identical to HousingTBL12; its construction part is HousingTBL67_1.
    ''' </summary>
    Public Structure HousingTBL67
        Dim HousingID As Long
        Dim OwnerKana As String
        Dim OwnerName As String
        Dim OwnerMail As String
        Dim OwnerAddress1 As String
        Dim OwnerAddress2 As String
        Dim OwnerTel As String
        Dim RepreQuolification As String
        Dim RepreRegist1 As String
        Dim RepreNum1 As String
        Dim RepreName As String
        Dim RepreOffice As String
        Dim RepreRegist2 As String
        Dim RepreNum2 As String
        Dim RepreOfficeName As String
        Dim RepreMail As String
        Dim RepreAddress1 As String
        Dim RepreAddress2 As String
        Dim RepreTel As String
        Dim Designer1Quolification As String
        Dim Designer1Regist1 As String
        Dim Designer1Num1 As String
        Dim Designer1Name As String
        Dim Designer1Office As String
        Dim Designer1Regist2 As String
        Dim Designer1Num2 As String
        Dim Designer1OfficeName As String
        Dim Designer1Mail As String
        Dim Designer1Address1 As String
        Dim Designer1Address2 As String
        Dim Designer1Tel As String
        Dim Designer1Books As String
        Dim Designer2Quolification As String
        Dim Designer2Regist1 As String
        Dim Designer2Num1 As String
        Dim Designer2Name As String
        Dim Designer2Office As String
        Dim Designer2Regist2 As String
        Dim Designer2Num2 As String
        Dim Designer2OfficeName As String
        Dim Designer2Mail As String
        Dim Designer2Address1 As String
        Dim Designer2Address2 As String
        Dim Designer2Tel As String
        Dim Designer2Books As String
        Dim Designer3Quolification As String
        Dim Designer3Regist1 As String
        Dim Designer3Num1 As String
        Dim Designer3Name As String
        Dim Designer3Office As String
        Dim Designer3Regist2 As String
        Dim Designer3Num2 As String
        Dim Designer3OfficeName As String
        Dim Designer3Mail As String
        Dim Designer3Address1 As String
        Dim Designer3Address2 As String
        Dim Designer3Tel As String
        Dim Designer3Books As String
        Dim Designer4Quolification As String
        Dim Designer4Regist1 As String
        Dim Designer4Num1 As String
        Dim Designer4Name As String
        Dim Designer4Office As String
        Dim Designer4Regist2 As String
        Dim Designer4Num2 As String
        Dim Designer4OfficeName As String
        Dim Designer4Mail As String
        Dim Designer4Address1 As String
        Dim Designer4Address2 As String
        Dim Designer4Tel As String
        Dim Designer4Books As String
    End Structure

    ''' <summary>
    ''' HousingTBL65_1 with its seven elevator members replaced by a single EquipmentNote string.
    ''' </summary>
    Public Structure HousingTBL67_1
        Dim HousingID As Long
        Dim ConstName As String
        Dim ConstRegist As String
        Dim ConstNum As String
        Dim ConstOfficeName As String
        Dim ConstMail As String
        Dim ConstAddress1 As String
        Dim ConstAddress2 As String
        Dim ConstTel As String
        Dim InstallationAddress1 As String
        Dim InstallationAddress2 As String
        Dim InstallationKana As String
        Dim InstallationName As String
        Dim InstallationUse As String
        Dim EquipmentNote As String
        Dim StartDateYear As String
        Dim StartDateMonth As String
        Dim StartDateDay As String
        Dim CompletDateYear As String
        Dim CompletDateMonth As String
        Dim CompletDateDay As String
        Dim SpecDate01Num As String
        Dim SpecDate01Year As String
        Dim SpecDate01Month As String
        Dim SpecDate01Day As String
        Dim SpecDate01Name As String
        Dim SpecDate02Num As String
        Dim SpecDate02Year As String
        Dim SpecDate02Month As String
        Dim SpecDate02Day As String
        Dim SpecDate02Name As String
        Dim Note As String
    End Structure

    ''' <summary>
    ''' Header with five Law text members, the HousingTBL11 members, a six-member applicant contact
    ''' block and one designer block of twelve members. This designer block has no number in its
    ''' names and no Books member.
    ''' </summary>
    Public Structure HousingTBL71
        Dim HousingID As Long
        Dim Law10 As String
        Dim Law11 As String
        Dim Law20 As String
        Dim Law21 As String
        Dim Law30 As String
        Dim Director As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Applicant As String
        Dim Applicant2 As String
        Dim ApplicantKana As String
        Dim ApplicantName As String
        Dim ApplicantMail As String
        Dim ApplicantAddress1 As String
        Dim ApplicantAddress2 As String
        Dim ApplicantTel As String
        Dim DesignerQuolification As String
        Dim DesignerRegist1 As String
        Dim DesignerNum1 As String
        Dim DesignerName As String
        Dim DesignerOffice As String
        Dim DesignerRegist2 As String
        Dim DesignerNum2 As String
        Dim DesignerOfficeName As String
        Dim DesignerMail As String
        Dim DesignerAddress1 As String
        Dim DesignerAddress2 As String
        Dim DesignerTel As String
    End Structure

    ''' <summary>
    ''' Site record like the site part of HousingTBL3, with these differences: no CityPlan, Fire4
    ''' and Fire4Name moved next to Fire, and SiteAreaNote placed before the two totals. It also has
    ''' no height, layer, structure, permission or special-date members.
    ''' </summary>
    Public Structure HousingTBL72
        Dim HousingID As Long
        Dim Address0101 As String
        Dim Address0102 As String
        Dim Address0201 As String
        Dim Address0202 As String
        Dim Fire As Integer
        Dim Fire4 As Integer
        Dim Fire4Name As String
        Dim OtherAddress As String
        Dim LoadWidth As Double
        Dim LoadLength As Double
        Dim SiteArea0101 As Double
        Dim SiteArea0102 As Double
        Dim SiteArea0103 As Double
        Dim SiteArea0104 As Double
        Dim SiteArea0201 As Double
        Dim SiteArea0202 As Double
        Dim SiteArea0203 As Double
        Dim SiteArea0204 As Double
        Dim SiteAreaUse01 As String
        Dim SiteAreaUse02 As String
        Dim SiteAreaUse03 As String
        Dim SiteAreaUse04 As String
        Dim SiteAreaCapacity1 As Double
        Dim SiteAreaCapacity2 As Double
        Dim SiteAreaCapacity3 As Double
        Dim SiteAreaCapacity4 As Double
        Dim SiteAreaRatio1 As Double
        Dim SiteAreaRatio2 As Double
        Dim SiteAreaRatio3 As Double
        Dim SiteAreaRatio4 As Double
        Dim SiteAreaNote As String
        Dim SiteAreaCapacity As Double
        Dim SiteAreaRatio As Double
        Dim MainUseClass As String
        Dim MainUseName As String
        Dim ConstClass As Integer
        Dim ConstAreaArea1 As Double
        Dim ConstAreaArea2 As Double
        Dim TotalAreaAll1 As Double
        Dim TotalAreaAll2 As Double
        Dim TotalAreaUnder1 As Double
        Dim TotalAreaUnder2 As Double
        Dim TotalAreaCommon1 As Double
        Dim TotalAreaCommon2 As Double
        Dim TotalAreaGarage1 As Double
        Dim TotalAreaGarage2 As Double
        Dim TotalAreaResidence1 As Double
        Dim TotalAreaResidence2 As Double
        Dim BuildingNumb As Integer
        Dim BuildingOther As Integer
        Dim StartDateYear As String
        Dim StartDateMonth As String
        Dim StartDateDay As String
        Dim CompletDateYear As String
        Dim CompletDateMonth As String
        Dim CompletDateDay As String
        Dim Other As String
        Dim Note As String
    End Structure
    ''' <summary>
    ''' Floor area table for one Number in three groups, 1 to 3, of four rows each. The first row of
    ''' each group has members 01 to 05 and the other rows only 02 to 05. Members 01 to 03 are text
    ''' and 04 and 05 are Doubles. Groups 4 to 6 continue in HousingTBL73_1.
    ''' </summary>
    Public Structure HousingTBL73
        Dim HousingID As Long
        Dim Number As Integer
        Dim ConstClass As Integer
        Dim Structure1 As String
        Dim Structure2 As String
        Dim HeightMax As Double
        Dim HeightEavesMax As Double
        ''' <summary>
        ''' In FloorArea1101 the digits read group 1, row 1, member 01, so FloorArea2304 is group 2,
        ''' row 3, member 04, a Double.
        ''' </summary>
        Dim FloorArea1101 As String
        Dim FloorArea1102 As String
        Dim FloorArea1103 As String
        Dim FloorArea1104 As Double
        Dim FloorArea1105 As Double
        Dim FloorArea1202 As String
        Dim FloorArea1203 As String
        Dim FloorArea1204 As Double
        Dim FloorArea1205 As Double
        Dim FloorArea1302 As String
        Dim FloorArea1303 As String
        Dim FloorArea1304 As Double
        Dim FloorArea1305 As Double
        Dim FloorArea1402 As String
        Dim FloorArea1403 As String
        Dim FloorArea1404 As Double
        Dim FloorArea1405 As Double
        Dim FloorArea2101 As String
        Dim FloorArea2102 As String
        Dim FloorArea2103 As String
        Dim FloorArea2104 As Double
        Dim FloorArea2105 As Double
        Dim FloorArea2202 As String
        Dim FloorArea2203 As String
        Dim FloorArea2204 As Double
        Dim FloorArea2205 As Double
        Dim FloorArea2302 As String
        Dim FloorArea2303 As String
        Dim FloorArea2304 As Double
        Dim FloorArea2305 As Double
        Dim FloorArea2402 As String
        Dim FloorArea2403 As String
        Dim FloorArea2404 As Double
        Dim FloorArea2405 As Double
        Dim FloorArea3101 As String
        Dim FloorArea3102 As String
        Dim FloorArea3103 As String
        Dim FloorArea3104 As Double
        Dim FloorArea3105 As Double
        Dim FloorArea3202 As String
        Dim FloorArea3203 As String
        Dim FloorArea3204 As Double
        Dim FloorArea3205 As Double
        Dim FloorArea3302 As String
        Dim FloorArea3303 As String
        Dim FloorArea3304 As Double
        Dim FloorArea3305 As Double
        Dim FloorArea3402 As String
        Dim FloorArea3403 As String
        Dim FloorArea3404 As Double
        Dim FloorArea3405 As Double
    End Structure
    ''' <summary>
    ''' Groups 4 and 5 in the same layout as HousingTBL73, then group 6, which has five rows of four
    ''' members: 01 and 02 are text and 03 and 04 are Doubles. In group 6 the Double members are
    ''' therefore numbered one lower than in the other groups.
    ''' </summary>
    Public Structure HousingTBL73_1
        Dim HousingID As Long
        Dim Number As Integer
        Dim FloorArea4101 As String
        Dim FloorArea4102 As String
        Dim FloorArea4103 As String
        Dim FloorArea4104 As Double
        Dim FloorArea4105 As Double
        Dim FloorArea4202 As String
        Dim FloorArea4203 As String
        Dim FloorArea4204 As Double
        Dim FloorArea4205 As Double
        Dim FloorArea4302 As String
        Dim FloorArea4303 As String
        Dim FloorArea4304 As Double
        Dim FloorArea4305 As Double
        Dim FloorArea4402 As String
        Dim FloorArea4403 As String
        Dim FloorArea4404 As Double
        Dim FloorArea4405 As Double
        Dim FloorArea5101 As String
        Dim FloorArea5102 As String
        Dim FloorArea5103 As String
        Dim FloorArea5104 As Double
        Dim FloorArea5105 As Double
        Dim FloorArea5202 As String
        Dim FloorArea5203 As String
        Dim FloorArea5204 As Double
        Dim FloorArea5205 As Double
        Dim FloorArea5302 As String
        Dim FloorArea5303 As String
        Dim FloorArea5304 As Double
        Dim FloorArea5305 As Double
        Dim FloorArea5402 As String
        Dim FloorArea5403 As String
        Dim FloorArea5404 As Double
        Dim FloorArea5405 As Double
        Dim FloorArea6101 As String
        Dim FloorArea6102 As String
        Dim FloorArea6103 As Double
        Dim FloorArea6104 As Double
        Dim FloorArea6201 As String
        Dim FloorArea6202 As String
        Dim FloorArea6203 As Double
        Dim FloorArea6204 As Double
        Dim FloorArea6301 As String
        Dim FloorArea6302 As String
        Dim FloorArea6303 As Double
        Dim FloorArea6304 As Double
        Dim FloorArea6401 As String
        Dim FloorArea6402 As String
        Dim FloorArea6403 As Double
        Dim FloorArea6404 As Double
        Dim FloorArea6501 As String
        Dim FloorArea6502 As String
        Dim FloorArea6503 As Double
        Dim FloorArea6504 As Double
        Dim Other As String
        Dim Note As String
    End Structure
    ''' <summary>
    ''' HousingTBL71 keeping only Law20 of its five Law members.
    ''' </summary>
    Public Structure HousingTBL74
        Dim HousingID As Long
        Dim Law20 As String
        Dim Director As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Applicant As String
        Dim Applicant2 As String
        Dim ApplicantKana As String
        Dim ApplicantName As String
        Dim ApplicantMail As String
        Dim ApplicantAddress1 As String
        Dim ApplicantAddress2 As String
        Dim ApplicantTel As String
        Dim DesignerQuolification As String
        Dim DesignerRegist1 As String
        Dim DesignerNum1 As String
        Dim DesignerName As String
        Dim DesignerOffice As String
        Dim DesignerRegist2 As String
        Dim DesignerNum2 As String
        Dim DesignerOfficeName As String
        Dim DesignerMail As String
        Dim DesignerAddress1 As String
        Dim DesignerAddress2 As String
        Dim DesignerTel As String
    End Structure

    ''' <summary>
    ''' Single-building summary: address pairs, Fire, main use, structure, two layer counts,
    ''' heights, site area, two building areas with ConstAreaRatio, and two total areas with
    ''' TotalAreaCapacity. It ends with a continuation date, Reason and Note. ConstAreaRatio and
    ''' TotalAreaCapacity share names with module-level Doubles but are stored separately.
    ''' </summary>
    Public Structure HousingTBL75
        Dim HousingID As Long
        Dim Address0101 As String
        Dim Address0102 As String
        Dim Address0201 As String
        Dim Address0202 As String
        Dim Fire As Integer
        Dim OtherAddress As String
        Dim MainUseClass As String
        Dim MainUseName As String
        Dim ConstClass As Integer
        Dim Structure1 As String
        Dim Structure2 As String
        Dim LayerNum1 As Integer
        Dim LayerNum2 As Integer
        Dim HeightMax As Double
        Dim HeightEavesMax As Double
        Dim SiteArea As Double
        Dim ConstArea1 As Double
        Dim ConstArea2 As Double
        Dim ConstAreaRatio As Double
        Dim TotalArea1 As Double
        Dim TotalArea2 As Double
        Dim TotalAreaCapacity As Double
        Dim ContiDateYear As String
        Dim ContiDateMonth As String
        Dim ContiDateDay As String
        Dim Reason As String
        Dim Note As String
    End Structure

    ''' <summary>
    ''' HousingTBL11 with Law10, Law20 and Law21 inserted after HousingID.
    ''' </summary>
    Public Structure HousingTBL76
        Dim HousingID As Long
        Dim Law10 As String
        Dim Law20 As String
        Dim Law21 As String
        Dim Director As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim Applicant As String
        Dim Applicant2 As String
    End Structure
    ''' <summary>
    ''' Applicant and designer contact blocks, two address pairs, SiteAreaUse and OtherAddress, and
    ''' the structure description of HousingTBL14_1. Where that record has StructureClassName, this
    ''' one has StructureName. Dates and Note follow.
    ''' </summary>
    Public Structure HousingTBL77
        Dim HousingID As Long
        Dim ApplicantKana As String
        Dim ApplicantName As String
        Dim ApplicantMail As String
        Dim ApplicantAddress1 As String
        Dim ApplicantAddress2 As String
        Dim ApplicantTel As String
        Dim DesignerQuolification As String
        Dim DesignerRegist1 As String
        Dim DesignerNum1 As String
        Dim DesignerName As String
        Dim DesignerOffice As String
        Dim DesignerRegist2 As String
        Dim DesignerNum2 As String
        Dim DesignerOfficeName As String
        Dim DesignerMail As String
        Dim DesignerAddress1 As String
        Dim DesignerAddress2 As String
        Dim DesignerTel As String
        Dim Address0101 As String
        Dim Address0102 As String
        Dim Address0201 As String
        Dim Address0202 As String
        Dim SiteAreaUse As String
        Dim OtherAddress As String
        Dim StructureClass As String
        Dim StructureName As String
        Dim StructureHeight As Double
        Dim StructureConst1 As Integer
        Dim StructureConst2 As String
        Dim StructureArea1 As Double
        Dim StructureArea2 As Double
        Dim StructureNum1 As Integer
        Dim StructureNum2 As Integer
        Dim StructureOther As String
        Dim StartDateYear As String
        Dim StartDateMonth As String
        Dim StartDateDay As String
        Dim CompletDateYear As String
        Dim CompletDateMonth As String
        Dim CompletDateDay As String
        Dim Note As String
    End Structure

    ''' <summary>
    ''' The same seven members as HousingTBL61, with Director placed before the passes date.
    ''' </summary>
    Public Structure HousingTBL81
        Dim HousingID As Long
        Dim Director As String
        Dim PassesYear As String
        Dim PassesMonth As String
        Dim PassesDay As String
        Dim NotificationName As String
        Dim NotificationName2 As String
    End Structure
    ''' <summary>
    ''' Identical to HousingTBL12; followed by HousingTBL82_1 under the same HousingID.
    ''' </summary>
    Public Structure HousingTBL82
        Dim HousingID As Long
        Dim OwnerKana As String
        Dim OwnerName As String
        Dim OwnerMail As String
        Dim OwnerAddress1 As String
        Dim OwnerAddress2 As String
        Dim OwnerTel As String
        Dim RepreQuolification As String
        Dim RepreRegist1 As String
        Dim RepreNum1 As String
        Dim RepreName As String
        Dim RepreOffice As String
        Dim RepreRegist2 As String
        Dim RepreNum2 As String
        Dim RepreOfficeName As String
        Dim RepreMail As String
        Dim RepreAddress1 As String
        Dim RepreAddress2 As String
        Dim RepreTel As String
        Dim Designer1Quolification As String
        Dim Designer1Regist1 As String
        Dim Designer1Num1 As String
        Dim Designer1Name As String
        Dim Designer1Office As String
        Dim Designer1Regist2 As String
        Dim Designer1Num2 As String
        Dim Designer1OfficeName As String
        Dim Designer1Mail As String
        Dim Designer1Address1 As String
        Dim Designer1Address2 As String
        Dim Designer1Tel As String
        Dim Designer1Books As String
        Dim Designer2Quolification As String
        Dim Designer2Regist1 As String
        Dim Designer2Num1 As String
        Dim Designer2Name As String
        Dim Designer2Office As String
        Dim Designer2Regist2 As String
        Dim Designer2Num2 As String
        Dim Designer2OfficeName As String
        Dim Designer2Mail As String
        Dim Designer2Address1 As String
        Dim Designer2Address2 As String
        Dim Designer2Tel As String
        Dim Designer2Books As String
        Dim Designer3Quolification As String
        Dim Designer3Regist1 As String
        Dim Designer3Num1 As String
        Dim Designer3Name As String
        Dim Designer3Office As String
        Dim Designer3Regist2 As String
        Dim Designer3Num2 As String
        Dim Designer3OfficeName As String
        Dim Designer3Mail As String
        Dim Designer3Address1 As String
        Dim Designer3Address2 As String
        Dim Designer3Tel As String
        Dim Designer3Books As String
        Dim Designer4Quolification As String
        Dim Designer4Regist1 As String
        Dim Designer4Num1 As String
        Dim Designer4Name As String
        Dim Designer4Office As String
        Dim Designer4Regist2 As String
        Dim Designer4Num2 As String
        Dim Designer4OfficeName As String
        Dim Designer4Mail As String
        Dim Designer4Address1 As String
        Dim Designer4Address2 As String
        Dim Designer4Tel As String
        Dim Designer4Books As String
    End Structure

    ''' <summary>
    ''' Supervisor slots 1 to 4, the constructor block and Note. There are no equipment slots, so
    ''' this record and HousingTBL82 together hold no Equip members.
    ''' </summary>
    Public Structure HousingTBL82_1
        Dim HousingID As Long
        Dim Super1Quolification As String
        Dim Super1Regist1 As String
        Dim Super1Num1 As String
        Dim Super1Name As String
        Dim Super1Office As String
        Dim Super1Regist2 As String
        Dim Super1Num2 As String
        Dim Super1OfficeName As String
        Dim Super1Mail As String
        Dim Super1Address1 As String
        Dim Super1Address2 As String
        Dim Super1Tel As String
        Dim Super1Books As String
        Dim Super2Quolification As String
        Dim Super2Regist1 As String
        Dim Super2Num1 As String
        Dim Super2Name As String
        Dim Super2Office As String
        Dim Super2Regist2 As String
        Dim Super2Num2 As String
        Dim Super2OfficeName As String
        Dim Super2Mail As String
        Dim Super2Address1 As String
        Dim Super2Address2 As String
        Dim Super2Tel As String
        Dim Super2Books As String
        Dim Super3Quolification As String
        Dim Super3Regist1 As String
        Dim Super3Num1 As String
        Dim Super3Name As String
        Dim Super3Office As String
        Dim Super3Regist2 As String
        Dim Super3Num2 As String
        Dim Super3OfficeName As String
        Dim Super3Mail As String
        Dim Super3Address1 As String
        Dim Super3Address2 As String
        Dim Super3Tel As String
        Dim Super3Books As String
        Dim Super4Quolification As String
        Dim Super4Regist1 As String
        Dim Super4Num1 As String
        Dim Super4Name As String
        Dim Super4Office As String
        Dim Super4Regist2 As String
        Dim Super4Num2 As String
        Dim Super4OfficeName As String
        Dim Super4Mail As String
        Dim Super4Address1 As String
        Dim Super4Address2 As String
        Dim Super4Tel As String
        Dim Super4Books As String
        Dim ConstName As String
        Dim ConstRegist As String
        Dim ConstNum As String
        Dim ConstOfficeName As String
        Dim ConstMail As String
        Dim ConstAddress1 As String
        Dim ConstAddress2 As String
        Dim ConstTel As String
        Dim Note As String
    End Structure
    ''' <summary>
    ''' Change record: two address pairs, site use, building number, use, structure, two layers and
    ''' floor area, then a bond block, dates, and the change kind, outline and Note.
    ''' </summary>
    Public Structure HousingTBL83
        Dim HousingID As Long
        Dim Address0101 As String
        Dim Address0102 As String
        Dim Address0201 As String
        Dim Address0202 As String
        Dim SiteAreaUse As String
        Dim BuildingNumber As String
        Dim BuildingUse As String
        Dim BuildingStructure1 As String
        Dim BuildingStructure2 As String
        Dim BuildingLayer1 As Integer
        Dim BuildingLayer2 As Integer
        Dim BuildingFloorArea As Double
        Dim BondNumber As String
        Dim BondDateYear As String
        Dim BondDateMonth As String
        Dim BondDateDay As String
        Dim BonderName As String
        Dim StartDateYear As String
        Dim StartDateMonth As String
        Dim StartDateDay As String
        Dim CompletDateYear As String
        Dim CompletDateMonth As String
        Dim CompletDateDay As String
        Dim ChangeKind As String
        Dim ChangeOutline As String
        Dim Note As String
    End Structure

    ''' <summary>
    ''' Record with no HousingID. It holds representative contact members, Number as text, one
    ''' address pair, seven Integer Consignment values, a creation date as three strings, the
    ''' consignment address and name, and PrintFlag.
    ''' </summary>
    Public Structure HousingTBL90
        Dim RepreName As String
        Dim Number As String
        Dim RepreQuolification As String
        Dim RepreRegist1 As String
        Dim RepreNum1 As String
        Dim RepreOffice As String
        Dim RepreRegist2 As String
        Dim RepreNum2 As String
        Dim RepreOfficeName As String
        Dim RepreMail As String
        Dim RepreAddress1 As String
        Dim RepreAddress2 As String
        Dim RepreTel As String
        Dim Address0101 As String
        Dim Address0102 As String
        ''' <summary>
        ''' Consignment1 to Consignment7 are seven separate Integers that start at 0 until assigned.
        ''' </summary>
        Dim Consignment1 As Integer
        Dim Consignment2 As Integer
        Dim Consignment3 As Integer
        Dim Consignment4 As Integer
        Dim Consignment5 As Integer
        Dim Consignment6 As Integer
        Dim Consignment7 As Integer
        Dim CreateYear As String
        Dim CreateMonth As String
        Dim CreateDay As String
        Dim ConsignmentAddress1 As String
        Dim ConsignmentAddress2 As String
        Dim ConsignmentName As String
        Dim PrintFlag As Integer
    End Structure

    Public Const SOFT_NAME As String = "建築申請maker2007 "
    Public Const VERSION_NO As String = "Version 3.8"
    ''' <summary>
    ''' SYSDAT is a relative path, so SysLoad and SysSave resolve it against the process's current
    ''' directory. The data folder has to exist there for FileOpen to succeed.
    ''' </summary>
    Public Const SYSDAT As String = "data\SYSTEM.DAT"
    Public Const REGISTRY01 As String = "Software\Kenshin2007"
    Public Const REGISTRY02 As String = "Software\GS10107\DayCnt"
    Public Const REGISTRY01NAME As String = "LisenceKey"
    Public Const TrialVersion As String = "試用版"
    Public Const KEIKANISSU As Integer = 30
    Public Const ROUNDKEISU As Double = 0.000000001
    Public Const NulStr As String = ""
    ''' <summary>
    ''' The page and print-range values are Singles. With the offsets added, the range ends at 20 +
    ''' 156 = 176 across and 15 + 258 = 273 down, inside 211 and 298.
    ''' </summary>
    Public Const A4Width As Single = 211
    Public Const A4Height As Single = 298
    Public Const PrintRangeX As Single = 156
    Public Const PrintRangeY As Single = 258
    Public Const Xoffset As Single = 20
    Public Const Yoffset As Single = 15

    ''' <summary>
    ''' Document kinds 1 to 23 follow the order of the 23 titles in DocumentsItem, so kind k lines
    ''' up with DocumentsItem(k - 1); CHUKAN_KENSA, 7, matches DocumentsItem(6). HOUSING_DELETE, 24,
    ''' is one past the last title and has no entry there.
    ''' </summary>
    Public Const KAKUNIN_KENCHIKUBUTSU As Integer = 1
    Public Const KAKUNIN_SHOKOKI As Integer = 2
    Public Const KAKUNIN_SHOKOKIIGAI As Integer = 3
    Public Const KAKUNIN_KOSAKUBUTSU10 As Integer = 4
    Public Const KAKUNIN_KOSAKUBUTSU11 As Integer = 5
    Public Const KENCHIKU_GAIYO As Integer = 6
    Public Const CHUKAN_KENSA As Integer = 7
    Public Const KANRYO_KENSA As Integer = 8
    Public Const HENKO_KENCHIKUBUTSU As Integer = 9
    Public Const HENKO_SHOKOKI As Integer = 10
    Public Const HENKO_SHOKOKIIGAI As Integer = 11
    Public Const HENKO_KOSAKUBUTSU13 As Integer = 12
    Public Const HENKO_KOSAKUBUTSU14 As Integer = 13
    Public Const KYOKA_SHINSEI43 As Integer = 14
    Public Const KYOKA_SHINSEI44 As Integer = 15
    Public Const KYOKA_SHINSEI47 As Integer = 16
    Public Const KOJI_TODOKE As Integer = 17
    Public Const KOJI_KANRYO As Integer = 18
    Public Const JHOKYAKU_TODOKE As Integer = 19
    Public Const KARISHIYO_SHINSEI33 As Integer = 20
    Public Const KARISHIYO_SHINSEI34 As Integer = 21
    Public Const ANZEN_KEIKAKU As Integer = 22
    Public Const ININJHO As Integer = 23
    Public Const HOUSING_DELETE As Integer = 24

    Public IDkey As Integer = 376261545
    Public SubID() As Integer = {0, 0, 0, 0, 0, 0, 0, 0, _
    0, 0, 0, 0, 0, 0, 0, 0, _
    0, 0, 0, 0, 0, 0, 0, 0, _
    0, 0, 0, 0, 0, 0, 0, 0, _
    0, 0, 0, 0, 0, 0, 0, 0, _
    0, 0, 0, 0, 0, 0, 0, 0, _
    0, 0, 0, 0, 0, 0, 0, 0, _
    0, 0, 0, 0, 0, 0, 0, 0}
    ''' <summary>
    ''' The 23 titles in the order of the kind constants above. Unlike the lists below, this one has
    ''' no empty entry at the end, so its Length is 23 and its last index is 22.
    ''' </summary>
    Public DocumentsItem() As String = {"第 2号様式・確認申請書(建築物)", _
    "第 8号様式・確認申請書(昇降機)", _
    "第 8号様式・確認申請書(昇降機以外の建築設備)", _
    "第10号様式・確認申請書(工作物)", _
    "第11号様式・確認申請書(工作物)", _
    "第 3号様式・建築計画概要書", _
    "第26号様式・中間検査申請書", _
    "第19号様式・完了検査申請書", _
    "第 4号様式・計画変更確認申請書(建築物)", _
    "第 9号様式・計画変更確認申請書(昇降機)", _
    "第 9号様式・計画変更確認申請書(昇降機以外の建築設備)", _
    "第13号様式・計画変更確認申請書(工作物)", _
    "第14号様式・計画変更確認申請書(工作物)", _
    "第43号様式・許可申請書(建築物)", _
    "第44号様式・許可申請書(仮設建築物)", _
    "第47号様式・許可申請書(工作物)", _
    "第40号様式・建築工事届", _
    "第20号様式・工事完了届", _
    "第41号様式・建築物除却届", _
    "第33号様式・仮使用承認申請書(特定行政庁)", _
    "第34号様式・仮使用承認申請書(建築主事)", _
    "第69号様式・安全上の措置等に関する計画届", _
    "委任状"}
    ''' <summary>
    ''' 47 names and a closing empty entry, so Length is 48 and the last real name is at index 46.
    ''' Most one-column lists below end the same way, and code that must stop before the empty entry
    ''' has to end at Length - 2.
    ''' </summary>
    Public Kenmei() As String = {"北海道", _
    "青森県", _
    "岩手県", _
    "宮城県", _
    "秋田県", _
    "山形県", _
    "福島県", _
    "茨城県", _
    "栃木県", _
    "群馬県", _
    "埼玉県", _
    "千葉県", _
    "東京都", _
    "神奈川県", _
    "山梨県", _
    "長野県", _
    "新潟県", _
    "富山県", _
    "石川県", _
    "福井県", _
    "岐阜県", _
    "静岡県", _
    "愛知県", _
    "三重県", _
    "滋賀県", _
    "京都府", _
    "大阪府", _
    "兵庫県", _
    "奈良県", _
    "和歌山県", _
    "鳥取県", _
    "島根県", _
    "岡山県", _
    "広島県", _
    "山口県", _
    "徳島県", _
    "香川県", _
    "愛媛県", _
    "高知県", _
    "福岡県", _
    "佐賀県", _
    "長崎県", _
    "熊本県", _
    "大分県", _
    "宮崎県", _
    "鹿児島県", _
    "沖縄県", _
    ""}
    ''' <summary>
    ''' Three entries and a closing empty one, four in all.
    ''' </summary>
    Public Shikakumei() As String = {"一級", _
    "二級", _
    "木造", _
    ""}
    ''' <summary>
    ''' Fourteen entries and a closing empty one, fifteen in all.
    ''' </summary>
    Public YotoChiiki() As String = {"一種低専", _
    "二種低専", _
    "一種中高専", _
    "二種中高専", _
    "一種住居", _
    "二種住居", _
    "準住居地域", _
    "近隣商業", _
    "商業地域", _
    "準工業地域", _
    "工業地域", _
    "工業専用", _
    "高層住居", _
    "地域指定なし", _
    ""}

    ''' <summary>
    ''' Two columns: a name in column 0 and a five-character code in column 1, with 66 rows and a
    ''' closing empty row, so GetLength(0) is 67. The codes keep a leading zero only as strings and
    ''' are not evenly spaced; row 42 holds 08438, for example. A code must therefore be looked up
    ''' and compared as text, not computed from the row index.
    ''' </summary>
    Public YotoKubun01(,) As String = {{"一戸建ての住宅", "08010"}, _
    {"長屋", "08020"}, _
    {"共同住宅", "08030"}, _
    {"寄宿舎", "08040"}, _
    {"下宿", "08050"}, _
    {"住宅で事務所、店舗を兼ねるもの", "08060"}, _
    {"幼稚園", "08070"}, _
    {"小学校", "08080"}, _
    {"中学校、又は高等学校", "08090"}, _
    {"養護学校、盲学校または聾学校", "08100"}, _
    {"大学または高等専門学校", "08110"}, _
    {"専修学校", "08120"}, _
    {"各種学校", "08130"}, _
    {"図書館その他これに類するもの", "08140"}, _
    {"博物館その他これに類するもの", "08150"}, _
    {"神社、寺院、教会その他", "08160"}, _
    {"老人ホーム、身体障害者福祉ホームその他", "08170"}, _
    {"保育所その他これに類するもの", "08180"}, _
    {"助産所", "08190"}, _
    {"児童福祉施設等", "08210"}, _
    {"隣保館", "08220"}, _
    {"公衆浴場", "08230"}, _
    {"診療所（患者の収容施設のあるもの）", "08240"}, _
    {"診療所（患者の収容施設のないもの）", "08250"}, _
    {"病院", "08260"}, _
    {"巡査派出所", "08270"}, _
    {"公衆電話所", "08280"}, _
    {"郵便局", "08290"}, _
    {"地方公共団体の支庁または支所", "08300"}, _
    {"公衆便所、休憩所等", "08310"}, _
    {"建築基準法施工令第130条の4第5号", "08320"}, _
    {"税務署、警察署、保健所又は消防署", "08330"}, _
    {"工場（自動車修理工場を除く）", "08340"}, _
    {"自動車修理工場", "08350"}, _
    {"危険物の貯蔵又は処理に供するもの", "08360"}, _
    {"ボーリング場、スケート場、水泳場等", "08370"}, _
    {"体育館又はスポーツ練習場", "08380"}, _
    {"マージャン屋、パチンコ屋、射的場等", "08390"}, _
    {"ホテル又は旅館", "08400"}, _
    {"自動車教習所", "08410"}, _
    {"畜舎", "08420"}, _
    {"堆肥舎又は水産物の増殖場若しくは養殖場", "08430"}, _
    {"日用品の販売を主たる目的とする店舗", "08438"}, _
    {"百貨店、マーケットその他", "08440"}, _
    {"飲食店（次項に掲げるものを除く）", "08450"}, _
    {"食堂又は喫茶店", "08452"}, _
    {"理髪店、美容院、クリーニング取次店等", "08456"}, _
    {"銀行の支店、損害保険代理店他", "08458"}, _
    {"物品販売業を営む店舗以外の店舗", "08460"}, _
    {"事務所", "08470"}, _
    {"映画スタジオ又はテレビスタジオ", "08480"}, _
    {"自動車車庫", "08490"}, _
    {"自転車駐車場", "08500"}, _
    {"倉庫業を営む倉庫", "08510"}, _
    {"倉庫業を営まない倉庫", "08520"}, _
    {"劇場、映画館又は演芸場", "08530"}, _
    {"観覧場", "08540"}, _
    {"公会堂又は集会場", "08550"}, _
    {"展示場", "08560"}, _
    {"料理店", "08570"}, _
    {"キャバレー、カフェー等", "08580"}, _
    {"ダンスホール", "08590"}, _
    {"個室付浴場に係る公衆浴場等", "08600"}, _
    {"卸売市場", "08610"}, _
    {"火葬場又はと畜場、汚物処理場等", "08620"}, _
    {"その他", "08990"}, _
    {"", ""}}

    ''' <summary>
    ''' Five rows of a name and a two-digit code from 01 to 05, plus a closing empty row; the
    ''' leading zero survives only because the codes are strings.
    ''' </summary>
    Public YotoKubun02(,) As String = {{"居住専用住宅", "01"}, _
    {"居住専用住宅付属建築物", "02"}, _
    {"寮、寄宿舎、合宿所", "03"}, _
    {"寮、寄宿舎、合宿所付属建築物", "04"}, _
    {"他に分類されない居住専用建築物", "05"}, _
    {"", ""}}

    ''' <summary>
    ''' Three columns: a group name, a detail name and a two-digit code, with 37 rows (codes 11 to
    ''' 46, then 99) and a closing empty row, so GetLength(0) is 38. The group name is repeated on
    ''' every row of its group and padded with trailing full-width spaces (U+3000). Comparing it
    ''' with unpadded text needs String.Trim(), which removes them because .NET counts U+3000 as
    ''' white space.
    ''' </summary>
    Public YotoKubun03(,) As String = {{"農林水産業　　　　　　　　　　", "農業、林業、漁業、水産養殖業", "11"}, _
    {"鉱業、建設業　　　　　　　　　", "鉱業", "12"}, _
    {"鉱業、建設業　　　　　　　　　", "建設業", "13"}, _
    {"製造業　　　　　　　　　　　　", "食品製造業、飲料・たばこ・飼料製造業、繊維工業、衣服・その他の繊維製品製造業、木材・木製品製造業、家具・装備品製造業、パルプ・紙・紙加工品製造業、印刷・同関連業、プラスチック製品製造業、窯業・土石製品製造業", "14"}, _
    {"製造業　　　　　　　　　　　　", "化学工業、石油製品・石炭製品製造業", "15"}, _
    {"製造業　　　　　　　　　　　　", "鉄鋼業、非鉄金属製造業、金属製品製造業", "16"}, _
    {"製造業　　　　　　　　　　　　", "一般機械器具製造業、電気機械器具製造業、情報通信機械器具製造業、電子部品・デバイス製造業、輸送用気化す器具製造業、精密機械器具製造業", "17"}, _
    {"製造業　　　　　　　　　　　　", "ゴム製品製造業、なめし革・同製品・毛皮製造業、その他の製造業", "18"}, _
    {"電気・ガス・熱供給・水道業　　", "電気業", "19"}, _
    {"電気・ガス・熱供給・水道業　　", "ガス業", "20"}, _
    {"電気・ガス・熱供給・水道業　　", "熱供給業", "21"}, _
    {"電気・ガス・熱供給・水道業　　", "水道業", "22"}, _
    {"情報通信業　　　　　　　　　　", "通信業(信書送達業を除く)", "23"}, _
    {"情報通信業　　　　　　　　　　", "放送業、情報サービス業、インターネット附随サービス業", "24"}, _
    {"情報通信業　　　　　　　　　　", "映像・音声・文字情報製作業(新聞業及び出版業を除く。)", "25"}, _
    {"情報通信業　　　　　　　　　　", "新聞業、出版業", "26"}, _
    {"運輸業　　　　　　　　　　　　", "鉄道業、道路旅客運送業、道路貨物運送業、水運業、航空運輸業、倉庫業、運輸に附帯するサービス業", "27"}, _
    {"卸売・小売業　　　　　　　　　", "卸売・小売業", "28"}, _
    {"金融・保険業　　　　　　　　　", "金融・保険業", "29"}, _
    {"不動産業　　　　　　　　　　　", "不動産取引業、不動産賃貸業・管理業(駐車場業を除く。)", "30"}, _
    {"不動産業　　　　　　　　　　　", "駐車場業", "31"}, _
    {"飲食店、宿泊業　　　　　　　　", "一般飲食店、遊興飲食店", "32"}, _
    {"飲食店、宿泊業　　　　　　　　", "宿泊業", "33"}, _
    {"医療、福祉　　　　　　　　　　", "医療業、保健衛生", "34"}, _
    {"医療、福祉　　　　　　　　　　", "社会保険・社会福祉・介護事業", "35"}, _
    {"教育、学習支援業　　　　　　　", "学校教育", "36"}, _
    {"教育、学習支援業　　　　　　　", "社会教育", "37"}, _
    {"教育、学習支援業　　　　　　　", "学習塾、教養・技能教授業", "38"}, _
    {"教育、学習支援業　　　　　　　", "職業・教育支援施設、他に分類されない教育及び学習支援業", "39"}, _
    {"その他のサービス業　　　　　　", "郵便局、信書送達業", "40"}, _
    {"その他のサービス業　　　　　　", "学術・開発研究機関、政治・経済・文化団体", "41"}, _
    {"その他のサービス業　　　　　　", "旅行業", "42"}, _
    {"その他のサービス業　　　　　　", "娯楽業", "43"}, _
    {"その他のサービス業　　　　　　", "宗教", "44"}, _
    {"その他のサービス業　　　　　　", "その他のサービス業", "45"}, _
    {"国家公務、地方公務　　　　　　", "国家公務、地方公務", "46"}, _
    {"他に分類されないもの　　　　　", "他に分類されないもの", "99"}, _
    {"", "", ""}}

    ''' <summary>
    ''' Six name and code rows plus a closing empty row. The codes are five-character strings like
    ''' those of YotoKubun01 and StructureClassification.
    ''' </summary>
    Public YotoKubun04(,) As String = {{"原動機を使用するもの", "06410"}, _
    {"自動車車庫の用途に供する物", "06420"}, _
    {"サイロ", "06430"}, _
    {"昇降機、ウォーターシュート、飛行搭", "06440"}, _
    {"汚物処理場、ごみ焼却場", "06450"}, _
    {"その他", "06460"}, _
    {"", ""}}

    ''' <summary>
    ''' Eight structure names and a closing empty entry. Like the other one-column lists here, it is
    ''' indexed from 0.
    ''' </summary>
    Public KozoKubun() As String = {"木造", _
    "組積造", _
    "補強コンクリートブロック造", _
    "鉄骨造", _
    "鉄筋コンクリート造", _
    "鉄骨鉄筋コンクリート造", _
    "無筋コンクリート造", _
    "その他", _
    ""}
    Public TaikaKubun() As String = {"耐火建築物", _
    "準耐火建築物（イ－１）", _
    "準耐火建築物（イ－２）", _
    "準耐火建築物（ロ－１）", _
    "準耐火建築物（ロ－２）", _
    "その他", _
    ""}
    Public BenjhoKubun() As String = {"水洗", _
    "くみ取り", _
    "くみ取り（改良）", _
    ""}
    ''' <summary>
    ''' The entries are the digit strings 1 to 4, so entry i holds the text of i + 1; the closing
    ''' empty entry makes Length 5.
    ''' </summary>
    Public KenchikubutsuKubun() As String = {"1", _
    "2", _
    "3", _
    "4", _
    ""}
    ''' <summary>
    ''' ElevatorKind and ElevatorUse each have three entries and a closing empty one. HousingTBL65_1
    ''' has text members with these same two names.
    ''' </summary>
    Public ElevatorKind() As String = {"エレベーター", _
    "エスカレーター", _
    "小荷物専用昇降機", _
    ""}
    Public ElevatorUse() As String = {"乗用", _
    "寝台用", _
    "自動車運搬用", _
    ""}
    ''' <summary>
    ''' Seven name and code rows plus a closing empty row, eight rows in all.
    ''' </summary>
    Public StructureClassification(,) As String = {{"煙突", "06310"}, _
    {"鉄筋コンクリート造の柱、鉄柱、木柱", "06320"}, _
    {"広告塔、広告板、装飾搭、記念塔", "06330"}, _
    {"高架水槽、サイロ、物見搭", "06340"}, _
    {"擁壁", "06350"}, _
    {"ウォーターシュート、コースター", "06360"}, _
    {"メリーゴーランド、観覧車、オクトパス、飛行搭", "06370"}, _
    {"", ""}}


    ''' <summary>
    ''' RunMode is an Integer, not an E_RunMode, so it starts at 0, which is neither KENSYU nor
    ''' HONBAN, until something assigns it.
    ''' </summary>
    Public RunMode As Integer
    ''' <summary>RunMode values: KENSYU (-1) disables the print-dialog buttons, HONBAN (1) enables them.</summary>
    Public Enum E_RunMode
        KENSYU = -1
        HONBAN = 1
    End Enum
    ''' <summary>
    ''' These module-level values each have a single copy shared by the whole program; the Integers
    ''' and Longs start at 0 and the Strings at Nothing.
    ''' </summary>
    Public CurrentPositionX As Integer
    Public CurrentPositionY As Integer
    Public ApplicationMode As Integer
    Public ApplicationName As String
    Public CurrentHousingName As String
    Public SelectIndex As Long
    Public BuildingItem As Integer
    Public PublicOffice As Integer
    Public DeleteFlag As Integer
    Public PrintSwitch As Integer
    Public RecordIdx As Integer
    Public PanelNum As Integer
    Public RidgeNum As Integer
    Public FloorNum As Integer
    Public PageNum As Integer

    ''' <summary>
    ''' Reads the settings from SYSDAT into the module fields and, after a good read, derives
    ''' ROUNDKEISUP and ROUNDKEISUM from NumberDigits(2) and NumberDigits(3). If anything raises an
    ''' error, control moves to L0, which resets every setting to its default and calls SysSave to
    ''' write a new file.
    ''' </summary>
    Public Sub SysLoad()
        ' The handler covers every statement up to Exit Sub, so a SYSDAT that does not exist, a
        ' data folder that does not exist, or an error from any FileGetObject all end at L0.
        On Error GoTo L0
        Dim fn As Integer
        Dim i As Integer
        ' FreeFile returns the lowest file number not in use; the number belongs to this file only
        ' until FileClose releases it.
        fn = FreeFile()
        FileOpen(fn, SYSDAT, OpenMode.Binary)
        ' FileGetObject fills each variable according to its declared type, in exactly the order
        ' SysSave writes: two margins, four NumberDigits, two NumericRound, the backup path, then
        ' the font name, size and bold flag. Adding, removing or reordering a setting must be done
        ' in both subs at once, or every later value is read from the wrong place.
        FileGetObject(fn, LeftMargin)
        FileGetObject(fn, TopMargin)
        ' The loop bound 3 matches NumberDigits(3), which has four elements (0 to 3). The matching
        ' loop in SysSave must use the same bound.
        For i = 0 To 3
            FileGetObject(fn, NumberDigits(i))
        Next
        For i = 0 To 1
            FileGetObject(fn, NumericRound(i))
        Next
        FileGetObject(fn, DataBackupPath)
        FileGetObject(fn, PrintFontName)
        FileGetObject(fn, PrintFontSize)
        FileGetObject(fn, PrintFontBold)
        FileClose(fn)
        ' ROUNDKEISUP holds ten to the power of the decimal-place counts in NumberDigits(2) and
        ' NumberDigits(3). With the default of 2 places this is 10 ^ 2 = 100, and with 3 places it
        ' is 1000. The ^ operator returns Double, which matches the array type.
        ROUNDKEISUP(0) = 10 ^ NumberDigits(2)
        ROUNDKEISUP(1) = 10 ^ NumberDigits(3)
        ' ROUNDKEISUM is nine units in the first digit past the kept decimals. With 2 places it is
        ' 1 / 10 ^ 3 * 9 = 0.009, and with 3 places it is 0.0009. It is worked out again from
        ' NumberDigits on every load and is never stored in SYSDAT itself.
        ROUNDKEISUM(0) = 1 / (10 ^ (NumberDigits(2) + 1)) * 9
        ROUNDKEISUM(1) = 1 / (10 ^ (NumberDigits(3) + 1)) * 9
        Exit Sub
L0:
        ' Closing here means the file is not still held when SysSave opens it again below.
        FileClose(fn)
        ' Every setting is reset, including any read before the error, so the program never runs
        ' with some values from the file and the rest from these defaults.
        LeftMargin = 0
        TopMargin = 0
        ' These are the default decimal-place counts for the four NumberDigits slots: 3, 2, 2 and
        ' 2.
        NumberDigits(0) = 3
        NumberDigits(1) = 2
        NumberDigits(2) = 2
        NumberDigits(3) = 2
        ' NumericRound holds the rounding method as text, and both slots get the same default;
        ' SysSave writes the text itself to the file.
        NumericRound(0) = "切り捨て"
        NumericRound(1) = "切り捨て"
        DataBackupPath = ""
        ' If no installed family has exactly this name, the Font built from PrintFontName in the
        ' Draw helpers falls back to a default family instead of failing.
        PrintFontName = "ＭＳ 明朝"
        PrintFontSize = 10
        PrintFontBold = 1
        ' SysSave writes the defaults at once so that the next SysLoad finds a readable file. If
        ' SysSave itself fails, the error is raised inside the handler and goes to the caller of
        ' SysLoad.
        SysSave()
    End Sub

    ''' <summary>
    ''' Writes the settings to SYSDAT in the same order SysLoad reads them. It has no error handler,
    ''' so a failure in FileOpen or in a write reaches the caller. Binary mode writes from the start
    ''' of the file over the old bytes; any old bytes past the last value stay in place but are
    ''' never read, because SysLoad stops after PrintFontBold.
    ''' </summary>
    Public Sub SysSave()
        Dim fn As Integer
        Dim i As Integer
        fn = FreeFile()
        FileOpen(fn, SYSDAT, OpenMode.Binary)
        FilePutObject(fn, LeftMargin)
        FilePutObject(fn, TopMargin)
        For i = 0 To 3
            FilePutObject(fn, NumberDigits(i))
        Next
        For i = 0 To 1
            FilePutObject(fn, NumericRound(i))
        Next
        FilePutObject(fn, DataBackupPath)
        FilePutObject(fn, PrintFontName)
        FilePutObject(fn, PrintFontSize)
        FilePutObject(fn, PrintFontBold)
        FileClose(fn)
    End Sub

    ''' <summary>
    ''' Returns True and sets CurrentPrinterName to the default printer's name when a default
    ''' printer exists. It returns False and sets CurrentPrinterName to an empty string when the
    ''' reported name equals the literal checked below. NotSetPrinter shows the message for the
    ''' False case.
    ''' </summary>
    Public Function PrinterCondition() As Boolean
        Dim PrinterName As String

        ' A new PrintDocument starts with the system default printer in its PrinterSettings, so
        ' PrinterName reports that printer.
        Dim printDoc As New System.Drawing.Printing.PrintDocument
        PrinterName = printDoc.PrinterSettings.PrinterName()
        PrinterCondition = True
        ' The test is an exact match with the text the framework reports when no default printer
        ' is set; any other name counts as a printer, whether or not it can be reached.
        If PrinterName = "<既定のプリンタなし>" Then
            PrinterCondition = False
            CurrentPrinterName = ""
        Else
            CurrentPrinterName = PrinterName
        End If

    End Function

    ''' <summary>
    ''' Only shows an OK-only warning box and returns once it is closed. It stops nothing by itself,
    ''' so the caller has to end the work after calling it.
    ''' </summary>
    Public Sub NotSetPrinter()
        Dim t As Integer

        ' MsgBox blocks until the user presses OK.
        t = MsgBox("プリンタードライバーがインストールされてない可能性があります。作業を中止します。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "エラー！")
    End Sub

    ''' <summary>
    ''' Written only by PrinterCondition in this module; it keeps the last name found until the next
    ''' call.
    ''' </summary>
    Public CurrentPrinterName As String


    ''' <summary>
    ''' Both margins are read from and written to SYSDAT and become 0 when SysLoad falls back to
    ''' defaults.
    ''' </summary>
    Public LeftMargin As Single
    Public TopMargin As Single


    ''' <summary>
    ''' NumberDigits and NumericRound are stored in SYSDAT. NumericFmt, NumberFmt and NumericFmtLen
    ''' below are not part of the file.
    ''' </summary>
    Public NumberDigits(3) As Integer
    Public NumericRound(1) As String
    Public NumericFmt(3) As String
    Public NumberFmt(3) As String
    Public NumericFmtLen(3) As Integer

    ''' <summary>
    ''' MaxRidgeNum and MaxFloorNum share their names with members of HousingNameTBL. MaxFloorNum(9,
    ''' 1) has 10 × 2 = 20 elements, the same count as the twenty MaxFloorNum members there.
    ''' </summary>
    Public MaxRidgeNum As Integer
    Public MaxFloorNum(9, 1) As Integer
    ''' <summary>
    ''' Both arrays are derived in SysLoad. Index 0 follows NumberDigits(2) and index 1 follows
    ''' NumberDigits(3).
    ''' </summary>
    Public ROUNDKEISUP(1) As Double
    Public ROUNDKEISUM(1) As Double

    ''' <summary>
    ''' Upper bounds are inclusive in VB, so SiteArea(1, 3) has 2 × 4 = 8 elements and
    ''' SiteAreaCapacityArr(3) and SiteAreaRatioArr(3) have 4 each. ConstArea(2) has 3, TotalArea(4,
    ''' 2) has 5 × 3 = 15, and FloorArea(10, 2) has 11 × 3 = 33.
    ''' </summary>
    Public SiteArea(1, 3) As Double
    Public SiteAreaCapacityArr(3) As Double
    Public SiteAreaRatioArr(3) As Double
    Public SiteAreaCapacity As Double
    Public SiteAreaRatio As Double
    Public SiteAreaTotal1 As Double
    Public SiteAreaTotal2 As Double
    Public ConstArea(2) As Double
    Public ConstAreaRatio As Double
    Public TotalArea(4, 2) As Double
    Public TotalAreaTotal As Double
    Public TotalAreaCapacity As Double
    Public FloorArea(10, 2) As Double

    Public DataBackupPath As String

    ''' <summary>
    ''' PrintFontName is the family every Draw helper below uses to build its Font. PrintFontSize
    ''' and PrintFontBold are also kept in SYSDAT, but the helpers take size and style from their n
    ''' and styl arguments instead.
    ''' </summary>
    Public PrintFontName As String
    Public PrintFontSize As Integer
    Public PrintFontBold As Integer

    Public StructureFlag As Integer

    ''' <summary>
    ''' One module-level value of each record type, seventy in all, shared by the whole program;
    ''' none is declared for HousingNameTBL. Structures are value types, so assigning Layer2 to
    ''' another variable copies every member, and changes to the copy don't reach Layer2. Code that
    ''' edits a copy has to assign it back to the Layer variable.
    ''' </summary>
    Public Layer1 As HousingTBL1
    Public Layer2 As HousingTBL2
    Public Layer2_1 As HousingTBL2_1
    Public Layer2_2 As HousingTBL2_2
    Public Layer3 As HousingTBL3
    Public Layer4 As HousingTBL4
    Public Layer5 As HousingTBL5
    Public Layer11 As HousingTBL11
    Public Layer12 As HousingTBL12
    Public Layer12_1 As HousingTBL12_1
    Public Layer13 As HousingTBL13
    Public Layer14 As HousingTBL14
    Public Layer14_1 As HousingTBL14_1
    Public Layer16 As HousingTBL16
    Public Layer17 As HousingTBL17
    Public Layer18 As HousingTBL18
    Public Layer19 As HousingTBL19
    Public Layer20 As HousingTBL20
    Public Layer21 As HousingTBL21
    Public Layer21_1 As HousingTBL21_1
    Public Layer21_2 As HousingTBL21_2
    Public Layer22 As HousingTBL22
    Public Layer23 As HousingTBL23
    Public Layer26 As HousingTBL26
    Public Layer27 As HousingTBL27
    Public Layer28 As HousingTBL28
    Public Layer29 As HousingTBL29
    Public Layer31 As HousingTBL31
    Public Layer32 As HousingTBL32
    Public Layer32_1 As HousingTBL32_1
    Public Layer32_2 As HousingTBL32_2
    Public Layer33 As HousingTBL33
    Public Layer34 As HousingTBL34
    Public Layer34_1 As HousingTBL34_1
    Public Layer34_2 As HousingTBL34_2
    Public Layer41 As HousingTBL41
    Public Layer42 As HousingTBL42
    Public Layer42_1 As HousingTBL42_1
    Public Layer42_2 As HousingTBL42_2
    Public Layer43 As HousingTBL43
    Public Layer44 As HousingTBL44
    Public Layer44_1 As HousingTBL44_1
    Public Layer44_2 As HousingTBL44_2
    Public Layer51 As HousingTBL51
    Public Layer52 As HousingTBL52
    Public Layer53 As HousingTBL53
    Public Layer54 As HousingTBL54
    Public Layer55 As HousingTBL55
    Public Layer56 As HousingTBL56
    Public Layer61 As HousingTBL61
    Public Layer62 As HousingTBL62
    Public Layer64 As HousingTBL64
    Public Layer65 As HousingTBL65
    Public Layer65_1 As HousingTBL65_1
    Public Layer66 As HousingTBL66
    Public Layer67 As HousingTBL67
    Public Layer67_1 As HousingTBL67_1
    Public Layer71 As HousingTBL71
    Public Layer72 As HousingTBL72
    Public Layer73 As HousingTBL73
    Public Layer73_1 As HousingTBL73_1
    Public Layer74 As HousingTBL74
    Public Layer75 As HousingTBL75
    Public Layer76 As HousingTBL76
    Public Layer77 As HousingTBL77
    Public Layer81 As HousingTBL81
    Public Layer82 As HousingTBL82
    Public Layer82_1 As HousingTBL82_1
    Public Layer83 As HousingTBL83
    Public Layer90 As HousingTBL90


    ''' <summary>
    ''' Mono's libgdiplus sizes printer text for a 96-dpi screen on a page measured in 1/72 inch, so
    ''' on the printer (not in the preview) text is drawn at 72/96 to come out at its size.
    ''' </summary>
    Private ReadOnly PrinterTextScale As Single = If(Type.GetType("Mono.Runtime") Is Nothing, 1.0F, 72.0F / 96.0F)

    ''' <summary>
    ''' DrawString at (x0, y0) in page units. Mono's libgdiplus reads the point of DrawString in
    ''' device units whatever the PageUnit, but moves text with the transform, so the text is drawn
    ''' at the origin of a page moved to (x0, y0); .NET draws it at the same place.
    ''' </summary>
    Private Sub DrawStringAt(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal str As String, ByVal f As Font, ByVal b As Brush, ByVal x0 As Single, ByVal y0 As Single)
        ' Save captures the current transform, and Restore at the end undoes both the translate
        ' and any scale, so later drawing on the page is unaffected.
        Dim state As Drawing2D.GraphicsState = e.Graphics.Save()
        e.Graphics.TranslateTransform(x0, y0)
        ' The Graphics DpiX equals the printer resolution only when drawing to the printer itself,
        ' not the preview, so only that case is scaled; only the X resolution is compared. On .NET
        ' PrinterTextScale is 1 and the scale changes nothing, while on Mono it is 72 / 96 = 0.75.
        If e.Graphics.DpiX = e.PageSettings.PrinterResolution.X Then e.Graphics.ScaleTransform(PrinterTextScale, PrinterTextScale)
        ' Drawing at (0, 0) after the translate puts the top-left of the text layout at (x0, y0)
        ' on the page.
        e.Graphics.DrawString(str, f, b, 0, 0)
        e.Graphics.Restore(state)
    End Sub

    ''' <summary>
    ''' MeasureString in millimetres, the page unit of every PrintForm. libgdiplus measures in device
    ''' units whatever the PageUnit, and a printer's device units differ from its DpiX, so the size is
    ''' measured in pixels on a bitmap and turned into millimetres, which gives the same on .NET.
    ''' </summary>
    Public Function MeasureStringInPage(ByVal str As String, ByVal f As Font) As SizeF
        ' A 1 by 1 bitmap is enough because only its Graphics is used for measuring; Using
        ' disposes both the Graphics and the bitmap when the function returns.
        Using b As New Bitmap(1, 1), g As Graphics = Graphics.FromImage(b)
            Dim size As SizeF = g.MeasureString(str, f)
            ' Pixels become millimetres by × 25.4 / dpi: 96 pixels at 96 dpi gives 96 × 25.4 / 96
            ' = 25.4 mm. MeasureString includes the padding GDI+ adds around text, so
            ' DrawPositionStr and DrawRightStr place text by this slightly larger width.
            Return New SizeF(size.Width * 25.4F / g.DpiX, size.Height * 25.4F / g.DpiY)
        End Using
    End Function

    ''' <summary>
    ''' Draws str with its top-left at (x0, y0) in page units, using n points of PrintFontName,
    ''' Regular for styl 1 and Bold for styl 2. Any other styl leaves ft at its default of 0, which
    ''' is FontStyle.Regular, so the text is also drawn regular.
    ''' </summary>
    Public Sub DrawStr(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal str As String, ByVal x0 As Single, ByVal y0 As Single, ByVal n As Integer, ByVal styl As Integer)

        Dim BlackBrush As New SolidBrush(Color.Black)
        Dim Font_obj As Font
        Dim ft As System.Drawing.FontStyle

        Select Case styl
            Case 1
                ft = FontStyle.Regular
            Case 2
                ft = FontStyle.Bold
        End Select
        ' This Font constructor reads n as a size in points, and a new Font is built on every
        ' call.
        Font_obj = New Font(PrintFontName, n, ft)

        DrawStringAt(e, str, Font_obj, BlackBrush, x0, y0)
    End Sub


    ''' <summary>
    ''' Centres str horizontally in a field that starts at x0 and is w wide: it measures the text in
    ''' millimetres and starts it at x0 + w / 2 minus half the width. For x0 = 20, w = 40 and text
    ''' 10 wide, drawing runs from 20 + 20 - 5 = 35 to 45, centred on 40. Text wider than w starts
    ''' left of x0 and extends past both edges.
    ''' </summary>
    Public Sub DrawPositionStr(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal str As String, ByVal x0 As Single, ByVal y0 As Single, ByVal w As Single, ByVal n As Integer, ByVal styl As Integer)

        Dim BlackBrush As New SolidBrush(Color.Black)
        Dim Font_obj As Font
        Dim ft As System.Drawing.FontStyle
        Dim 破線Size As New SizeF
        破線Size = New SizeF

        Select Case styl
            Case 1
                ft = FontStyle.Regular
            Case 2
                ft = FontStyle.Bold
        End Select
        Font_obj = New Font(PrintFontName, n, ft)
        破線Size = MeasureStringInPage(str, Font_obj)
        ' Only the horizontal position is centred; y0 is still the top of the text.
        DrawStringAt(e, str, Font_obj, BlackBrush, x0 + w / 2 - 破線Size.Width / 2, y0)
    End Sub

    ''' <summary>
    ''' Right-aligns str so that its measured width ends at x0: text 12.5 wide with x0 = 180 starts
    ''' at 180 - 12.5 = 167.5.
    ''' </summary>
    Public Sub DrawRightStr(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal str As String, ByVal x0 As Single, ByVal y0 As Single, ByVal n As Integer, ByVal styl As Integer)

        Dim BlackBrush As New SolidBrush(Color.Black)
        Dim Font_obj As Font
        Dim ft As System.Drawing.FontStyle
        Dim 破線Size As New SizeF
        破線Size = New SizeF

        Select Case styl
            Case 1
                ft = FontStyle.Regular
            Case 2
                ft = FontStyle.Bold
        End Select
        Font_obj = New Font(PrintFontName, n, ft)
        破線Size = MeasureStringInPage(str, Font_obj)
        DrawStringAt(e, str, Font_obj, BlackBrush, x0 - 破線Size.Width, y0)
    End Sub

    ''' <summary>
    ''' Cuts str into pieces of dv characters and draws each piece on its own line at x0, from y0
    ''' downward. dv must be at least 1, because with 0 the integer division below raises
    ''' DivideByZeroException.
    ''' </summary>
    Public Sub DrawDivisionStr(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal str As String, ByVal x0 As Single, ByVal y0 As Single, ByVal dv As Integer, ByVal n As Integer, ByVal styl As Integer)
        Dim BlackBrush As New SolidBrush(Color.Black)
        Dim Font_obj As Font
        Dim ft As System.Drawing.FontStyle
        Dim i As Integer
        Dim I_len As Integer
        Dim I_div As Integer
        Dim i_y As Single
        Dim st As String

        Select Case styl
            Case 1
                ft = FontStyle.Regular
            Case 2
                ft = FontStyle.Bold
        End Select
        Font_obj = New Font(PrintFontName, n, ft)


        ' Len counts UTF-16 characters, so a full-width character counts as one, like an ASCII
        ' character; a Nothing str gives 0 and draws no lines.
        I_len = Len(str)
        ' The number of lines is the length divided by dv, rounded up, for any dv.
        ' For 10 characters and dv = 4 this is (10 + 3) \ 4 = 3 lines, holding 4, 4 and 2
        ' characters. An empty string gives (0 + 3) \ 4 = 0 and draws nothing.
        I_div = (I_len + dv - 1) \ dv
        For i = 0 To I_div - 1
            ' Mid is 1-based, so piece i starts at character i × dv + 1. For 10 characters and dv
            ' = 4 the pieces start at 1, 5 and 9, and the last Mid returns only the 2 characters
            ' left.
            st = Mid(str, i * dv + 1, dv)
            ' The line step is fixed at 2.85 page units whatever n is: with y0 = 100 the lines are
            ' at 100, 102.85 and 105.7.
            i_y = y0 + i * 2.85
            DrawStringAt(e, st, Font_obj, BlackBrush, x0, i_y)
        Next
    End Sub

    ''' <summary>
    ''' Draws a horizontal rule at y0 from x0 to x0 + xmax, so xmax is a length, not an end
    ''' position. n picks the pen: 1 is thin solid (0.1), 2 thin dotted (0.1) and 3 thicker solid
    ''' (0.3); any other n draws nothing.
    ''' </summary>
    Public Sub DrawKeisen(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal x0 As Single, ByVal y0 As Single, ByVal n As Integer, ByVal xmax As Single)

        Select Case n
            Case 1
                Dim Blackpen_obj As New Pen(Color.Black, 0.1)
                Blackpen_obj.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
                ' Each case creates and disposes its own Pen, so no pen outlives the call.
                e.Graphics.DrawLine(Blackpen_obj, x0, y0, x0 + xmax, y0)
                Blackpen_obj.Dispose()
            Case 2
                Dim Blackpen_obj As New Pen(Color.Black, 0.1)
                Blackpen_obj.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
                e.Graphics.DrawLine(Blackpen_obj, x0, y0, x0 + xmax, y0)
                Blackpen_obj.Dispose()
            Case 3
                Dim Blackpen_obj As New Pen(Color.Black, 0.3)
                Blackpen_obj.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
                e.Graphics.DrawLine(Blackpen_obj, x0, y0, x0 + xmax, y0)
                Blackpen_obj.Dispose()
        End Select
    End Sub


    ''' <summary>
    ''' Draws an empty square 2.7 page units on a side with its top-left corner at (x0, y0), as four
    ''' separate lines with a 0.1 pen.
    ''' </summary>
    Public Sub DrawCheckBox(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal x0 As Single, ByVal y0 As Single)

        Dim Blackpen_obj As New Pen(Color.Black, 0.1)
        e.Graphics.DrawLine(Blackpen_obj, x0, y0, x0 + 2.7F, y0)
        e.Graphics.DrawLine(Blackpen_obj, x0, y0 + 2.7F, x0 + 2.7F, y0 + 2.7F)
        e.Graphics.DrawLine(Blackpen_obj, x0, y0, x0, y0 + 2.7F)
        e.Graphics.DrawLine(Blackpen_obj, x0 + 2.7F, y0, x0 + 2.7F, y0 + 2.7F)
        Blackpen_obj.Dispose()

    End Sub

    ''' <summary>
    ''' Draws a tick as two strokes that meet at (x0 + 1, y0 + 2.1): a short one from (x0 + 0.2, y0
    ''' + 1.2) and a long one from (x0 + 2.5, y0 + 0.2). Every point lies between 0.2 and 2.5 from
    ''' the origin, inside the 2.7 square that DrawCheckBox draws, so calling both with the same
    ''' (x0, y0) puts the tick inside the box.
    ''' </summary>
    Public Sub DrawCheckMark(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal x0 As Single, ByVal y0 As Single)

        Dim Blackpen_obj As New Pen(Color.Black, 0.2)
        e.Graphics.DrawLine(Blackpen_obj, x0 + 0.2F, y0 + 1.2F, x0 + 1, y0 + 2.1F)
        e.Graphics.DrawLine(Blackpen_obj, x0 + 2.5F, y0 + 0.2F, x0 + 1, y0 + 2.1F)
        Blackpen_obj.Dispose()
    End Sub

    Public Sub DrawEn(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal x0 As Single, ByVal y0 As Single)

        Dim Blackpen_obj As New Pen(Color.Black, 0.1)
        ' DrawArc from 0 through 360 degrees draws a full circle. Inside a 5.4 square with its
        ' corner at (x0 + 0.1, y0 - 1.2), the radius is 2.7 and the centre is (x0 + 2.8, y0 +
        ' 1.5), so the circle spans y0 - 1.2 to y0 + 4.2 and x0 + 0.1 to x0 + 5.5.
        e.Graphics.DrawArc(Blackpen_obj, x0 + 0.1F, y0 - 1.2F, 5.4F, 5.4F, 0, 360)
        Blackpen_obj.Dispose()
    End Sub
End Module
