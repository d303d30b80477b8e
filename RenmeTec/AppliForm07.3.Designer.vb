Partial Class AppliForm07
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox417 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox416 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox415 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox414 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox412 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox410 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox409 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox408 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox407 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox406 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox405 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox404 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox403 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox402 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox401 As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents ListBox1301 As System.Windows.Forms.ListBox
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents MonthCalendar2 As System.Windows.Forms.MonthCalendar
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox311 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox310 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox309 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox315 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox314 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox313 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox318 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox317 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox316 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox322 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox321 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox320 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox334 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox333 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox332 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox337 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox336 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox335 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox347 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox346 As System.Windows.Forms.TextBox
End Class
