Partial Public Class PrintForm07
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PrintForm07))
		'
		'OleDbUpdateCommand8
		'
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0805", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0805"))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0806", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0806"))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0901", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0901"))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0902", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0902"))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0903", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0903"))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0904", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0904"))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0905", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0905"))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0906", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0906"))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0701", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0701", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07011", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0701", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0702", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0702", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07021", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0702", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0703", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0703", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07031", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0703", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0704", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0704", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07041", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0704", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0705", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0705", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07051", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0705", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0706", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0706", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07061", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0706", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0801", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0801", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0801", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0802", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0802", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0802", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0803", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0803", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0803", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0804", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0804", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0804", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0805", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0805", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0805", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0806", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0806", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0806", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0901", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0901", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0901", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0902", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0902", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0902", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0903", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0903", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0903", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0904", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0904", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0904", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0905", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0905", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0905", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0906", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0906", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0906", System.Data.DataRowVersion.Original, Nothing))
		'
		'DataView31
		'
		Me.DataView31.Table = Me.dsShinseikun.Table31
		'
		'DataView32
		'
		Me.DataView32.Table = Me.dsShinseikun.Table32
		'
		'DataView32_1
		'
		Me.DataView32_1.Table = Me.dsShinseikun._Table32_1
		'
		'DataView32_2
		'
		Me.DataView32_2.Table = Me.dsShinseikun._Table32_2
		'
		'DataView33
		'
		Me.DataView33.Table = Me.dsShinseikun.Table33
		'
		'DataView34
		'
		Me.DataView34.Table = Me.dsShinseikun.Table34
		'
		'DataView34_1
		'
		Me.DataView34_1.Table = Me.dsShinseikun._Table34_1
		'
		'DataView34_2
		'
		Me.DataView34_2.Table = Me.dsShinseikun._Table34_2
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.Button11)
		Me.GroupBox1.Controls.Add(Me.Button12)
		Me.GroupBox1.Controls.Add(Me.Button13)
		Me.GroupBox1.Controls.Add(Me.Button14)
		Me.GroupBox1.Controls.Add(Me.Button15)
		Me.GroupBox1.Controls.Add(Me.Button16)
		Me.GroupBox1.Location = New System.Drawing.Point(4, -5)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(166, 34)
		Me.GroupBox1.TabIndex = 13
		Me.GroupBox1.TabStop = False
		'
		'PrintForm07
		'
		Me.AutoScale = False
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(400, 573)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.TextBox1)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.PrintPreviewControl1)
		Me.DockPadding.Top = 29
		Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
		Me.HelpProvider1.SetHelpString(Me, "Kenshin.chm")
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MinimizeBox = False
		Me.Name = "PrintForm07"
		Me.HelpProvider1.SetShowHelp(Me, True)
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DataView31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DataView32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DataView32_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DataView32_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DataView33, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DataView34, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DataView34_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DataView34_2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
