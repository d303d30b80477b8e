' A typed ADO.NET table, Table3DataTable, and its row class, Table3Row, hold one record per row:
' an auto-numbered ID, a HousingID, and many address, area, building, permission and date-part
' fields. InitClass builds the columns and the ID primary key, and InitVars points the cached
' column fields at columns found by name. NewRow goes through NewRowFromBuilder, so each row is a
' Table3Row that keeps a typed reference to its table. AddTable3Row fills a new row with an object
' array whose order must match the column order set in InitClass. Base-class row events are
' forwarded as typed events after the base handlers run.
Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table3DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call, so callers need not set columns one at a
        ''' time. No ID parameter is taken, because the auto-increment ID is generated when the row
        ''' is created. Value-type parameters cannot be Nothing, so those columns always get a
        ''' value; only String arguments can stay null.
        ''' </summary>
        Public Function AddTable3Row(ByVal HousingID As Integer, ByVal Address0101 As String, ByVal Address0102 As String, ByVal Address0201 As String, ByVal Address0202 As String, ByVal CityPlan As Short, ByVal Fire As Short, ByVal OtherAddress As String, ByVal LoadWidth As Double, ByVal LoadLength As Double, ByVal SiteArea0101 As Double, ByVal SiteArea0102 As Double, ByVal SiteArea0103 As Double, ByVal SiteArea0104 As Double, ByVal SiteArea0201 As Double, ByVal SiteArea0202 As Double, ByVal SiteArea0203 As Double, ByVal SiteArea0204 As Double, ByVal SiteAreaUse01 As String, ByVal SiteAreaUse02 As String, ByVal SiteAreaUse03 As String, ByVal SiteAreaUse04 As String, ByVal SiteAreaCapacity1 As Double, ByVal SiteAreaCapacity2 As Double, ByVal SiteAreaCapacity3 As Double, ByVal SiteAreaCapacity4 As Double, ByVal SiteAreaRatio1 As Double, ByVal SiteAreaRatio2 As Double, ByVal SiteAreaRatio3 As Double, ByVal SiteAreaRatio4 As Double, ByVal SiteAreaCapacity As Double, ByVal SiteAreaRatio As Double, ByVal SiteAreaNote As String, ByVal MainUseClass As String, ByVal MainUseName As String, ByVal ConstClass As Short, ByVal ConstAreaArea1 As Double, ByVal ConstAreaArea2 As Double, ByVal TotalAreaAll1 As Double, ByVal TotalAreaAll2 As Double, ByVal TotalAreaUnder1 As Double, ByVal TotalAreaUnder2 As Double, ByVal TotalAreaCommon1 As Double, ByVal TotalAreaCommon2 As Double, ByVal TotalAreaGarage1 As Double, ByVal TotalAreaGarage2 As Double, ByVal TotalAreaResidence1 As Double, ByVal TotalAreaResidence2 As Double, ByVal BuildingNumb As Short, ByVal BuildingOther As Short, ByVal BuildingHeight1 As Double, ByVal BuildingHeight2 As Double, ByVal BuildingLayer0101 As Short, ByVal BuildingLayer0102 As Short, ByVal BuildingLayer0201 As Short, ByVal BuildingLayer0202 As Short, ByVal BuildingStructure1 As String, ByVal BuildingStructure2 As String, ByVal SpecialCase As Short, ByVal SpecialCaseClass As Short, ByVal Permission As String, ByVal Permission2 As String, ByVal StartDateYear As String, ByVal StartDateMonth As String, ByVal StartDateDay As String, ByVal CompletDateYear As String, ByVal CompletDateMonth As String, ByVal CompletDateDay As String, ByVal SpecDate01Num As String, ByVal SpecDate01Year As String, ByVal SpecDate01Month As String, ByVal SpecDate01Day As String, ByVal SpecDate01Name As String, ByVal SpecDate02Num As String, ByVal SpecDate02Year As String, ByVal SpecDate02Month As String, ByVal SpecDate02Day As String, ByVal SpecDate02Name As String, ByVal SpecDate03Num As String, ByVal SpecDate03Year As String, ByVal SpecDate03Month As String, ByVal SpecDate03Day As String, ByVal SpecDate03Name As String, ByVal Other As String, ByVal Note As String, ByVal Fire4 As Short, ByVal Fire4Name As String) As Table3Row
            ' NewRow calls the NewRowFromBuilder override below, so the cast to Table3Row holds.
            ' The auto-increment ID is assigned here, before the row joins the table.
            Dim rowTable3Row As Table3Row = CType(Me.NewRow,Table3Row)
            ' Element positions must follow the column order in InitClass exactly, starting with
            ' ID. Adding, removing or reordering a column there without changing this array shifts
            ' every later value into the wrong column, or fails the type conversion. The leading
            ' Nothing is the ID slot.
            Dim columnValuesArray() As Object = New Object() {Nothing, HousingID, Address0101, Address0102, Address0201, Address0202, CityPlan, Fire, OtherAddress, LoadWidth, LoadLength, SiteArea0101, SiteArea0102, SiteArea0103, SiteArea0104, SiteArea0201, SiteArea0202, SiteArea0203, SiteArea0204, SiteAreaUse01, SiteAreaUse02, SiteAreaUse03, SiteAreaUse04, SiteAreaCapacity1, SiteAreaCapacity2, SiteAreaCapacity3, SiteAreaCapacity4, SiteAreaRatio1, SiteAreaRatio2, SiteAreaRatio3, SiteAreaRatio4, SiteAreaCapacity, SiteAreaRatio, SiteAreaNote, MainUseClass, MainUseName, ConstClass, ConstAreaArea1, ConstAreaArea2, TotalAreaAll1, TotalAreaAll2, TotalAreaUnder1, TotalAreaUnder2, TotalAreaCommon1, TotalAreaCommon2, TotalAreaGarage1, TotalAreaGarage2, TotalAreaResidence1, TotalAreaResidence2, BuildingNumb, BuildingOther, BuildingHeight1, BuildingHeight2, BuildingLayer0101, BuildingLayer0102, BuildingLayer0201, BuildingLayer0202, BuildingStructure1, BuildingStructure2, SpecialCase, SpecialCaseClass, Permission, Permission2, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDateMonth, CompletDateDay, SpecDate01Num, SpecDate01Year, SpecDate01Month, SpecDate01Day, SpecDate01Name, SpecDate02Num, SpecDate02Year, SpecDate02Month, SpecDate02Day, SpecDate02Name, SpecDate03Num, SpecDate03Year, SpecDate03Month, SpecDate03Day, SpecDate03Name, Other, Note, Fire4, Fire4Name}
            ' ItemArray skips Nothing elements, so the ID generated in NewRow survives. A String
            ' argument passed as Nothing also leaves its column at DBNull, not at an empty string.
            ' A value that cannot be converted to its column's type throws here, before the row is
            ' added.
            rowTable3Row.ItemArray = columnValuesArray
            ' Adding runs the ID unique constraint and raises the changing and changed events, so
            ' the typed Table3RowChanging and Table3RowChanged handlers run inside this call. A
            ' duplicate ID throws ConstraintException and the row is not added.
            Me.Rows.Add(rowTable3Row)
            Return rowTable3Row
        End Function
        
        ''' <summary>
        ''' Looks a row up by its primary key. It depends on the primary-key constraint created in
        ''' InitClass: without a key, Rows.Find throws MissingPrimaryKeyException.
        ''' </summary>
        Public Function FindByID(ByVal ID As Integer) As Table3Row
            ' Find returns Nothing when no row has this ID, so callers must check the result
            ' before using it.
            Return CType(Me.Rows.Find(New Object() {ID}),Table3Row)
        End Function
        
        ''' <summary>
        ''' Enumerates the underlying DataRowCollection, so each item is a Table3Row typed only as
        ''' Object. Rows marked Deleted but not yet accepted are still included, and reading their
        ''' fields throws DeletedRowInaccessibleException.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' A schema-only copy of this table. The cached column fields must be rebound to the
        ''' clone's own columns before the copy can be used through the typed members.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new instance through the CreateInstance override, so the
            ' cast to Table3DataTable succeeds. It copies columns and constraints but no rows.
            Dim cln As Table3DataTable = CType(MyBase.Clone,Table3DataTable)
            ' The clone's column fields start unset, because they are not copied. InitVars looks
            ' each one up by name in the clone's own Columns collection, so typed accessors on the
            ' copy do not reach Nothing or this table's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a fresh instance, for example in Clone and
        ''' Copy. Returning the typed class keeps the casts in Clone valid.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Table3DataTable
        End Function
        
        ''' <summary>
        ''' Refreshes every cached column field by name from the current Columns collection. Column
        ''' names here must match those in InitClass exactly: a lookup of a missing name returns
        ''' Nothing, and the failure only shows later, when that field is used.
        ''' </summary>
        Friend Sub InitVars()
            ' The ID column is rebound first, like the others. The Table3Row.ID property reads
            ' through this field, so a missing ID column would break every ID access.
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnAddress0101 = MyBase.Columns("Address0101")
            Me.columnAddress0102 = MyBase.Columns("Address0102")
            Me.columnAddress0201 = MyBase.Columns("Address0201")
            Me.columnAddress0202 = MyBase.Columns("Address0202")
            Me.columnCityPlan = MyBase.Columns("CityPlan")
            Me.columnFire = MyBase.Columns("Fire")
            Me.columnOtherAddress = MyBase.Columns("OtherAddress")
            Me.columnLoadWidth = MyBase.Columns("LoadWidth")
            Me.columnLoadLength = MyBase.Columns("LoadLength")
            Me.columnSiteArea0101 = MyBase.Columns("SiteArea0101")
            Me.columnSiteArea0102 = MyBase.Columns("SiteArea0102")
            Me.columnSiteArea0103 = MyBase.Columns("SiteArea0103")
            Me.columnSiteArea0104 = MyBase.Columns("SiteArea0104")
            Me.columnSiteArea0201 = MyBase.Columns("SiteArea0201")
            Me.columnSiteArea0202 = MyBase.Columns("SiteArea0202")
            Me.columnSiteArea0203 = MyBase.Columns("SiteArea0203")
            Me.columnSiteArea0204 = MyBase.Columns("SiteArea0204")
            Me.columnSiteAreaUse01 = MyBase.Columns("SiteAreaUse01")
            Me.columnSiteAreaUse02 = MyBase.Columns("SiteAreaUse02")
            Me.columnSiteAreaUse03 = MyBase.Columns("SiteAreaUse03")
            Me.columnSiteAreaUse04 = MyBase.Columns("SiteAreaUse04")
            Me.columnSiteAreaCapacity1 = MyBase.Columns("SiteAreaCapacity1")
            Me.columnSiteAreaCapacity2 = MyBase.Columns("SiteAreaCapacity2")
            Me.columnSiteAreaCapacity3 = MyBase.Columns("SiteAreaCapacity3")
            Me.columnSiteAreaCapacity4 = MyBase.Columns("SiteAreaCapacity4")
            Me.columnSiteAreaRatio1 = MyBase.Columns("SiteAreaRatio1")
            Me.columnSiteAreaRatio2 = MyBase.Columns("SiteAreaRatio2")
            Me.columnSiteAreaRatio3 = MyBase.Columns("SiteAreaRatio3")
            Me.columnSiteAreaRatio4 = MyBase.Columns("SiteAreaRatio4")
            Me.columnSiteAreaCapacity = MyBase.Columns("SiteAreaCapacity")
            Me.columnSiteAreaRatio = MyBase.Columns("SiteAreaRatio")
            Me.columnSiteAreaNote = MyBase.Columns("SiteAreaNote")
            Me.columnMainUseClass = MyBase.Columns("MainUseClass")
            Me.columnMainUseName = MyBase.Columns("MainUseName")
            Me.columnConstClass = MyBase.Columns("ConstClass")
            Me.columnConstAreaArea1 = MyBase.Columns("ConstAreaArea1")
            Me.columnConstAreaArea2 = MyBase.Columns("ConstAreaArea2")
            Me.columnTotalAreaAll1 = MyBase.Columns("TotalAreaAll1")
            Me.columnTotalAreaAll2 = MyBase.Columns("TotalAreaAll2")
            Me.columnTotalAreaUnder1 = MyBase.Columns("TotalAreaUnder1")
            Me.columnTotalAreaUnder2 = MyBase.Columns("TotalAreaUnder2")
            Me.columnTotalAreaCommon1 = MyBase.Columns("TotalAreaCommon1")
            Me.columnTotalAreaCommon2 = MyBase.Columns("TotalAreaCommon2")
            Me.columnTotalAreaGarage1 = MyBase.Columns("TotalAreaGarage1")
            Me.columnTotalAreaGarage2 = MyBase.Columns("TotalAreaGarage2")
            Me.columnTotalAreaResidence1 = MyBase.Columns("TotalAreaResidence1")
            Me.columnTotalAreaResidence2 = MyBase.Columns("TotalAreaResidence2")
            Me.columnBuildingNumb = MyBase.Columns("BuildingNumb")
            Me.columnBuildingOther = MyBase.Columns("BuildingOther")
            Me.columnBuildingHeight1 = MyBase.Columns("BuildingHeight1")
            Me.columnBuildingHeight2 = MyBase.Columns("BuildingHeight2")
            Me.columnBuildingLayer0101 = MyBase.Columns("BuildingLayer0101")
            Me.columnBuildingLayer0102 = MyBase.Columns("BuildingLayer0102")
            Me.columnBuildingLayer0201 = MyBase.Columns("BuildingLayer0201")
            Me.columnBuildingLayer0202 = MyBase.Columns("BuildingLayer0202")
            Me.columnBuildingStructure1 = MyBase.Columns("BuildingStructure1")
            Me.columnBuildingStructure2 = MyBase.Columns("BuildingStructure2")
            Me.columnSpecialCase = MyBase.Columns("SpecialCase")
            Me.columnSpecialCaseClass = MyBase.Columns("SpecialCaseClass")
            Me.columnPermission = MyBase.Columns("Permission")
            Me.columnPermission2 = MyBase.Columns("Permission2")
            Me.columnStartDateYear = MyBase.Columns("StartDateYear")
            Me.columnStartDateMonth = MyBase.Columns("StartDateMonth")
            Me.columnStartDateDay = MyBase.Columns("StartDateDay")
            Me.columnCompletDateYear = MyBase.Columns("CompletDateYear")
            Me.columnCompletDateMonth = MyBase.Columns("CompletDateMonth")
            Me.columnCompletDateDay = MyBase.Columns("CompletDateDay")
            Me.columnSpecDate01Num = MyBase.Columns("SpecDate01Num")
            Me.columnSpecDate01Year = MyBase.Columns("SpecDate01Year")
            Me.columnSpecDate01Month = MyBase.Columns("SpecDate01Month")
            Me.columnSpecDate01Day = MyBase.Columns("SpecDate01Day")
            Me.columnSpecDate01Name = MyBase.Columns("SpecDate01Name")
            Me.columnSpecDate02Num = MyBase.Columns("SpecDate02Num")
            Me.columnSpecDate02Year = MyBase.Columns("SpecDate02Year")
            Me.columnSpecDate02Month = MyBase.Columns("SpecDate02Month")
            Me.columnSpecDate02Day = MyBase.Columns("SpecDate02Day")
            Me.columnSpecDate02Name = MyBase.Columns("SpecDate02Name")
            Me.columnSpecDate03Num = MyBase.Columns("SpecDate03Num")
            Me.columnSpecDate03Year = MyBase.Columns("SpecDate03Year")
            Me.columnSpecDate03Month = MyBase.Columns("SpecDate03Month")
            Me.columnSpecDate03Day = MyBase.Columns("SpecDate03Day")
            Me.columnSpecDate03Name = MyBase.Columns("SpecDate03Name")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnFire4 = MyBase.Columns("Fire4")
            ' Fire4Name is the last column added in InitClass, so it is also the last element of
            ' the AddTable3Row value array.
            Me.columnFire4Name = MyBase.Columns("Fire4Name")
        End Sub
        
        ''' <summary>
        ''' Defines the schema once, in order. The order in which columns are added here sets their
        ''' ordinal positions, which AddTable3Row's positional array relies on. After the columns
        ''' come the ID primary key and its auto-increment settings.
        ''' </summary>
        Private Sub InitClass()
            ' Each column gets a name, a CLR type, no expression (Nothing) and
            ' MappingType.Element, so it is written as a child element when the DataSet is
            ' serialized to XML.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            ' HousingID is a plain Integer column with no constraint or relation here, so any
            ' value, duplicates included, is accepted.
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            ' The address parts are stored as separate String columns and are not combined or
            ' checked anywhere in this table.
            Me.columnAddress0101 = New Global.System.Data.DataColumn("Address0101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0101)
            Me.columnAddress0102 = New Global.System.Data.DataColumn("Address0102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0102)
            Me.columnAddress0201 = New Global.System.Data.DataColumn("Address0201", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0201)
            Me.columnAddress0202 = New Global.System.Data.DataColumn("Address0202", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0202)
            ' CityPlan and Fire are Short (Int16) columns, so values outside -32768 to 32767
            ' cannot be stored and fail on assignment.
            Me.columnCityPlan = New Global.System.Data.DataColumn("CityPlan", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityPlan)
            Me.columnFire = New Global.System.Data.DataColumn("Fire", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFire)
            Me.columnOtherAddress = New Global.System.Data.DataColumn("OtherAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherAddress)
            ' LoadWidth, LoadLength and the area, capacity and ratio columns below are Double. No
            ' column here has an expression, so ratios and totals are never computed by the table;
            ' callers must supply them.
            Me.columnLoadWidth = New Global.System.Data.DataColumn("LoadWidth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadWidth)
            Me.columnLoadLength = New Global.System.Data.DataColumn("LoadLength", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadLength)
            Me.columnSiteArea0101 = New Global.System.Data.DataColumn("SiteArea0101", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0101)
            Me.columnSiteArea0102 = New Global.System.Data.DataColumn("SiteArea0102", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0102)
            Me.columnSiteArea0103 = New Global.System.Data.DataColumn("SiteArea0103", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0103)
            Me.columnSiteArea0104 = New Global.System.Data.DataColumn("SiteArea0104", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0104)
            Me.columnSiteArea0201 = New Global.System.Data.DataColumn("SiteArea0201", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0201)
            Me.columnSiteArea0202 = New Global.System.Data.DataColumn("SiteArea0202", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0202)
            Me.columnSiteArea0203 = New Global.System.Data.DataColumn("SiteArea0203", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0203)
            Me.columnSiteArea0204 = New Global.System.Data.DataColumn("SiteArea0204", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0204)
            Me.columnSiteAreaUse01 = New Global.System.Data.DataColumn("SiteAreaUse01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaUse01)
            Me.columnSiteAreaUse02 = New Global.System.Data.DataColumn("SiteAreaUse02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaUse02)
            Me.columnSiteAreaUse03 = New Global.System.Data.DataColumn("SiteAreaUse03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaUse03)
            Me.columnSiteAreaUse04 = New Global.System.Data.DataColumn("SiteAreaUse04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaUse04)
            Me.columnSiteAreaCapacity1 = New Global.System.Data.DataColumn("SiteAreaCapacity1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaCapacity1)
            Me.columnSiteAreaCapacity2 = New Global.System.Data.DataColumn("SiteAreaCapacity2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaCapacity2)
            Me.columnSiteAreaCapacity3 = New Global.System.Data.DataColumn("SiteAreaCapacity3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaCapacity3)
            Me.columnSiteAreaCapacity4 = New Global.System.Data.DataColumn("SiteAreaCapacity4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaCapacity4)
            Me.columnSiteAreaRatio1 = New Global.System.Data.DataColumn("SiteAreaRatio1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaRatio1)
            Me.columnSiteAreaRatio2 = New Global.System.Data.DataColumn("SiteAreaRatio2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaRatio2)
            Me.columnSiteAreaRatio3 = New Global.System.Data.DataColumn("SiteAreaRatio3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaRatio3)
            Me.columnSiteAreaRatio4 = New Global.System.Data.DataColumn("SiteAreaRatio4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaRatio4)
            Me.columnSiteAreaCapacity = New Global.System.Data.DataColumn("SiteAreaCapacity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaCapacity)
            Me.columnSiteAreaRatio = New Global.System.Data.DataColumn("SiteAreaRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaRatio)
            Me.columnSiteAreaNote = New Global.System.Data.DataColumn("SiteAreaNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaNote)
            Me.columnMainUseClass = New Global.System.Data.DataColumn("MainUseClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseClass)
            Me.columnMainUseName = New Global.System.Data.DataColumn("MainUseName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseName)
            Me.columnConstClass = New Global.System.Data.DataColumn("ConstClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstClass)
            Me.columnConstAreaArea1 = New Global.System.Data.DataColumn("ConstAreaArea1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstAreaArea1)
            Me.columnConstAreaArea2 = New Global.System.Data.DataColumn("ConstAreaArea2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstAreaArea2)
            Me.columnTotalAreaAll1 = New Global.System.Data.DataColumn("TotalAreaAll1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaAll1)
            Me.columnTotalAreaAll2 = New Global.System.Data.DataColumn("TotalAreaAll2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaAll2)
            Me.columnTotalAreaUnder1 = New Global.System.Data.DataColumn("TotalAreaUnder1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaUnder1)
            Me.columnTotalAreaUnder2 = New Global.System.Data.DataColumn("TotalAreaUnder2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaUnder2)
            Me.columnTotalAreaCommon1 = New Global.System.Data.DataColumn("TotalAreaCommon1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaCommon1)
            Me.columnTotalAreaCommon2 = New Global.System.Data.DataColumn("TotalAreaCommon2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaCommon2)
            Me.columnTotalAreaGarage1 = New Global.System.Data.DataColumn("TotalAreaGarage1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaGarage1)
            Me.columnTotalAreaGarage2 = New Global.System.Data.DataColumn("TotalAreaGarage2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaGarage2)
            Me.columnTotalAreaResidence1 = New Global.System.Data.DataColumn("TotalAreaResidence1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaResidence1)
            Me.columnTotalAreaResidence2 = New Global.System.Data.DataColumn("TotalAreaResidence2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaResidence2)
            Me.columnBuildingNumb = New Global.System.Data.DataColumn("BuildingNumb", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingNumb)
            Me.columnBuildingOther = New Global.System.Data.DataColumn("BuildingOther", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingOther)
            Me.columnBuildingHeight1 = New Global.System.Data.DataColumn("BuildingHeight1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingHeight1)
            Me.columnBuildingHeight2 = New Global.System.Data.DataColumn("BuildingHeight2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingHeight2)
            Me.columnBuildingLayer0101 = New Global.System.Data.DataColumn("BuildingLayer0101", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayer0101)
            Me.columnBuildingLayer0102 = New Global.System.Data.DataColumn("BuildingLayer0102", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayer0102)
            Me.columnBuildingLayer0201 = New Global.System.Data.DataColumn("BuildingLayer0201", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayer0201)
            Me.columnBuildingLayer0202 = New Global.System.Data.DataColumn("BuildingLayer0202", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayer0202)
            Me.columnBuildingStructure1 = New Global.System.Data.DataColumn("BuildingStructure1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingStructure1)
            Me.columnBuildingStructure2 = New Global.System.Data.DataColumn("BuildingStructure2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingStructure2)
            Me.columnSpecialCase = New Global.System.Data.DataColumn("SpecialCase", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialCase)
            Me.columnSpecialCaseClass = New Global.System.Data.DataColumn("SpecialCaseClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialCaseClass)
            Me.columnPermission = New Global.System.Data.DataColumn("Permission", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermission)
            Me.columnPermission2 = New Global.System.Data.DataColumn("Permission2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermission2)
            ' Start, completion and SpecDate values are kept as separate String parts for year,
            ' month and day, not as DateTime, so nothing here checks them for a valid date or
            ' range.
            Me.columnStartDateYear = New Global.System.Data.DataColumn("StartDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateYear)
            Me.columnStartDateMonth = New Global.System.Data.DataColumn("StartDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateMonth)
            Me.columnStartDateDay = New Global.System.Data.DataColumn("StartDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateDay)
            Me.columnCompletDateYear = New Global.System.Data.DataColumn("CompletDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateYear)
            Me.columnCompletDateMonth = New Global.System.Data.DataColumn("CompletDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateMonth)
            Me.columnCompletDateDay = New Global.System.Data.DataColumn("CompletDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateDay)
            Me.columnSpecDate01Num = New Global.System.Data.DataColumn("SpecDate01Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate01Num)
            Me.columnSpecDate01Year = New Global.System.Data.DataColumn("SpecDate01Year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate01Year)
            Me.columnSpecDate01Month = New Global.System.Data.DataColumn("SpecDate01Month", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate01Month)
            Me.columnSpecDate01Day = New Global.System.Data.DataColumn("SpecDate01Day", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate01Day)
            Me.columnSpecDate01Name = New Global.System.Data.DataColumn("SpecDate01Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate01Name)
            Me.columnSpecDate02Num = New Global.System.Data.DataColumn("SpecDate02Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate02Num)
            Me.columnSpecDate02Year = New Global.System.Data.DataColumn("SpecDate02Year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate02Year)
            Me.columnSpecDate02Month = New Global.System.Data.DataColumn("SpecDate02Month", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate02Month)
            Me.columnSpecDate02Day = New Global.System.Data.DataColumn("SpecDate02Day", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate02Day)
            Me.columnSpecDate02Name = New Global.System.Data.DataColumn("SpecDate02Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate02Name)
            Me.columnSpecDate03Num = New Global.System.Data.DataColumn("SpecDate03Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate03Num)
            Me.columnSpecDate03Year = New Global.System.Data.DataColumn("SpecDate03Year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate03Year)
            Me.columnSpecDate03Month = New Global.System.Data.DataColumn("SpecDate03Month", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate03Month)
            Me.columnSpecDate03Day = New Global.System.Data.DataColumn("SpecDate03Day", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate03Day)
            Me.columnSpecDate03Name = New Global.System.Data.DataColumn("SpecDate03Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate03Name)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnFire4 = New Global.System.Data.DataColumn("Fire4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFire4)
            Me.columnFire4Name = New Global.System.Data.DataColumn("Fire4Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFire4Name)
            ' Passing True as the last argument makes this unique constraint the table's primary
            ' key, which is what lets FindByID call Rows.Find. Rows.Add throws on a duplicate ID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' With the default seed of 0 and step of 1, the first row created gets ID 0, the next
            ' 1, then 2, and so on. The counter moves forward whenever NewRow runs, even if that
            ' row is never added.
            Me.columnID.AutoIncrement = true
            ' ID can never be DBNull, so the CInt in the Table3Row.ID getter has a value to
            ' convert for any row that is not deleted.
            Me.columnID.AllowDBNull = false
            ' Marks the column itself as unique, matching the constraint added above.
            Me.columnID.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached Table3Row with its auto-increment ID already assigned. It is not part
        ''' of the table, and raises no row events, until it is passed to Rows.Add.
        ''' </summary>
        Public Function NewTable3Row() As Table3Row
            Return CType(Me.NewRow,Table3Row)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this for every row it creates, which is why each row in this table
        ''' can be cast to Table3Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table3Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class the element type to use when it builds arrays of rows, so those
        ''' arrays hold Table3Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table3Row)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers see the change before the
        ''' typed Table3RowChanged event. The cast cannot fail, because every row is built by
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' e.Action passes the kind of change (Add, Change, Delete, Commit and so on) through
            ' unchanged to typed subscribers.
            RaiseEvent Table3RowChanged(Me, New Table3RowChangeEvent(CType(e.Row,Table3Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before a change is committed to the row. An exception thrown by a handler
        ''' propagates back to the caller that made the change, such as Rows.Add in AddTable3Row.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Table3RowChanging(Me, New Table3RowChangeEvent(CType(e.Row,Table3Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Forwards the deleted notification once the row has been marked Deleted. Field values of
        ''' that row can no longer be read through the current version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Table3RowDeleted(Me, New Table3RowChangeEvent(CType(e.Row,Table3Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before a Delete takes effect, with the same base-first order as the other event
        ''' overrides, so the row's values can still be read here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Table3RowDeleting(Me, New Table3RowChangeEvent(CType(e.Row,Table3Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection at once, rather than marking it Deleted as Delete
        ''' does. A table adapter therefore has no pending deletion to send for it. Passing a row
        ''' that is not in this table throws.
        ''' </summary>
        Public Sub RemoveTable3Row(ByVal row As Table3Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table3Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Called only through NewRowFromBuilder. The builder ties the row to its table, so after
        ''' MyBase.New the Table property is set and can be cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed owning table so that the property accessors can reach column
            ' objects such as IDColumn directly, without a lookup by name.
            Me.tableTable3 = CType(Me.Table,Table3DataTable)
        End Sub
        
        ''' <summary>
        ''' Typed access to the primary key. The column disallows DBNull and is auto-numbered, so a
        ''' row made through NewRow always has an ID to return.
        ''' </summary>
        Public Property ID() As Integer
            Get
                ' Reads the current value through the cached column. For a deleted row this throws
                ' DeletedRowInaccessibleException, not a cast error.
                Return CInt(Me(Me.tableTable3.IDColumn))
            End Get
            Set
                ' Assigning an ID that another row in the same table already holds throws
                ' ConstraintException, because ID is the unique primary key. Changing it also
                ' affects later FindByID lookups for both the old and the new value.
                Me(Me.tableTable3.IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
