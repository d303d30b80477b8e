Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナーで生成されたコード "

#End Region

End Class
