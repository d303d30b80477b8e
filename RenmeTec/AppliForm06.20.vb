' Event handlers for part of a large data-entry form. They load and clear a site-plan image, fill
' groups of fields from rows of shared lookup tables, and keep site-area totals current. Most
' handlers serve many controls and branch on the sender's TabIndex, so a control's TabIndex, not
' its name, decides which branch runs. Picking an entry in a popup list box copies values into the
' target fields, hides the list and calls ClearDispFlag. Lookup values come from the dsShinsei
' dataset tables and database nulls become empty strings. Site-area edit boxes store their value
' into a cell of SiteArea when they lose focus, and that triggers recomputation of the displayed
' totals.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms

Partial Public Class AppliForm06
	Inherits System.Windows.Forms.Form
    '配置図ファイル
    Private Sub Button4002_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4002.Click


        ' Any error shows a message and moves on to the next statement, so the working directory
        ' is still restored after a failed load.
        On Error GoTo err_control
        ' The dialog is set up again on every press. The first filter entry groups the common
        ' image types Image.FromFile reads. The second entry allows any file; such a file may then
        ' fail to load and reach err_control.
        OpenFileDialog1.Title = "配置図ファイル指定"
        '各拡張子の指定
        OpenFileDialog1.Filter = _
          "全てのイメージファイル(*.bmp,*.gif,*.jpg,*.jpeg,*.png,*.ico,*.emf,*.wmf)|" & _
          "*.bmp;*.gif;*.jpg;*.jpeg;*.png;*.ico;*.emf;*.wmf|" & _
          "すべてのファイル (*.*)|*.*"

        'ダイアログ表示
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

            ' Cancelling returns before anything changes, so the picture, the label and the
            ' working directory are all left as they were.
            Exit Sub
        End If

        ' An empty FileName skips loading. The ChDir restore of CurrentDir sits inside this block,
        ' so it runs only when a name came back. The dialog can change the process's current
        ' directory, and the restore undoes that.
        If VB.Len(OpenFileDialog1.FileName) <> 0 Then
            Dim FilePath As String

            'フルパス名（ファイル名を含む）
            FilePath = OpenFileDialog1.FileName

            ' The path is shown only after the image loads. If the file is not a readable image,
            ' the label and the old picture both stay as they were.
            ' Image.FromFile keeps the file open until the image is disposed, here when it is
            ' replaced or by the delete button.
            Dim NewImage As Image = Image.FromFile(FilePath)
            If Not NewImage Is Nothing Then
                ' The previous image is disposed before it is replaced, so the file it holds open
                ' is released as soon as the new picture is shown.
                If Not PictureBox4002.Image Is Nothing Then PictureBox4002.Image.Dispose()
                PictureBox4002.Image = NewImage
                Me.Label4002.Text = FilePath
            End If
            'カレントディレクトリを元に戻しておきます。
            ChDir(CurrentDir)

        End If

        ' Exit here so that normal completion never falls into the handler and shows an empty
        ' message box.
        Exit Sub

err_control:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        ' Resume Next continues with the statement after the one that failed. When Image.FromFile
        ' raises, NewImage stays Nothing, so the Nothing test skips the swap and execution still
        ' reaches the directory restore.
        Resume Next

    End Sub

    '削除
    Private Sub Button4004_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4004.Click
        ' The label is cleared first. If no image is loaded, Dispose raises and control jumps to
        ' the empty handler, which ends the Sub quietly with the label already empty and Image
        ' already Nothing.
        On Error GoTo err_control
        Me.Label4002.Text = ""

        PictureBox4002.Image.Dispose()
        ' Image is set to Nothing after Dispose so the PictureBox no longer holds the disposed
        ' image it would otherwise try to paint.
        PictureBox4002.Image = Nothing

err_control:

    End Sub

    ''' <summary>
    ''' Writes the selected date into one of five year/month/day text box triples. Because only
    ''' MonthCalendar3301 raises this event, the calendar's own TabIndex picks the triple. The year
    ''' box gets sy - 1988, so choosing a day in 2005 writes 17 there; month and day are written as
    ''' plain numbers. The calendar is then hidden and focus moves to the next field. A TabIndex
    ''' outside the five cases changes nothing and leaves the calendar open.
    ''' </summary>
    Private Sub MixedControls_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar3301.DateSelected
        Dim sy As Integer
        Dim sm As Integer
        Dim sd As Integer
        Dim idx As Integer

        ' Only Start is read, so when a range is selected its first day is used.
        sy = CType(DirectCast(e, System.Windows.Forms.DateRangeEventArgs), DateRangeEventArgs).Start.Year
        sm = CType(DirectCast(e, System.Windows.Forms.DateRangeEventArgs), DateRangeEventArgs).Start.Month
        sd = CType(DirectCast(e, System.Windows.Forms.DateRangeEventArgs), DateRangeEventArgs).Start.Day
        ' tabindex is resolved by late binding on Object, which Option Strict Off permits.
        idx = sender.tabindex
        Select Case idx
            Case 3389
                Me.TextBox3090.Text = CStr(sy - 1988)
                Me.TextBox3091.Text = CStr(sm)
                Me.TextBox3092.Text = CStr(sd)
                Me.MonthCalendar3301.Visible = False
                Me.TextBox3093.Focus()
            Case 3392
                Me.TextBox3093.Text = CStr(sy - 1988)
                Me.TextBox3094.Text = CStr(sm)
                Me.TextBox3095.Text = CStr(sd)
                Me.MonthCalendar3301.Visible = False
                Me.ComboBox3096.Focus()
            Case 3396
                Me.TextBox3097.Text = CStr(sy - 1988)
                Me.TextBox3098.Text = CStr(sm)
                Me.TextBox3099.Text = CStr(sd)
                Me.MonthCalendar3301.Visible = False
                Me.TextBox3100.Focus()
            Case 3401
                Me.TextBox3102.Text = CStr(sy - 1988)
                Me.TextBox3103.Text = CStr(sm)
                Me.TextBox3104.Text = CStr(sd)
                Me.MonthCalendar3301.Visible = False
                Me.TextBox3105.Focus()
            Case 3406
                Me.TextBox3107.Text = CStr(sy - 1988)
                Me.TextBox3108.Text = CStr(sm)
                Me.TextBox3109.Text = CStr(sd)
                Me.MonthCalendar3301.Visible = False
                Me.TextBox3110.Focus()
        End Select

    End Sub


    ''' <summary>
    ''' Fills a group of fields from a table row when an entry is picked. ListBox2211 serves nine
    ''' groups (TabIndex 2211 to 2219) and ListBox2231 serves four (2231 to 2234), so the list's
    ''' TabIndex at that moment decides which group receives the row. ListBox3201 and ListBox3205
    ''' are shared the same way. The selected index is used directly as the row number. A sender
    ''' whose TabIndex matches no case does nothing.
    ''' </summary>
    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    ListBox2201.SelectedIndexChanged, ListBox2211.SelectedIndexChanged, ListBox2231.SelectedIndexChanged, ListBox2241.SelectedIndexChanged, _
    ComboBox2004.SelectedIndexChanged, ComboBox2007.SelectedIndexChanged, ComboBox2008.SelectedIndexChanged, ComboBox2011.SelectedIndexChanged, ComboBox2012.SelectedIndexChanged, _
    ComboBox2016.SelectedIndexChanged, ComboBox2019.SelectedIndexChanged, ComboBox2020.SelectedIndexChanged, ComboBox2023.SelectedIndexChanged, ComboBox2024.SelectedIndexChanged, _
    ComboBox2028.SelectedIndexChanged, ComboBox2090.SelectedIndexChanged, ComboBox2119.SelectedIndexChanged, ComboBox2120.SelectedIndexChanged, ComboBox2123.SelectedIndexChanged, _
    ComboBox2124.SelectedIndexChanged, ComboBox2128.SelectedIndexChanged, ComboBox2172.SelectedIndexChanged, ComboBox2176.SelectedIndexChanged, _
    ComboBox3001.SelectedIndexChanged, ComboBox3003.SelectedIndexChanged, ComboBox3026.SelectedIndexChanged, ComboBox3027.SelectedIndexChanged, ComboBox3028.SelectedIndexChanged, ComboBox3029.SelectedIndexChanged, _
    ComboBox3044.SelectedIndexChanged, ComboBox3081.SelectedIndexChanged, ComboBox3096.SelectedIndexChanged, ComboBox3101.SelectedIndexChanged, ComboBox3106.SelectedIndexChanged, _
    ListBox3201.SelectedIndexChanged, ListBox3203.SelectedIndexChanged, ListBox3204.SelectedIndexChanged, ListBox3205.SelectedIndexChanged
        Dim rn As Integer
        Dim idx As Integer
        ' Any statement that fails is skipped and the rest carry on. For example, when
        ' SelectedIndex is -1 each row lookup raises and its field keeps its old text, but hiding
        ' the list and ClearDispFlag still run.
        On Error GoTo err_control
        idx = sender.tabindex
        Select Case idx
            Case 2201 '登録者
                ' Columns are looked up by name. A missing column name raises, and the error trap
                ' skips only that one assignment.
                rn = Me.ListBox2201.SelectedIndex
                Me.Edit2001.Text = ReadCommonData1(rn, "Name")
                Me.TextBox2002.Text = ReadCommonData1(rn, "Kana")
                Me.Mask2003.Text = ReadCommonData1(rn, "Mail")
                Me.ComboBox2004.Text = ReadCommonData1(rn, "Address1")
                Me.TextBox2005.Text = ReadCommonData1(rn, "Address2")
                Me.ListBox2201.Visible = False
                ClearDispFlag()

            ' The design group and the eight structure groups (2212 to 2219) copy the same
            ' ShareTBL2 columns into different controls. The structure groups also take Books,
            ' which this group leaves out.
            Case 2211 '計画
                rn = Me.ListBox2211.SelectedIndex
                Me.ComboBox2007.Text = ReadCommonData2(rn, "Qualification")
                Me.ComboBox2008.Text = ReadCommonData2(rn, "RegistClass1")
                Me.TextBox2009.Text = ReadCommonData2(rn, "RegistNum1")
                Me.TextBox2010.Text = ReadCommonData2(rn, "Name")
                Me.ComboBox2011.Text = ReadCommonData2(rn, "Office")
                Me.ComboBox2012.Text = ReadCommonData2(rn, "RegistClass2")
                Me.TextBox2013.Text = ReadCommonData2(rn, "RegistNum2")
                Me.TextBox2014.Text = ReadCommonData2(rn, "OfficeName")
                Me.Mask2015.Text = ReadCommonData2(rn, "Mail")
                Me.ComboBox2016.Text = ReadCommonData2(rn, "Address1")
                Me.TextBox2017.Text = ReadCommonData2(rn, "Address2")
                Me.TextBox2018.Text = ReadCommonData2(rn, "Tel")
                Me.ListBox2211.Visible = False
                ClearDispFlag()

            Case 2212 '構造１
                rn = Me.ListBox2211.SelectedIndex
                Me.ComboBox2019.Text = ReadCommonData2(rn, "Qualification")
                Me.ComboBox2020.Text = ReadCommonData2(rn, "RegistClass1")
                Me.TextBox2021.Text = ReadCommonData2(rn, "RegistNum1")
                Me.TextBox2022.Text = ReadCommonData2(rn, "Name")
                Me.ComboBox2023.Text = ReadCommonData2(rn, "Office")
                Me.ComboBox2024.Text = ReadCommonData2(rn, "RegistClass2")
                Me.TextBox2025.Text = ReadCommonData2(rn, "RegistNum2")
                Me.TextBox2026.Text = ReadCommonData2(rn, "OfficeName")
                Me.Mask2027.Text = ReadCommonData2(rn, "Mail")
                Me.ComboBox2028.Text = ReadCommonData2(rn, "Address1")
                Me.TextBox2029.Text = ReadCommonData2(rn, "Address2")
                Me.TextBox2030.Text = ReadCommonData2(rn, "Tel")
                Me.TextBox2031.Text = ReadCommonData2(rn, "Books")
                Me.ListBox2211.Visible = False
                ClearDispFlag()

            Case 2213 '構造２

                rn = Me.ListBox2211.SelectedIndex
                Me.ComboBox2032.Text = ReadCommonData2(rn, "Qualification")
                Me.ComboBox2033.Text = ReadCommonData2(rn, "RegistClass1")
                Me.TextBox2034.Text = ReadCommonData2(rn, "RegistNum1")
                Me.TextBox2035.Text = ReadCommonData2(rn, "Name")
                Me.ComboBox2036.Text = ReadCommonData2(rn, "Office")
                Me.ComboBox2037.Text = ReadCommonData2(rn, "RegistClass2")
                Me.TextBox2038.Text = ReadCommonData2(rn, "RegistNum2")
                Me.TextBox2039.Text = ReadCommonData2(rn, "OfficeName")
                Me.Mask2040.Text = ReadCommonData2(rn, "Mail")
                Me.ComboBox2041.Text = ReadCommonData2(rn, "Address1")
                Me.TextBox2042.Text = ReadCommonData2(rn, "Address2")
                Me.TextBox2043.Text = ReadCommonData2(rn, "Tel")
                Me.TextBox2044.Text = ReadCommonData2(rn, "Books")
                Me.ListBox2211.Visible = False
                ClearDispFlag()

            Case 2214 '構造３

                rn = Me.ListBox2211.SelectedIndex
                Me.ComboBox2045.Text = ReadCommonData2(rn, "Qualification")
                Me.ComboBox2046.Text = ReadCommonData2(rn, "RegistClass1")
                Me.TextBox2047.Text = ReadCommonData2(rn, "RegistNum1")
                Me.TextBox2048.Text = ReadCommonData2(rn, "Name")
                Me.ComboBox2049.Text = ReadCommonData2(rn, "Office")
                Me.ComboBox2050.Text = ReadCommonData2(rn, "RegistClass2")
                Me.TextBox2051.Text = ReadCommonData2(rn, "RegistNum2")
                Me.TextBox2052.Text = ReadCommonData2(rn, "OfficeName")
                Me.Mask2053.Text = ReadCommonData2(rn, "Mail")
                Me.ComboBox2054.Text = ReadCommonData2(rn, "Address1")
                Me.TextBox2055.Text = ReadCommonData2(rn, "Address2")
                Me.TextBox2056.Text = ReadCommonData2(rn, "Tel")
                Me.TextBox2057.Text = ReadCommonData2(rn, "Books")
                Me.ListBox2211.Visible = False
                ClearDispFlag()

            Case 2215 '構造４

                rn = Me.ListBox2211.SelectedIndex
                Me.ComboBox2058.Text = ReadCommonData2(rn, "Qualification")
                Me.ComboBox2059.Text = ReadCommonData2(rn, "RegistClass1")
                Me.TextBox2060.Text = ReadCommonData2(rn, "RegistNum1")
                Me.TextBox2061.Text = ReadCommonData2(rn, "Name")
                Me.ComboBox2062.Text = ReadCommonData2(rn, "Office")
                Me.ComboBox2063.Text = ReadCommonData2(rn, "RegistClass2")
                Me.TextBox2064.Text = ReadCommonData2(rn, "RegistNum2")
                Me.TextBox2065.Text = ReadCommonData2(rn, "OfficeName")
                Me.Mask2066.Text = ReadCommonData2(rn, "Mail")
                Me.ComboBox2067.Text = ReadCommonData2(rn, "Address1")
                Me.TextBox2068.Text = ReadCommonData2(rn, "Address2")
                Me.TextBox2069.Text = ReadCommonData2(rn, "Tel")
                Me.TextBox2070.Text = ReadCommonData2(rn, "Books")
                Me.ListBox2211.Visible = False
                ClearDispFlag()


            ' The four staff groups read ShareTBL3 through the ListBox2231 selection and differ
            ' only in their target controls.
            Case 2231 '担当社員（１）
                rn = Me.ListBox2231.SelectedIndex
                Me.TextBox2087.Text = ReadCommonData3(rn, "Name")
                Me.TextBox2088.Text = ReadCommonData3(rn, "OfficeName")
                Me.Mask2089.Text = ReadCommonData3(rn, "Mail")
                Me.ComboBox2090.Text = ReadCommonData3(rn, "Address1")
                Me.TextBox2091.Text = ReadCommonData3(rn, "Address2")
                Me.TextBox2092.Text = ReadCommonData3(rn, "Tel")
                Me.TextBox2093.Text = ReadCommonData3(rn, "Num")
                Me.TextBox2094.Text = ReadCommonData3(rn, "Books")
                Me.ListBox2231.Visible = False
                ClearDispFlag()
            Case 2232 '担当社員（２）
                rn = Me.ListBox2231.SelectedIndex
                Me.TextBox2095.Text = ReadCommonData3(rn, "Name")
                Me.TextBox2096.Text = ReadCommonData3(rn, "OfficeName")
                Me.Mask2097.Text = ReadCommonData3(rn, "Mail")
                Me.ComboBox2098.Text = ReadCommonData3(rn, "Address1")
                Me.TextBox2099.Text = ReadCommonData3(rn, "Address2")
                Me.TextBox2100.Text = ReadCommonData3(rn, "Tel")
                Me.TextBox2101.Text = ReadCommonData3(rn, "Num")
                Me.TextBox2102.Text = ReadCommonData3(rn, "Books")
                Me.ListBox2231.Visible = False
                ClearDispFlag()
            Case 2233 '担当社員（３）
                rn = Me.ListBox2231.SelectedIndex
                Me.TextBox2103.Text = ReadCommonData3(rn, "Name")
                Me.TextBox2104.Text = ReadCommonData3(rn, "OfficeName")
                Me.Mask2105.Text = ReadCommonData3(rn, "Mail")
                Me.ComboBox2106.Text = ReadCommonData3(rn, "Address1")
                Me.TextBox2107.Text = ReadCommonData3(rn, "Address2")
                Me.TextBox2108.Text = ReadCommonData3(rn, "Tel")
                Me.TextBox2109.Text = ReadCommonData3(rn, "Num")
                Me.TextBox2110.Text = ReadCommonData3(rn, "Books")
                Me.ListBox2231.Visible = False
                ClearDispFlag()
            Case 2234 '担当社員（４）
                rn = Me.ListBox2231.SelectedIndex
                Me.TextBox2111.Text = ReadCommonData3(rn, "Name")
                Me.TextBox2112.Text = ReadCommonData3(rn, "OfficeName")
                Me.Mask2113.Text = ReadCommonData3(rn, "Mail")
                Me.ComboBox2114.Text = ReadCommonData3(rn, "Address1")
                Me.TextBox2115.Text = ReadCommonData3(rn, "Address2")
                Me.TextBox2116.Text = ReadCommonData3(rn, "Tel")
                Me.TextBox2117.Text = ReadCommonData3(rn, "Num")
                Me.TextBox2118.Text = ReadCommonData3(rn, "Books")
                Me.ListBox2231.Visible = False
                ClearDispFlag()

            ' This case is listed after 2231 to 2234. Select Case matches by value, so the order
            ' of the cases does not affect which branch runs.
            Case 2216 '構造５

                rn = Me.ListBox2211.SelectedIndex
                Me.ComboBox2119.Text = ReadCommonData2(rn, "Qualification")
                Me.ComboBox2120.Text = ReadCommonData2(rn, "RegistClass1")
                Me.TextBox2121.Text = ReadCommonData2(rn, "RegistNum1")
                Me.TextBox2122.Text = ReadCommonData2(rn, "Name")
                Me.ComboBox2123.Text = ReadCommonData2(rn, "Office")
                Me.ComboBox2124.Text = ReadCommonData2(rn, "RegistClass2")
                Me.TextBox2125.Text = ReadCommonData2(rn, "RegistNum2")
                Me.TextBox2126.Text = ReadCommonData2(rn, "OfficeName")
                Me.Mask2127.Text = ReadCommonData2(rn, "Mail")
                Me.ComboBox2128.Text = ReadCommonData2(rn, "Address1")
                Me.TextBox2129.Text = ReadCommonData2(rn, "Address2")
                Me.TextBox2130.Text = ReadCommonData2(rn, "Tel")
                Me.TextBox2131.Text = ReadCommonData2(rn, "Books")
                Me.ListBox2211.Visible = False
                ClearDispFlag()

            Case 2217 '構造６

                rn = Me.ListBox2211.SelectedIndex
                Me.ComboBox2132.Text = ReadCommonData2(rn, "Qualification")
                Me.ComboBox2133.Text = ReadCommonData2(rn, "RegistClass1")
                Me.TextBox2134.Text = ReadCommonData2(rn, "RegistNum1")
                Me.TextBox2135.Text = ReadCommonData2(rn, "Name")
                Me.ComboBox2136.Text = ReadCommonData2(rn, "Office")
                Me.ComboBox2137.Text = ReadCommonData2(rn, "RegistClass2")
                Me.TextBox2138.Text = ReadCommonData2(rn, "RegistNum2")
                Me.TextBox2139.Text = ReadCommonData2(rn, "OfficeName")
                Me.Mask2140.Text = ReadCommonData2(rn, "Mail")
                Me.ComboBox2141.Text = ReadCommonData2(rn, "Address1")
                Me.TextBox2142.Text = ReadCommonData2(rn, "Address2")
                Me.TextBox2143.Text = ReadCommonData2(rn, "Tel")
                Me.TextBox2144.Text = ReadCommonData2(rn, "Books")
                Me.ListBox2211.Visible = False
                ClearDispFlag()

            Case 2218 '構造７

                rn = Me.ListBox2211.SelectedIndex
                Me.ComboBox2145.Text = ReadCommonData2(rn, "Qualification")
                Me.ComboBox2146.Text = ReadCommonData2(rn, "RegistClass1")
                Me.TextBox2147.Text = ReadCommonData2(rn, "RegistNum1")
                Me.TextBox2148.Text = ReadCommonData2(rn, "Name")
                Me.ComboBox2149.Text = ReadCommonData2(rn, "Office")
                Me.ComboBox2150.Text = ReadCommonData2(rn, "RegistClass2")
                Me.TextBox2151.Text = ReadCommonData2(rn, "RegistNum2")
                Me.TextBox2152.Text = ReadCommonData2(rn, "OfficeName")
                Me.Mask2153.Text = ReadCommonData2(rn, "Mail")
                Me.ComboBox2154.Text = ReadCommonData2(rn, "Address1")
                Me.TextBox2155.Text = ReadCommonData2(rn, "Address2")
                Me.TextBox2156.Text = ReadCommonData2(rn, "Tel")
                Me.TextBox2157.Text = ReadCommonData2(rn, "Books")
                Me.ListBox2211.Visible = False
                ClearDispFlag()

            Case 2219 '構造８

                rn = Me.ListBox2211.SelectedIndex
                Me.ComboBox2158.Text = ReadCommonData2(rn, "Qualification")
                Me.ComboBox2159.Text = ReadCommonData2(rn, "RegistClass1")
                Me.TextBox2160.Text = ReadCommonData2(rn, "RegistNum1")
                Me.TextBox2161.Text = ReadCommonData2(rn, "Name")
                Me.ComboBox2162.Text = ReadCommonData2(rn, "Office")
                Me.ComboBox2163.Text = ReadCommonData2(rn, "RegistClass2")
                Me.TextBox2164.Text = ReadCommonData2(rn, "RegistNum2")
                Me.TextBox2165.Text = ReadCommonData2(rn, "OfficeName")
                Me.Mask2166.Text = ReadCommonData2(rn, "Mail")
                Me.ComboBox2167.Text = ReadCommonData2(rn, "Address1")
                Me.TextBox2168.Text = ReadCommonData2(rn, "Address2")
                Me.TextBox2169.Text = ReadCommonData2(rn, "Tel")
                Me.TextBox2170.Text = ReadCommonData2(rn, "Books")
                Me.ListBox2211.Visible = False
                ClearDispFlag()

            ' ShareTBL4 rows carry PermissionClass and a single RegistNum, unlike the two
            ' registration columns read from ShareTBL2.
            Case 2241 '上記の外の申請者（２）
                rn = Me.ListBox2241.SelectedIndex
                Me.TextBox2171.Text = ReadCommonData4(rn, "Name")
                Me.ComboBox2172.Text = ReadCommonData4(rn, "PermissionClass")
                Me.TextBox2173.Text = ReadCommonData4(rn, "RegistNum")
                Me.TextBox2174.Text = ReadCommonData4(rn, "OfficeName")
                Me.Mask2175.Text = ReadCommonData4(rn, "Mail")
                Me.ComboBox2176.Text = ReadCommonData4(rn, "Address1")
                Me.TextBox2177.Text = ReadCommonData4(rn, "Address2")
                Me.TextBox2178.Text = ReadCommonData4(rn, "Tel")
                Me.ListBox2241.Visible = False
                ClearDispFlag()


            ' Copies column 1 of row rn of YotoKubun01, using the combo's own index. Unlike the
            ' popup lists, nothing is hidden here and ClearDispFlag is not called.
            Case 3044
                rn = Me.ComboBox3044.SelectedIndex
                Me.TextBox3043.Text = YotoKubun01(rn, 1)
            ' Both site-location groups index the adrs1 and adrs2 arrays with the ListBox3201
            ' selection, so each array needs an entry for every list row. Otherwise the failing
            ' assignment is skipped.
            Case 3201 '敷地の位置１
                rn = Me.ListBox3201.SelectedIndex
                Me.ComboBox3001.Text = adrs1(rn)
                Me.TextBox3002.Text = adrs2(rn)
                Me.ListBox3201.Visible = False
                ClearDispFlag()
            Case 3202 '敷地の位置２
                rn = Me.ListBox3201.SelectedIndex
                Me.ComboBox3003.Text = adrs1(rn)
                Me.TextBox3004.Text = adrs2(rn)
                Me.ListBox3201.Visible = False
                ClearDispFlag()
            ' Copies the selected item's text rather than a table row, so no index lookup is
            ' involved.
            Case 3203 '用途区分

                Me.ComboBox3082.Text = Me.ListBox3203.Text
                Me.ListBox3203.Visible = False
                ClearDispFlag()
            Case 3204 '許可等

                ' ShareTBL6 is read inline instead of through a helper, with the same
                ' null-to-empty rule applied to both permission columns.
                rn = Me.ListBox3204.SelectedIndex

                If IsDBNull(Me.dsShinsei.ShareTBL6.Item(rn).Item("Permission")) Then
                    Me.TextBox3088.Text = ""
                Else
                    Me.TextBox3088.Text = CType(Me.dsShinsei.ShareTBL6.Item(rn).Item("Permission"), String)
                End If

                If IsDBNull(Me.dsShinsei.ShareTBL6.Item(rn).Item("Permission2")) Then
                    Me.TextBox3089.Text = ""
                Else
                    Me.TextBox3089.Text = CType(Me.dsShinsei.ShareTBL6.Item(rn).Item("Permission2"), String)
                End If

                Me.ListBox3204.Visible = False
                ClearDispFlag()

            ' The three address targets share ListBox3205 and take its selected text as is.
            Case 3205 '事務所の所在地
                Me.TextBox3100.Text = Me.ListBox3205.Text
                Me.ListBox3205.Visible = False
                ClearDispFlag()
            Case 3206 '工事施工者の所在地
                Me.TextBox3105.Text = Me.ListBox3205.Text
                Me.ListBox3205.Visible = False
                ClearDispFlag()
            Case 3207 '責任者の所在地
                Me.TextBox3110.Text = Me.ListBox3205.Text
                Me.ListBox3205.Visible = False
                ClearDispFlag()
            Case Else
        End Select

        ' Exit before err_control, because running Resume Next when no error is active would
        ' itself raise.
        Exit Sub

err_control:
        Resume Next

    End Sub

    ''' <summary>
    ''' Returns column itm of row rn in ShareTBL1 as a string, or an empty string when the cell is
    ''' DBNull. rn must be a valid row index. Any failure propagates to the caller, whose error trap
    ''' skips the assignment.
    ''' </summary>
    Private Function ReadCommonData1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(Me.dsShinsei.ShareTBL1.Item(rn).Item(itm)) Then
            ReadCommonData1 = ""

        Else
            ReadCommonData1 = CType(Me.dsShinsei.ShareTBL1.Item(rn).Item(itm), String)
        End If
    End Function
    ''' <summary>
    ''' Same null-to-empty rule for ShareTBL2, used by the design and structure groups.
    ''' </summary>
    Private Function ReadCommonData2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(Me.dsShinsei.ShareTBL2.Item(rn).Item(itm)) Then
            ReadCommonData2 = ""
        Else
            ReadCommonData2 = CType(Me.dsShinsei.ShareTBL2.Item(rn).Item(itm), String)
        End If
    End Function
    ''' <summary>
    ''' Same rule for ShareTBL3, used by the four staff groups.
    ''' </summary>
    Private Function ReadCommonData3(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(Me.dsShinsei.ShareTBL3.Item(rn).Item(itm)) Then
            ReadCommonData3 = ""
        Else
            ReadCommonData3 = CType(Me.dsShinsei.ShareTBL3.Item(rn).Item(itm), String)
        End If

    End Function
    ''' <summary>
    ''' Same rule for ShareTBL4, used by the other-applicant group.
    ''' </summary>
    Private Function ReadCommonData4(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(Me.dsShinsei.ShareTBL4.Item(rn).Item(itm)) Then
            ReadCommonData4 = ""
        Else
            ReadCommonData4 = CType(Me.dsShinsei.ShareTBL4.Item(rn).Item(itm), String)
        End If

    End Function

    ''' <summary>
    ''' Shared Click handler for the popup lists, many checkboxes and two panels, again branching on
    ''' TabIndex. List clicks hide the list. Checkbox clicks either mirror the checked state into a
    ''' label or pass a 1-based position within the box's group to a SetCheckBox routine.
    ''' </summary>
    Private Sub MixedControls_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    ListBox2201.Click, ListBox2231.Click, ListBox2241.Click, ListBox2211.Click, ListBox3201.Click, ListBox3203.Click, ListBox3204.Click, ListBox3205.Click, _
    CheckBox2001.Click, CheckBox2002.Click, CheckBox2003.Click, CheckBox2004.Click, _
    Panel10.Click, Panel20.Click, _
    CheckBox3006.Click, CheckBox3007.Click, CheckBox3008.Click, CheckBox3009.Click, CheckBox3010.Click, CheckBox3011.Click, _
    CheckBox3012.Click, CheckBox3013.Click, CheckBox3014.Click, CheckBox3045.Click, CheckBox3046.Click, CheckBox3047.Click, _
    CheckBox3048.Click, CheckBox3049.Click, CheckBox3050.Click, CheckBox3051.Click, CheckBox3083.Click, CheckBox3084.Click, _
    CheckBox3085.Click, CheckBox3086.Click, CheckBox3087.Click

        Dim idx As Integer
        idx = sender.TabIndex

        Dim bf As Integer

        Select Case idx

            Case 2501
                ' For a checkbox, Click is raised after Checked has toggled, so this reads the new
                ' state and stores "1" or "0" in LabelKozo1.
                If Me.CheckBox2001.Checked = True Then
                    bf = 1
                Else
                    bf = 0
                End If
                Me.LabelKozo1.Text = CStr(bf)

            Case 2502
                If Me.CheckBox2002.Checked = True Then
                    bf = 1
                Else
                    bf = 0
                End If
                Me.LabelKozo2.Text = CStr(bf)

            Case 2503
                If Me.CheckBox2003.Checked = True Then
                    bf = 1
                Else
                    bf = 0
                End If
                Me.LabelKozo3.Text = CStr(bf)

            Case 2504
                If Me.CheckBox2004.Checked = True Then
                    bf = 1
                Else
                    bf = 0
                End If
                Me.LabelKozo4.Text = CStr(bf)


            ' A click on the list hides it even when the already selected item is clicked. A click
            ' on a new item also changes the selection, and the SelectedIndexChanged handler fills
            ' the fields from it.
            Case 2201
                Me.ListBox2201.Visible = False
                ClearDispFlag()

            Case 2211, 2212, 2213, 2214, 2215, 2216, 2217, 2218, 2219
                Me.ListBox2211.Visible = False
                ClearDispFlag()

            Case 2231, 2232, 2233, 2234
                Me.ListBox2231.Visible = False
                ClearDispFlag()

            Case 2241
                Me.ListBox2241.Visible = False
                ClearDispFlag()


            ' The TabIndex becomes a 1-based position: 3005 gives 1 and 3010 gives 6. A box with
            ' TabIndex 3008 writes "4" to Label3005 and calls SetCheckBox21(4).
            Case 3005, 3006, 3007, 3008, 3009, 3010
                Me.Label3005.Text = CStr(idx - 3004)
                SetCheckBox21(idx - 3004)

            ' 3011 to 3014 map to positions 1 to 4 for Label3011 and SetCheckBox22.
            Case 3011, 3012, 3013, 3014
                Me.Label3011.Text = CStr(idx - 3010)
                SetCheckBox22(idx - 3010)

            ' Positions 1 to 7 go to SetCheckBox23 only; no label is updated for this group.
            Case 3045, 3046, 3047, 3048, 3049, 3050, 3051
                SetCheckBox23(idx - 3044)

            ' 3083 gives 1 and 3084 gives 2.
            Case 3083, 3084
                Me.Label3083.Text = CStr(idx - 3082)
                SetCheckBox24(idx - 3082)

            ' 3085 to 3087 give positions 1 to 3.
            Case 3085, 3086, 3087
                Me.Label3085.Text = CStr(idx - 3084)
                SetCheckBox25(idx - 3084)

            Case 3201, 3202
                Me.ListBox3201.Visible = False
                ClearDispFlag()
            Case 3203
                Me.ListBox3203.Visible = False
                ClearDispFlag()
            Case 3204
                Me.ListBox3204.Visible = False
                ClearDispFlag()
            Case 3205, 3206, 3207
                Me.ListBox3205.Visible = False
                ClearDispFlag()

            ' A sender with TabIndex 10000 closes every 2000-series popup list at once, so one
            ' click dismisses whichever list is open.
            Case 10000
                Me.ListBox2201.Visible = False
                Me.ListBox2211.Visible = False
                Me.ListBox2231.Visible = False
                Me.ListBox2241.Visible = False
                ClearDispFlag()


            ' TabIndex 20000 does the same for the 3000-series lists and also hides the calendar.
            Case 20000
                Me.ListBox3201.Visible = False
                Me.ListBox3203.Visible = False
                Me.ListBox3204.Visible = False
                Me.ListBox3205.Visible = False
                Me.MonthCalendar3301.Visible = False
                ClearDispFlag()
        End Select


    End Sub

    ''' <summary>
    ''' Any change in these date text boxes hides MonthCalendar3301, whether the user typed it or
    ''' the calendar handler wrote it.
    ''' </summary>
    Private Sub MixedControls_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox3090.TextChanged, TextBox3091.TextChanged, TextBox3092.TextChanged, TextBox3093.TextChanged, TextBox3094.TextChanged, _
    TextBox3095.TextChanged, TextBox3097.TextChanged, TextBox3098.TextChanged, TextBox3099.TextChanged, TextBox3102.TextChanged, _
    TextBox3103.TextChanged, TextBox3104.TextChanged, TextBox3107.TextChanged, TextBox3108.TextChanged, TextBox3109.TextChanged
        Me.MonthCalendar3301.Visible = False
    End Sub

    ''' <summary>
    ''' Leaving Number3018 stores its value and refreshes the displays that depend on it.
    ''' </summary>
    Private Sub Number3018_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Number3018.Leave
        Call Layer3SetSiteArea0101()
    End Sub

    ''' <summary>
    ''' Stores Number3018 into SiteArea(0, 0); an empty box counts as 0 and Value is not read. The
    ''' row-0 total is refreshed first, then the ratio and capacity displays. Layer3SetSiteArea0102
    ''' to 0104 do the same for columns 1 to 3 from Number3019 to Number3021.
    ''' </summary>
    Private Sub Layer3SetSiteArea0101()


        ' TextLength is reached through the GrapeCity EditBase cast. When text is present, Value
        ' is converted with CDbl.
        If CType(Me.Number3018, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            SiteArea(0, 0) = 0
        Else
            SiteArea(0, 0) = CDbl(Me.Number3018.Value)
        End If
        Call DispSiteAreaTotal01()
        DispConstAreaRatio()
        DispTotalAreaCapacity()

    End Sub


    Private Sub Number3019_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Number3019.Leave
        Call Layer3SetSiteArea0102()
    End Sub

    ''' <summary>
    ''' Column 1 of row 0, from Number3019, with the same empty-is-zero rule.
    ''' </summary>
    Private Sub Layer3SetSiteArea0102()


        If CType(Me.Number3019, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            SiteArea(0, 1) = 0
        Else
            SiteArea(0, 1) = CDbl(Me.Number3019.Value)
        End If
        Call DispSiteAreaTotal01()
        DispConstAreaRatio()
        DispTotalAreaCapacity()

    End Sub

    Private Sub Number3020_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Number3020.Leave
        Call Layer3SetSiteArea0103()
    End Sub

    ''' <summary>
    ''' Column 2 of row 0, from Number3020.
    ''' </summary>
    Private Sub Layer3SetSiteArea0103()


        If CType(Me.Number3020, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            SiteArea(0, 2) = 0
        Else
            SiteArea(0, 2) = CDbl(Me.Number3020.Value)
        End If
        DispSiteAreaTotal01()
        DispConstAreaRatio()
        DispTotalAreaCapacity()

    End Sub

    Private Sub Number3021_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Number3021.Leave
        Call Layer3SetSiteArea0104()
    End Sub

    ''' <summary>
    ''' Column 3 of row 0, from Number3021.
    ''' </summary>
    Private Sub Layer3SetSiteArea0104()


        If CType(Me.Number3021, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            SiteArea(0, 3) = 0
        Else
            SiteArea(0, 3) = CDbl(Me.Number3021.Value)
        End If
        DispSiteAreaTotal01()
        DispConstAreaRatio()
        DispTotalAreaCapacity()

    End Sub
    ''' <summary>
    ''' Sums row 0 of SiteArea, columns 0 to 3, and shows the rounded result in Number3038. For
    ''' example, 100.5, 20.25, 0 and 0 give 120.75 before rounding.
    ''' </summary>
    Private Sub DispSiteAreaTotal01()
        Dim i As Integer

        ' The total must be reset first because SiteAreaTotal1 is a field and still holds the
        ' previous sum.
        SiteAreaTotal1 = 0
        For i = 0 To 3
            SiteAreaTotal1 = SiteAreaTotal1 + SiteArea(0, i)
        Next i
        ' Adding 1e-9 before rounding makes halves round up. Math.Round otherwise rounds a
        ' midpoint to even, and float sums can land just below .5. Example: with NumberDigits(1) =
        ' 1 (two decimals), a total of 12.345 becomes 12.35 instead of 12.34.
        SiteAreaTotal1 = System.Math.Round(SiteAreaTotal1 + 0.000000001, NumberDigits(1) + 1)
        Me.Number3038.Value = SiteAreaTotal1



    End Sub


    Private Sub Number3022_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Number3022.Leave
        Call Layer3SetSiteArea0201()
    End Sub

    ''' <summary>
    ''' Stores Number3022 into SiteArea(1, 0) with the same empty-is-zero rule. Only
    ''' DispSiteAreaTotal02 runs afterwards; the ratio and capacity displays are not recalculated
    ''' here.
    ''' </summary>
    Private Sub Layer3SetSiteArea0201()


        If CType(Me.Number3022, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            SiteArea(1, 0) = 0
        Else
            SiteArea(1, 0) = CDbl(Me.Number3022.Value)
        End If
        DispSiteAreaTotal02()


    End Sub

    ''' <summary>
    ''' Leaving Number3023 runs Layer3SetSiteArea0202.
    ''' </summary>
    Private Sub Number3023_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Number3023.Leave
        Call Layer3SetSiteArea0202()
    End Sub

End Class
