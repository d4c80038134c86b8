Partial Public Class Main
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart9()

		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat10)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat9)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat8)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat7)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat6)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat5)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat4)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat3)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat2)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat1)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Label66)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Label146)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Label150)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat16)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat31)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat30)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat29)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat28)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat27)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat26)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat25)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat24)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat15)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat23)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat22)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat21)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat20)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat19)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat18)
		Bq40z50_Ext_Reg_Panel.Controls.Add(Bq40z50_ChStat17)
		Bq40z50_Ext_Reg_Panel.Location = New System.Drawing.Point(95, 212)
		Bq40z50_Ext_Reg_Panel.Margin = New System.Windows.Forms.Padding(4)
		Bq40z50_Ext_Reg_Panel.Name = "Bq40z50_Ext_Reg_Panel"
		Bq40z50_Ext_Reg_Panel.Size = New System.Drawing.Size(827, 513)
		Bq40z50_Ext_Reg_Panel.TabIndex = 173
		Label67.BackColor = System.Drawing.Color.Transparent
		Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label67.ForeColor = System.Drawing.Color.Blue
		Label67.Location = New System.Drawing.Point(757, 20)
		Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Label67.Name = "Label67"
		Label67.Size = New System.Drawing.Size(51, 37)
		Label67.TabIndex = 426
		Label67.Text = "Bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0/16"
		Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label73.BackColor = System.Drawing.Color.Transparent
		Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label73.ForeColor = System.Drawing.Color.Blue
		Label73.Location = New System.Drawing.Point(59, 20)
		Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Label73.Name = "Label73"
		Label73.Size = New System.Drawing.Size(51, 37)
		Label73.TabIndex = 427
		Label73.Text = "Bit 14/30"
		Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label79.BackColor = System.Drawing.Color.Transparent
		Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label79.ForeColor = System.Drawing.Color.Blue
		Label79.Location = New System.Drawing.Point(108, 20)
		Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Label79.Name = "Label79"
		Label79.Size = New System.Drawing.Size(51, 37)
		Label79.TabIndex = 428
		Label79.Text = "Bit 13/29"
		Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label96.BackColor = System.Drawing.Color.Transparent
		Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label96.ForeColor = System.Drawing.Color.Blue
		Label96.Location = New System.Drawing.Point(157, 20)
		Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Label96.Name = "Label96"
		Label96.Size = New System.Drawing.Size(51, 37)
		Label96.TabIndex = 429
		Label96.Text = "Bit 12/28"
		Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label99.BackColor = System.Drawing.Color.Transparent
		Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label99.ForeColor = System.Drawing.Color.Blue
		Label99.Location = New System.Drawing.Point(208, 20)
		Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Label99.Name = "Label99"
		Label99.Size = New System.Drawing.Size(51, 37)
		Label99.TabIndex = 430
		Label99.Text = "Bit 11/27"
		Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label102.BackColor = System.Drawing.Color.Transparent
		Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label102.ForeColor = System.Drawing.Color.Blue
		Label102.Location = New System.Drawing.Point(259, 20)
		Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Label102.Name = "Label102"
		Label102.Size = New System.Drawing.Size(51, 37)
		Label102.TabIndex = 431
		Label102.Text = "Bit 10/26"
		Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label103.BackColor = System.Drawing.Color.Transparent
		Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label103.ForeColor = System.Drawing.Color.Blue
		Label103.Location = New System.Drawing.Point(308, 20)
		Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Label103.Name = "Label103"
		Label103.Size = New System.Drawing.Size(51, 37)
		Label103.TabIndex = 432
		Label103.Text = "Bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9/25"
		Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label108.BackColor = System.Drawing.Color.Transparent
		Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label108.ForeColor = System.Drawing.Color.Blue
		Label108.Location = New System.Drawing.Point(357, 20)
		Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Label108.Name = "Label108"
		Label108.Size = New System.Drawing.Size(51, 37)
		Label108.TabIndex = 433
		Label108.Text = "Bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8/24"
		Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label111.BackColor = System.Drawing.Color.Transparent
		Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label111.ForeColor = System.Drawing.Color.Blue
		Label111.Location = New System.Drawing.Point(408, 20)
		Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Label111.Name = "Label111"
		Label111.Size = New System.Drawing.Size(51, 37)
		Label111.TabIndex = 434
		Label111.Text = "Bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7/23"
		Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label120.BackColor = System.Drawing.Color.Transparent
		Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label120.ForeColor = System.Drawing.Color.Blue
		Label120.Location = New System.Drawing.Point(459, 20)
		Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Label120.Name = "Label120"
		Label120.Size = New System.Drawing.Size(51, 37)
		Label120.TabIndex = 435
		Label120.Text = "Bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6/22"
		Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label121.BackColor = System.Drawing.Color.Transparent
		Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label121.ForeColor = System.Drawing.Color.Blue
		Label121.Location = New System.Drawing.Point(508, 20)
		Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Label121.Name = "Label121"
		Label121.Size = New System.Drawing.Size(51, 37)
		Label121.TabIndex = 436
		Label121.Text = "Bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5/21"
		Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label125.BackColor = System.Drawing.Color.Transparent
		Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label125.ForeColor = System.Drawing.Color.Blue
		Label125.Location = New System.Drawing.Point(557, 20)
		Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Label125.Name = "Label125"
		Label125.Size = New System.Drawing.Size(51, 37)
		Label125.TabIndex = 437
		Label125.Text = "Bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4/20"
		Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label135.BackColor = System.Drawing.Color.Transparent
		Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label135.ForeColor = System.Drawing.Color.Blue
		Label135.Location = New System.Drawing.Point(608, 20)
		Label135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Label135.Name = "Label135"
		Label135.Size = New System.Drawing.Size(51, 37)
		Label135.TabIndex = 438
		Label135.Text = "Bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3/19"
		Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label137.BackColor = System.Drawing.Color.Transparent
		Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label137.ForeColor = System.Drawing.Color.Blue
		Label137.Location = New System.Drawing.Point(659, 20)
		Label137.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Label137.Name = "Label137"
		Label137.Size = New System.Drawing.Size(51, 37)
		Label137.TabIndex = 439
		Label137.Text = "Bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2/18"
		Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label138.BackColor = System.Drawing.Color.Transparent
		Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label138.ForeColor = System.Drawing.Color.Blue
		Label138.Location = New System.Drawing.Point(708, 20)
		Label138.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Label138.Name = "Label138"
		Label138.Size = New System.Drawing.Size(51, 37)
		Label138.TabIndex = 440
		Label138.Text = "Bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1/17"
		Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label140.BackColor = System.Drawing.Color.Transparent
		Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label140.ForeColor = System.Drawing.Color.Blue
		Label140.Location = New System.Drawing.Point(8, 20)
		Label140.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Label140.Name = "Label140"
		Label140.Size = New System.Drawing.Size(51, 37)
		Label140.TabIndex = 425
		Label140.Text = "Bit 15/31"
		Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Bq40z50_SfAlert0.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert0.Location = New System.Drawing.Point(756, 485)
		Bq40z50_SfAlert0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert0.Name = "Bq40z50_SfAlert0"
		Bq40z50_SfAlert0.Size = New System.Drawing.Size(50, 19)
		Bq40z50_SfAlert0.TabIndex = 410
		Bq40z50_SfAlert0.Text = "CUV"
		Bq40z50_SfAlert0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert0, "Cell Undervoltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert14.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert14.Location = New System.Drawing.Point(56, 485)
		Bq40z50_SfAlert14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert14.Name = "Bq40z50_SfAlert14"
		Bq40z50_SfAlert14.Size = New System.Drawing.Size(51, 19)
		Bq40z50_SfAlert14.TabIndex = 411
		Bq40z50_SfAlert14.Text = "CUVC"
		Bq40z50_SfAlert14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert14, "Cell Undervoltage Compensated" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert13.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert13.Location = New System.Drawing.Point(107, 485)
		Bq40z50_SfAlert13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert13.Name = "Bq40z50_SfAlert13"
		Bq40z50_SfAlert13.Size = New System.Drawing.Size(50, 19)
		Bq40z50_SfAlert13.TabIndex = 412
		Bq40z50_SfAlert13.Text = "OTD"
		Bq40z50_SfAlert13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert13, "Overtemperature During Discharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert12.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert12.Location = New System.Drawing.Point(156, 485)
		Bq40z50_SfAlert12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert12.Name = "Bq40z50_SfAlert12"
		Bq40z50_SfAlert12.Size = New System.Drawing.Size(50, 19)
		Bq40z50_SfAlert12.TabIndex = 413
		Bq40z50_SfAlert12.Text = "OTC"
		Bq40z50_SfAlert12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert12, "Overtemperature During Charge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert11.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert11.Location = New System.Drawing.Point(205, 485)
		Bq40z50_SfAlert11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert11.Name = "Bq40z50_SfAlert11"
		Bq40z50_SfAlert11.Size = New System.Drawing.Size(51, 19)
		Bq40z50_SfAlert11.TabIndex = 414
		Bq40z50_SfAlert11.Text = "AscDL"
		Bq40z50_SfAlert11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert11, "Short-circuit During Discharge Latch" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert10.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert10.Location = New System.Drawing.Point(256, 485)
		Bq40z50_SfAlert10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert10.Name = "Bq40z50_SfAlert10"
		Bq40z50_SfAlert10.Size = New System.Drawing.Size(51, 19)
		Bq40z50_SfAlert10.TabIndex = 415
		Bq40z50_SfAlert10.Text = "RSVD"
		Bq40z50_SfAlert10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert10, "Reserved. Do not use.")
		Bq40z50_SfAlert9.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert9.Location = New System.Drawing.Point(307, 485)
		Bq40z50_SfAlert9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert9.Name = "Bq40z50_SfAlert9"
		Bq40z50_SfAlert9.Size = New System.Drawing.Size(50, 19)
		Bq40z50_SfAlert9.TabIndex = 416
		Bq40z50_SfAlert9.Text = "AscCL"
		Bq40z50_SfAlert9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert9, "Short-circuit During Charge Latch" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert8.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert8.Location = New System.Drawing.Point(356, 485)
		Bq40z50_SfAlert8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert8.Name = "Bq40z50_SfAlert8"
		Bq40z50_SfAlert8.Size = New System.Drawing.Size(50, 19)
		Bq40z50_SfAlert8.TabIndex = 417
		Bq40z50_SfAlert8.Text = "RSVD"
		Bq40z50_SfAlert8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert8, "Reserved. Do not use.")
		Bq40z50_SfAlert7.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert7.Location = New System.Drawing.Point(405, 485)
		Bq40z50_SfAlert7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert7.Name = "Bq40z50_SfAlert7"
		Bq40z50_SfAlert7.Size = New System.Drawing.Size(51, 19)
		Bq40z50_SfAlert7.TabIndex = 418
		Bq40z50_SfAlert7.Text = "AoldL"
		Bq40z50_SfAlert7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert7, "Overload During Discharge Latch" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert6.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert6.Location = New System.Drawing.Point(456, 485)
		Bq40z50_SfAlert6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert6.Name = "Bq40z50_SfAlert6"
		Bq40z50_SfAlert6.Size = New System.Drawing.Size(51, 19)
		Bq40z50_SfAlert6.TabIndex = 419
		Bq40z50_SfAlert6.Text = "RSVD"
		Bq40z50_SfAlert6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert6, "Reserved. Do not use.")
		Bq40z50_SfAlert5.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert5.Location = New System.Drawing.Point(507, 485)
		Bq40z50_SfAlert5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert5.Name = "Bq40z50_SfAlert5"
		Bq40z50_SfAlert5.Size = New System.Drawing.Size(50, 19)
		Bq40z50_SfAlert5.TabIndex = 420
		Bq40z50_SfAlert5.Text = "OCD2"
		Bq40z50_SfAlert5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert5, "Overcurrent During Discharge 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert4.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert4.Location = New System.Drawing.Point(556, 485)
		Bq40z50_SfAlert4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert4.Name = "Bq40z50_SfAlert4"
		Bq40z50_SfAlert4.Size = New System.Drawing.Size(50, 19)
		Bq40z50_SfAlert4.TabIndex = 421
		Bq40z50_SfAlert4.Text = "OCD1"
		Bq40z50_SfAlert4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert4, "Overcurrent During Discharge 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert3.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert3.Location = New System.Drawing.Point(605, 485)
		Bq40z50_SfAlert3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert3.Name = "Bq40z50_SfAlert3"
		Bq40z50_SfAlert3.Size = New System.Drawing.Size(51, 19)
		Bq40z50_SfAlert3.TabIndex = 422
		Bq40z50_SfAlert3.Text = "OCC2"
		Bq40z50_SfAlert3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert3, "Overcurrent During Charge 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert2.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert2.Location = New System.Drawing.Point(656, 485)
		Bq40z50_SfAlert2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert2.Name = "Bq40z50_SfAlert2"
		Bq40z50_SfAlert2.Size = New System.Drawing.Size(51, 19)
		Bq40z50_SfAlert2.TabIndex = 423
		Bq40z50_SfAlert2.Text = "OCC1"
		Bq40z50_SfAlert2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert2, "Overcurrent During Charge 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert1.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert1.Location = New System.Drawing.Point(707, 485)
		Bq40z50_SfAlert1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert1.Name = "Bq40z50_SfAlert1"
		Bq40z50_SfAlert1.Size = New System.Drawing.Size(50, 19)
		Bq40z50_SfAlert1.TabIndex = 424
		Bq40z50_SfAlert1.Text = "COV"
		Bq40z50_SfAlert1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert1, "Cell Overvoltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert16.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert16.Location = New System.Drawing.Point(756, 466)
		Bq40z50_SfAlert16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert16.Name = "Bq40z50_SfAlert16"
		Bq40z50_SfAlert16.Size = New System.Drawing.Size(50, 19)
		Bq40z50_SfAlert16.TabIndex = 393
		Bq40z50_SfAlert16.Text = "OTF"
		Bq40z50_SfAlert16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert16, "Overtemperature FET" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert31.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert31.Location = New System.Drawing.Point(5, 466)
		Bq40z50_SfAlert31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert31.Name = "Bq40z50_SfAlert31"
		Bq40z50_SfAlert31.Size = New System.Drawing.Size(51, 19)
		Bq40z50_SfAlert31.TabIndex = 394
		Bq40z50_SfAlert31.Text = "RSVD"
		Bq40z50_SfAlert31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert31, "Reserved. Do not use.")
		Bq40z50_SfAlert30.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert30.Location = New System.Drawing.Point(56, 466)
		Bq40z50_SfAlert30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert30.Name = "Bq40z50_SfAlert30"
		Bq40z50_SfAlert30.Size = New System.Drawing.Size(51, 19)
		Bq40z50_SfAlert30.TabIndex = 395
		Bq40z50_SfAlert30.Text = "RSVD"
		Bq40z50_SfAlert30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert30, "Reserved. Do not use.")
		Bq40z50_SfAlert29.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert29.Location = New System.Drawing.Point(107, 466)
		Bq40z50_SfAlert29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert29.Name = "Bq40z50_SfAlert29"
		Bq40z50_SfAlert29.Size = New System.Drawing.Size(50, 19)
		Bq40z50_SfAlert29.TabIndex = 396
		Bq40z50_SfAlert29.Text = "RSVD"
		Bq40z50_SfAlert29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert29, "Reserved. Do not use.")
		Bq40z50_SfAlert28.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert28.Location = New System.Drawing.Point(156, 466)
		Bq40z50_SfAlert28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert28.Name = "Bq40z50_SfAlert28"
		Bq40z50_SfAlert28.Size = New System.Drawing.Size(50, 19)
		Bq40z50_SfAlert28.TabIndex = 397
		Bq40z50_SfAlert28.Text = "RSVD"
		Bq40z50_SfAlert28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert28, "Reserved. Do not use.")
		Bq40z50_SfAlert27.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert27.Location = New System.Drawing.Point(205, 466)
		Bq40z50_SfAlert27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert27.Name = "Bq40z50_SfAlert27"
		Bq40z50_SfAlert27.Size = New System.Drawing.Size(51, 19)
		Bq40z50_SfAlert27.TabIndex = 398
		Bq40z50_SfAlert27.Text = "UTD"
		Bq40z50_SfAlert27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert27, "Undertemperature During Discharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert26.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert26.Location = New System.Drawing.Point(256, 466)
		Bq40z50_SfAlert26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert26.Name = "Bq40z50_SfAlert26"
		Bq40z50_SfAlert26.Size = New System.Drawing.Size(51, 19)
		Bq40z50_SfAlert26.TabIndex = 399
		Bq40z50_SfAlert26.Text = "UTC"
		Bq40z50_SfAlert26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert26, "Undertemperature During Charge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert25.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert25.Location = New System.Drawing.Point(307, 466)
		Bq40z50_SfAlert25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert25.Name = "Bq40z50_SfAlert25"
		Bq40z50_SfAlert25.Size = New System.Drawing.Size(50, 19)
		Bq40z50_SfAlert25.TabIndex = 400
		Bq40z50_SfAlert25.Text = "PchGC"
		Bq40z50_SfAlert25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert25, "Over-Precharge Current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert24.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert24.Location = New System.Drawing.Point(356, 466)
		Bq40z50_SfAlert24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert24.Name = "Bq40z50_SfAlert24"
		Bq40z50_SfAlert24.Size = New System.Drawing.Size(50, 19)
		Bq40z50_SfAlert24.TabIndex = 401
		Bq40z50_SfAlert24.Text = "CHGV"
		Bq40z50_SfAlert24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert24, "Overcharging Voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert15.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert15.Location = New System.Drawing.Point(5, 485)
		Bq40z50_SfAlert15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert15.Name = "Bq40z50_SfAlert15"
		Bq40z50_SfAlert15.Size = New System.Drawing.Size(51, 19)
		Bq40z50_SfAlert15.TabIndex = 402
		Bq40z50_SfAlert15.Text = "RSVD"
		Bq40z50_SfAlert15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert15, "Reserved. Do not use.")
		Bq40z50_SfAlert23.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert23.Location = New System.Drawing.Point(405, 466)
		Bq40z50_SfAlert23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert23.Name = "Bq40z50_SfAlert23"
		Bq40z50_SfAlert23.Size = New System.Drawing.Size(51, 19)
		Bq40z50_SfAlert23.TabIndex = 403
		Bq40z50_SfAlert23.Text = "CHGC"
		Bq40z50_SfAlert23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert23, "Overcharging Current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert22.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert22.Location = New System.Drawing.Point(456, 466)
		Bq40z50_SfAlert22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert22.Name = "Bq40z50_SfAlert22"
		Bq40z50_SfAlert22.Size = New System.Drawing.Size(51, 19)
		Bq40z50_SfAlert22.TabIndex = 404
		Bq40z50_SfAlert22.Text = "OC"
		Bq40z50_SfAlert22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert22, "Overcharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert21.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert21.Location = New System.Drawing.Point(507, 466)
		Bq40z50_SfAlert21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert21.Name = "Bq40z50_SfAlert21"
		Bq40z50_SfAlert21.Size = New System.Drawing.Size(50, 19)
		Bq40z50_SfAlert21.TabIndex = 405
		Bq40z50_SfAlert21.Text = "CTOS"
		Bq40z50_SfAlert21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert21, "Charge Timeout Suspend" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert20.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert20.Location = New System.Drawing.Point(556, 466)
		Bq40z50_SfAlert20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert20.Name = "Bq40z50_SfAlert20"
		Bq40z50_SfAlert20.Size = New System.Drawing.Size(50, 19)
		Bq40z50_SfAlert20.TabIndex = 406
		Bq40z50_SfAlert20.Text = "CTO"
		Bq40z50_SfAlert20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert20, "Charge Timeout" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert19.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert19.Location = New System.Drawing.Point(605, 466)
		Bq40z50_SfAlert19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert19.Name = "Bq40z50_SfAlert19"
		Bq40z50_SfAlert19.Size = New System.Drawing.Size(51, 19)
		Bq40z50_SfAlert19.TabIndex = 407
		Bq40z50_SfAlert19.Text = "PTOS"
		Bq40z50_SfAlert19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert19, "Precharge Timeout Suspend" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert18.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert18.Location = New System.Drawing.Point(656, 466)
		Bq40z50_SfAlert18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert18.Name = "Bq40z50_SfAlert18"
		Bq40z50_SfAlert18.Size = New System.Drawing.Size(51, 19)
		Bq40z50_SfAlert18.TabIndex = 408
		Bq40z50_SfAlert18.Text = "PTO"
		Bq40z50_SfAlert18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert18, "Precharge Timeout" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_SfAlert17.BackColor = System.Drawing.Color.LightGray
		Bq40z50_SfAlert17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_SfAlert17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_SfAlert17.Location = New System.Drawing.Point(707, 466)
		Bq40z50_SfAlert17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_SfAlert17.Name = "Bq40z50_SfAlert17"
		Bq40z50_SfAlert17.Size = New System.Drawing.Size(50, 19)
		Bq40z50_SfAlert17.TabIndex = 409
		Bq40z50_SfAlert17.Text = "RSVD"
		Bq40z50_SfAlert17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_SfAlert17, "Reserved. Do not use.")
		Bq40z50_PFAlert0.BackColor = System.Drawing.Color.LightGray
		Bq40z50_PFAlert0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_PFAlert0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_PFAlert0.Location = New System.Drawing.Point(757, 327)
		Bq40z50_PFAlert0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_PFAlert0.Name = "Bq40z50_PFAlert0"
		Bq40z50_PFAlert0.Size = New System.Drawing.Size(50, 19)
		Bq40z50_PFAlert0.TabIndex = 378
		Bq40z50_PFAlert0.Text = "SUV"
		Bq40z50_PFAlert0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_PFAlert0, "Safety Cell Undervoltage Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_PFAlert14.BackColor = System.Drawing.Color.LightGray
		Bq40z50_PFAlert14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_PFAlert14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_PFAlert14.Location = New System.Drawing.Point(59, 327)
		Bq40z50_PFAlert14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_PFAlert14.Name = "Bq40z50_PFAlert14"
		Bq40z50_PFAlert14.Size = New System.Drawing.Size(50, 19)
		Bq40z50_PFAlert14.TabIndex = 379
		Bq40z50_PFAlert14.Text = "RSVD"
		Bq40z50_PFAlert14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_PFAlert14, "Reserved. Do not use.")
		Bq40z50_PFAlert13.BackColor = System.Drawing.Color.LightGray
		Bq40z50_PFAlert13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_PFAlert13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_PFAlert13.Location = New System.Drawing.Point(108, 327)
		Bq40z50_PFAlert13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_PFAlert13.Name = "Bq40z50_PFAlert13"
		Bq40z50_PFAlert13.Size = New System.Drawing.Size(50, 19)
		Bq40z50_PFAlert13.TabIndex = 380
		Bq40z50_PFAlert13.Text = "RSVD"
		Bq40z50_PFAlert13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_PFAlert13, "Reserved. Do not use.")
		Bq40z50_PFAlert12.BackColor = System.Drawing.Color.LightGray
		Bq40z50_PFAlert12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_PFAlert12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_PFAlert12.Location = New System.Drawing.Point(157, 327)
		Bq40z50_PFAlert12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_PFAlert12.Name = "Bq40z50_PFAlert12"
		Bq40z50_PFAlert12.Size = New System.Drawing.Size(51, 19)
		Bq40z50_PFAlert12.TabIndex = 381
		Bq40z50_PFAlert12.Text = "VIMA"
		Bq40z50_PFAlert12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_PFAlert12, "Voltage Imbalance while Pack is Active Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_PFAlert11.BackColor = System.Drawing.Color.LightGray
		Bq40z50_PFAlert11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_PFAlert11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_PFAlert11.Location = New System.Drawing.Point(208, 327)
		Bq40z50_PFAlert11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_PFAlert11.Name = "Bq40z50_PFAlert11"
		Bq40z50_PFAlert11.Size = New System.Drawing.Size(51, 19)
		Bq40z50_PFAlert11.TabIndex = 382
		Bq40z50_PFAlert11.Text = "VIMR"
		Bq40z50_PFAlert11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_PFAlert11, "Voltage Imbalance while Pack At Rest Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_PFAlert10.BackColor = System.Drawing.Color.LightGray
		Bq40z50_PFAlert10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_PFAlert10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_PFAlert10.Location = New System.Drawing.Point(259, 327)
		Bq40z50_PFAlert10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_PFAlert10.Name = "Bq40z50_PFAlert10"
		Bq40z50_PFAlert10.Size = New System.Drawing.Size(50, 19)
		Bq40z50_PFAlert10.TabIndex = 383
		Bq40z50_PFAlert10.Text = "CD"
		Bq40z50_PFAlert10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_PFAlert10, "Capacity Degradation Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_PFAlert9.BackColor = System.Drawing.Color.LightGray
		Bq40z50_PFAlert9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_PFAlert9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_PFAlert9.Location = New System.Drawing.Point(308, 327)
		Bq40z50_PFAlert9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_PFAlert9.Name = "Bq40z50_PFAlert9"
		Bq40z50_PFAlert9.Size = New System.Drawing.Size(50, 19)
		Bq40z50_PFAlert9.TabIndex = 384
		Bq40z50_PFAlert9.Text = "IMP"
		Bq40z50_PFAlert9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_PFAlert9, "Impedance Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_PFAlert8.BackColor = System.Drawing.Color.LightGray
		Bq40z50_PFAlert8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_PFAlert8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_PFAlert8.Location = New System.Drawing.Point(357, 327)
		Bq40z50_PFAlert8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_PFAlert8.Name = "Bq40z50_PFAlert8"
		Bq40z50_PFAlert8.Size = New System.Drawing.Size(51, 19)
		Bq40z50_PFAlert8.TabIndex = 385
		Bq40z50_PFAlert8.Text = "CB"
		Bq40z50_PFAlert8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_PFAlert8, "Cell Balancing Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_PFAlert7.BackColor = System.Drawing.Color.LightGray
		Bq40z50_PFAlert7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_PFAlert7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_PFAlert7.Location = New System.Drawing.Point(408, 327)
		Bq40z50_PFAlert7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_PFAlert7.Name = "Bq40z50_PFAlert7"
		Bq40z50_PFAlert7.Size = New System.Drawing.Size(51, 19)
		Bq40z50_PFAlert7.TabIndex = 386
		Bq40z50_PFAlert7.Text = "QIM"
		Bq40z50_PFAlert7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_PFAlert7, "QMax Imbalance Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_PFAlert6.BackColor = System.Drawing.Color.LightGray
		Bq40z50_PFAlert6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_PFAlert6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_PFAlert6.Location = New System.Drawing.Point(459, 327)
		Bq40z50_PFAlert6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_PFAlert6.Name = "Bq40z50_PFAlert6"
		Bq40z50_PFAlert6.Size = New System.Drawing.Size(50, 19)
		Bq40z50_PFAlert6.TabIndex = 387
		Bq40z50_PFAlert6.Text = "SOTF"
		Bq40z50_PFAlert6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_PFAlert6, "Safety Overtemperature FET Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_PFAlert5.BackColor = System.Drawing.Color.LightGray
		Bq40z50_PFAlert5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_PFAlert5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_PFAlert5.Location = New System.Drawing.Point(508, 327)
		Bq40z50_PFAlert5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_PFAlert5.Name = "Bq40z50_PFAlert5"
		Bq40z50_PFAlert5.Size = New System.Drawing.Size(50, 19)
		Bq40z50_PFAlert5.TabIndex = 388
		Bq40z50_PFAlert5.Text = "RSVD"
		Bq40z50_PFAlert5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_PFAlert5, "Reserved. Do not use.")
		Bq40z50_PFAlert4.BackColor = System.Drawing.Color.LightGray
		Bq40z50_PFAlert4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_PFAlert4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_PFAlert4.Location = New System.Drawing.Point(557, 327)
		Bq40z50_PFAlert4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_PFAlert4.Name = "Bq40z50_PFAlert4"
		Bq40z50_PFAlert4.Size = New System.Drawing.Size(51, 19)
		Bq40z50_PFAlert4.TabIndex = 389
		Bq40z50_PFAlert4.Text = "SOT"
		Bq40z50_PFAlert4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_PFAlert4, "Safety Overtemperature Cell Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_PFAlert3.BackColor = System.Drawing.Color.LightGray
		Bq40z50_PFAlert3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_PFAlert3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_PFAlert3.Location = New System.Drawing.Point(608, 327)
		Bq40z50_PFAlert3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_PFAlert3.Name = "Bq40z50_PFAlert3"
		Bq40z50_PFAlert3.Size = New System.Drawing.Size(51, 19)
		Bq40z50_PFAlert3.TabIndex = 390
		Bq40z50_PFAlert3.Text = "SocD"
		Bq40z50_PFAlert3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_PFAlert3, "Safety Overcurrent in Discharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
		Bq40z50_PFAlert2.BackColor = System.Drawing.Color.LightGray
		Bq40z50_PFAlert2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Bq40z50_PFAlert2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Bq40z50_PFAlert2.Location = New System.Drawing.Point(659, 327)
		Bq40z50_PFAlert2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Bq40z50_PFAlert2.Name = "Bq40z50_PFAlert2"
		Bq40z50_PFAlert2.Size = New System.Drawing.Size(50, 19)
		Bq40z50_PFAlert2.TabIndex = 391
		Bq40z50_PFAlert2.Text = "SOCC"
		Bq40z50_PFAlert2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ToolTip.SetToolTip(Bq40z50_PFAlert2, "Safety Overcurrent in Charge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 Not Detected")
		Bq40z50_PFAlert1.BackColor = System.Drawing.Color.LightGray
		Bq40z50_PFAlert1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
	End Sub
End Class
