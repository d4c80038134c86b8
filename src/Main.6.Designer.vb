Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        '
        'CSt_8
        '
        Me.CSt_8.Name = "CSt_8"
        Me.CSt_8.Size = New System.Drawing.Size(90, 19)
        Me.CSt_8.TabIndex = 250
        Me.CSt_8.Text = "RSVD"
        Me.CSt_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.CSt_8, "RSVD (Bit 8): Reserved")
        '
        'BSt_2
        '
        Me.BSt_2.BackColor = System.Drawing.Color.LightGray
        Me.BSt_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSt_2.Location = New System.Drawing.Point(453, 38)
        Me.BSt_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BSt_2.Name = "BSt_2"
        Me.BSt_2.Size = New System.Drawing.Size(90, 19)
        Me.BSt_2.TabIndex = 204
        Me.BSt_2.Text = "RSVD"
        Me.BSt_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BSt_2, "RSVD (Bit 2): Reserved")
        '
        'CSt_7
        '
        Me.CSt_7.BackColor = System.Drawing.Color.LightGray
        Me.CSt_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CSt_7.Location = New System.Drawing.Point(11, 260)
        Me.CSt_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CSt_7.Name = "CSt_7"
        Me.CSt_7.Size = New System.Drawing.Size(90, 19)
        Me.CSt_7.TabIndex = 249
        Me.CSt_7.Text = "VCT"
        Me.CSt_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.CSt_7, "VCT (Bit 7): Charge Termination" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 =" & _
                " Inactive")
        '
        'BSt_3
        '
        Me.BSt_3.BackColor = System.Drawing.Color.LightGray
        Me.BSt_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSt_3.Location = New System.Drawing.Point(365, 38)
        Me.BSt_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BSt_3.Name = "BSt_3"
        Me.BSt_3.Size = New System.Drawing.Size(90, 19)
        Me.BSt_3.TabIndex = 205
        Me.BSt_3.Text = "RSVD"
        Me.BSt_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BSt_3, "RSVD (Bit 3): Reserved")
        '
        'CSt_14
        '
        Me.CSt_14.BackColor = System.Drawing.Color.LightGray
        Me.CSt_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CSt_14.Location = New System.Drawing.Point(99, 242)
        Me.CSt_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CSt_14.Name = "CSt_14"
        Me.CSt_14.Size = New System.Drawing.Size(90, 19)
        Me.CSt_14.TabIndex = 248
        Me.CSt_14.Text = "RSVD"
        Me.CSt_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.CSt_14, "RSVD (Bit 14): Reserved")
        '
        'BSt_4
        '
        Me.BSt_4.BackColor = System.Drawing.Color.LightGray
        Me.BSt_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSt_4.Location = New System.Drawing.Point(277, 38)
        Me.BSt_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BSt_4.Name = "BSt_4"
        Me.BSt_4.Size = New System.Drawing.Size(90, 19)
        Me.BSt_4.TabIndex = 206
        Me.BSt_4.Text = "FD"
        Me.BSt_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BSt_4, "FD (Bit 4): Fully Discharged" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = The battery is okay." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = The battery is fully depleted.")
        '
        'CSt_13
        '
        Me.CSt_13.BackColor = System.Drawing.Color.LightGray
        Me.CSt_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CSt_13.Location = New System.Drawing.Point(188, 242)
        Me.CSt_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CSt_13.Name = "CSt_13"
        Me.CSt_13.Size = New System.Drawing.Size(90, 19)
        Me.CSt_13.TabIndex = 247
        Me.CSt_13.Text = "RSVD"
        Me.CSt_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.CSt_13, "RSVD (Bit 13): Reserved")
        '
        'BSt_5
        '
        Me.BSt_5.BackColor = System.Drawing.Color.LightGray
        Me.BSt_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSt_5.Location = New System.Drawing.Point(188, 38)
        Me.BSt_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BSt_5.Name = "BSt_5"
        Me.BSt_5.Size = New System.Drawing.Size(90, 19)
        Me.BSt_5.TabIndex = 207
        Me.BSt_5.Text = "FC"
        Me.BSt_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BSt_5, "FC (Bit 5): Fully Charged" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = The battery is not fully charged." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = The battery is fully charged.")
        '
        'CSt_12
        '
        Me.CSt_12.BackColor = System.Drawing.Color.LightGray
        Me.CSt_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CSt_12.Location = New System.Drawing.Point(277, 242)
        Me.CSt_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CSt_12.Name = "CSt_12"
        Me.CSt_12.Size = New System.Drawing.Size(90, 19)
        Me.CSt_12.TabIndex = 246
        Me.CSt_12.Text = "RSVD"
        Me.CSt_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.CSt_12, "RSVD (Bit 12): Reserved")
        '
        'BSt_6
        '
        Me.BSt_6.BackColor = System.Drawing.Color.LightGray
        Me.BSt_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSt_6.Location = New System.Drawing.Point(99, 38)
        Me.BSt_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BSt_6.Name = "BSt_6"
        Me.BSt_6.Size = New System.Drawing.Size(90, 19)
        Me.BSt_6.TabIndex = 208
        Me.BSt_6.Text = "DSG"
        Me.BSt_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BSt_6, "DSG (Bit 6): Discharging" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = The battery is charging." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = The battery is discharging.")
        '
        'CSt_11
        '
        Me.CSt_11.BackColor = System.Drawing.Color.LightGray
        Me.CSt_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CSt_11.Location = New System.Drawing.Point(365, 242)
        Me.CSt_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CSt_11.Name = "CSt_11"
        Me.CSt_11.Size = New System.Drawing.Size(90, 19)
        Me.CSt_11.TabIndex = 245
        Me.CSt_11.Text = "NCT"
        Me.CSt_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.CSt_11, "NCT (Bit 11): NCT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'BSt_0
        '
        Me.BSt_0.BackColor = System.Drawing.Color.LightGray
        Me.BSt_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSt_0.Location = New System.Drawing.Point(632, 38)
        Me.BSt_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BSt_0.Name = "BSt_0"
        Me.BSt_0.Size = New System.Drawing.Size(90, 19)
        Me.BSt_0.TabIndex = 209
        Me.BSt_0.Text = "RSVD"
        Me.BSt_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BSt_0, "RSVD (Bit 0): Reserved")
        '
        'CSt_10
        '
        Me.CSt_10.BackColor = System.Drawing.Color.LightGray
        Me.CSt_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CSt_10.Location = New System.Drawing.Point(453, 242)
        Me.CSt_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CSt_10.Name = "CSt_10"
        Me.CSt_10.Size = New System.Drawing.Size(90, 19)
        Me.CSt_10.TabIndex = 244
        Me.CSt_10.Text = "RSVD"
        Me.CSt_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.CSt_10, "RSVD (Bit 10): Reserved")
        '
        'BSt_Label
        '
        Me.BSt_Label.AutoSize = True
        Me.BSt_Label.BackColor = System.Drawing.Color.Transparent
        Me.BSt_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BSt_Label.Location = New System.Drawing.Point(4, 0)
        Me.BSt_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BSt_Label.Name = "BSt_Label"
        Me.BSt_Label.Size = New System.Drawing.Size(97, 17)
        Me.BSt_Label.TabIndex = 180
        Me.BSt_Label.Text = "Battery Status"
        '
        'CSt_9
        '
        Me.CSt_9.BackColor = System.Drawing.Color.LightGray
        Me.CSt_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CSt_9.Location = New System.Drawing.Point(543, 242)
        Me.CSt_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CSt_9.Name = "CSt_9"
        Me.CSt_9.Size = New System.Drawing.Size(90, 19)
        Me.CSt_9.TabIndex = 243
        Me.CSt_9.Text = "RSVD"
        Me.CSt_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.CSt_9, "RSVD (Bit 9): Reserved")
        '
        'OStALabel
        '
        Me.OStALabel.AutoSize = True
        Me.OStALabel.BackColor = System.Drawing.Color.Transparent
        Me.OStALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OStALabel.Location = New System.Drawing.Point(4, 74)
        Me.OStALabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStALabel.Name = "OStALabel"
        Me.OStALabel.Size = New System.Drawing.Size(128, 17)
        Me.OStALabel.TabIndex = 186
        Me.OStALabel.Text = "Operation Status A"
        '
        'CSt_15
        '
        Me.CSt_15.BackColor = System.Drawing.Color.LightGray
        Me.CSt_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CSt_15.Location = New System.Drawing.Point(11, 242)
        Me.CSt_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CSt_15.Name = "CSt_15"
        Me.CSt_15.Size = New System.Drawing.Size(90, 19)
        Me.CSt_15.TabIndex = 242
        Me.CSt_15.Text = "RSVD"
        Me.CSt_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.CSt_15, "RSVD (Bit 15): Reserved")
        '
        'OStBLabel
        '
        Me.OStBLabel.AutoSize = True
        Me.OStBLabel.BackColor = System.Drawing.Color.Transparent
        Me.OStBLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OStBLabel.Location = New System.Drawing.Point(4, 148)
        Me.OStBLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStBLabel.Name = "OStBLabel"
        Me.OStBLabel.Size = New System.Drawing.Size(128, 17)
        Me.OStBLabel.TabIndex = 190
        Me.OStBLabel.Text = "Operation Status B"
        '
        'OStB_0
        '
        Me.OStB_0.BackColor = System.Drawing.Color.LightGray
        Me.OStB_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStB_0.Location = New System.Drawing.Point(632, 185)
        Me.OStB_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStB_0.Name = "OStB_0"
        Me.OStB_0.Size = New System.Drawing.Size(90, 19)
        Me.OStB_0.TabIndex = 241
        Me.OStB_0.Text = "RSVD"
        Me.OStB_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStB_0, "RSVD (Bit 0): Reserved")
        '
        'CStLabel
        '
        Me.CStLabel.AutoSize = True
        Me.CStLabel.BackColor = System.Drawing.Color.Transparent
        Me.CStLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CStLabel.Location = New System.Drawing.Point(4, 222)
        Me.CStLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CStLabel.Name = "CStLabel"
        Me.CStLabel.Size = New System.Drawing.Size(109, 17)
        Me.CStLabel.TabIndex = 192
        Me.CStLabel.Text = "Charging Status"
        '
        'OStB_6
        '
        Me.OStB_6.BackColor = System.Drawing.Color.LightGray
        Me.OStB_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStB_6.Location = New System.Drawing.Point(99, 185)
        Me.OStB_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStB_6.Name = "OStB_6"
        Me.OStB_6.Size = New System.Drawing.Size(90, 19)
        Me.OStB_6.TabIndex = 240
        Me.OStB_6.Text = "XL"
        Me.OStB_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStB_6, "XL (Bit 6): 400-kHz mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'OStA_15
        '
        Me.OStA_15.BackColor = System.Drawing.Color.LightGray
        Me.OStA_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStA_15.Location = New System.Drawing.Point(11, 94)
        Me.OStA_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStA_15.Name = "OStA_15"
        Me.OStA_15.Size = New System.Drawing.Size(90, 19)
        Me.OStA_15.TabIndex = 210
        Me.OStA_15.Text = "SLEEP"
        Me.OStA_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStA_15, "SLEEP (Bit 15): SLEEP mode conditions met" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'OStB_5
        '
        Me.OStB_5.BackColor = System.Drawing.Color.LightGray
        Me.OStB_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStB_5.Location = New System.Drawing.Point(188, 185)
        Me.OStB_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStB_5.Name = "OStB_5"
        Me.OStB_5.Size = New System.Drawing.Size(90, 19)
        Me.OStB_5.TabIndex = 239
        Me.OStB_5.Text = "RSVD"
        Me.OStB_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStB_5, "RSVD (Bit 5): Reserved")
        '
        'OStA_9
        '
        Me.OStA_9.BackColor = System.Drawing.Color.LightGray
        Me.OStA_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStA_9.Location = New System.Drawing.Point(543, 94)
        Me.OStA_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStA_9.Name = "OStA_9"
        Me.OStA_9.Size = New System.Drawing.Size(90, 19)
        Me.OStA_9.TabIndex = 211
        Me.OStA_9.Text = "SEC1"
        Me.OStA_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStA_9, "SEC1, SEC0 (Bits 9, 8): SECURITY Mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0, 0 = Reserved" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0, 1 = Full Acces" & _
                "s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1, 0 = Unsealed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1, 1 = Sealed")
        '
        'OStB_4
        '
        Me.OStB_4.BackColor = System.Drawing.Color.LightGray
        Me.OStB_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStB_4.Location = New System.Drawing.Point(277, 185)
        Me.OStB_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStB_4.Name = "OStB_4"
        Me.OStB_4.Size = New System.Drawing.Size(90, 19)
        Me.OStB_4.TabIndex = 238
        Me.OStB_4.Text = "CAL"
        Me.OStB_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStB_4, resources.GetString("OStB_4.ToolTip"))
        '
        'OStA_10
        '
        Me.OStA_10.BackColor = System.Drawing.Color.LightGray
        Me.OStA_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStA_10.Location = New System.Drawing.Point(453, 94)
        Me.OStA_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStA_10.Name = "OStA_10"
        Me.OStA_10.Size = New System.Drawing.Size(90, 19)
        Me.OStA_10.TabIndex = 212
        Me.OStA_10.Text = "RSVD"
        Me.OStA_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStA_10, "RSVD (Bit 10): Reserved")
        '
        'OStB_3
        '
        Me.OStB_3.BackColor = System.Drawing.Color.LightGray
        Me.OStB_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStB_3.Location = New System.Drawing.Point(365, 185)
        Me.OStB_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStB_3.Name = "OStB_3"
        Me.OStB_3.Size = New System.Drawing.Size(90, 19)
        Me.OStB_3.TabIndex = 237
        Me.OStB_3.Text = "RSVD"
        Me.OStB_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStB_3, "RSVD (Bit 3): Reserved")
        '
        'OStA_11
        '
        Me.OStA_11.BackColor = System.Drawing.Color.LightGray
        Me.OStA_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStA_11.Location = New System.Drawing.Point(365, 94)
        Me.OStA_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStA_11.Name = "OStA_11"
        Me.OStA_11.Size = New System.Drawing.Size(90, 19)
        Me.OStA_11.TabIndex = 213
        Me.OStA_11.Text = "RSVD"
        Me.OStA_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStA_11, "RSVD (Bit 11): Reserved")
        '
        'OStB_2
        '
        Me.OStB_2.BackColor = System.Drawing.Color.LightGray
        Me.OStB_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStB_2.Location = New System.Drawing.Point(453, 185)
        Me.OStB_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStB_2.Name = "OStB_2"
        Me.OStB_2.Size = New System.Drawing.Size(90, 19)
        Me.OStB_2.TabIndex = 236
        Me.OStB_2.Text = "AUTH"
        Me.OStB_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStB_2, "AUTH (Bit 2): Authentication in progress" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = In" & _
                "active")
        '
        'OStA_12
        '
        Me.OStA_12.BackColor = System.Drawing.Color.LightGray
        Me.OStA_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStA_12.Location = New System.Drawing.Point(277, 94)
        Me.OStA_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStA_12.Name = "OStA_12"
        Me.OStA_12.Size = New System.Drawing.Size(90, 19)
        Me.OStA_12.TabIndex = 214
        Me.OStA_12.Text = "RSVD"
        Me.OStA_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStA_12, "RSVD (Bit 12): Reserved")
        '
        'OStB_1
        '
        Me.OStB_1.BackColor = System.Drawing.Color.LightGray
        Me.OStB_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStB_1.Location = New System.Drawing.Point(543, 185)
        Me.OStB_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStB_1.Name = "OStB_1"
        Me.OStB_1.Size = New System.Drawing.Size(90, 19)
        Me.OStB_1.TabIndex = 235
        Me.OStB_1.Text = "RSVD"
        Me.OStB_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStB_1, "RSVD (Bit 1): Reserved")
        '
        'OStA_13
        '
        Me.OStA_13.BackColor = System.Drawing.Color.LightGray
        Me.OStA_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStA_13.Location = New System.Drawing.Point(188, 94)
        Me.OStA_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStA_13.Name = "OStA_13"
        Me.OStA_13.Size = New System.Drawing.Size(90, 19)
        Me.OStA_13.TabIndex = 215
        Me.OStA_13.Text = "RSVD"
        Me.OStA_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStA_13, "RSVD (Bit 13): Reserved")
        '
        'OStB_8
        '
        Me.OStB_8.BackColor = System.Drawing.Color.LightGray
        Me.OStB_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStB_8.Location = New System.Drawing.Point(632, 167)
        Me.OStB_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStB_8.Name = "OStB_8"
        Me.OStB_8.Size = New System.Drawing.Size(90, 19)
        Me.OStB_8.TabIndex = 234
        Me.OStB_8.Text = "INIT"
        Me.OStB_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStB_8, "INIT (Bit 8): Initialization after full reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 =" & _
                " Inactive")
        '
        'OStA_14
        '
        Me.OStA_14.BackColor = System.Drawing.Color.LightGray
        Me.OStA_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStA_14.Location = New System.Drawing.Point(99, 94)
        Me.OStA_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStA_14.Name = "OStA_14"
        Me.OStA_14.Size = New System.Drawing.Size(90, 19)
        Me.OStA_14.TabIndex = 216
        Me.OStA_14.Text = "RSVD"
        Me.OStA_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStA_14, "RSVD (Bit 14): Reserved")
        '
        'OStB_7
        '
        Me.OStB_7.BackColor = System.Drawing.Color.LightGray
        Me.OStB_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStB_7.Location = New System.Drawing.Point(11, 185)
        Me.OStB_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStB_7.Name = "OStB_7"
        Me.OStB_7.Size = New System.Drawing.Size(90, 19)
        Me.OStB_7.TabIndex = 233
        Me.OStB_7.Text = "DpSleep"
        Me.OStB_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStB_7, "DPSLEEPM (Bit 7): DEEP SLEEP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "command received" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'OStA_7
        '
        Me.OStA_7.BackColor = System.Drawing.Color.LightGray
        Me.OStA_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStA_7.Location = New System.Drawing.Point(11, 112)
        Me.OStA_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStA_7.Name = "OStA_7"
        Me.OStA_7.Size = New System.Drawing.Size(90, 19)
        Me.OStA_7.TabIndex = 217
        Me.OStA_7.Text = "BtpINT"
        Me.OStA_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStA_7, "BTP_INT (Bit 7): Battery Trip Point Interrupt." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting and clearing this bit depend" & _
                "s on" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "various conditions.")
        '
        'OStB_14
        '
        Me.OStB_14.BackColor = System.Drawing.Color.LightGray
        Me.OStB_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStB_14.Location = New System.Drawing.Point(99, 167)
        Me.OStB_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStB_14.Name = "OStB_14"
        Me.OStB_14.Size = New System.Drawing.Size(90, 19)
        Me.OStB_14.TabIndex = 232
        Me.OStB_14.Text = "RSVD"
        Me.OStB_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStB_14, "RSVD (Bit 14): Reserved")
        '
        'OStA_8
        '
        Me.OStA_8.BackColor = System.Drawing.Color.LightGray
        Me.OStA_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStA_8.Location = New System.Drawing.Point(632, 94)
        Me.OStA_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStA_8.Name = "OStA_8"
        Me.OStA_8.Size = New System.Drawing.Size(90, 19)
        Me.OStA_8.TabIndex = 218
        Me.OStA_8.Text = "SEC0"
        Me.OStA_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStA_8, "SEC1, SEC0 (Bits 9, 8): SECURITY Mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0, 0 = Reserved" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0, 1 = Full Acces" & _
                "s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1, 0 = Unsealed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1, 1 = Sealed")
        '
        'OStB_13
        '
        Me.OStB_13.BackColor = System.Drawing.Color.LightGray
        Me.OStB_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStB_13.Location = New System.Drawing.Point(188, 167)
        Me.OStB_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStB_13.Name = "OStB_13"
        Me.OStB_13.Size = New System.Drawing.Size(90, 19)
        Me.OStB_13.TabIndex = 231
        Me.OStB_13.Text = "RSVD"
        Me.OStB_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStB_13, "RSVD (Bit 13): Reserved")
        '
        'OStA_1
        '
        Me.OStA_1.BackColor = System.Drawing.Color.LightGray
        Me.OStA_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStA_1.Location = New System.Drawing.Point(543, 112)
        Me.OStA_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStA_1.Name = "OStA_1"
        Me.OStA_1.Size = New System.Drawing.Size(90, 19)
        Me.OStA_1.TabIndex = 219
        Me.OStA_1.Text = "RSVD"
        Me.OStA_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStA_1, "RSVD (Bit 1): Reserved")
        '
        'OStB_12
        '
        Me.OStB_12.BackColor = System.Drawing.Color.LightGray
        Me.OStB_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStB_12.Location = New System.Drawing.Point(277, 167)
        Me.OStB_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStB_12.Name = "OStB_12"
        Me.OStB_12.Size = New System.Drawing.Size(90, 19)
        Me.OStB_12.TabIndex = 230
        Me.OStB_12.Text = "RSVD"
        Me.OStB_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStB_12, "RSVD (Bit 12): Reserved")
        '
        'OStA_2
        '
        Me.OStA_2.BackColor = System.Drawing.Color.LightGray
        Me.OStA_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStA_2.Location = New System.Drawing.Point(453, 112)
        Me.OStA_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStA_2.Name = "OStA_2"
        Me.OStA_2.Size = New System.Drawing.Size(90, 19)
        Me.OStA_2.TabIndex = 220
        Me.OStA_2.Text = "RSVD"
        Me.OStA_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStA_2, "RSVD (Bit 2): Reserved")
        '
        'OStB_11
        '
        Me.OStB_11.BackColor = System.Drawing.Color.LightGray
        Me.OStB_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStB_11.Location = New System.Drawing.Point(365, 167)
        Me.OStB_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStB_11.Name = "OStB_11"
        Me.OStB_11.Size = New System.Drawing.Size(90, 19)
        Me.OStB_11.TabIndex = 229
        Me.OStB_11.Text = "RSVD"
        Me.OStB_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStB_11, "RSVD (Bit 11): Reserved")
        '
        'OStA_3
        '
        Me.OStA_3.BackColor = System.Drawing.Color.LightGray
        Me.OStA_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStA_3.Location = New System.Drawing.Point(365, 112)
        Me.OStA_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStA_3.Name = "OStA_3"
        Me.OStA_3.Size = New System.Drawing.Size(90, 19)
        Me.OStA_3.TabIndex = 221
        Me.OStA_3.Text = "RSVD"
        Me.OStA_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStA_3, "RSVD (Bit 3): Reserved")
        '
        'OStB_10
        '
        Me.OStB_10.BackColor = System.Drawing.Color.LightGray
        Me.OStB_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStB_10.Location = New System.Drawing.Point(453, 167)
        Me.OStB_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStB_10.Name = "OStB_10"
        Me.OStB_10.Size = New System.Drawing.Size(90, 19)
        Me.OStB_10.TabIndex = 228
        Me.OStB_10.Text = "SLPAD"
        Me.OStB_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStB_10, "SLPAD (Bit 10): SLPAD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = In" & _
                "active")
        '
        'OStA_4
        '
        Me.OStA_4.BackColor = System.Drawing.Color.LightGray
        Me.OStA_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStA_4.Location = New System.Drawing.Point(277, 112)
        Me.OStA_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStA_4.Name = "OStA_4"
        Me.OStA_4.Size = New System.Drawing.Size(90, 19)
        Me.OStA_4.TabIndex = 222
        Me.OStA_4.Text = "RSVD"
        Me.OStA_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStA_4, "RSVD (Bit 4): Reserved")
        '
        'OStB_9
        '
        Me.OStB_9.BackColor = System.Drawing.Color.LightGray
        Me.OStB_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStB_9.Location = New System.Drawing.Point(543, 167)
        Me.OStB_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStB_9.Name = "OStB_9"
        Me.OStB_9.Size = New System.Drawing.Size(90, 19)
        Me.OStB_9.TabIndex = 227
        Me.OStB_9.Text = "RSVD"
        Me.OStB_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStB_9, "RSVD (Bit 9): Reserved")
        '
        'OStA_5
        '
        Me.OStA_5.BackColor = System.Drawing.Color.LightGray
        Me.OStA_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStA_5.Location = New System.Drawing.Point(188, 112)
        Me.OStA_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStA_5.Name = "OStA_5"
        Me.OStA_5.Size = New System.Drawing.Size(90, 19)
        Me.OStA_5.TabIndex = 223
        Me.OStA_5.Text = "GpioLVL"
        Me.OStA_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStA_5, "GPIO_LVL (Bit 5): GPIO pin level when used" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in level mode (IO Config[GPIO_LEVEL_EN] = 1)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1" & _
                " = High" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Low")
        '
        'OStB_15
        '
        Me.OStB_15.BackColor = System.Drawing.Color.LightGray
        Me.OStB_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStB_15.Location = New System.Drawing.Point(11, 167)
        Me.OStB_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStB_15.Name = "OStB_15"
        Me.OStB_15.Size = New System.Drawing.Size(90, 19)
        Me.OStB_15.TabIndex = 226
        Me.OStB_15.Text = "RSVD"
        Me.OStB_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStB_15, "RSVD (Bit 15): Reserved")
        '
        'OStA_6
        '
        Me.OStA_6.BackColor = System.Drawing.Color.LightGray
        Me.OStA_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStA_6.Location = New System.Drawing.Point(99, 112)
        Me.OStA_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStA_6.Name = "OStA_6"
        Me.OStA_6.Size = New System.Drawing.Size(90, 19)
        Me.OStA_6.TabIndex = 224
        Me.OStA_6.Text = "DpSLP"
        Me.OStA_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStA_6, "DP_SLP (Bit 6): DEEP SLEEP mode status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inact" & _
                "ive")
        '
        'OStA_0
        '
        Me.OStA_0.BackColor = System.Drawing.Color.LightGray
        Me.OStA_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStA_0.Location = New System.Drawing.Point(632, 112)
        Me.OStA_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OStA_0.Name = "OStA_0"
        Me.OStA_0.Size = New System.Drawing.Size(90, 19)
        Me.OStA_0.TabIndex = 225
        Me.OStA_0.Text = "RSVD"
        Me.OStA_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.OStA_0, "RSVD (Bit 0): Reserved")
        '
        'StatViewLabel7
        '
        Me.StatViewLabel7.BackColor = System.Drawing.Color.Transparent
        Me.StatViewLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatViewLabel7.ForeColor = System.Drawing.Color.Blue
        Me.StatViewLabel7.Location = New System.Drawing.Point(103, 30)
        Me.StatViewLabel7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatViewLabel7.Name = "StatViewLabel7"
        Me.StatViewLabel7.Size = New System.Drawing.Size(91, 20)
        Me.StatViewLabel7.TabIndex = 119
        Me.StatViewLabel7.Text = "Bit 7 (15)"
        Me.StatViewLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatViewLabel6
        '
        Me.StatViewLabel6.BackColor = System.Drawing.Color.Transparent
        Me.StatViewLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatViewLabel6.ForeColor = System.Drawing.Color.Blue
        Me.StatViewLabel6.Location = New System.Drawing.Point(192, 30)
        Me.StatViewLabel6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatViewLabel6.Name = "StatViewLabel6"
        Me.StatViewLabel6.Size = New System.Drawing.Size(91, 20)
        Me.StatViewLabel6.TabIndex = 120
        Me.StatViewLabel6.Text = "Bit 6 (14)"
        Me.StatViewLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatViewLabel5
        '
        Me.StatViewLabel5.BackColor = System.Drawing.Color.Transparent
        Me.StatViewLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatViewLabel5.ForeColor = System.Drawing.Color.Blue
        Me.StatViewLabel5.Location = New System.Drawing.Point(281, 30)
        Me.StatViewLabel5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatViewLabel5.Name = "StatViewLabel5"
        Me.StatViewLabel5.Size = New System.Drawing.Size(91, 20)
        Me.StatViewLabel5.TabIndex = 121
        Me.StatViewLabel5.Text = "Bit 5 (13)"
        Me.StatViewLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatViewLabel4
        '
        Me.StatViewLabel4.BackColor = System.Drawing.Color.Transparent
        Me.StatViewLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatViewLabel4.ForeColor = System.Drawing.Color.Blue
        Me.StatViewLabel4.Location = New System.Drawing.Point(371, 30)
        Me.StatViewLabel4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatViewLabel4.Name = "StatViewLabel4"
        Me.StatViewLabel4.Size = New System.Drawing.Size(91, 20)
        Me.StatViewLabel4.TabIndex = 122
        Me.StatViewLabel4.Text = "Bit 4 (12)"
        Me.StatViewLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatViewLabel
        '
        Me.StatViewLabel.BackColor = System.Drawing.Color.Transparent
        Me.StatViewLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatViewLabel.ForeColor = System.Drawing.Color.Blue
        Me.StatViewLabel.Location = New System.Drawing.Point(836, 30)
        Me.StatViewLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatViewLabel.Name = "StatViewLabel"
        Me.StatViewLabel.Size = New System.Drawing.Size(91, 20)
        Me.StatViewLabel.TabIndex = 126
        Me.StatViewLabel.Text = "Low (High)"
        Me.StatViewLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatViewLabel0
        '
        Me.StatViewLabel0.BackColor = System.Drawing.Color.Transparent
        Me.StatViewLabel0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatViewLabel0.ForeColor = System.Drawing.Color.Blue
        Me.StatViewLabel0.Location = New System.Drawing.Point(728, 30)
        Me.StatViewLabel0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatViewLabel0.Name = "StatViewLabel0"
        Me.StatViewLabel0.Size = New System.Drawing.Size(91, 20)
        Me.StatViewLabel0.TabIndex = 126
        Me.StatViewLabel0.Text = "Bit 0 (8)"
        Me.StatViewLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatViewLabel3
        '
        Me.StatViewLabel3.BackColor = System.Drawing.Color.Transparent
        Me.StatViewLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatViewLabel3.ForeColor = System.Drawing.Color.Blue
        Me.StatViewLabel3.Location = New System.Drawing.Point(460, 30)
        Me.StatViewLabel3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatViewLabel3.Name = "StatViewLabel3"
        Me.StatViewLabel3.Size = New System.Drawing.Size(91, 20)
        Me.StatViewLabel3.TabIndex = 123
        Me.StatViewLabel3.Text = "Bit 3 (11)"
        Me.StatViewLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatViewLabel1
        '
        Me.StatViewLabel1.BackColor = System.Drawing.Color.Transparent
        Me.StatViewLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatViewLabel1.ForeColor = System.Drawing.Color.Blue
        Me.StatViewLabel1.Location = New System.Drawing.Point(639, 30)
        Me.StatViewLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatViewLabel1.Name = "StatViewLabel1"
        Me.StatViewLabel1.Size = New System.Drawing.Size(91, 20)
        Me.StatViewLabel1.TabIndex = 125
        Me.StatViewLabel1.Text = "Bit 1 (9)"
        Me.StatViewLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatViewLabel2
        '
        Me.StatViewLabel2.BackColor = System.Drawing.Color.Transparent
        Me.StatViewLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatViewLabel2.ForeColor = System.Drawing.Color.Blue
        Me.StatViewLabel2.Location = New System.Drawing.Point(549, 30)
        Me.StatViewLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatViewLabel2.Name = "StatViewLabel2"
        Me.StatViewLabel2.Size = New System.Drawing.Size(91, 20)
        Me.StatViewLabel2.TabIndex = 124
        Me.StatViewLabel2.Text = "Bit 2 (10)"
        Me.StatViewLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bq40z50_Ext_Reg_Panel
        '
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label67)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label73)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label79)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label96)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label99)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label102)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label103)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label108)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label111)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label120)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label121)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label125)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label135)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label137)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label138)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label140)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert0)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert14)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert13)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert12)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert11)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert10)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert9)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert8)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert7)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert6)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert5)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert4)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert3)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert2)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert1)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert16)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert31)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert30)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert29)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert28)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert27)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert26)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert25)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert24)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert15)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert23)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert22)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert21)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert20)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert19)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert18)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfAlert17)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert0)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert14)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert13)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert12)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert11)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert10)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert9)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert8)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert7)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert6)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert5)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert4)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert3)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert2)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert1)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert16)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert31)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert30)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert29)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert28)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert27)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert26)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert25)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert24)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert15)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert23)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert22)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert21)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert20)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert19)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert18)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFAlert17)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label354)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label355)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label356)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat0)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat14)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat13)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat12)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat11)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat10)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat9)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat8)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat7)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat6)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat5)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat4)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat3)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat2)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat1)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label319)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label320)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label321)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat16)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat31)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat30)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat29)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat28)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat27)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat26)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat25)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat24)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat15)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat23)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat22)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat21)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat20)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat19)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat18)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_SfStat17)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label263)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label265)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label267)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat0)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat14)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat13)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat12)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat11)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat10)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat9)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat8)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat7)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat6)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat5)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat4)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat3)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat2)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat1)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label202)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label203)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label204)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat16)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat31)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat30)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat29)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat28)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat27)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat26)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat25)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat24)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat15)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat23)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat22)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat21)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat20)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat19)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat18)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_PFStat17)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat0)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat14)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat13)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat12)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat11)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat10)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat9)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat8)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat7)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat6)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat5)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat4)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat3)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat2)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat1)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label151)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label152)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Label154)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat16)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat31)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat30)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat29)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat28)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat27)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat26)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat25)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat24)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat15)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat23)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat22)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat21)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat20)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat19)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat18)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_OPStat17)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_ChStat0)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_ChStat14)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_ChStat13)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_ChStat12)
        Me.Bq40z50_Ext_Reg_Panel.Controls.Add(Me.Bq40z50_ChStat11)
    End Sub

End Class
