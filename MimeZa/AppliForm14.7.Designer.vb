Partial Class AppliForm14
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.TextBox111 = New System.Windows.Forms.TextBox
        Me.DataView71 = New System.Data.DataView
        Me.dsShinseikun = New MimeZa.dsShinseikun
        Me.Mask126 = New GrapeCity.Win.Input.Mask
        Me.Mask114 = New GrapeCity.Win.Input.Mask
        Me.Edit112 = New GrapeCity.Win.Input.Edit
        Me.Button101 = New System.Windows.Forms.Button
        Me.TextBox109 = New System.Windows.Forms.TextBox
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.ListBox1131 = New System.Windows.Forms.ListBox
        Me.ContextMenu2 = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.dsShinsei = New MimeZa.dsShinsei
        Me.ListBox1121 = New System.Windows.Forms.ListBox
        Me.ListBox1111 = New System.Windows.Forms.ListBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.Label137 = New System.Windows.Forms.Label
        Me.PictureBox103 = New System.Windows.Forms.PictureBox
        Me.PictureBox102 = New System.Windows.Forms.PictureBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.TextBox129 = New System.Windows.Forms.TextBox
        Me.TextBox125 = New System.Windows.Forms.TextBox
        Me.TextBox121 = New System.Windows.Forms.TextBox
        Me.ComboBox123 = New System.Windows.Forms.ComboBox
        Me.ComboBox119 = New System.Windows.Forms.ComboBox
        Me.ComboBox122 = New System.Windows.Forms.ComboBox
        Me.ComboBox118 = New System.Windows.Forms.ComboBox
        Me.ComboBox127 = New System.Windows.Forms.ComboBox
        Me.TextBox128 = New System.Windows.Forms.TextBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.TextBox124 = New System.Windows.Forms.TextBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.TextBox120 = New System.Windows.Forms.TextBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Button104 = New System.Windows.Forms.Button
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.TextBox117 = New System.Windows.Forms.TextBox
        Me.ComboBox115 = New System.Windows.Forms.ComboBox
        Me.TextBox116 = New System.Windows.Forms.TextBox
        Me.TextBox113 = New System.Windows.Forms.TextBox
        Me.Button103 = New System.Windows.Forms.Button
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label100idx = New System.Windows.Forms.Label
        Me.Button102 = New System.Windows.Forms.Button
        Me.TextBox110 = New System.Windows.Forms.TextBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.PictureBox101 = New System.Windows.Forms.PictureBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PrintDialog = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.DataView2 = New System.Data.DataView
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Labelfire4name = New System.Windows.Forms.Label
        Me.DataView72 = New System.Data.DataView
        Me.Labelfire4 = New System.Windows.Forms.Label
        Me.CheckBox1214 = New System.Windows.Forms.CheckBox
        Me.Button203 = New System.Windows.Forms.Button
        Me.Button204 = New System.Windows.Forms.Button
        Me.Number257 = New GrapeCity.Win.Input.Number
        Me.Number256 = New GrapeCity.Win.Input.Number
        Me.Number255 = New GrapeCity.Win.Input.Number
        Me.Number252 = New GrapeCity.Win.Input.Number
        Me.Number249 = New GrapeCity.Win.Input.Number
        Me.Number254 = New GrapeCity.Win.Input.Number
        Me.Number253 = New GrapeCity.Win.Input.Number
        Me.Number251 = New GrapeCity.Win.Input.Number
        Me.Number250 = New GrapeCity.Win.Input.Number
        Me.Number248 = New GrapeCity.Win.Input.Number
        Me.Number247 = New GrapeCity.Win.Input.Number
        Me.Number246 = New GrapeCity.Win.Input.Number
        Me.Number243 = New GrapeCity.Win.Input.Number
        Me.Number245 = New GrapeCity.Win.Input.Number
        Me.Number244 = New GrapeCity.Win.Input.Number
        Me.Number242 = New GrapeCity.Win.Input.Number
        Me.Number241 = New GrapeCity.Win.Input.Number
        Me.Number240 = New GrapeCity.Win.Input.Number
        Me.Number239 = New GrapeCity.Win.Input.Number
        Me.Number238 = New GrapeCity.Win.Input.Number
        Me.Number237 = New GrapeCity.Win.Input.Number
        Me.Number232 = New GrapeCity.Win.Input.Number
        Me.Number231 = New GrapeCity.Win.Input.Number
        Me.Number230 = New GrapeCity.Win.Input.Number
        Me.Number229 = New GrapeCity.Win.Input.Number
        Me.Number228 = New GrapeCity.Win.Input.Number
        Me.Number227 = New GrapeCity.Win.Input.Number
        Me.Number226 = New GrapeCity.Win.Input.Number
        Me.Number225 = New GrapeCity.Win.Input.Number
        Me.Number224 = New GrapeCity.Win.Input.Number
        Me.Number223 = New GrapeCity.Win.Input.Number
        Me.Number222 = New GrapeCity.Win.Input.Number
        Me.Number221 = New GrapeCity.Win.Input.Number
        Me.Number216 = New GrapeCity.Win.Input.Number
        Me.Number215 = New GrapeCity.Win.Input.Number
        Me.Number214 = New GrapeCity.Win.Input.Number
        Me.Number213 = New GrapeCity.Win.Input.Number
        Me.Number212 = New GrapeCity.Win.Input.Number
        Me.Number211 = New GrapeCity.Win.Input.Number
        Me.Number210 = New GrapeCity.Win.Input.Number
        Me.Number209 = New GrapeCity.Win.Input.Number
        Me.Number208 = New GrapeCity.Win.Input.Number
        Me.Number207 = New GrapeCity.Win.Input.Number
        Me.Button206 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button205 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox265 = New System.Windows.Forms.TextBox
        Me.TextBox264 = New System.Windows.Forms.TextBox
        Me.TextBox263 = New System.Windows.Forms.TextBox
        Me.TextBox262 = New System.Windows.Forms.TextBox
        Me.TextBox261 = New System.Windows.Forms.TextBox
        Me.TextBox260 = New System.Windows.Forms.TextBox
        Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar
        Me.ListBox1211 = New System.Windows.Forms.ListBox
        Me.Label236 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label200idx = New System.Windows.Forms.Label
        Me.ComboBox220 = New System.Windows.Forms.ComboBox
        Me.ComboBox219 = New System.Windows.Forms.ComboBox
        Me.ComboBox218 = New System.Windows.Forms.ComboBox
        Me.ComboBox217 = New System.Windows.Forms.ComboBox
        Me.Label287 = New System.Windows.Forms.Label
        Me.Label285 = New System.Windows.Forms.Label
        Me.Label292 = New System.Windows.Forms.Label
        Me.Label290 = New System.Windows.Forms.Label
        Me.Label261 = New System.Windows.Forms.Label
        Me.Label245 = New System.Windows.Forms.Label
        Me.Label243 = New System.Windows.Forms.Label
        Me.ComboBox235 = New System.Windows.Forms.ComboBox
        Me.TextBox234 = New System.Windows.Forms.TextBox
        Me.ComboBox203 = New System.Windows.Forms.ComboBox
        Me.ComboBox201 = New System.Windows.Forms.ComboBox
        Me.TextBox267 = New System.Windows.Forms.TextBox
        Me.Label2992 = New System.Windows.Forms.Label
        Me.TextBox266 = New System.Windows.Forms.TextBox
        Me.Label2991 = New System.Windows.Forms.Label
        Me.Label2990 = New System.Windows.Forms.Label
        Me.Label299 = New System.Windows.Forms.Label
        Me.Label298 = New System.Windows.Forms.Label
        Me.Label297 = New System.Windows.Forms.Label
        Me.PictureBox216 = New System.Windows.Forms.PictureBox
        Me.Label296 = New System.Windows.Forms.Label
        Me.Label295 = New System.Windows.Forms.Label
        Me.Label294 = New System.Windows.Forms.Label
        Me.Label293 = New System.Windows.Forms.Label
        Me.PictureBox215 = New System.Windows.Forms.PictureBox
        Me.PictureBox214 = New System.Windows.Forms.PictureBox
        Me.PictureBox213 = New System.Windows.Forms.PictureBox
        Me.TextBox259 = New System.Windows.Forms.TextBox
        Me.TextBox258 = New System.Windows.Forms.TextBox
        Me.Label291 = New System.Windows.Forms.Label
        Me.Label288 = New System.Windows.Forms.Label
        Me.Label289 = New System.Windows.Forms.Label
        Me.PictureBox212 = New System.Windows.Forms.PictureBox
        Me.Label286 = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.Label272 = New System.Windows.Forms.Label
        Me.Label283 = New System.Windows.Forms.Label
        Me.Label282 = New System.Windows.Forms.Label
        Me.Label281 = New System.Windows.Forms.Label
        Me.Label280 = New System.Windows.Forms.Label
        Me.Label279 = New System.Windows.Forms.Label
        Me.Label278 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.Label276 = New System.Windows.Forms.Label
        Me.Label275 = New System.Windows.Forms.Label
        Me.Label274 = New System.Windows.Forms.Label
        Me.Label273 = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.Label270 = New System.Windows.Forms.Label
        Me.Label269 = New System.Windows.Forms.Label
        Me.Label268 = New System.Windows.Forms.Label
        Me.Label267 = New System.Windows.Forms.Label
        Me.Label266 = New System.Windows.Forms.Label
        Me.Label265 = New System.Windows.Forms.Label
        Me.Label264 = New System.Windows.Forms.Label
        Me.Label263 = New System.Windows.Forms.Label
        Me.Label262 = New System.Windows.Forms.Label
        Me.PictureBox211 = New System.Windows.Forms.PictureBox
        Me.Label260 = New System.Windows.Forms.Label
        Me.Label259 = New System.Windows.Forms.Label
        Me.Label258 = New System.Windows.Forms.Label
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label256 = New System.Windows.Forms.Label
        Me.Label255 = New System.Windows.Forms.Label
        Me.PictureBox210 = New System.Windows.Forms.PictureBox
        Me.CheckBox1227 = New System.Windows.Forms.CheckBox
        Me.CheckBox1226 = New System.Windows.Forms.CheckBox
        Me.CheckBox1225 = New System.Windows.Forms.CheckBox
        Me.CheckBox1221 = New System.Windows.Forms.CheckBox
        Me.CheckBox1224 = New System.Windows.Forms.CheckBox
        Me.CheckBox1223 = New System.Windows.Forms.CheckBox
        Me.CheckBox1222 = New System.Windows.Forms.CheckBox
        Me.Label254 = New System.Windows.Forms.Label
        Me.PictureBox209 = New System.Windows.Forms.PictureBox
        Me.Label253 = New System.Windows.Forms.Label
        Me.Label252 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.PictureBox208 = New System.Windows.Forms.PictureBox
        Me.TextBox233 = New System.Windows.Forms.TextBox
        Me.Label250 = New System.Windows.Forms.Label
        Me.Label249 = New System.Windows.Forms.Label
        Me.Label247 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label244 = New System.Windows.Forms.Label
        Me.Label242 = New System.Windows.Forms.Label
        Me.Label241 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.Label238 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.Label2993 = New System.Windows.Forms.Label
        Me.Label235 = New System.Windows.Forms.Label
        Me.Label234 = New System.Windows.Forms.Label
        Me.Label233 = New System.Windows.Forms.Label
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label230 = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label222 = New System.Windows.Forms.Label
        Me.Label226 = New System.Windows.Forms.Label
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.Label220 = New System.Windows.Forms.Label
        Me.Label224 = New System.Windows.Forms.Label
        Me.Label218 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label216 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.Label214 = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.PictureBox207 = New System.Windows.Forms.PictureBox
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label208 = New System.Windows.Forms.Label
        Me.PictureBox206 = New System.Windows.Forms.PictureBox
        Me.TextBox206 = New System.Windows.Forms.TextBox
        Me.Label207 = New System.Windows.Forms.Label
        Me.PictureBox205 = New System.Windows.Forms.PictureBox
        Me.CheckBox1213 = New System.Windows.Forms.CheckBox
        Me.CheckBox1212 = New System.Windows.Forms.CheckBox
        Me.CheckBox1211 = New System.Windows.Forms.CheckBox
        Me.Label206 = New System.Windows.Forms.Label
        Me.PictureBox204 = New System.Windows.Forms.PictureBox
        Me.PictureBox203 = New System.Windows.Forms.PictureBox
        Me.TextBox204 = New System.Windows.Forms.TextBox
        Me.Button202 = New System.Windows.Forms.Button
        Me.PictureBox202 = New System.Windows.Forms.PictureBox
        Me.Label204 = New System.Windows.Forms.Label
        Me.TextBox202 = New System.Windows.Forms.TextBox
        Me.Button201 = New System.Windows.Forms.Button
        Me.Label209 = New System.Windows.Forms.Label
        Me.PictureBox201 = New System.Windows.Forms.PictureBox
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.DataView3 = New System.Data.DataView
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.ComboBox389 = New System.Windows.Forms.ComboBox
        Me.DataView73_1 = New System.Data.DataView
        Me.ComboBox385 = New System.Windows.Forms.ComboBox
        Me.ComboBox381 = New System.Windows.Forms.ComboBox
        Me.ComboBox377 = New System.Windows.Forms.ComboBox
        Me.ComboBox372 = New System.Windows.Forms.ComboBox
        Me.ComboBox368 = New System.Windows.Forms.ComboBox
        Me.ComboBox364 = New System.Windows.Forms.ComboBox
        Me.ComboBox360 = New System.Windows.Forms.ComboBox
        Me.ComboBox355 = New System.Windows.Forms.ComboBox
        Me.DataView73 = New System.Data.DataView
        Me.ComboBox351 = New System.Windows.Forms.ComboBox
        Me.ComboBox347 = New System.Windows.Forms.ComboBox
        Me.ComboBox343 = New System.Windows.Forms.ComboBox
        Me.ComboBox338 = New System.Windows.Forms.ComboBox
        Me.ComboBox334 = New System.Windows.Forms.ComboBox
        Me.ComboBox330 = New System.Windows.Forms.ComboBox
        Me.ComboBox326 = New System.Windows.Forms.ComboBox
        Me.ComboBox321 = New System.Windows.Forms.ComboBox
        Me.ComboBox317 = New System.Windows.Forms.ComboBox
        Me.ComboBox313 = New System.Windows.Forms.ComboBox
        Me.ComboBox309 = New System.Windows.Forms.ComboBox
        Me.Number1321 = New GrapeCity.Win.Input.Number
        Me.Number311 = New GrapeCity.Win.Input.Number
        Me.Number310 = New GrapeCity.Win.Input.Number
        Me.ComboBox307 = New System.Windows.Forms.ComboBox
        Me.TextBox308 = New System.Windows.Forms.TextBox
        Me.Number1345 = New GrapeCity.Win.Input.Number
        Me.Number411 = New GrapeCity.Win.Input.Number
        Me.Number410 = New GrapeCity.Win.Input.Number
        Me.Number1344 = New GrapeCity.Win.Input.Number
        Me.Number407 = New GrapeCity.Win.Input.Number
        Me.Number406 = New GrapeCity.Win.Input.Number
        Me.Number1343 = New GrapeCity.Win.Input.Number
        Me.Number403 = New GrapeCity.Win.Input.Number
        Me.Number402 = New GrapeCity.Win.Input.Number
        Me.Number1342 = New GrapeCity.Win.Input.Number
        Me.Number399 = New GrapeCity.Win.Input.Number
        Me.Number398 = New GrapeCity.Win.Input.Number
        Me.Number1340 = New GrapeCity.Win.Input.Number
        Me.Number391 = New GrapeCity.Win.Input.Number
        Me.Number390 = New GrapeCity.Win.Input.Number
        Me.Number1339 = New GrapeCity.Win.Input.Number
        Me.Number387 = New GrapeCity.Win.Input.Number
        Me.Number386 = New GrapeCity.Win.Input.Number
        Me.Number1338 = New GrapeCity.Win.Input.Number
        Me.Number383 = New GrapeCity.Win.Input.Number
        Me.Number382 = New GrapeCity.Win.Input.Number
        Me.Number1337 = New GrapeCity.Win.Input.Number
        Me.Number379 = New GrapeCity.Win.Input.Number
        Me.Number378 = New GrapeCity.Win.Input.Number
        Me.Number1336 = New GrapeCity.Win.Input.Number
        Me.Number374 = New GrapeCity.Win.Input.Number
        Me.Number373 = New GrapeCity.Win.Input.Number
        Me.Number1335 = New GrapeCity.Win.Input.Number
        Me.Number370 = New GrapeCity.Win.Input.Number
        Me.Number369 = New GrapeCity.Win.Input.Number
        Me.Number1334 = New GrapeCity.Win.Input.Number
        Me.Number366 = New GrapeCity.Win.Input.Number
        Me.Number365 = New GrapeCity.Win.Input.Number
        Me.Number1333 = New GrapeCity.Win.Input.Number
        Me.Number362 = New GrapeCity.Win.Input.Number
        Me.Number361 = New GrapeCity.Win.Input.Number
        Me.Number1332 = New GrapeCity.Win.Input.Number
        Me.Number357 = New GrapeCity.Win.Input.Number
        Me.Number356 = New GrapeCity.Win.Input.Number
        Me.Number1331 = New GrapeCity.Win.Input.Number
        Me.Number353 = New GrapeCity.Win.Input.Number
        Me.Number352 = New GrapeCity.Win.Input.Number
        Me.Number1330 = New GrapeCity.Win.Input.Number
        Me.Number349 = New GrapeCity.Win.Input.Number
        Me.Number348 = New GrapeCity.Win.Input.Number
        Me.Number1329 = New GrapeCity.Win.Input.Number
        Me.Number345 = New GrapeCity.Win.Input.Number
        Me.Number344 = New GrapeCity.Win.Input.Number
        Me.Number1328 = New GrapeCity.Win.Input.Number
        Me.Number340 = New GrapeCity.Win.Input.Number
        Me.Number339 = New GrapeCity.Win.Input.Number
        Me.Number1327 = New GrapeCity.Win.Input.Number
        Me.Number336 = New GrapeCity.Win.Input.Number
        Me.Number335 = New GrapeCity.Win.Input.Number
        Me.Number1326 = New GrapeCity.Win.Input.Number
        Me.Number332 = New GrapeCity.Win.Input.Number
        Me.Number331 = New GrapeCity.Win.Input.Number
        Me.Number1325 = New GrapeCity.Win.Input.Number
        Me.Number328 = New GrapeCity.Win.Input.Number
        Me.Number327 = New GrapeCity.Win.Input.Number
        Me.Number1324 = New GrapeCity.Win.Input.Number
        Me.Number323 = New GrapeCity.Win.Input.Number
        Me.Number322 = New GrapeCity.Win.Input.Number
        Me.Number1323 = New GrapeCity.Win.Input.Number
        Me.Number319 = New GrapeCity.Win.Input.Number
        Me.Number318 = New GrapeCity.Win.Input.Number
        Me.Number1322 = New GrapeCity.Win.Input.Number
        Me.Number315 = New GrapeCity.Win.Input.Number
        Me.Number314 = New GrapeCity.Win.Input.Number
        Me.Number1341 = New GrapeCity.Win.Input.Number
        Me.Number395 = New GrapeCity.Win.Input.Number
        Me.Number394 = New GrapeCity.Win.Input.Number
        Me.Number306 = New GrapeCity.Win.Input.Number
        Me.Number305 = New GrapeCity.Win.Input.Number
        Me.ListBox1301 = New System.Windows.Forms.ListBox
        Me.CheckBox1315 = New System.Windows.Forms.CheckBox
        Me.CheckBox1311 = New System.Windows.Forms.CheckBox
        Me.CheckBox1314 = New System.Windows.Forms.CheckBox
        Me.CheckBox1313 = New System.Windows.Forms.CheckBox
        Me.CheckBox1312 = New System.Windows.Forms.CheckBox
        Me.ComboBox409 = New System.Windows.Forms.ComboBox
        Me.ComboBox405 = New System.Windows.Forms.ComboBox
        Me.ComboBox401 = New System.Windows.Forms.ComboBox
        Me.ComboBox397 = New System.Windows.Forms.ComboBox
        Me.ComboBox393 = New System.Windows.Forms.ComboBox
        Me.ComboBox375 = New System.Windows.Forms.ComboBox
        Me.ComboBox358 = New System.Windows.Forms.ComboBox
        Me.ComboBox341 = New System.Windows.Forms.ComboBox
        Me.ComboBox324 = New System.Windows.Forms.ComboBox
        Me.Label400number = New System.Windows.Forms.Label
        Me.Label400idx = New System.Windows.Forms.Label
        Me.Label475 = New System.Windows.Forms.Label
        Me.Label474 = New System.Windows.Forms.Label
        Me.TextBox408 = New System.Windows.Forms.TextBox
        Me.Label473 = New System.Windows.Forms.Label
        Me.Label478 = New System.Windows.Forms.Label
        Me.Label477 = New System.Windows.Forms.Label
        Me.Label476 = New System.Windows.Forms.Label
        Me.Label469 = New System.Windows.Forms.Label
        Me.Label468 = New System.Windows.Forms.Label
        Me.TextBox404 = New System.Windows.Forms.TextBox
        Me.Label467 = New System.Windows.Forms.Label
        Me.Label472 = New System.Windows.Forms.Label
        Me.Label471 = New System.Windows.Forms.Label
        Me.Label470 = New System.Windows.Forms.Label
        Me.Label463 = New System.Windows.Forms.Label
        Me.Label462 = New System.Windows.Forms.Label
        Me.TextBox400 = New System.Windows.Forms.TextBox
        Me.Label461 = New System.Windows.Forms.Label
        Me.Label466 = New System.Windows.Forms.Label
        Me.Label465 = New System.Windows.Forms.Label
        Me.Label464 = New System.Windows.Forms.Label
        Me.Label457 = New System.Windows.Forms.Label
        Me.Label456 = New System.Windows.Forms.Label
        Me.TextBox396 = New System.Windows.Forms.TextBox
        Me.Label455 = New System.Windows.Forms.Label
        Me.Label460 = New System.Windows.Forms.Label
        Me.Label459 = New System.Windows.Forms.Label
        Me.Label458 = New System.Windows.Forms.Label
        Me.Label451 = New System.Windows.Forms.Label
        Me.Label450 = New System.Windows.Forms.Label
        Me.TextBox392 = New System.Windows.Forms.TextBox
        Me.Label449 = New System.Windows.Forms.Label
        Me.Label454 = New System.Windows.Forms.Label
        Me.Label453 = New System.Windows.Forms.Label
        Me.Label452 = New System.Windows.Forms.Label
        Me.Label447 = New System.Windows.Forms.Label
        Me.Label446 = New System.Windows.Forms.Label
        Me.Label448 = New System.Windows.Forms.Label
        Me.Label441 = New System.Windows.Forms.Label
        Me.Label440 = New System.Windows.Forms.Label
        Me.TextBox388 = New System.Windows.Forms.TextBox
        Me.Label439 = New System.Windows.Forms.Label
        Me.Label444 = New System.Windows.Forms.Label
        Me.Label443 = New System.Windows.Forms.Label
        Me.Label442 = New System.Windows.Forms.Label
        Me.Label435 = New System.Windows.Forms.Label
        Me.Label434 = New System.Windows.Forms.Label
        Me.TextBox384 = New System.Windows.Forms.TextBox
        Me.Label433 = New System.Windows.Forms.Label
        Me.Label438 = New System.Windows.Forms.Label
        Me.Label437 = New System.Windows.Forms.Label
        Me.Label436 = New System.Windows.Forms.Label
        Me.Label429 = New System.Windows.Forms.Label
        Me.Label428 = New System.Windows.Forms.Label
        Me.TextBox380 = New System.Windows.Forms.TextBox
        Me.Label427 = New System.Windows.Forms.Label
        Me.Label432 = New System.Windows.Forms.Label
        Me.Label431 = New System.Windows.Forms.Label
        Me.Label430 = New System.Windows.Forms.Label
        Me.Label423 = New System.Windows.Forms.Label
        Me.Label422 = New System.Windows.Forms.Label
        Me.TextBox376 = New System.Windows.Forms.TextBox
        Me.Label420 = New System.Windows.Forms.Label
        Me.Label421 = New System.Windows.Forms.Label
        Me.Label426 = New System.Windows.Forms.Label
        Me.Label425 = New System.Windows.Forms.Label
        Me.Label424 = New System.Windows.Forms.Label
        Me.Label416 = New System.Windows.Forms.Label
        Me.Label415 = New System.Windows.Forms.Label
        Me.TextBox371 = New System.Windows.Forms.TextBox
        Me.Label414 = New System.Windows.Forms.Label
        Me.Label419 = New System.Windows.Forms.Label
        Me.Label418 = New System.Windows.Forms.Label
        Me.Label417 = New System.Windows.Forms.Label
        Me.Label410 = New System.Windows.Forms.Label
        Me.Label409 = New System.Windows.Forms.Label
        Me.TextBox367 = New System.Windows.Forms.TextBox
        Me.Label408 = New System.Windows.Forms.Label
        Me.Label413 = New System.Windows.Forms.Label
        Me.Label412 = New System.Windows.Forms.Label
        Me.Label411 = New System.Windows.Forms.Label
        Me.Label404 = New System.Windows.Forms.Label
        Me.Label403 = New System.Windows.Forms.Label
        Me.TextBox363 = New System.Windows.Forms.TextBox
        Me.Label402 = New System.Windows.Forms.Label
        Me.Label407 = New System.Windows.Forms.Label
        Me.Label406 = New System.Windows.Forms.Label
        Me.Label405 = New System.Windows.Forms.Label
        Me.Label398 = New System.Windows.Forms.Label
        Me.Label397 = New System.Windows.Forms.Label
        Me.TextBox359 = New System.Windows.Forms.TextBox
        Me.Label395 = New System.Windows.Forms.Label
        Me.Label396 = New System.Windows.Forms.Label
        Me.Label401 = New System.Windows.Forms.Label
        Me.Label400 = New System.Windows.Forms.Label
        Me.Label399 = New System.Windows.Forms.Label
        Me.Label391 = New System.Windows.Forms.Label
        Me.Label390 = New System.Windows.Forms.Label
        Me.TextBox354 = New System.Windows.Forms.TextBox
        Me.Label389 = New System.Windows.Forms.Label
        Me.Label394 = New System.Windows.Forms.Label
        Me.Label393 = New System.Windows.Forms.Label
        Me.Label392 = New System.Windows.Forms.Label
        Me.Label385 = New System.Windows.Forms.Label
        Me.Label384 = New System.Windows.Forms.Label
        Me.TextBox350 = New System.Windows.Forms.TextBox
        Me.Label383 = New System.Windows.Forms.Label
        Me.Label388 = New System.Windows.Forms.Label
        Me.Label387 = New System.Windows.Forms.Label
        Me.Label386 = New System.Windows.Forms.Label
        Me.Label379 = New System.Windows.Forms.Label
        Me.Label378 = New System.Windows.Forms.Label
        Me.TextBox346 = New System.Windows.Forms.TextBox
        Me.Label377 = New System.Windows.Forms.Label
        Me.Label382 = New System.Windows.Forms.Label
        Me.Label381 = New System.Windows.Forms.Label
        Me.Label380 = New System.Windows.Forms.Label
        Me.Label373 = New System.Windows.Forms.Label
        Me.Label372 = New System.Windows.Forms.Label
        Me.TextBox342 = New System.Windows.Forms.TextBox
        Me.Label370 = New System.Windows.Forms.Label
        Me.Label371 = New System.Windows.Forms.Label
        Me.Label376 = New System.Windows.Forms.Label
        Me.Label375 = New System.Windows.Forms.Label
        Me.Label374 = New System.Windows.Forms.Label
        Me.Label366 = New System.Windows.Forms.Label
        Me.Label365 = New System.Windows.Forms.Label
        Me.TextBox337 = New System.Windows.Forms.TextBox
        Me.Label364 = New System.Windows.Forms.Label
        Me.Label369 = New System.Windows.Forms.Label
        Me.Label368 = New System.Windows.Forms.Label
        Me.Label367 = New System.Windows.Forms.Label
        Me.Label360 = New System.Windows.Forms.Label
        Me.Label359 = New System.Windows.Forms.Label
        Me.TextBox333 = New System.Windows.Forms.TextBox
        Me.Label358 = New System.Windows.Forms.Label
        Me.Label363 = New System.Windows.Forms.Label
        Me.Label362 = New System.Windows.Forms.Label
        Me.Label361 = New System.Windows.Forms.Label
        Me.Label354 = New System.Windows.Forms.Label
        Me.Label353 = New System.Windows.Forms.Label
        Me.TextBox329 = New System.Windows.Forms.TextBox
        Me.Label352 = New System.Windows.Forms.Label
        Me.Label357 = New System.Windows.Forms.Label
        Me.Label356 = New System.Windows.Forms.Label
        Me.Label355 = New System.Windows.Forms.Label
        Me.Label348 = New System.Windows.Forms.Label
        Me.Label347 = New System.Windows.Forms.Label
        Me.TextBox325 = New System.Windows.Forms.TextBox
        Me.Label345 = New System.Windows.Forms.Label
        Me.Label346 = New System.Windows.Forms.Label
        Me.Label351 = New System.Windows.Forms.Label
        Me.Label350 = New System.Windows.Forms.Label
        Me.Label349 = New System.Windows.Forms.Label
        Me.Label341 = New System.Windows.Forms.Label
        Me.Label340 = New System.Windows.Forms.Label
        Me.TextBox320 = New System.Windows.Forms.TextBox
        Me.Label339 = New System.Windows.Forms.Label
        Me.Label344 = New System.Windows.Forms.Label
        Me.Label343 = New System.Windows.Forms.Label
        Me.Label342 = New System.Windows.Forms.Label
        Me.Label335 = New System.Windows.Forms.Label
        Me.Label334 = New System.Windows.Forms.Label
        Me.TextBox316 = New System.Windows.Forms.TextBox
        Me.Label333 = New System.Windows.Forms.Label
        Me.Label338 = New System.Windows.Forms.Label
        Me.Label337 = New System.Windows.Forms.Label
        Me.Label336 = New System.Windows.Forms.Label
        Me.Label329 = New System.Windows.Forms.Label
        Me.Label328 = New System.Windows.Forms.Label
        Me.TextBox312 = New System.Windows.Forms.TextBox
        Me.Label327 = New System.Windows.Forms.Label
        Me.Label332 = New System.Windows.Forms.Label
        Me.Label331 = New System.Windows.Forms.Label
        Me.Label330 = New System.Windows.Forms.Label
        Me.Label318 = New System.Windows.Forms.Label
        Me.Label323 = New System.Windows.Forms.Label
        Me.Label322 = New System.Windows.Forms.Label
        Me.Label317 = New System.Windows.Forms.Label
        Me.Label320 = New System.Windows.Forms.Label
        Me.Label445 = New System.Windows.Forms.Label
        Me.CheckBox1318 = New System.Windows.Forms.CheckBox
        Me.Label302 = New System.Windows.Forms.Label
        Me.Label300idx = New System.Windows.Forms.Label
        Me.Label305 = New System.Windows.Forms.Label
        Me.ComboBox304 = New System.Windows.Forms.ComboBox
        Me.Label319 = New System.Windows.Forms.Label
        Me.Label314 = New System.Windows.Forms.Label
        Me.Label312 = New System.Windows.Forms.Label
        Me.TextBox413 = New System.Windows.Forms.TextBox
        Me.Label480 = New System.Windows.Forms.Label
        Me.TextBox412 = New System.Windows.Forms.TextBox
        Me.Label479 = New System.Windows.Forms.Label
        Me.PictureBox308 = New System.Windows.Forms.PictureBox
        Me.PictureBox307 = New System.Windows.Forms.PictureBox
        Me.Button301 = New System.Windows.Forms.Button
        Me.PictureBox306 = New System.Windows.Forms.PictureBox
        Me.Label321 = New System.Windows.Forms.Label
        Me.Label326 = New System.Windows.Forms.Label
        Me.Label325 = New System.Windows.Forms.Label
        Me.Label324 = New System.Windows.Forms.Label
        Me.Label316 = New System.Windows.Forms.Label
        Me.Label315 = New System.Windows.Forms.Label
        Me.Label313 = New System.Windows.Forms.Label
        Me.Label310 = New System.Windows.Forms.Label
        Me.Label311 = New System.Windows.Forms.Label
        Me.PictureBox305 = New System.Windows.Forms.PictureBox
        Me.ComboBox303 = New System.Windows.Forms.ComboBox
        Me.Label308 = New System.Windows.Forms.Label
        Me.Label307 = New System.Windows.Forms.Label
        Me.PictureBox304 = New System.Windows.Forms.PictureBox
        Me.CheckBox1317 = New System.Windows.Forms.CheckBox
        Me.CheckBox1316 = New System.Windows.Forms.CheckBox
        Me.Label306 = New System.Windows.Forms.Label
        Me.PictureBox303 = New System.Windows.Forms.PictureBox
        Me.PictureBox302 = New System.Windows.Forms.PictureBox
        Me.TextBox301 = New System.Windows.Forms.TextBox
        Me.PictureBox301 = New System.Windows.Forms.PictureBox
        Me.Label304 = New System.Windows.Forms.Label
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label301 = New System.Windows.Forms.Label
        Me.odaShinsei = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand
        Me.ocnShinsei = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand8 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei4 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand10 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei9 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand11 = New System.Data.OleDb.OleDbCommand
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label001 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.TextBox002 = New System.Windows.Forms.TextBox
        Me.Button004 = New System.Windows.Forms.Button
        Me.Button003 = New System.Windows.Forms.Button
        Me.Button002 = New System.Windows.Forms.Button
        Me.TextBox001 = New System.Windows.Forms.TextBox
        Me.Button001 = New System.Windows.Forms.Button
        Me.odaShinsei10 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand12 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun4 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.DataView4 = New System.Data.DataView
        Me.ocnMail = New System.Data.OleDb.OleDbConnection
        Me.odaMail = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand
        Me.dsMail = New MimeZa.dsMail
        Me.odaShinseikun71 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun72 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun73 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun73_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand9 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun3 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel10.SuspendLayout()
        CType(Me.DataView71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinsei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.DataView72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number255, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number254, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number237, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel30.SuspendLayout()
        CType(Me.DataView73_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1321, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number411, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number410, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number403, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number402, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number399, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number398, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number391, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number390, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number386, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1338, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1337, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number379, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number378, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1336, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number374, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number369, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number366, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1333, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number362, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1332, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1330, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number349, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number348, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1329, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number336, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number332, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number319, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number395, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number394, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number305, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel0.SuspendLayout()
        CType(Me.DataView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "Kenshin.chm"
        '
        'Panel10
        '
        Me.Panel10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel10.AutoScroll = True
        Me.Panel10.AutoScrollMinSize = New System.Drawing.Size(0, 680)
        Me.Panel10.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.TextBox111)
        Me.Panel10.Controls.Add(Me.Mask126)
        Me.Panel10.Controls.Add(Me.Mask114)
        Me.Panel10.Controls.Add(Me.Edit112)
        Me.Panel10.Controls.Add(Me.Button101)
        Me.Panel10.Controls.Add(Me.TextBox109)
        Me.Panel10.Controls.Add(Me.TextBox108)
        Me.Panel10.Controls.Add(Me.TextBox107)
        Me.Panel10.Controls.Add(Me.MonthCalendar1)
        Me.Panel10.Controls.Add(Me.ListBox1131)
        Me.Panel10.Controls.Add(Me.ListBox1121)
        Me.Panel10.Controls.Add(Me.ListBox1111)
        Me.Panel10.Controls.Add(Me.TextBox102)
        Me.Panel10.Controls.Add(Me.Label136)
        Me.Panel10.Controls.Add(Me.TextBox104)
        Me.Panel10.Controls.Add(Me.Label137)
        Me.Panel10.Controls.Add(Me.PictureBox103)
        Me.Panel10.Controls.Add(Me.PictureBox102)
        Me.Panel10.Controls.Add(Me.TextBox105)
        Me.Panel10.Controls.Add(Me.TextBox103)
        Me.Panel10.Controls.Add(Me.TextBox101)
        Me.Panel10.Controls.Add(Me.Label108)
        Me.Panel10.Controls.Add(Me.Label106)
        Me.Panel10.Controls.Add(Me.Label105)
        Me.Panel10.Controls.Add(Me.Label107)
        Me.Panel10.Controls.Add(Me.TextBox129)
        Me.Panel10.Controls.Add(Me.TextBox125)
        Me.Panel10.Controls.Add(Me.TextBox121)
        Me.Panel10.Controls.Add(Me.ComboBox123)
        Me.Panel10.Controls.Add(Me.ComboBox119)
        Me.Panel10.Controls.Add(Me.ComboBox122)
        Me.Panel10.Controls.Add(Me.ComboBox118)
        Me.Panel10.Controls.Add(Me.ComboBox127)
        Me.Panel10.Controls.Add(Me.TextBox128)
        Me.Panel10.Controls.Add(Me.Label132)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
        InitializeComponentPart13()
        InitializeComponentPart14()
        InitializeComponentPart15()
        InitializeComponentPart16()
        InitializeComponentPart17()
        InitializeComponentPart18()
        InitializeComponentPart19()
        InitializeComponentPart20()
        InitializeComponentPart21()
        InitializeComponentPart22()
        InitializeComponentPart23()
        InitializeComponentPart24()
        InitializeComponentPart25()
        InitializeComponentPart26()
        InitializeComponentPart27()
        InitializeComponentPart28()
        InitializeComponentPart29()
    End Sub

End Class
