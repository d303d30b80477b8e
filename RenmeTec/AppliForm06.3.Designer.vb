Partial Class AppliForm06
    Inherits System.Windows.Forms.Form
#Region " Windows Form デザイナで生成されたコード "

    Friend WithEvents Mask2027 As GrapeCity.Win.Input.Mask
    Friend WithEvents Mask2015 As GrapeCity.Win.Input.Mask
    Friend WithEvents Mask2003 As GrapeCity.Win.Input.Mask
    Friend WithEvents Edit2001 As GrapeCity.Win.Input.Edit
    Friend WithEvents ListBox2231 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2241 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2211 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2201 As System.Windows.Forms.ListBox
    Friend WithEvents Button2316 As System.Windows.Forms.Button
    Friend WithEvents TextBox2030 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2026 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2022 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2018 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2014 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2010 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2024 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2012 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2020 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2008 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2023 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2011 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2019 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2007 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2028 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2016 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2004 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Button2315 As System.Windows.Forms.Button
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Button2311 As System.Windows.Forms.Button
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
#End Region

End Class
