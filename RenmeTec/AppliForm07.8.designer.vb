Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで必要です。 "
    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.DataView31 = New System.Data.DataView
        Me.dsShinseikun = New dsShinseikun
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.Button101 = New System.Windows.Forms.Button
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.ListBox1101 = New System.Windows.Forms.ListBox
        Me.ContextMenu2 = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.dsShinsei = New dsShinsei
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label100item = New System.Windows.Forms.Label
        Me.PictureBox103 = New System.Windows.Forms.PictureBox
        Me.CheckBox113 = New System.Windows.Forms.CheckBox
        Me.CheckBox112 = New System.Windows.Forms.CheckBox
        Me.CheckBox111 = New System.Windows.Forms.CheckBox
        Me.CheckBox110 = New System.Windows.Forms.CheckBox
        Me.CheckBox109 = New System.Windows.Forms.CheckBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.PictureBox102 = New System.Windows.Forms.PictureBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label100idx = New System.Windows.Forms.Label
        Me.Button103 = New System.Windows.Forms.Button
        Me.Button102 = New System.Windows.Forms.Button
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.PictureBox101 = New System.Windows.Forms.PictureBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.DataView1 = New System.Data.DataView
        Me.PrintDialog = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.DataView2 = New System.Data.DataView
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.Number323 = New GrapeCity.Win.Input.Number
        Me.DataView33 = New System.Data.DataView
        Me.Button314 = New System.Windows.Forms.Button
        Me.Button315 = New System.Windows.Forms.Button
        Me.Button313 = New System.Windows.Forms.Button
        Me.Button312 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button311 = New System.Windows.Forms.Button
        Me.Button310 = New System.Windows.Forms.Button
        Me.Button309 = New System.Windows.Forms.Button
        Me.Button308 = New System.Windows.Forms.Button
        Me.TextBox347 = New System.Windows.Forms.TextBox
        Me.TextBox346 = New System.Windows.Forms.TextBox
        Me.TextBox345 = New System.Windows.Forms.TextBox
        Me.TextBox344 = New System.Windows.Forms.TextBox
        Me.TextBox343 = New System.Windows.Forms.TextBox
        Me.TextBox342 = New System.Windows.Forms.TextBox
        Me.TextBox337 = New System.Windows.Forms.TextBox
        Me.TextBox336 = New System.Windows.Forms.TextBox
        Me.TextBox335 = New System.Windows.Forms.TextBox
        Me.TextBox334 = New System.Windows.Forms.TextBox
        Me.TextBox333 = New System.Windows.Forms.TextBox
        Me.TextBox332 = New System.Windows.Forms.TextBox
        Me.TextBox322 = New System.Windows.Forms.TextBox
        Me.TextBox321 = New System.Windows.Forms.TextBox
        Me.TextBox320 = New System.Windows.Forms.TextBox
        Me.TextBox318 = New System.Windows.Forms.TextBox
        Me.TextBox317 = New System.Windows.Forms.TextBox
        Me.TextBox316 = New System.Windows.Forms.TextBox
        Me.TextBox315 = New System.Windows.Forms.TextBox
        Me.TextBox314 = New System.Windows.Forms.TextBox
        Me.TextBox313 = New System.Windows.Forms.TextBox
        Me.TextBox311 = New System.Windows.Forms.TextBox
        Me.TextBox310 = New System.Windows.Forms.TextBox
        Me.TextBox309 = New System.Windows.Forms.TextBox
        Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar
        Me.ListBox1301 = New System.Windows.Forms.ListBox
        Me.ListBox1305 = New System.Windows.Forms.ListBox
        Me.TextBox331 = New System.Windows.Forms.TextBox
        Me.TextBox330 = New System.Windows.Forms.TextBox
        Me.TextBox341 = New System.Windows.Forms.TextBox
        Me.TextBox340 = New System.Windows.Forms.TextBox
        Me.TextBox327 = New System.Windows.Forms.TextBox
        Me.TextBox326 = New System.Windows.Forms.TextBox
        Me.TextBox350 = New System.Windows.Forms.TextBox
        Me.TextBox349 = New System.Windows.Forms.TextBox
        Me.TextBox348 = New System.Windows.Forms.TextBox
        Me.TextBox308 = New System.Windows.Forms.TextBox
        Me.TextBox307 = New System.Windows.Forms.TextBox
        Me.TextBox319 = New System.Windows.Forms.TextBox
        Me.TextBox304 = New System.Windows.Forms.TextBox
        Me.TextBox302 = New System.Windows.Forms.TextBox
        Me.Label301 = New System.Windows.Forms.Label
        Me.ComboBox329 = New System.Windows.Forms.ComboBox
        Me.ComboBox328 = New System.Windows.Forms.ComboBox
        Me.ComboBox312 = New System.Windows.Forms.ComboBox
        Me.Label300item = New System.Windows.Forms.Label
        Me.PictureBox313 = New System.Windows.Forms.PictureBox
        Me.Label385 = New System.Windows.Forms.Label
        Me.Label383 = New System.Windows.Forms.Label
        Me.Label384 = New System.Windows.Forms.Label
        Me.Label382 = New System.Windows.Forms.Label
        Me.Label381 = New System.Windows.Forms.Label
        Me.Label377 = New System.Windows.Forms.Label
        Me.Label380 = New System.Windows.Forms.Label
        Me.Label379 = New System.Windows.Forms.Label
        Me.Label378 = New System.Windows.Forms.Label
        Me.Label373 = New System.Windows.Forms.Label
        Me.Label376 = New System.Windows.Forms.Label
        Me.Label375 = New System.Windows.Forms.Label
        Me.Label374 = New System.Windows.Forms.Label
        Me.ComboBox339 = New System.Windows.Forms.ComboBox
        Me.ComboBox338 = New System.Windows.Forms.ComboBox
        Me.Label370 = New System.Windows.Forms.Label
        Me.Label369 = New System.Windows.Forms.Label
        Me.Label372 = New System.Windows.Forms.Label
        Me.Label371 = New System.Windows.Forms.Label
        Me.Label368 = New System.Windows.Forms.Label
        Me.Label367 = New System.Windows.Forms.Label
        Me.Label366 = New System.Windows.Forms.Label
        Me.Button307 = New System.Windows.Forms.Button
        Me.Button306 = New System.Windows.Forms.Button
        Me.Label356 = New System.Windows.Forms.Label
        Me.Label351 = New System.Windows.Forms.Label
        Me.Label354 = New System.Windows.Forms.Label
        Me.Label355 = New System.Windows.Forms.Label
        Me.Label350 = New System.Windows.Forms.Label
        Me.Label353 = New System.Windows.Forms.Label
        Me.Label349 = New System.Windows.Forms.Label
        Me.Label348 = New System.Windows.Forms.Label
        Me.Label362 = New System.Windows.Forms.Label
        Me.Label365 = New System.Windows.Forms.Label
        Me.Label364 = New System.Windows.Forms.Label
        Me.Label363 = New System.Windows.Forms.Label
        Me.Label358 = New System.Windows.Forms.Label
        Me.Label361 = New System.Windows.Forms.Label
        Me.Label360 = New System.Windows.Forms.Label
        Me.Label359 = New System.Windows.Forms.Label
        Me.ComboBox325 = New System.Windows.Forms.ComboBox
        Me.ComboBox324 = New System.Windows.Forms.ComboBox
        Me.Label345 = New System.Windows.Forms.Label
        Me.Label344 = New System.Windows.Forms.Label
        Me.Label352 = New System.Windows.Forms.Label
        Me.Label357 = New System.Windows.Forms.Label
        Me.Label346 = New System.Windows.Forms.Label
        Me.Label347 = New System.Windows.Forms.Label
        Me.Label343 = New System.Windows.Forms.Label
        Me.Label342 = New System.Windows.Forms.Label
        Me.Label341 = New System.Windows.Forms.Label
        Me.PictureBox309 = New System.Windows.Forms.PictureBox
        Me.Label340 = New System.Windows.Forms.Label
        Me.Label335 = New System.Windows.Forms.Label
        Me.Label338 = New System.Windows.Forms.Label
        Me.Label337 = New System.Windows.Forms.Label
        Me.Label336 = New System.Windows.Forms.Label
        Me.Label306 = New System.Windows.Forms.Label
        Me.Label339 = New System.Windows.Forms.Label
        Me.Label333 = New System.Windows.Forms.Label
        Me.Label334 = New System.Windows.Forms.Label
        Me.Label332 = New System.Windows.Forms.Label
        Me.PictureBox308 = New System.Windows.Forms.PictureBox
        Me.Label328 = New System.Windows.Forms.Label
        Me.Label323 = New System.Windows.Forms.Label
        Me.PictureBox306 = New System.Windows.Forms.PictureBox
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label315 = New System.Windows.Forms.Label
        Me.Label314 = New System.Windows.Forms.Label
        Me.Label317 = New System.Windows.Forms.Label
        Me.Label320 = New System.Windows.Forms.Label
        Me.Label319 = New System.Windows.Forms.Label
        Me.Label318 = New System.Windows.Forms.Label
        Me.Label316 = New System.Windows.Forms.Label
        Me.Label321 = New System.Windows.Forms.Label
        Me.Label313 = New System.Windows.Forms.Label
        Me.Label312 = New System.Windows.Forms.Label
        Me.Label310 = New System.Windows.Forms.Label
        Me.Label309 = New System.Windows.Forms.Label
        Me.ComboBox305 = New System.Windows.Forms.ComboBox
        Me.Label308 = New System.Windows.Forms.Label
        Me.Label300idx = New System.Windows.Forms.Label
        Me.ComboBox303 = New System.Windows.Forms.ComboBox
        Me.ComboBox301 = New System.Windows.Forms.ComboBox
        Me.Button305 = New System.Windows.Forms.Button
        Me.Button304 = New System.Windows.Forms.Button
        Me.Button303 = New System.Windows.Forms.Button
        Me.PictureBox312 = New System.Windows.Forms.PictureBox
        Me.Label331 = New System.Windows.Forms.Label
        Me.Label330 = New System.Windows.Forms.Label
        Me.Label329 = New System.Windows.Forms.Label
        Me.Label327 = New System.Windows.Forms.Label
        Me.PictureBox307 = New System.Windows.Forms.PictureBox
        Me.Label326 = New System.Windows.Forms.Label
        Me.Label325 = New System.Windows.Forms.Label
        Me.Label324 = New System.Windows.Forms.Label
        Me.Label322 = New System.Windows.Forms.Label
        Me.PictureBox311 = New System.Windows.Forms.PictureBox
        Me.PictureBox310 = New System.Windows.Forms.PictureBox
        Me.CheckBox367 = New System.Windows.Forms.CheckBox
        Me.CheckBox366 = New System.Windows.Forms.CheckBox
        Me.CheckBox365 = New System.Windows.Forms.CheckBox
        Me.CheckBox361 = New System.Windows.Forms.CheckBox
        Me.CheckBox364 = New System.Windows.Forms.CheckBox
        Me.CheckBox363 = New System.Windows.Forms.CheckBox
        Me.CheckBox362 = New System.Windows.Forms.CheckBox
        Me.Label311 = New System.Windows.Forms.Label
        Me.PictureBox304 = New System.Windows.Forms.PictureBox
        Me.PictureBox302 = New System.Windows.Forms.PictureBox
        Me.Button302 = New System.Windows.Forms.Button
        Me.PictureBox303 = New System.Windows.Forms.PictureBox
        Me.Label305 = New System.Windows.Forms.Label
        Me.Button301 = New System.Windows.Forms.Button
        Me.PictureBox301 = New System.Windows.Forms.PictureBox
        Me.Label307 = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.PictureBox305 = New System.Windows.Forms.PictureBox
        Me.DataView3 = New System.Data.DataView
        Me.Panel40 = New System.Windows.Forms.Panel
        Me.TextBox442 = New System.Windows.Forms.TextBox
        Me.DataView34_2 = New System.Data.DataView
        Me.TextBox441 = New System.Windows.Forms.TextBox
        Me.TextBox440 = New System.Windows.Forms.TextBox
        Me.TextBox439 = New System.Windows.Forms.TextBox
        Me.TextBox438 = New System.Windows.Forms.TextBox
        Me.TextBox437 = New System.Windows.Forms.TextBox
        Me.Label137 = New System.Windows.Forms.Label
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label460item = New System.Windows.Forms.Label
        Me.Label450item = New System.Windows.Forms.Label
        Me.DataView34_1 = New System.Data.DataView
        Me.Label400item = New System.Windows.Forms.Label
        Me.DataView34 = New System.Data.DataView
        Me.Label460idx = New System.Windows.Forms.Label
        Me.Label450idx = New System.Windows.Forms.Label
        Me.Label417 = New System.Windows.Forms.Label
        Me.Label416 = New System.Windows.Forms.Label
        Me.Label415 = New System.Windows.Forms.Label
        Me.Label414 = New System.Windows.Forms.Label
        Me.Label413 = New System.Windows.Forms.Label
        Me.Label412 = New System.Windows.Forms.Label
        Me.Label411 = New System.Windows.Forms.Label
        Me.Label410 = New System.Windows.Forms.Label
        Me.TextBox454 = New System.Windows.Forms.TextBox
        Me.TextBox453 = New System.Windows.Forms.TextBox
        Me.TextBox452 = New System.Windows.Forms.TextBox
        Me.TextBox451 = New System.Windows.Forms.TextBox
        Me.TextBox450 = New System.Windows.Forms.TextBox
        Me.TextBox448 = New System.Windows.Forms.TextBox
        Me.TextBox447 = New System.Windows.Forms.TextBox
        Me.TextBox446 = New System.Windows.Forms.TextBox
        Me.TextBox445 = New System.Windows.Forms.TextBox
        Me.TextBox444 = New System.Windows.Forms.TextBox
        Me.TextBox443 = New System.Windows.Forms.TextBox
        Me.TextBox436 = New System.Windows.Forms.TextBox
        Me.TextBox435 = New System.Windows.Forms.TextBox
        Me.TextBox434 = New System.Windows.Forms.TextBox
        Me.TextBox433 = New System.Windows.Forms.TextBox
        Me.TextBox432 = New System.Windows.Forms.TextBox
        Me.TextBox431 = New System.Windows.Forms.TextBox
        Me.TextBox430 = New System.Windows.Forms.TextBox
        Me.TextBox429 = New System.Windows.Forms.TextBox
        Me.TextBox428 = New System.Windows.Forms.TextBox
        Me.TextBox427 = New System.Windows.Forms.TextBox
        Me.TextBox426 = New System.Windows.Forms.TextBox
        Me.TextBox425 = New System.Windows.Forms.TextBox
        Me.TextBox424 = New System.Windows.Forms.TextBox
        Me.TextBox423 = New System.Windows.Forms.TextBox
        Me.TextBox422 = New System.Windows.Forms.TextBox
        Me.TextBox421 = New System.Windows.Forms.TextBox
        Me.TextBox420 = New System.Windows.Forms.TextBox
        Me.TextBox419 = New System.Windows.Forms.TextBox
        Me.TextBox418 = New System.Windows.Forms.TextBox
        Me.TextBox417 = New System.Windows.Forms.TextBox
        Me.TextBox416 = New System.Windows.Forms.TextBox
        Me.TextBox415 = New System.Windows.Forms.TextBox
        Me.TextBox414 = New System.Windows.Forms.TextBox
        Me.TextBox412 = New System.Windows.Forms.TextBox
        Me.TextBox411 = New System.Windows.Forms.TextBox
        Me.TextBox410 = New System.Windows.Forms.TextBox
        Me.TextBox409 = New System.Windows.Forms.TextBox
        Me.TextBox408 = New System.Windows.Forms.TextBox
        Me.TextBox406 = New System.Windows.Forms.TextBox
        Me.TextBox405 = New System.Windows.Forms.TextBox
        Me.TextBox404 = New System.Windows.Forms.TextBox
        Me.TextBox403 = New System.Windows.Forms.TextBox
        Me.TextBox402 = New System.Windows.Forms.TextBox
        Me.TextBox455 = New System.Windows.Forms.TextBox
        Me.TextBox449 = New System.Windows.Forms.TextBox
        Me.TextBox413 = New System.Windows.Forms.TextBox
        Me.TextBox407 = New System.Windows.Forms.TextBox
        Me.TextBox401 = New System.Windows.Forms.TextBox
        Me.Label401 = New System.Windows.Forms.Label
        Me.PictureBox411 = New System.Windows.Forms.PictureBox
        Me.Label408 = New System.Windows.Forms.Label
        Me.Label407 = New System.Windows.Forms.Label
        Me.Label406 = New System.Windows.Forms.Label
        Me.Label405 = New System.Windows.Forms.Label
        Me.Label404 = New System.Windows.Forms.Label
        Me.Label403 = New System.Windows.Forms.Label
        Me.Label409 = New System.Windows.Forms.Label
        Me.PictureBox413 = New System.Windows.Forms.PictureBox
        Me.PictureBox419 = New System.Windows.Forms.PictureBox
        Me.PictureBox418 = New System.Windows.Forms.PictureBox
        Me.PictureBox417 = New System.Windows.Forms.PictureBox
        Me.PictureBox416 = New System.Windows.Forms.PictureBox
        Me.PictureBox415 = New System.Windows.Forms.PictureBox
        Me.PictureBox414 = New System.Windows.Forms.PictureBox
        Me.PictureBox412 = New System.Windows.Forms.PictureBox
        Me.PictureBox410 = New System.Windows.Forms.PictureBox
        Me.PictureBox409 = New System.Windows.Forms.PictureBox
        Me.PictureBox408 = New System.Windows.Forms.PictureBox
        Me.PictureBox407 = New System.Windows.Forms.PictureBox
        Me.PictureBox406 = New System.Windows.Forms.PictureBox
        Me.PictureBox405 = New System.Windows.Forms.PictureBox
        Me.PictureBox404 = New System.Windows.Forms.PictureBox
        Me.PictureBox403 = New System.Windows.Forms.PictureBox
        Me.PictureBox402 = New System.Windows.Forms.PictureBox
        Me.Label400idx = New System.Windows.Forms.Label
        Me.PictureBox401 = New System.Windows.Forms.PictureBox
        Me.Label402 = New System.Windows.Forms.Label
        Me.odaShinsei = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand
        Me.ocnShinsei = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand8 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei3 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand10 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei4 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand11 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei8 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand15 = New System.Data.OleDb.OleDbCommand
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label001 = New System.Windows.Forms.Label
        Me.Button002 = New System.Windows.Forms.Button
        Me.TextBox001 = New System.Windows.Forms.TextBox
        Me.Button001 = New System.Windows.Forms.Button
        Me.odaShinsei10 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand17 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun31 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun32 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun33 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand16 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun34 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand12 = New System.Data.OleDb.OleDbCommand
        Me.ComboBox1000 = New System.Windows.Forms.ComboBox
        Me.dsMail = New dsMail
        Me.ocnMail = New System.Data.OleDb.OleDbConnection
        Me.odaMail = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand
        Me.DataView2_1 = New System.Data.DataView
        Me.DataView2_2 = New System.Data.DataView
        Me.odaShinseikun32_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand18 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun32_2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand19 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun34_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand13 = New System.Data.OleDb.OleDbCommand
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Label2000_2item = New System.Windows.Forms.Label
        Me.DataView32_2 = New System.Data.DataView
        Me.Label2000_1item = New System.Windows.Forms.Label
        Me.DataView32_1 = New System.Data.DataView
        Me.Label2000item = New System.Windows.Forms.Label
        Me.DataView32 = New System.Data.DataView
        Me.Label2000_2idx = New System.Windows.Forms.Label
        Me.Label2000_1idx = New System.Windows.Forms.Label
        Me.Label2000idx = New System.Windows.Forms.Label
        Me.TextBox2122 = New System.Windows.Forms.TextBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Mask2118 = New GrapeCity.Win.Input.Mask
        Me.TextBox2121 = New System.Windows.Forms.TextBox
        Me.TextBox2117 = New System.Windows.Forms.TextBox
        Me.TextBox2113 = New System.Windows.Forms.TextBox
        Me.ComboBox2115 = New System.Windows.Forms.ComboBox
        Me.ComboBox2111 = New System.Windows.Forms.ComboBox
        Me.ComboBox2114 = New System.Windows.Forms.ComboBox
        Me.ComboBox2110 = New System.Windows.Forms.ComboBox
        Me.ComboBox2119 = New System.Windows.Forms.ComboBox
        Me.TextBox2120 = New System.Windows.Forms.TextBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.TextBox2116 = New System.Windows.Forms.TextBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.TextBox2112 = New System.Windows.Forms.TextBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Button2314 = New System.Windows.Forms.Button
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.TextBox2109 = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Mask2105 = New GrapeCity.Win.Input.Mask
        Me.TextBox2108 = New System.Windows.Forms.TextBox
        Me.TextBox2104 = New System.Windows.Forms.TextBox
        Me.TextBox2100 = New System.Windows.Forms.TextBox
        Me.ComboBox2102 = New System.Windows.Forms.ComboBox
        Me.ComboBox2098 = New System.Windows.Forms.ComboBox
        Me.ComboBox2101 = New System.Windows.Forms.ComboBox
        Me.ComboBox2097 = New System.Windows.Forms.ComboBox
        Me.ComboBox2106 = New System.Windows.Forms.ComboBox
        Me.TextBox2107 = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.TextBox2103 = New System.Windows.Forms.TextBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.TextBox2099 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button2313 = New System.Windows.Forms.Button
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.TextBox2096 = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Mask2092 = New GrapeCity.Win.Input.Mask
        Me.TextBox2095 = New System.Windows.Forms.TextBox
        Me.TextBox2091 = New System.Windows.Forms.TextBox
        Me.TextBox2087 = New System.Windows.Forms.TextBox
        Me.ComboBox2089 = New System.Windows.Forms.ComboBox
        Me.ComboBox2085 = New System.Windows.Forms.ComboBox
        Me.ComboBox2088 = New System.Windows.Forms.ComboBox
        Me.ComboBox2084 = New System.Windows.Forms.ComboBox
        Me.ComboBox2093 = New System.Windows.Forms.ComboBox
        Me.TextBox2094 = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.TextBox2090 = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.TextBox2086 = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Button2312 = New System.Windows.Forms.Button
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.TextBox2083 = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Button2310 = New System.Windows.Forms.Button
        Me.Label71 = New System.Windows.Forms.Label
        Me.TextBox2154 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Mask2149 = New GrapeCity.Win.Input.Mask
        Me.TextBox2152 = New System.Windows.Forms.TextBox
        Me.ComboBox2150 = New System.Windows.Forms.ComboBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.TextBox2151 = New System.Windows.Forms.TextBox
        Me.TextBox2148 = New System.Windows.Forms.TextBox
        Me.TextBox2147 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.TextBox2153 = New System.Windows.Forms.TextBox
        Me.Button2309 = New System.Windows.Forms.Button
        Me.Label63 = New System.Windows.Forms.Label
        Me.TextBox2146 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Mask2141 = New GrapeCity.Win.Input.Mask
        Me.TextBox2144 = New System.Windows.Forms.TextBox
        Me.ComboBox2142 = New System.Windows.Forms.ComboBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.TextBox2143 = New System.Windows.Forms.TextBox
        Me.TextBox2140 = New System.Windows.Forms.TextBox
        Me.TextBox2139 = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.TextBox2145 = New System.Windows.Forms.TextBox
        Me.Button2308 = New System.Windows.Forms.Button
        Me.Label55 = New System.Windows.Forms.Label
        Me.TextBox2138 = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Mask2133 = New GrapeCity.Win.Input.Mask
        Me.TextBox2136 = New System.Windows.Forms.TextBox
        Me.ComboBox2134 = New System.Windows.Forms.ComboBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.TextBox2135 = New System.Windows.Forms.TextBox
        Me.TextBox2132 = New System.Windows.Forms.TextBox
        Me.TextBox2131 = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.TextBox2137 = New System.Windows.Forms.TextBox
        Me.Button2307 = New System.Windows.Forms.Button
        Me.Button2306 = New System.Windows.Forms.Button
        Me.Button2305 = New System.Windows.Forms.Button
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Button2304 = New System.Windows.Forms.Button
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox2130 = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Mask2066 = New GrapeCity.Win.Input.Mask
        Me.TextBox2068 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox2064 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox2061 = New System.Windows.Forms.TextBox
        Me.TextBox2060 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox2065 = New System.Windows.Forms.TextBox
        Me.ComboBox2063 = New System.Windows.Forms.ComboBox
        Me.ComboBox2059 = New System.Windows.Forms.ComboBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.ComboBox2062 = New System.Windows.Forms.ComboBox
        Me.TextBox2070 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.ComboBox2058 = New System.Windows.Forms.ComboBox
        Me.TextBox2069 = New System.Windows.Forms.TextBox
        Me.ComboBox2067 = New System.Windows.Forms.ComboBox
        Me.Mask2053 = New GrapeCity.Win.Input.Mask
        Me.TextBox2055 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox2051 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox2048 = New System.Windows.Forms.TextBox
        Me.TextBox2047 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox2052 = New System.Windows.Forms.TextBox
        Me.ComboBox2050 = New System.Windows.Forms.ComboBox
        Me.ComboBox2046 = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.ComboBox2049 = New System.Windows.Forms.ComboBox
        Me.TextBox2057 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.ComboBox2045 = New System.Windows.Forms.ComboBox
        Me.TextBox2056 = New System.Windows.Forms.TextBox
        Me.ComboBox2054 = New System.Windows.Forms.ComboBox
        Me.Mask2040 = New GrapeCity.Win.Input.Mask
        Me.TextBox2031 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Mask2159 = New GrapeCity.Win.Input.Mask
        Me.Mask2079 = New GrapeCity.Win.Input.Mask
        Me.Mask2125 = New GrapeCity.Win.Input.Mask
        Me.Mask2027 = New GrapeCity.Win.Input.Mask
        Me.Mask2015 = New GrapeCity.Win.Input.Mask
        Me.Mask2003 = New GrapeCity.Win.Input.Mask
        Me.Edit2001 = New GrapeCity.Win.Input.Edit
        Me.ListBox2231 = New System.Windows.Forms.ListBox
        Me.ListBox2241 = New System.Windows.Forms.ListBox
        Me.ListBox2211 = New System.Windows.Forms.ListBox
        Me.ListBox2201 = New System.Windows.Forms.ListBox
        Me.Button2316 = New System.Windows.Forms.Button
        Me.TextBox2162 = New System.Windows.Forms.TextBox
        Me.TextBox2158 = New System.Windows.Forms.TextBox
        Me.TextBox2082 = New System.Windows.Forms.TextBox
        Me.TextBox2078 = New System.Windows.Forms.TextBox
        Me.TextBox2074 = New System.Windows.Forms.TextBox
        Me.TextBox2128 = New System.Windows.Forms.TextBox
        Me.TextBox2030 = New System.Windows.Forms.TextBox
        Me.TextBox2026 = New System.Windows.Forms.TextBox
        Me.TextBox2022 = New System.Windows.Forms.TextBox
        Me.TextBox2018 = New System.Windows.Forms.TextBox
        Me.TextBox2014 = New System.Windows.Forms.TextBox
        Me.TextBox2010 = New System.Windows.Forms.TextBox
        Me.TextBox2006 = New System.Windows.Forms.TextBox
        Me.ComboBox2156 = New System.Windows.Forms.ComboBox
        Me.ComboBox2076 = New System.Windows.Forms.ComboBox
        Me.ComboBox2024 = New System.Windows.Forms.ComboBox
        Me.ComboBox2012 = New System.Windows.Forms.ComboBox
        Me.ComboBox2072 = New System.Windows.Forms.ComboBox
        Me.ComboBox2020 = New System.Windows.Forms.ComboBox
        Me.ComboBox2008 = New System.Windows.Forms.ComboBox
        Me.ComboBox2075 = New System.Windows.Forms.ComboBox
        Me.ComboBox2023 = New System.Windows.Forms.ComboBox
        Me.ComboBox2011 = New System.Windows.Forms.ComboBox
        Me.ComboBox2071 = New System.Windows.Forms.ComboBox
        Me.ComboBox2019 = New System.Windows.Forms.ComboBox
        Me.ComboBox2007 = New System.Windows.Forms.ComboBox
        Me.ComboBox2160 = New System.Windows.Forms.ComboBox
        Me.ComboBox2080 = New System.Windows.Forms.ComboBox
        Me.ComboBox2126 = New System.Windows.Forms.ComboBox
        Me.ComboBox2028 = New System.Windows.Forms.ComboBox
        Me.ComboBox2016 = New System.Windows.Forms.ComboBox
        Me.ComboBox2004 = New System.Windows.Forms.ComboBox
        Me.PictureBox208 = New System.Windows.Forms.PictureBox
        Me.TextBox2163 = New System.Windows.Forms.TextBox
        Me.Label269 = New System.Windows.Forms.Label
        Me.Label264 = New System.Windows.Forms.Label
        Me.TextBox2161 = New System.Windows.Forms.TextBox
        Me.Label265 = New System.Windows.Forms.Label
        Me.TextBox2157 = New System.Windows.Forms.TextBox
        Me.Label263 = New System.Windows.Forms.Label
        Me.TextBox2155 = New System.Windows.Forms.TextBox
        Me.Button2315 = New System.Windows.Forms.Button
        Me.PictureBox207 = New System.Windows.Forms.PictureBox
        Me.Label262 = New System.Windows.Forms.Label
        Me.Label268 = New System.Windows.Forms.Label
        Me.Label267 = New System.Windows.Forms.Label
        Me.Label266 = New System.Windows.Forms.Label
        Me.Label261 = New System.Windows.Forms.Label
        Me.Label260 = New System.Windows.Forms.Label
        Me.TextBox2081 = New System.Windows.Forms.TextBox
        Me.Label256 = New System.Windows.Forms.Label
        Me.TextBox2077 = New System.Windows.Forms.TextBox
        Me.Label254 = New System.Windows.Forms.Label
        Me.Label253 = New System.Windows.Forms.Label
        Me.Label250 = New System.Windows.Forms.Label
        Me.TextBox2073 = New System.Windows.Forms.TextBox
        Me.Label248 = New System.Windows.Forms.Label
        Me.Label247 = New System.Windows.Forms.Label
        Me.Button2311 = New System.Windows.Forms.Button
        Me.PictureBox206 = New System.Windows.Forms.PictureBox
        Me.Label252 = New System.Windows.Forms.Label
        Me.Label259 = New System.Windows.Forms.Label
        Me.Label258 = New System.Windows.Forms.Label
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label245 = New System.Windows.Forms.Label
        Me.PictureBox205 = New System.Windows.Forms.PictureBox
        Me.TextBox2127 = New System.Windows.Forms.TextBox
        Me.TextBox2124 = New System.Windows.Forms.TextBox
        Me.TextBox2123 = New System.Windows.Forms.TextBox
        Me.Label244 = New System.Windows.Forms.Label
        Me.Label243 = New System.Windows.Forms.Label
        Me.Label242 = New System.Windows.Forms.Label
        Me.Label241 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.TextBox2029 = New System.Windows.Forms.TextBox
        Me.Label235 = New System.Windows.Forms.Label
        Me.TextBox2025 = New System.Windows.Forms.TextBox
        Me.Label233 = New System.Windows.Forms.Label
        Me.Label232 = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.TextBox2021 = New System.Windows.Forms.TextBox
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label226 = New System.Windows.Forms.Label
        Me.Button2303 = New System.Windows.Forms.Button
        Me.PictureBox204 = New System.Windows.Forms.PictureBox
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label238 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.Label236 = New System.Windows.Forms.Label
        Me.Label230 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.Label224 = New System.Windows.Forms.Label
        Me.TextBox2017 = New System.Windows.Forms.TextBox
        Me.Label220 = New System.Windows.Forms.Label
        Me.TextBox2013 = New System.Windows.Forms.TextBox
        Me.Label218 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label214 = New System.Windows.Forms.Label
        Me.TextBox2009 = New System.Windows.Forms.TextBox
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.Button2302 = New System.Windows.Forms.Button
        Me.PictureBox203 = New System.Windows.Forms.PictureBox
        Me.Label216 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.Label222 = New System.Windows.Forms.Label
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.PictureBox202 = New System.Windows.Forms.PictureBox
        Me.TextBox2005 = New System.Windows.Forms.TextBox
        Me.TextBox2002 = New System.Windows.Forms.TextBox
        Me.Button2301 = New System.Windows.Forms.Button
        Me.Label208 = New System.Windows.Forms.Label
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label204 = New System.Windows.Forms.Label
        Me.PictureBox201 = New System.Windows.Forms.PictureBox
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label1201 = New System.Windows.Forms.Label
        Me.Mask1 = New GrapeCity.Win.Input.Mask
        Me.TextBox2042 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox2038 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox2035 = New System.Windows.Forms.TextBox
        Me.TextBox2034 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox2039 = New System.Windows.Forms.TextBox
        Me.ComboBox2037 = New System.Windows.Forms.ComboBox
        Me.ComboBox2033 = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.ComboBox2036 = New System.Windows.Forms.ComboBox
        Me.TextBox2044 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.ComboBox2032 = New System.Windows.Forms.ComboBox
        Me.TextBox2043 = New System.Windows.Forms.TextBox
        Me.ComboBox2041 = New System.Windows.Forms.ComboBox
        Me.Mask2 = New GrapeCity.Win.Input.Mask
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox2129 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.odaShinseikun34_2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand14 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun3 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand9 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun2_2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand20 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun2_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel10.SuspendLayout()
        CType(Me.DataView31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinsei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel30.SuspendLayout()
        CType(Me.Number323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel40.SuspendLayout()
        CType(Me.DataView34_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView34_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel0.SuspendLayout()
        CType(Me.dsMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.DataView32_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView32_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2092, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2066, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2053, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2040, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2079, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2027, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2015, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2003, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit2001, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "Kenshin.chm"
        '
        'Panel10
        '
        Me.Panel10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel10.AutoScroll = True
        Me.Panel10.AutoScrollMinSize = New System.Drawing.Size(0, 532)
        Me.Panel10.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.TextBox106)
        Me.Panel10.Controls.Add(Me.TextBox108)
        Me.Panel10.Controls.Add(Me.Button101)
        Me.Panel10.Controls.Add(Me.TextBox104)
        Me.Panel10.Controls.Add(Me.TextBox103)
        Me.Panel10.Controls.Add(Me.TextBox102)
        Me.Panel10.Controls.Add(Me.MonthCalendar1)
        Me.Panel10.Controls.Add(Me.ListBox1101)
        Me.Panel10.Controls.Add(Me.TextBox107)
        Me.Panel10.Controls.Add(Me.TextBox105)
        Me.Panel10.Controls.Add(Me.TextBox101)
        Me.Panel10.Controls.Add(Me.Label102)
        Me.Panel10.Controls.Add(Me.Label101)
        Me.Panel10.Controls.Add(Me.Label117)
        Me.Panel10.Controls.Add(Me.Label100item)
        Me.Panel10.Controls.Add(Me.PictureBox103)
        Me.Panel10.Controls.Add(Me.CheckBox113)
        Me.Panel10.Controls.Add(Me.CheckBox112)
        Me.Panel10.Controls.Add(Me.CheckBox111)
        Me.Panel10.Controls.Add(Me.CheckBox110)
        Me.Panel10.Controls.Add(Me.CheckBox109)
        Me.Panel10.Controls.Add(Me.Label115)
        Me.Panel10.Controls.Add(Me.PictureBox102)
        Me.Panel10.Controls.Add(Me.Label112)
        Me.Panel10.Controls.Add(Me.Label109)
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
        Call Me.InitializeComponentPart8()
        Call Me.InitializeComponentPart9()
        Call Me.InitializeComponentPart10()
        Call Me.InitializeComponentPart11()
        Call Me.InitializeComponentPart12()
        Call Me.InitializeComponentPart13()
        Call Me.InitializeComponentPart14()
        Call Me.InitializeComponentPart15()
        Call Me.InitializeComponentPart16()
        Call Me.InitializeComponentPart17()
        Call Me.InitializeComponentPart18()
        Call Me.InitializeComponentPart19()
        Call Me.InitializeComponentPart20()
        Call Me.InitializeComponentPart21()
        Call Me.InitializeComponentPart22()
        Call Me.InitializeComponentPart23()
        Call Me.InitializeComponentPart24()
        Call Me.InitializeComponentPart25()
        Call Me.InitializeComponentPart26()
        Call Me.InitializeComponentPart27()
        Call Me.InitializeComponentPart28()
        Call Me.InitializeComponentPart29()
        Call Me.InitializeComponentPart30()
        Call Me.InitializeComponentPart31()
        Call Me.InitializeComponentPart32()
        Call Me.InitializeComponentPart33()
    End Sub

#End Region


End Class
