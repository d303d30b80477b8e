Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table62Row
        Inherits Global.System.Data.DataRow
        
        Public Sub SetNoteNull()
            Me(Me.tableTable62.NoteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class Table62RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table62Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table62Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table62Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub Table0RowChangeEventHandler(ByVal sender As Object, ByVal e As Table0RowChangeEvent)
    
    Public Delegate Sub Table12RowChangeEventHandler(ByVal sender As Object, ByVal e As Table12RowChangeEvent)
    
    Public Delegate Sub Table14RowChangeEventHandler(ByVal sender As Object, ByVal e As Table14RowChangeEvent)
    
    Public Delegate Sub Table16RowChangeEventHandler(ByVal sender As Object, ByVal e As Table16RowChangeEvent)
    
    Public Delegate Sub Table17RowChangeEventHandler(ByVal sender As Object, ByVal e As Table17RowChangeEvent)
    
    Public Delegate Sub Table18RowChangeEventHandler(ByVal sender As Object, ByVal e As Table18RowChangeEvent)
    
    Public Delegate Sub Table19RowChangeEventHandler(ByVal sender As Object, ByVal e As Table19RowChangeEvent)
    
    Public Delegate Sub Table1RowChangeEventHandler(ByVal sender As Object, ByVal e As Table1RowChangeEvent)
    
    Public Delegate Sub Table20RowChangeEventHandler(ByVal sender As Object, ByVal e As Table20RowChangeEvent)
    
    Public Delegate Sub Table23RowChangeEventHandler(ByVal sender As Object, ByVal e As Table23RowChangeEvent)
    
    Public Delegate Sub Table26RowChangeEventHandler(ByVal sender As Object, ByVal e As Table26RowChangeEvent)
    
    Public Delegate Sub Table27RowChangeEventHandler(ByVal sender As Object, ByVal e As Table27RowChangeEvent)
    
    Public Delegate Sub Table28RowChangeEventHandler(ByVal sender As Object, ByVal e As Table28RowChangeEvent)
    
    Public Delegate Sub Table29RowChangeEventHandler(ByVal sender As Object, ByVal e As Table29RowChangeEvent)
    
    Public Delegate Sub Table2RowChangeEventHandler(ByVal sender As Object, ByVal e As Table2RowChangeEvent)
    
    Public Delegate Sub Table3RowChangeEventHandler(ByVal sender As Object, ByVal e As Table3RowChangeEvent)
    
    Public Delegate Sub Table4RowChangeEventHandler(ByVal sender As Object, ByVal e As Table4RowChangeEvent)
    
    Public Delegate Sub Table51RowChangeEventHandler(ByVal sender As Object, ByVal e As Table51RowChangeEvent)
    
    Public Delegate Sub Table52RowChangeEventHandler(ByVal sender As Object, ByVal e As Table52RowChangeEvent)
    
    Public Delegate Sub Table53RowChangeEventHandler(ByVal sender As Object, ByVal e As Table53RowChangeEvent)
    
    Public Delegate Sub Table54RowChangeEventHandler(ByVal sender As Object, ByVal e As Table54RowChangeEvent)
    
    Public Delegate Sub Table55RowChangeEventHandler(ByVal sender As Object, ByVal e As Table55RowChangeEvent)
    
    Public Delegate Sub Table56RowChangeEventHandler(ByVal sender As Object, ByVal e As Table56RowChangeEvent)
    
    Public Delegate Sub Table5RowChangeEventHandler(ByVal sender As Object, ByVal e As Table5RowChangeEvent)
    
    Public Delegate Sub Table61RowChangeEventHandler(ByVal sender As Object, ByVal e As Table61RowChangeEvent)
    
    Public Delegate Sub Table62RowChangeEventHandler(ByVal sender As Object, ByVal e As Table62RowChangeEvent)
    
    Public Delegate Sub Table65RowChangeEventHandler(ByVal sender As Object, ByVal e As Table65RowChangeEvent)
    
    Public Delegate Sub Table67RowChangeEventHandler(ByVal sender As Object, ByVal e As Table67RowChangeEvent)
    
    Public Delegate Sub Table71RowChangeEventHandler(ByVal sender As Object, ByVal e As Table71RowChangeEvent)
    
    Public Delegate Sub Table72RowChangeEventHandler(ByVal sender As Object, ByVal e As Table72RowChangeEvent)
    
    Public Delegate Sub Table73RowChangeEventHandler(ByVal sender As Object, ByVal e As Table73RowChangeEvent)
    
    Public Delegate Sub Table74RowChangeEventHandler(ByVal sender As Object, ByVal e As Table74RowChangeEvent)
    
    Public Delegate Sub Table75RowChangeEventHandler(ByVal sender As Object, ByVal e As Table75RowChangeEvent)
    
    Public Delegate Sub Table76RowChangeEventHandler(ByVal sender As Object, ByVal e As Table76RowChangeEvent)
    
    Public Delegate Sub Table77RowChangeEventHandler(ByVal sender As Object, ByVal e As Table77RowChangeEvent)
    
    Public Delegate Sub Table81RowChangeEventHandler(ByVal sender As Object, ByVal e As Table81RowChangeEvent)
    
    Public Delegate Sub Table82RowChangeEventHandler(ByVal sender As Object, ByVal e As Table82RowChangeEvent)
    
    Public Delegate Sub Table83RowChangeEventHandler(ByVal sender As Object, ByVal e As Table83RowChangeEvent)
    
    Public Delegate Sub Table90RowChangeEventHandler(ByVal sender As Object, ByVal e As Table90RowChangeEvent)
    
    Public Delegate Sub _Table12_1RowChangeEventHandler(ByVal sender As Object, ByVal e As _Table12_1RowChangeEvent)
    
    Public Delegate Sub _Table14_1RowChangeEventHandler(ByVal sender As Object, ByVal e As _Table14_1RowChangeEvent)
    
    Public Delegate Sub _Table2_1RowChangeEventHandler(ByVal sender As Object, ByVal e As _Table2_1RowChangeEvent)
    
    Public Delegate Sub _Table2_2RowChangeEventHandler(ByVal sender As Object, ByVal e As _Table2_2RowChangeEvent)
    
    Public Delegate Sub _Table65_1RowChangeEventHandler(ByVal sender As Object, ByVal e As _Table65_1RowChangeEvent)
    
    Public Delegate Sub _Table67_1RowChangeEventHandler(ByVal sender As Object, ByVal e As _Table67_1RowChangeEvent)
    
    Public Delegate Sub _Table73_1RowChangeEventHandler(ByVal sender As Object, ByVal e As _Table73_1RowChangeEvent)
    
    Public Delegate Sub _Table82_1RowChangeEventHandler(ByVal sender As Object, ByVal e As _Table82_1RowChangeEvent)
    
End Class
