''' <summary>
''' Print preview of 確認申請書（建築物）, opened by AppliForm01's HousingPrint: 第一面 from Table1,
''' 第二面 from Table2, 2-1 and 2-2, 第三面 from Table3, then for each building its 第四面 (Table4)
''' followed by the 第五面 of each of its floors (Table5), all for the housing SelectIndex.
''' PrintSwitch 0 shows the preview, 1 prints every page on CurrentPrinterName and closes.
''' </summary>
Partial Public Class PrintForm01
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents dsShinseikun As dsShinseikun
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents DataView2 As System.Data.DataView
    Friend WithEvents DataView2_1 As System.Data.DataView
    Friend WithEvents DataView2_2 As System.Data.DataView
    Friend WithEvents DataView3 As System.Data.DataView
    Friend WithEvents DataView4 As System.Data.DataView
    Friend WithEvents DataView5 As System.Data.DataView
    Friend WithEvents odaShinseikun1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun2_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun2_2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun5 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand

#End Region

    ' page: the page shown in the preview; num: the next page PrintPage draws. PageAttr(n, 0) is
    ' the 面 (1 to 5), (n, 1) the sheet of that 面 and, for 面 4 and 5, the building Number;
    ' (n, 2) the floor for 面 5.
    Dim page, pageMax, num, LayerNum, page2 As Integer
    Dim PageAttr(200, 2) As Integer
    Dim xmax, posx, posy As Single

End Class
