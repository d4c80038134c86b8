Partial Class Main
    Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.Bq40z50_ChStat14.TabIndex = 172
        Me.Bq40z50_ChStat14.Text = "VCT"
        Me.Bq40z50_ChStat14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat14, "Charge Termination" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        Me.Bq40z50_ChStat13.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat13.Location = New System.Drawing.Point(108, 101)
        Me.Bq40z50_ChStat13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat13.Name = "Bq40z50_ChStat13"
        Me.Bq40z50_ChStat13.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_ChStat13.TabIndex = 173
        Me.Bq40z50_ChStat13.Text = "MCHG"
        Me.Bq40z50_ChStat13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat13, "Maintenance Charge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        Me.Bq40z50_ChStat12.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat12.Location = New System.Drawing.Point(157, 101)
        Me.Bq40z50_ChStat12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat12.Name = "Bq40z50_ChStat12"
        Me.Bq40z50_ChStat12.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_ChStat12.TabIndex = 174
        Me.Bq40z50_ChStat12.Text = "IN"
        Me.Bq40z50_ChStat12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat12, "Charge Inhibit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        Me.Bq40z50_ChStat11.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat11.Location = New System.Drawing.Point(208, 101)
        Me.Bq40z50_ChStat11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat11.Name = "Bq40z50_ChStat11"
        Me.Bq40z50_ChStat11.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_ChStat11.TabIndex = 175
        Me.Bq40z50_ChStat11.Text = "HV"
        Me.Bq40z50_ChStat11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat11, "High Voltage Region" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        Me.Bq40z50_ChStat10.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat10.Location = New System.Drawing.Point(259, 101)
        Me.Bq40z50_ChStat10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat10.Name = "Bq40z50_ChStat10"
        Me.Bq40z50_ChStat10.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_ChStat10.TabIndex = 176
        Me.Bq40z50_ChStat10.Text = "MV"
        Me.Bq40z50_ChStat10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat10, "Mid Voltage Region" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        Me.Bq40z50_ChStat9.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat9.Location = New System.Drawing.Point(308, 101)
        Me.Bq40z50_ChStat9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat9.Name = "Bq40z50_ChStat9"
        Me.Bq40z50_ChStat9.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_ChStat9.TabIndex = 177
        Me.Bq40z50_ChStat9.Text = "LV"
        Me.Bq40z50_ChStat9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat9, "Low Voltage Region" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        Me.Bq40z50_ChStat8.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat8.Location = New System.Drawing.Point(357, 101)
        Me.Bq40z50_ChStat8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat8.Name = "Bq40z50_ChStat8"
        Me.Bq40z50_ChStat8.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_ChStat8.TabIndex = 178
        Me.Bq40z50_ChStat8.Text = "PV"
        Me.Bq40z50_ChStat8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat8, "Precharge Voltage Region" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        Me.Bq40z50_ChStat7.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat7.Location = New System.Drawing.Point(408, 101)
        Me.Bq40z50_ChStat7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat7.Name = "Bq40z50_ChStat7"
        Me.Bq40z50_ChStat7.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_ChStat7.TabIndex = 179
        Me.Bq40z50_ChStat7.Text = "RSVD"
        Me.Bq40z50_ChStat7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat7, "Reserved. Do not use.")
        Me.Bq40z50_ChStat6.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat6.Location = New System.Drawing.Point(459, 101)
        Me.Bq40z50_ChStat6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat6.Name = "Bq40z50_ChStat6"
        Me.Bq40z50_ChStat6.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_ChStat6.TabIndex = 180
        Me.Bq40z50_ChStat6.Text = "OT"
        Me.Bq40z50_ChStat6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat6, "Overtemperature Region" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        Me.Bq40z50_ChStat5.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat5.Location = New System.Drawing.Point(508, 101)
        Me.Bq40z50_ChStat5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat5.Name = "Bq40z50_ChStat5"
        Me.Bq40z50_ChStat5.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_ChStat5.TabIndex = 181
        Me.Bq40z50_ChStat5.Text = "HT"
        Me.Bq40z50_ChStat5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat5, "High Temperature Region" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        Me.Bq40z50_ChStat4.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat4.Location = New System.Drawing.Point(557, 101)
        Me.Bq40z50_ChStat4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat4.Name = "Bq40z50_ChStat4"
        Me.Bq40z50_ChStat4.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_ChStat4.TabIndex = 182
        Me.Bq40z50_ChStat4.Text = "STH"
        Me.Bq40z50_ChStat4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat4, "Standard Temperature High Region" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        Me.Bq40z50_ChStat3.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat3.Location = New System.Drawing.Point(608, 101)
        Me.Bq40z50_ChStat3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat3.Name = "Bq40z50_ChStat3"
        Me.Bq40z50_ChStat3.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_ChStat3.TabIndex = 183
        Me.Bq40z50_ChStat3.Text = "RT"
        Me.Bq40z50_ChStat3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat3, "Recommended Temperature Region" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        Me.Bq40z50_ChStat2.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat2.Location = New System.Drawing.Point(659, 101)
        Me.Bq40z50_ChStat2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat2.Name = "Bq40z50_ChStat2"
        Me.Bq40z50_ChStat2.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_ChStat2.TabIndex = 184
        Me.Bq40z50_ChStat2.Text = "STL"
        Me.Bq40z50_ChStat2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat2, "Standard Temperature Low Region" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        Me.Bq40z50_ChStat1.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat1.Location = New System.Drawing.Point(708, 101)
        Me.Bq40z50_ChStat1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat1.Name = "Bq40z50_ChStat1"
        Me.Bq40z50_ChStat1.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_ChStat1.TabIndex = 185
        Me.Bq40z50_ChStat1.Text = "LT"
        Me.Bq40z50_ChStat1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat1, "Low Temperature Region" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(4, 63)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(124, 17)
        Me.Label66.TabIndex = 84
        Me.Label66.Text = "Charging Status"
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Location = New System.Drawing.Point(808, 102)
        Me.Label146.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(14, 16)
        Me.Label146.TabIndex = 160
        Me.Label146.Text = "L"
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Location = New System.Drawing.Point(808, 81)
        Me.Label150.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(17, 16)
        Me.Label150.TabIndex = 159
        Me.Label150.Text = "H"
        Me.Bq40z50_ChStat16.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat16.Location = New System.Drawing.Point(757, 82)
        Me.Bq40z50_ChStat16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat16.Name = "Bq40z50_ChStat16"
        Me.Bq40z50_ChStat16.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_ChStat16.TabIndex = 51
        Me.Bq40z50_ChStat16.Text = "CVR"
        Me.Bq40z50_ChStat16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat16, "Charging Voltage Rate of Change" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        Me.Bq40z50_ChStat31.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat31.Location = New System.Drawing.Point(8, 82)
        Me.Bq40z50_ChStat31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat31.Name = "Bq40z50_ChStat31"
        Me.Bq40z50_ChStat31.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_ChStat31.TabIndex = 68
        Me.Bq40z50_ChStat31.Text = "N/A"
        Me.Bq40z50_ChStat31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat31, "Not applicable.")
        Me.Bq40z50_ChStat30.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat30.Location = New System.Drawing.Point(59, 82)
        Me.Bq40z50_ChStat30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat30.Name = "Bq40z50_ChStat30"
        Me.Bq40z50_ChStat30.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_ChStat30.TabIndex = 69
        Me.Bq40z50_ChStat30.Text = "N/A"
        Me.Bq40z50_ChStat30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat30, "Not applicable.")
        Me.Bq40z50_ChStat29.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat29.Location = New System.Drawing.Point(108, 82)
        Me.Bq40z50_ChStat29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat29.Name = "Bq40z50_ChStat29"
        Me.Bq40z50_ChStat29.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_ChStat29.TabIndex = 70
        Me.Bq40z50_ChStat29.Text = "N/A"
        Me.Bq40z50_ChStat29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat29, "Not applicable.")
        Me.Bq40z50_ChStat28.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat28.Location = New System.Drawing.Point(157, 82)
        Me.Bq40z50_ChStat28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat28.Name = "Bq40z50_ChStat28"
        Me.Bq40z50_ChStat28.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_ChStat28.TabIndex = 71
        Me.Bq40z50_ChStat28.Text = "N/A"
        Me.Bq40z50_ChStat28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat28, "Not applicable.")
        Me.Bq40z50_ChStat27.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat27.Location = New System.Drawing.Point(208, 82)
        Me.Bq40z50_ChStat27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat27.Name = "Bq40z50_ChStat27"
        Me.Bq40z50_ChStat27.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_ChStat27.TabIndex = 72
        Me.Bq40z50_ChStat27.Text = "N/A"
        Me.Bq40z50_ChStat27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat27, "Not applicable.")
        Me.Bq40z50_ChStat26.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat26.Location = New System.Drawing.Point(259, 82)
        Me.Bq40z50_ChStat26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat26.Name = "Bq40z50_ChStat26"
        Me.Bq40z50_ChStat26.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_ChStat26.TabIndex = 73
        Me.Bq40z50_ChStat26.Text = "N/A"
        Me.Bq40z50_ChStat26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat26, "Not applicable.")
        Me.Bq40z50_ChStat25.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat25.Location = New System.Drawing.Point(308, 82)
        Me.Bq40z50_ChStat25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat25.Name = "Bq40z50_ChStat25"
        Me.Bq40z50_ChStat25.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_ChStat25.TabIndex = 74
        Me.Bq40z50_ChStat25.Text = "N/A"
        Me.Bq40z50_ChStat25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat25, "Not applicable.")
        Me.Bq40z50_ChStat24.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat24.Location = New System.Drawing.Point(357, 82)
        Me.Bq40z50_ChStat24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat24.Name = "Bq40z50_ChStat24"
        Me.Bq40z50_ChStat24.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_ChStat24.TabIndex = 75
        Me.Bq40z50_ChStat24.Text = "N/A"
        Me.Bq40z50_ChStat24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat24, "Not applicable.")
        Me.Bq40z50_ChStat15.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat15.Location = New System.Drawing.Point(8, 101)
        Me.Bq40z50_ChStat15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat15.Name = "Bq40z50_ChStat15"
        Me.Bq40z50_ChStat15.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_ChStat15.TabIndex = 76
        Me.Bq40z50_ChStat15.Text = "CCR"
        Me.Bq40z50_ChStat15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat15, "Charging Current Rate of Change" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        Me.Bq40z50_ChStat23.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat23.Location = New System.Drawing.Point(408, 82)
        Me.Bq40z50_ChStat23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat23.Name = "Bq40z50_ChStat23"
        Me.Bq40z50_ChStat23.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_ChStat23.TabIndex = 77
        Me.Bq40z50_ChStat23.Text = "RSVD"
        Me.Bq40z50_ChStat23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat23, "Reserved. Do not use.")
        Me.Bq40z50_ChStat22.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat22.Location = New System.Drawing.Point(459, 82)
        Me.Bq40z50_ChStat22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat22.Name = "Bq40z50_ChStat22"
        Me.Bq40z50_ChStat22.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_ChStat22.TabIndex = 78
        Me.Bq40z50_ChStat22.Text = "RSVD"
        Me.Bq40z50_ChStat22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat22, "Reserved. Do not use.")
        Me.Bq40z50_ChStat21.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat21.Location = New System.Drawing.Point(508, 82)
        Me.Bq40z50_ChStat21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat21.Name = "Bq40z50_ChStat21"
        Me.Bq40z50_ChStat21.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_ChStat21.TabIndex = 79
        Me.Bq40z50_ChStat21.Text = "RSVD"
        Me.Bq40z50_ChStat21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat21, "Reserved. Do not use.")
        Me.Bq40z50_ChStat20.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat20.Location = New System.Drawing.Point(557, 82)
        Me.Bq40z50_ChStat20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat20.Name = "Bq40z50_ChStat20"
        Me.Bq40z50_ChStat20.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_ChStat20.TabIndex = 80
        Me.Bq40z50_ChStat20.Text = "RSVD"
        Me.Bq40z50_ChStat20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat20, "Reserved. Do not use.")
        Me.Bq40z50_ChStat19.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat19.Location = New System.Drawing.Point(608, 82)
        Me.Bq40z50_ChStat19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat19.Name = "Bq40z50_ChStat19"
        Me.Bq40z50_ChStat19.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_ChStat19.TabIndex = 81
        Me.Bq40z50_ChStat19.Text = "RSVD"
        Me.Bq40z50_ChStat19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat19, "Reserved. Do not use.")
        Me.Bq40z50_ChStat18.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat18.Location = New System.Drawing.Point(659, 82)
        Me.Bq40z50_ChStat18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat18.Name = "Bq40z50_ChStat18"
        Me.Bq40z50_ChStat18.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_ChStat18.TabIndex = 82
        Me.Bq40z50_ChStat18.Text = "RSVD"
        Me.Bq40z50_ChStat18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat18, "Reserved. Do not use.")
        Me.Bq40z50_ChStat17.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat17.Location = New System.Drawing.Point(708, 82)
        Me.Bq40z50_ChStat17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat17.Name = "Bq40z50_ChStat17"
        Me.Bq40z50_ChStat17.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_ChStat17.TabIndex = 83
        Me.Bq40z50_ChStat17.Text = "CCC"
        Me.Bq40z50_ChStat17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat17, "Charging Loss Compensation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        Me.RegStatusPanel.Controls.Add(Me.BatMod_ManStaus_Label)
        Me.RegStatusPanel.Controls.Add(Me.BatStat15)
        Me.RegStatusPanel.Controls.Add(Me.BatStat14)
        Me.RegStatusPanel.Controls.Add(Me.BatModLow)
        Me.RegStatusPanel.Controls.Add(Me.BatStat13)
        Me.RegStatusPanel.Controls.Add(Me.BatModHigh)
        Me.RegStatusPanel.Controls.Add(Me.BatStat12)
        Me.RegStatusPanel.Controls.Add(Me.BatStat11)
        Me.RegStatusPanel.Controls.Add(Me.BatStat10)
        Me.RegStatusPanel.Controls.Add(Me.BatStat9)
        Me.RegStatusPanel.Controls.Add(Me.BatStat8)
        Me.RegStatusPanel.Controls.Add(Me.BatStat7)
        Me.RegStatusPanel.Controls.Add(Me.BatStat6)
        Me.RegStatusPanel.Controls.Add(Me.BatStat5)
        Me.RegStatusPanel.Controls.Add(Me.BatStat4)
        Me.RegStatusPanel.Controls.Add(Me.BatStat3)
        Me.RegStatusPanel.Controls.Add(Me.BatStat2)
        Me.RegStatusPanel.Controls.Add(Me.BatStat1)
        Me.RegStatusPanel.Controls.Add(Me.BatStat0)
        Me.RegStatusPanel.Controls.Add(Me.BatStatLow)
        Me.RegStatusPanel.Controls.Add(Me.BatStatLabel)
        Me.RegStatusPanel.Controls.Add(Me.BatStatHigh)
        Me.RegStatusPanel.Controls.Add(Me.BatMod15)
        Me.RegStatusPanel.Controls.Add(Me.BatMod14)
        Me.RegStatusPanel.Controls.Add(Me.BatMod13)
        Me.RegStatusPanel.Controls.Add(Me.BatMod12)
        Me.RegStatusPanel.Controls.Add(Me.BatMod11)
        Me.RegStatusPanel.Controls.Add(Me.BatMod10)
        Me.RegStatusPanel.Controls.Add(Me.BatMod9)
        Me.RegStatusPanel.Controls.Add(Me.BatMod8)
        Me.RegStatusPanel.Controls.Add(Me.BatMod7)
        Me.RegStatusPanel.Controls.Add(Me.BatMod6)
        Me.RegStatusPanel.Controls.Add(Me.BatMod5)
        Me.RegStatusPanel.Controls.Add(Me.BatMod4)
        Me.RegStatusPanel.Controls.Add(Me.BatMod3)
        Me.RegStatusPanel.Controls.Add(Me.BatMod2)
        Me.RegStatusPanel.Controls.Add(Me.BatMod1)
        Me.RegStatusPanel.Controls.Add(Me.BatMod0)
        Me.RegStatusPanel.Location = New System.Drawing.Point(95, 63)
        Me.RegStatusPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.RegStatusPanel.Name = "RegStatusPanel"
        Me.RegStatusPanel.Size = New System.Drawing.Size(827, 142)
        Me.RegStatusPanel.TabIndex = 171
        Me.BatMod_ManStaus_Label.AutoSize = True
        Me.BatMod_ManStaus_Label.BackColor = System.Drawing.Color.Transparent
        Me.BatMod_ManStaus_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatMod_ManStaus_Label.Location = New System.Drawing.Point(4, 0)
        Me.BatMod_ManStaus_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatMod_ManStaus_Label.Name = "BatMod_ManStaus_Label"
        Me.BatMod_ManStaus_Label.Size = New System.Drawing.Size(104, 17)
        Me.BatMod_ManStaus_Label.TabIndex = 135
        Me.BatMod_ManStaus_Label.Text = "Battery Mode"
        Me.BatStat15.BackColor = System.Drawing.Color.LightGray
        Me.BatStat15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatStat15.Location = New System.Drawing.Point(11, 94)
        Me.BatStat15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStat15.Name = "BatStat15"
        Me.BatStat15.Size = New System.Drawing.Size(90, 19)
        Me.BatStat15.TabIndex = 0
        Me.BatStat15.Text = "OCA"
        Me.BatStat15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatStat15, "1 = Over Charged Alarm")
        Me.BatStat14.BackColor = System.Drawing.Color.LightGray
        Me.BatStat14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatStat14.Location = New System.Drawing.Point(99, 94)
        Me.BatStat14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStat14.Name = "BatStat14"
        Me.BatStat14.Size = New System.Drawing.Size(90, 19)
        Me.BatStat14.TabIndex = 1
        Me.BatStat14.Text = "TCA"
        Me.BatStat14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatStat14, "1 = Terminate Charge Alarm")
        Me.BatModLow.AutoSize = True
        Me.BatModLow.BackColor = System.Drawing.Color.Transparent
        Me.BatModLow.Location = New System.Drawing.Point(741, 39)
        Me.BatModLow.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatModLow.Name = "BatModLow"
        Me.BatModLow.Size = New System.Drawing.Size(61, 16)
        Me.BatModLow.TabIndex = 168
        Me.BatModLow.Text = "Low Byte"
        Me.BatStat13.BackColor = System.Drawing.Color.LightGray
        Me.BatStat13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatStat13.Location = New System.Drawing.Point(188, 94)
        Me.BatStat13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStat13.Name = "BatStat13"
        Me.BatStat13.Size = New System.Drawing.Size(90, 19)
        Me.BatStat13.TabIndex = 2
        Me.BatStat13.Text = "RSVD"
        Me.BatStat13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatStat13, "Reserved")
        Me.BatModHigh.AutoSize = True
        Me.BatModHigh.BackColor = System.Drawing.Color.Transparent
        Me.BatModHigh.Location = New System.Drawing.Point(741, 22)
        Me.BatModHigh.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatModHigh.Name = "BatModHigh"
        Me.BatModHigh.Size = New System.Drawing.Size(65, 16)
        Me.BatModHigh.TabIndex = 167
        Me.BatModHigh.Text = "High Byte"
        Me.BatStat12.BackColor = System.Drawing.Color.LightGray
        Me.BatStat12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatStat12.Location = New System.Drawing.Point(277, 94)
        Me.BatStat12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStat12.Name = "BatStat12"
        Me.BatStat12.Size = New System.Drawing.Size(90, 19)
        Me.BatStat12.TabIndex = 3
        Me.BatStat12.Text = "OTA"
        Me.BatStat12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatStat12, "1 = Over Temperature Alarm")
        Me.BatStat11.BackColor = System.Drawing.Color.LightGray
        Me.BatStat11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatStat11.Location = New System.Drawing.Point(365, 94)
        Me.BatStat11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStat11.Name = "BatStat11"
        Me.BatStat11.Size = New System.Drawing.Size(90, 19)
        Me.BatStat11.TabIndex = 4
        Me.BatStat11.Text = "TDA"
        Me.BatStat11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatStat11, "1 = Terminate Discharge Alarm")
        Me.BatStat10.BackColor = System.Drawing.Color.LightGray
        Me.BatStat10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatStat10.Location = New System.Drawing.Point(455, 94)
        Me.BatStat10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStat10.Name = "BatStat10"
        Me.BatStat10.Size = New System.Drawing.Size(90, 19)
        Me.BatStat10.TabIndex = 5
        Me.BatStat10.Text = "RSVD"
        Me.BatStat10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatStat10, "Reserved")
        Me.BatStat9.BackColor = System.Drawing.Color.LightGray
        Me.BatStat9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatStat9.Location = New System.Drawing.Point(544, 94)
        Me.BatStat9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStat9.Name = "BatStat9"
        Me.BatStat9.Size = New System.Drawing.Size(90, 19)
        Me.BatStat9.TabIndex = 6
        Me.BatStat9.Text = "RCA"
        Me.BatStat9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatStat9, "Remaining Capacity Alarm:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Remaining Capacity Alarm is set see:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SBS:RemainingCapacity" &
        "Alarm(0x01)")
        Me.BatStat8.BackColor = System.Drawing.Color.LightGray
        Me.BatStat8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatStat8.Location = New System.Drawing.Point(633, 94)
        Me.BatStat8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStat8.Name = "BatStat8"
        Me.BatStat8.Size = New System.Drawing.Size(90, 19)
        Me.BatStat8.TabIndex = 7
        Me.BatStat8.Text = "RTA"
        Me.BatStat8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatStat8, "Remaining Time Alarm:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Remaining Time Alarm is set see:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SBS:RemainingTimeAlarm" &
        "(0x02)")
        Me.BatStat7.BackColor = System.Drawing.Color.LightGray
        Me.BatStat7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatStat7.Location = New System.Drawing.Point(11, 112)
        Me.BatStat7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStat7.Name = "BatStat7"
        Me.BatStat7.Size = New System.Drawing.Size(90, 19)
        Me.BatStat7.TabIndex = 8
        Me.BatStat7.Text = "INIT"
        Me.BatStat7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatStat7, "1 = Initialization." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This flag is cleared approx. 1 second after device reset," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "after all SBS par" &
        "ameters")
        Me.BatStat6.BackColor = System.Drawing.Color.LightGray
        Me.BatStat6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatStat6.Location = New System.Drawing.Point(99, 112)
        Me.BatStat6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStat6.Name = "BatStat6"
        Me.BatStat6.Size = New System.Drawing.Size(90, 19)
        Me.BatStat6.TabIndex = 9
        Me.BatStat6.Text = "DSG"
        Me.BatStat6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatStat6, "Discharging:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = bq20z90/bq20z95 is in charging mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = bq20z90/bq20z95 is in discharging mode," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "relaxatio" &
        "n mode, or valid charge termination" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "has occurred." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "see: ""Gas Gauging"" chapter in SLUU264A.")
        Me.BatStat5.BackColor = System.Drawing.Color.LightGray
        Me.BatStat5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatStat5.Location = New System.Drawing.Point(188, 112)
        Me.BatStat5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStat5.Name = "BatStat5"
        Me.BatStat5.Size = New System.Drawing.Size(90, 19)
        Me.BatStat5.TabIndex = 10
        Me.BatStat5.Text = "FC"
        Me.BatStat5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatStat5, "1 = Fully Charged")
        Me.BatStat4.BackColor = System.Drawing.Color.LightGray
        Me.BatStat4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatStat4.Location = New System.Drawing.Point(277, 112)
        Me.BatStat4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStat4.Name = "BatStat4"
        Me.BatStat4.Size = New System.Drawing.Size(90, 19)
        Me.BatStat4.TabIndex = 11
        Me.BatStat4.Text = "FD"
        Me.BatStat4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatStat4, "1 = Fully Discharged")
        Me.BatStat3.BackColor = System.Drawing.Color.LightGray
        Me.BatStat3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatStat3.Location = New System.Drawing.Point(365, 112)
        Me.BatStat3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStat3.Name = "BatStat3"
        Me.BatStat3.Size = New System.Drawing.Size(90, 19)
        Me.BatStat3.TabIndex = 12
        Me.BatStat3.Text = "EC3"
        Me.BatStat3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatStat3, resources.GetString("BatStat3.ToolTip"))
        Me.BatStat2.BackColor = System.Drawing.Color.LightGray
        Me.BatStat2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatStat2.Location = New System.Drawing.Point(455, 112)
        Me.BatStat2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStat2.Name = "BatStat2"
        Me.BatStat2.Size = New System.Drawing.Size(90, 19)
        Me.BatStat2.TabIndex = 13
        Me.BatStat2.Text = "EC2"
        Me.BatStat2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatStat2, resources.GetString("BatStat2.ToolTip"))
        Me.BatStat1.BackColor = System.Drawing.Color.LightGray
        Me.BatStat1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatStat1.Location = New System.Drawing.Point(544, 112)
        Me.BatStat1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStat1.Name = "BatStat1"
        Me.BatStat1.Size = New System.Drawing.Size(90, 19)
        Me.BatStat1.TabIndex = 14
        Me.BatStat1.Text = "EC1"
        Me.BatStat1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatStat1, resources.GetString("BatStat1.ToolTip"))
        Me.BatStat0.BackColor = System.Drawing.Color.LightGray
        Me.BatStat0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatStat0.Location = New System.Drawing.Point(633, 112)
        Me.BatStat0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStat0.Name = "BatStat0"
        Me.BatStat0.Size = New System.Drawing.Size(90, 19)
        Me.BatStat0.TabIndex = 15
        Me.BatStat0.Text = "EC0"
        Me.BatStat0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatStat0, resources.GetString("BatStat0.ToolTip"))
        Me.BatStatLow.AutoSize = True
        Me.BatStatLow.BackColor = System.Drawing.Color.Transparent
        Me.BatStatLow.Location = New System.Drawing.Point(741, 114)
        Me.BatStatLow.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStatLow.Name = "BatStatLow"
        Me.BatStatLow.Size = New System.Drawing.Size(61, 16)
        Me.BatStatLow.TabIndex = 154
        Me.BatStatLow.Text = "Low Byte"
        Me.BatStatLabel.AutoSize = True
        Me.BatStatLabel.BackColor = System.Drawing.Color.Transparent
        Me.BatStatLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatStatLabel.Location = New System.Drawing.Point(4, 74)
        Me.BatStatLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStatLabel.Name = "BatStatLabel"
        Me.BatStatLabel.Size = New System.Drawing.Size(111, 17)
        Me.BatStatLabel.TabIndex = 16
        Me.BatStatLabel.Text = "Battery Status"
        Me.BatStatHigh.AutoSize = True
        Me.BatStatHigh.BackColor = System.Drawing.Color.Transparent
        Me.BatStatHigh.Location = New System.Drawing.Point(741, 96)
        Me.BatStatHigh.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatStatHigh.Name = "BatStatHigh"
        Me.BatStatHigh.Size = New System.Drawing.Size(65, 16)
        Me.BatStatHigh.TabIndex = 153
        Me.BatStatHigh.Text = "High Byte"
        Me.BatMod15.BackColor = System.Drawing.Color.LightGray
        Me.BatMod15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatMod15.Location = New System.Drawing.Point(11, 20)
        Me.BatMod15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatMod15.Name = "BatMod15"
        Me.BatMod15.Size = New System.Drawing.Size(90, 19)
        Me.BatMod15.TabIndex = 119
        Me.BatMod15.Text = "CapM"
        Me.BatMod15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatMod15, "Sets the units used for capacity information and internal calculation:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Reports in mA or mAh (default)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Reports in 10mW or " &
                "10mWh")
        Me.BatMod14.BackColor = System.Drawing.Color.LightGray
        Me.BatMod14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatMod14.Location = New System.Drawing.Point(99, 20)
        Me.BatMod14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatMod14.Name = "BatMod14"
        Me.BatMod14.Size = New System.Drawing.Size(90, 19)
        Me.BatMod14.TabIndex = 120
        Me.BatMod14.Text = "ChgM"
        Me.BatMod14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatMod14, resources.GetString("BatMod14.ToolTip"))
        Me.BatMod13.BackColor = System.Drawing.Color.LightGray
        Me.BatMod13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatMod13.Location = New System.Drawing.Point(188, 20)
        Me.BatMod13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatMod13.Name = "BatMod13"
        Me.BatMod13.Size = New System.Drawing.Size(90, 19)
        Me.BatMod13.TabIndex = 121
        Me.BatMod13.Text = "AM"
        Me.BatMod13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatMod13, resources.GetString("BatMod13.ToolTip"))
        Me.BatMod12.BackColor = System.Drawing.Color.LightGray
        Me.BatMod12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatMod12.Location = New System.Drawing.Point(277, 20)
        Me.BatMod12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatMod12.Name = "BatMod12"
        Me.BatMod12.Size = New System.Drawing.Size(90, 19)
        Me.BatMod12.TabIndex = 122
        Me.BatMod12.Text = "RSVD"
        Me.BatMod12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatMod12, "Reserved")
        Me.BatMod11.BackColor = System.Drawing.Color.LightGray
        Me.BatMod11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatMod11.Location = New System.Drawing.Point(365, 20)
        Me.BatMod11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatMod11.Name = "BatMod11"
        Me.BatMod11.Size = New System.Drawing.Size(90, 19)
        Me.BatMod11.TabIndex = 123
        Me.BatMod11.Text = "RSVD"
        Me.BatMod11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatMod11, "Reserved")
        Me.BatMod10.BackColor = System.Drawing.Color.LightGray
        Me.BatMod10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatMod10.Location = New System.Drawing.Point(455, 20)
        Me.BatMod10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatMod10.Name = "BatMod10"
        Me.BatMod10.Size = New System.Drawing.Size(90, 19)
        Me.BatMod10.TabIndex = 124
        Me.BatMod10.Text = "RSVD"
        Me.BatMod10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatMod10, "Reserved")
        Me.BatMod9.BackColor = System.Drawing.Color.LightGray
        Me.BatMod9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatMod9.Location = New System.Drawing.Point(544, 20)
        Me.BatMod9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatMod9.Name = "BatMod9"
        Me.BatMod9.Size = New System.Drawing.Size(90, 19)
        Me.BatMod9.TabIndex = 125
        Me.BatMod9.Text = "PB"
        Me.BatMod9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatMod9, "Sets the role of the battery pack.")
        Me.BatMod8.BackColor = System.Drawing.Color.LightGray
        Me.BatMod8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatMod8.Location = New System.Drawing.Point(633, 20)
        Me.BatMod8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatMod8.Name = "BatMod8"
        Me.BatMod8.Size = New System.Drawing.Size(90, 19)
        Me.BatMod8.TabIndex = 126
        Me.BatMod8.Text = "CC"
        Me.BatMod8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatMod8, "Enable or disable internal charge controller.")
        Me.BatMod7.BackColor = System.Drawing.Color.LightGray
        Me.BatMod7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatMod7.Location = New System.Drawing.Point(11, 38)
        Me.BatMod7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatMod7.Name = "BatMod7"
        Me.BatMod7.Size = New System.Drawing.Size(90, 19)
        Me.BatMod7.TabIndex = 127
        Me.BatMod7.Text = "CF"
        Me.BatMod7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatMod7, "This flag is set if MaxError > CF MaxError Limit:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Battery OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Condition cycle requeste" &
                "d")
        Me.BatMod6.BackColor = System.Drawing.Color.LightGray
        Me.BatMod6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatMod6.Location = New System.Drawing.Point(99, 38)
        Me.BatMod6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatMod6.Name = "BatMod6"
        Me.BatMod6.Size = New System.Drawing.Size(90, 19)
        Me.BatMod6.TabIndex = 128
        Me.BatMod6.Text = "RSVD"
        Me.BatMod6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatMod6, "Reserved")
        Me.BatMod5.BackColor = System.Drawing.Color.LightGray
        Me.BatMod5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatMod5.Location = New System.Drawing.Point(188, 38)
        Me.BatMod5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatMod5.Name = "BatMod5"
        Me.BatMod5.Size = New System.Drawing.Size(90, 19)
        Me.BatMod5.TabIndex = 129
        Me.BatMod5.Text = "RSVD"
        Me.BatMod5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatMod5, "Reserved")
        Me.BatMod4.BackColor = System.Drawing.Color.LightGray
        Me.BatMod4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatMod4.Location = New System.Drawing.Point(277, 38)
        Me.BatMod4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatMod4.Name = "BatMod4"
        Me.BatMod4.Size = New System.Drawing.Size(90, 19)
        Me.BatMod4.TabIndex = 130
        Me.BatMod4.Text = "RSVD"
        Me.BatMod4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatMod4, "Reserved")
        Me.BatMod3.BackColor = System.Drawing.Color.LightGray
        Me.BatMod3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatMod3.Location = New System.Drawing.Point(365, 38)
        Me.BatMod3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatMod3.Name = "BatMod3"
        Me.BatMod3.Size = New System.Drawing.Size(90, 19)
        Me.BatMod3.TabIndex = 131
        Me.BatMod3.Text = "RSVD"
        Me.BatMod3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatMod3, "Reserved")
        Me.BatMod2.BackColor = System.Drawing.Color.LightGray
        Me.BatMod2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatMod2.Location = New System.Drawing.Point(455, 38)
        Me.BatMod2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatMod2.Name = "BatMod2"
        Me.BatMod2.Size = New System.Drawing.Size(90, 19)
        Me.BatMod2.TabIndex = 132
        Me.BatMod2.Text = "RSVD"
        Me.BatMod2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatMod2, "Reserved")
        Me.BatMod1.BackColor = System.Drawing.Color.LightGray
        Me.BatMod1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatMod1.Location = New System.Drawing.Point(544, 38)
        Me.BatMod1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatMod1.Name = "BatMod1"
        Me.BatMod1.Size = New System.Drawing.Size(90, 19)
        Me.BatMod1.TabIndex = 133
        Me.BatMod1.Text = "PBS"
        Me.BatMod1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatMod1, "Primary battery support.")
        Me.BatMod0.BackColor = System.Drawing.Color.LightGray
        Me.BatMod0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatMod0.Location = New System.Drawing.Point(633, 38)
        Me.BatMod0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BatMod0.Name = "BatMod0"
        Me.BatMod0.Size = New System.Drawing.Size(90, 19)
        Me.BatMod0.TabIndex = 134
        Me.BatMod0.Text = "ICC"
        Me.BatMod0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BatMod0, "This flag indicates if internal charge controller function is supported or not.")
        Me.ProTabPage.Controls.Add(Me.CustomLengthCheckBox)
        Me.ProTabPage.Controls.Add(Me.Label144)
        Me.ProTabPage.Controls.Add(Me.CustomLengthTextBox)
        Me.ProTabPage.Controls.Add(Me.TargetAddressTextBox1)
        Me.ProTabPage.Controls.Add(Me.CRCCalc)
        Me.ProTabPage.Controls.Add(Me.ProCalcGroupBox)
        Me.ProTabPage.Controls.Add(Me.WriteSMBWordGroupBox)
        Me.ProTabPage.Controls.Add(Me.LabelPro1)
        Me.ProTabPage.Controls.Add(Me.WriteSMBBlockGroupBox)
        Me.ProTabPage.Controls.Add(Me.READSMBBlockGroupBox)
        Me.ProTabPage.Controls.Add(Me.ReadSMBWordGroupBox)
    End Sub

End Class
