Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox2055 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2051 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2048 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2047 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2052 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2050 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2046 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2049 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2057 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2045 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2056 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2054 As System.Windows.Forms.ComboBox
    Friend WithEvents Mask2040 As GrapeCity.Win.Input.Mask
    Friend WithEvents TextBox2031 As System.Windows.Forms.TextBox
    Friend WithEvents Mask2027 As GrapeCity.Win.Input.Mask
    Friend WithEvents Mask2015 As GrapeCity.Win.Input.Mask
    Friend WithEvents Mask2003 As GrapeCity.Win.Input.Mask
    Friend WithEvents Edit2001 As GrapeCity.Win.Input.Edit
    Friend WithEvents TextBox2030 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2026 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2022 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2018 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2014 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2010 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2006 As System.Windows.Forms.TextBox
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
    Friend WithEvents TextBox2029 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2025 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2021 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2017 As System.Windows.Forms.TextBox
End Class
