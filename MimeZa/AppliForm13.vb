' Declares part of a Windows Forms dialog built from data-entry controls (text boxes, a combo box,
' a list box, a month calendar, picture and buttons), help, tooltip and print components, and an
' OleDb data layer of two connections, five data adapters, twenty select/insert/update/delete
' commands, two typed datasets and two data views. The constructor sets up the controls, and
' Dispose releases the component container when the form is closed. Form-wide state is kept in
' three plain fields: a lock flag, a message buffer and a display-flag array.
Option Strict Off
Option Explicit On 

Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class AppliForm13
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' The base Form constructor runs first, then InitializeComponent. Code that touches the
    ''' WithEvents fields must come after that call, because reference fields stay Nothing until
    ''' they are assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to each object's events. Assigning a new object to one
    ''' of these fields moves those handlers to the new object and detaches them from the old one.
    ''' </summary>
    Friend WithEvents Label506 As System.Windows.Forms.Label
    Friend WithEvents Label505 As System.Windows.Forms.Label
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents Label504 As System.Windows.Forms.Label
    Friend WithEvents odaShinseikun18 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents DataView18 As System.Data.DataView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label511 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button102 As System.Windows.Forms.Button
    ''' <summary>
    ''' Two separate OleDbConnection fields are declared. An adapter's Fill opens its command's
    ''' connection when it is closed and closes it again afterwards, so connection state matters
    ''' only when it is opened by hand.
    ''' </summary>
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection
    Friend WithEvents odaShinsei4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label512 As System.Windows.Forms.Label
    Friend WithEvents ListBox1101 As System.Windows.Forms.ListBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label507 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The OleDb commands come in five numbered sets of select, insert, update and delete. Each
    ''' command can run only once its Connection property is set.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label001 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label508 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label509 As System.Windows.Forms.Label
    Friend WithEvents odaShinseikun1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label100idx As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label510 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents Label513 As System.Windows.Forms.Label
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents ComboBox111 As System.Windows.Forms.ComboBox
    Friend WithEvents Label514 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Each field has the same name as its typed dataset class. VB tells the type from the field by
    ''' context, so both declarations are legal.
    ''' </summary>
    Friend WithEvents dsShinsei As dsShinsei
    Friend WithEvents dsShinseikun As dsShinseikun
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' ContextMenu and MenuItem are the older Windows Forms menu classes, not ContextMenuStrip.
    ''' </summary>
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents odaShinsei As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox501 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents Label503 As System.Windows.Forms.Label
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents Label523 As System.Windows.Forms.Label
    Friend WithEvents Label502 As System.Windows.Forms.Label
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents Label501 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label516 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label515 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label522 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label517 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label518 As System.Windows.Forms.Label
    Friend WithEvents Label519 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label520 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label521 As System.Windows.Forms.Label
    'Windows フォーム デザイナで必要です。
    Dim LayerEnabled As Boolean '表層にあるすべてのコントロールのロック判定を表す
    ''' <summary>
    ''' A VB array bound is the upper index, so this holds seven strings at indices 0 to 6, each
    ''' Nothing at first.
    ''' </summary>
    Private Msg(6) As String '確認メッセージに表示する文字格納用
    ''' <summary>
    ''' Three integers at indices 0 to 2, all starting at 0.
    ''' </summary>
    Private DispFlag(2) As Integer '表示時に使用する

    'メモ：以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Private components As System.ComponentModel.IContainer

    '注: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True when the call comes from Dispose() and False when it comes from the
        ' finalizer. Managed objects are released only in the first case.
        If disposing Then
            ' The null check keeps Dispose from failing when no component was ever added to the
            ' container.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases, so the Form always releases its window handle and
        ' child controls even when the container is Nothing.
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
