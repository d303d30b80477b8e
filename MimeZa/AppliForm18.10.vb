Option Strict Off
Option Explicit On
Imports System.Data.OleDb

Partial Public Class AppliForm18
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart24()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AppliForm18))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.DataView2_1.Table = Me.dsShinseikun._Table2_1
        Me.DataView2_2.Table = Me.dsShinseikun._Table2_2
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Location = New System.Drawing.Point(4, -5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(132, 34)
        Me.GroupBox1.TabIndex = 30001
        Me.GroupBox1.TabStop = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(672, 553)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.TextBox001)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.Button001)
        Me.Controls.Add(Me.Button002)
        Me.Controls.Add(Me.Panel1)
        HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        HelpProvider1.SetHelpString(Me, "Kenshin.chm")
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AppliForm18"
        HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Panel10.ResumeLayout(False)
        CType(Me.DataView81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsShinsei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel0.ResumeLayout(False)
        CType(Me.dsMail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        CType(Me.DataView82_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2066, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2053, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2040, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2027, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2015, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2003, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Edit2001, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel30.ResumeLayout(False)
        CType(Me.Number3011, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3010, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3012, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView2_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
