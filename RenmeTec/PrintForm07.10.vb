' Resets the values held on seven Layer objects (Layer32, Layer32_1, Layer32_2, Layer33, Layer34,
' Layer34_1, Layer34_2) to empty, with one clear routine per object, and keeps a group of seven
' menu items with at most one checked. Each clear routine touches only its own object and reads
' nothing, so they share no state and can be called in any order. A full reset needs every one of
' them called. SetMenuItem sets Checked on all seven menu items: it unchecks them all, then checks
' the one chosen by its number.
Option Strict Off
Option Explicit On 

imports System
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports GrapeCity.Win.Input

Partial Public Class PrintForm07
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The seven menu items are declared WithEvents so handlers can attach through Handles clauses;
    ''' SetMenuItem matches them by the digit in their names, not by the order they are declared in.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem

    'Layer32クリア
    Private Sub Layer32Clear()
        ' Every text value here is set to an empty string rather than Nothing, so code that reads
        ' a value after a clear gets "" back.
        Layer32.OwnerKana = ""
        Layer32.OwnerName = ""
        Layer32.OwnerMail = ""
        Layer32.OwnerAddress1 = ""
        Layer32.OwnerAddress2 = ""
        Layer32.OwnerTel = ""

        ' The Repre group has twelve values; unlike the Designer groups below it has no Books
        ' entry.
        Layer32.RepreQuolification = ""
        Layer32.RepreRegist1 = ""
        Layer32.RepreNum1 = ""
        Layer32.RepreName = ""
        Layer32.RepreOffice = ""
        Layer32.RepreRegist2 = ""
        Layer32.RepreNum2 = ""
        Layer32.RepreOfficeName = ""
        Layer32.RepreMail = ""
        Layer32.RepreAddress1 = ""
        Layer32.RepreAddress2 = ""
        Layer32.RepreTel = ""

        ' Designer1 to Designer4 each have the same thirteen values, Quolification through Books;
        ' a value added to one group has to be added to all four here if the clear is to stay
        ' complete.
        Layer32.Designer1Quolification = ""
        Layer32.Designer1Regist1 = ""
        Layer32.Designer1Num1 = ""
        Layer32.Designer1Name = ""
        Layer32.Designer1Office = ""
        Layer32.Designer1Regist2 = ""
        Layer32.Designer1Num2 = ""
        Layer32.Designer1OfficeName = ""
        Layer32.Designer1Mail = ""
        Layer32.Designer1Address1 = ""
        Layer32.Designer1Address2 = ""
        Layer32.Designer1Tel = ""
        Layer32.Designer1Books = ""

        ' The Designer2 block has the same shape as Designer1, only the number in the names
        ' changes.
        Layer32.Designer2Quolification = ""
        Layer32.Designer2Regist1 = ""
        Layer32.Designer2Num1 = ""
        Layer32.Designer2Name = ""
        Layer32.Designer2Office = ""
        Layer32.Designer2Regist2 = ""
        Layer32.Designer2Num2 = ""
        Layer32.Designer2OfficeName = ""
        Layer32.Designer2Mail = ""
        Layer32.Designer2Address1 = ""
        Layer32.Designer2Address2 = ""
        Layer32.Designer2Tel = ""
        Layer32.Designer2Books = ""

        Layer32.Designer3Quolification = ""
        Layer32.Designer3Regist1 = ""
        Layer32.Designer3Num1 = ""
        Layer32.Designer3Name = ""
        Layer32.Designer3Office = ""
        Layer32.Designer3Regist2 = ""
        Layer32.Designer3Num2 = ""
        Layer32.Designer3OfficeName = ""
        Layer32.Designer3Mail = ""
        Layer32.Designer3Address1 = ""
        Layer32.Designer3Address2 = ""
        Layer32.Designer3Tel = ""
        Layer32.Designer3Books = ""

        Layer32.Designer4Quolification = ""
        Layer32.Designer4Regist1 = ""
        Layer32.Designer4Num1 = ""
        Layer32.Designer4Name = ""
        Layer32.Designer4Office = ""
        Layer32.Designer4Regist2 = ""
        Layer32.Designer4Num2 = ""
        Layer32.Designer4OfficeName = ""
        Layer32.Designer4Mail = ""
        Layer32.Designer4Address1 = ""
        Layer32.Designer4Address2 = ""
        Layer32.Designer4Tel = ""
        Layer32.Designer4Books = ""

    End Sub
    'Layer32_1クリア
    Private Sub Layer32_1Clear()
        ' Super1 to Super4 repeat the thirteen-value shape of the Designer groups on Layer32,
        ' including Books.
        Layer32_1.Super1Quolification = ""
        Layer32_1.Super1Regist1 = ""
        Layer32_1.Super1Num1 = ""
        Layer32_1.Super1Name = ""
        Layer32_1.Super1Office = ""
        Layer32_1.Super1Regist2 = ""
        Layer32_1.Super1Num2 = ""
        Layer32_1.Super1OfficeName = ""
        Layer32_1.Super1Mail = ""
        Layer32_1.Super1Address1 = ""
        Layer32_1.Super1Address2 = ""
        Layer32_1.Super1Tel = ""
        Layer32_1.Super1Books = ""

        Layer32_1.Super2Quolification = ""
        Layer32_1.Super2Regist1 = ""
        Layer32_1.Super2Num1 = ""
        Layer32_1.Super2Name = ""
        Layer32_1.Super2Office = ""
        Layer32_1.Super2Regist2 = ""
        Layer32_1.Super2Num2 = ""
        Layer32_1.Super2OfficeName = ""
        Layer32_1.Super2Mail = ""
        Layer32_1.Super2Address1 = ""
        Layer32_1.Super2Address2 = ""
        Layer32_1.Super2Tel = ""
        Layer32_1.Super2Books = ""

        Layer32_1.Super3Quolification = ""
        Layer32_1.Super3Regist1 = ""
        Layer32_1.Super3Num1 = ""
        Layer32_1.Super3Name = ""
        Layer32_1.Super3Office = ""
        Layer32_1.Super3Regist2 = ""
        Layer32_1.Super3Num2 = ""
        Layer32_1.Super3OfficeName = ""
        Layer32_1.Super3Mail = ""
        Layer32_1.Super3Address1 = ""
        Layer32_1.Super3Address2 = ""
        Layer32_1.Super3Tel = ""
        Layer32_1.Super3Books = ""

        Layer32_1.Super4Quolification = ""
        Layer32_1.Super4Regist1 = ""
        Layer32_1.Super4Num1 = ""
        Layer32_1.Super4Name = ""
        Layer32_1.Super4Office = ""
        Layer32_1.Super4Regist2 = ""
        Layer32_1.Super4Num2 = ""
        Layer32_1.Super4OfficeName = ""
        Layer32_1.Super4Mail = ""
        Layer32_1.Super4Address1 = ""
        Layer32_1.Super4Address2 = ""
        Layer32_1.Super4Tel = ""
        Layer32_1.Super4Books = ""

        ' Equip1 is held on Layer32_1 while Equip2 to Equip4 are on Layer32_2, so clearing all
        ' four equipment entries needs both Layer32_1Clear and Layer32_2Clear.
        Layer32_1.Equip1Name = ""
        Layer32_1.Equip1OfficeName = ""
        Layer32_1.Equip1Mail = ""
        Layer32_1.Equip1Address1 = ""
        Layer32_1.Equip1Address2 = ""
        Layer32_1.Equip1Tel = ""
        Layer32_1.Equip1Num = ""
        Layer32_1.Equip1Books = ""

    End Sub
    'Layer32_2クリア
    Private Sub Layer32_2Clear()
        ' Each Equip group has eight values, Name through Books, with no Quolification or Regist
        ' entries.
        Layer32_2.Equip2Name = ""
        Layer32_2.Equip2OfficeName = ""
        Layer32_2.Equip2Mail = ""
        Layer32_2.Equip2Address1 = ""
        Layer32_2.Equip2Address2 = ""
        Layer32_2.Equip2Tel = ""
        Layer32_2.Equip2Num = ""
        Layer32_2.Equip2Books = ""

        Layer32_2.Equip3Name = ""
        Layer32_2.Equip3OfficeName = ""
        Layer32_2.Equip3Mail = ""
        Layer32_2.Equip3Address1 = ""
        Layer32_2.Equip3Address2 = ""
        Layer32_2.Equip3Tel = ""
        Layer32_2.Equip3Num = ""
        Layer32_2.Equip3Books = ""

        Layer32_2.Equip4Name = ""
        Layer32_2.Equip4OfficeName = ""
        Layer32_2.Equip4Mail = ""
        Layer32_2.Equip4Address1 = ""
        Layer32_2.Equip4Address2 = ""
        Layer32_2.Equip4Tel = ""
        Layer32_2.Equip4Num = ""
        Layer32_2.Equip4Books = ""

        ' The Const group has a Regist value and a Num value but no Books, and Note belongs to
        ' Layer32_2 as a whole rather than to any group.
        Layer32_2.ConstName = ""
        Layer32_2.ConstRegist = ""
        Layer32_2.ConstNum = ""
        Layer32_2.ConstOfficeName = ""
        Layer32_2.ConstMail = ""
        Layer32_2.ConstAddress1 = ""
        Layer32_2.ConstAddress2 = ""
        Layer32_2.ConstTel = ""
        Layer32_2.Note = ""

    End Sub
    'Layer33クリア
    Private Sub Layer33Clear()
        ' Layer33 mixes value kinds: most entries are strings reset to "", but ConstClass and
        ' FloorArea are reset to numeric zero.
        Layer33.Address0101 = ""
        Layer33.Address0102 = ""
        Layer33.Address0201 = ""
        Layer33.Address0202 = ""
        Layer33.CheckExistenceNum1 = ""
        ' ConstClass gets 0 instead of ""; with Option Strict Off any implicit conversion into the
        ' property's type is allowed at compile time.
        Layer33.ConstClass = 0
        Layer33.CheckExistenceNum2 = ""
        Layer33.BondNumber = ""
        ' Dates are kept as three separate strings, year, month and day, so a clear has to reset
        ' all three parts of each date.
        Layer33.BondDateYear = ""
        Layer33.BondDateMonth = ""
        Layer33.BondDateDay = ""
        Layer33.BonderName = ""
        Layer33.StartDateYear = ""
        Layer33.StartDateMonth = ""
        Layer33.StartDateDay = ""
        Layer33.CompletDateYear = ""
        Layer33.CompletDateMonth = ""
        Layer33.CompletDateDay = ""
        Layer33.SpecProcessName = ""
        Layer33.SpecProcessYear = ""
        Layer33.SpecProcessMonth = ""
        Layer33.SpecProcessDay = ""
        ' 0# is the Visual Basic Double literal for zero, which gives FloorArea a floating-point
        ' zero.
        Layer33.FloorArea = 0#
        ' The Inspec01 group has Bonder and BondNum pairs that Inspec02 lacks, each in a first and
        ' second set, ending in …1 and …2.
        Layer33.Inspec01Num1 = ""
        Layer33.Inspec01Num2 = ""
        Layer33.Inspec01Name1 = ""
        Layer33.Inspec01Name2 = ""
        Layer33.Inspec01Bonder1 = ""
        Layer33.Inspec01Bonder2 = ""
        Layer33.Inspec01BondNum1 = ""
        Layer33.Inspec01BondNum2 = ""
        Layer33.Inspec01Year1 = ""
        Layer33.Inspec01Month1 = ""
        Layer33.Inspec01Day1 = ""
        Layer33.Inspec01Year2 = ""
        Layer33.Inspec01Month2 = ""
        Layer33.Inspec01Day2 = ""
        ' Inspec02 holds only the number, name and the two dates, each date again split into year,
        ' month and day.
        Layer33.Inspec02Num1 = ""
        Layer33.Inspec02Num2 = ""
        Layer33.Inspec02Name1 = ""
        Layer33.Inspec02Name2 = ""
        Layer33.Inspec02Year1 = ""
        Layer33.Inspec02Month1 = ""
        Layer33.Inspec02Day1 = ""
        Layer33.Inspec02Year2 = ""
        Layer33.Inspec02Month2 = ""
        Layer33.Inspec02Day2 = ""
        ' ChangeKind, ChangeOutline and Note close out Layer33 and are plain strings like most of
        ' the others.
        Layer33.ChangeKind = ""
        Layer33.ChangeOutline = ""
        Layer33.Note = ""
    End Sub
    'Layer34クリア
    Private Sub Layer34Clear()
        ' The Situation names use two digits for the row and two for the column: rows 01 to 03
        ' live on Layer34, each with columns 01 to 06, which makes eighteen values.
        Layer34.Situation0101 = ""
        Layer34.Situation0102 = ""
        Layer34.Situation0103 = ""
        Layer34.Situation0104 = ""
        Layer34.Situation0105 = ""
        Layer34.Situation0106 = ""
        Layer34.Situation0201 = ""
        Layer34.Situation0202 = ""
        Layer34.Situation0203 = ""
        Layer34.Situation0204 = ""
        Layer34.Situation0205 = ""
        Layer34.Situation0206 = ""
        Layer34.Situation0301 = ""
        Layer34.Situation0302 = ""
        Layer34.Situation0303 = ""
        Layer34.Situation0304 = ""
        Layer34.Situation0305 = ""
        Layer34.Situation0306 = ""
    End Sub
    'Layer34_1クリア
    Private Sub Layer34_1Clear()
        ' Layer34_1 continues the same grid with rows 04 to 06, so Situation0401 here follows
        ' Situation0306 on Layer34.
        Layer34_1.Situation0401 = ""
        Layer34_1.Situation0402 = ""
        Layer34_1.Situation0403 = ""
        Layer34_1.Situation0404 = ""
        Layer34_1.Situation0405 = ""
        Layer34_1.Situation0406 = ""
        Layer34_1.Situation0501 = ""
        Layer34_1.Situation0502 = ""
        Layer34_1.Situation0503 = ""
        Layer34_1.Situation0504 = ""
        Layer34_1.Situation0505 = ""
        Layer34_1.Situation0506 = ""
        Layer34_1.Situation0601 = ""
        Layer34_1.Situation0602 = ""
        Layer34_1.Situation0603 = ""
        Layer34_1.Situation0604 = ""
        Layer34_1.Situation0605 = ""
        Layer34_1.Situation0606 = ""

    End Sub
    'Layer34_2クリア
    Private Sub Layer34_2Clear()
        ' Layer34_2 finishes the grid with rows 07 to 09, giving nine rows of six across the three
        ' objects.
        Layer34_2.Situation0701 = ""
        Layer34_2.Situation0702 = ""
        Layer34_2.Situation0703 = ""
        Layer34_2.Situation0704 = ""
        Layer34_2.Situation0705 = ""
        Layer34_2.Situation0706 = ""
        Layer34_2.Situation0801 = ""
        Layer34_2.Situation0802 = ""
        Layer34_2.Situation0803 = ""
        Layer34_2.Situation0804 = ""
        Layer34_2.Situation0805 = ""
        Layer34_2.Situation0806 = ""
        Layer34_2.Situation0901 = ""
        Layer34_2.Situation0902 = ""
        Layer34_2.Situation0903 = ""
        Layer34_2.Situation0904 = ""
        Layer34_2.Situation0905 = ""
        Layer34_2.Situation0906 = ""
        ' Among the three Situation objects, only Layer34_2 has a Note, so it is cleared here and
        ' nowhere else in the Situation routines.
        Layer34_2.Note = ""

    End Sub
    ''' <summary>
    ''' Marks menu item n as checked and clears the check from the other six, so the menu shows one
    ''' current choice at a time.
    ''' </summary>
    Private Sub SetMenuItem(ByVal n As Integer)

        ' All seven checks are cleared first, so a previous choice never stays checked next to the
        ' new one.
        MenuItem1.Checked = False
        MenuItem2.Checked = False
        MenuItem3.Checked = False
        MenuItem4.Checked = False
        MenuItem5.Checked = False
        MenuItem6.Checked = False
        MenuItem7.Checked = False

        ' For example, n = 3 leaves only MenuItem3 checked; n = 0 or n = 8 matches no Case and has
        ' no Case Else, so all seven end up unchecked and no error is raised.
        Select Case (n)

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
