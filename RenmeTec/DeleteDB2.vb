' Declares the data-access components that a Windows Forms window holds as fields: one OLE DB
' connection, a large set of OLE DB data adapters, numbered groups of select, insert, update and
' delete commands, and one typed dataset. Each field is Friend and WithEvents, so code in the same
' assembly can reach it, and methods with a Handles clause on a field run when that object raises
' an event. Reassigning a WithEvents field moves those handlers to the new object.
Partial Public Class DeleteDB2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The commands come in numbered groups, such as 12 here with delete, update, insert and
    ''' select. This matches the four command properties an OleDbDataAdapter uses: select on Fill,
    ''' and insert, update or delete on Update as each row's state decides.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand12 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Adapters are named by number, some with _1 or _2 suffixes. No adapter here has a command
    ''' assigned, and the numbers on adapters do not line up one-to-one with the command group
    ''' numbers, so check the actual assignments before changing a command.
    ''' </summary>
    Friend WithEvents odaShinseikun61 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun62 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun55 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun56 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun54 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun53 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun52 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun16 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun51 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun27 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun17 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun18 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinseikun28 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun26 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun29 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' The single connection is the likely shared target for the commands. An adapter opens a
    ''' closed connection for Fill or Update and closes it again, but leaves an already open
    ''' connection open.
    ''' </summary>
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents odaShinseikun44_2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun44_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun44 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun43 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun42_2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun42_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun42 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun41 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDeleteCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Fill loads rows into tables of this typed dataset. Update writes back only the rows whose
    ''' RowState shows a change.
    ''' </summary>
    Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
    ''' <summary>
    ''' Group 14 has only insert and select commands. An adapter given this pair can add new rows
    ''' but cannot write modified or deleted rows back.
    ''' </summary>
    Friend WithEvents OleDbInsertCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand10 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' An IContainer disposes every component added to it when it is itself disposed, so components
    ''' placed here share one lifetime.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
End Class
