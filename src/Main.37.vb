Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Form Designer"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.Bq40z50_PFAlert1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert1.Location = New System.Drawing.Point(708, 327)
        Me.Bq40z50_PFAlert1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert1.Name = "Bq40z50_PFAlert1"
        Me.Bq40z50_PFAlert1.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFAlert1.TabIndex = 392
        Me.Bq40z50_PFAlert1.Text = "SOV"
        Me.Bq40z50_PFAlert1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert1, "Safety Cell Overvoltage Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFAlert16
        '
        Me.Bq40z50_PFAlert16.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFAlert16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFAlert16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert16.Location = New System.Drawing.Point(757, 309)
        Me.Bq40z50_PFAlert16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert16.Name = "Bq40z50_PFAlert16"
        Me.Bq40z50_PFAlert16.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFAlert16.TabIndex = 361
        Me.Bq40z50_PFAlert16.Text = "CfeTF"
        Me.Bq40z50_PFAlert16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert16, "Charge FET Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFAlert31
        '
        Me.Bq40z50_PFAlert31.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFAlert31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFAlert31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert31.Location = New System.Drawing.Point(8, 309)
        Me.Bq40z50_PFAlert31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert31.Name = "Bq40z50_PFAlert31"
        Me.Bq40z50_PFAlert31.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFAlert31.TabIndex = 362
        Me.Bq40z50_PFAlert31.Text = "TS4"
        Me.Bq40z50_PFAlert31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert31, "Open Thermistor–TS4 Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFAlert30
        '
        Me.Bq40z50_PFAlert30.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFAlert30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFAlert30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert30.Location = New System.Drawing.Point(59, 309)
        Me.Bq40z50_PFAlert30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert30.Name = "Bq40z50_PFAlert30"
        Me.Bq40z50_PFAlert30.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFAlert30.TabIndex = 363
        Me.Bq40z50_PFAlert30.Text = "TS3"
        Me.Bq40z50_PFAlert30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert30, "Open Thermistor–TS3 Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFAlert29
        '
        Me.Bq40z50_PFAlert29.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFAlert29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFAlert29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert29.Location = New System.Drawing.Point(108, 309)
        Me.Bq40z50_PFAlert29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert29.Name = "Bq40z50_PFAlert29"
        Me.Bq40z50_PFAlert29.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFAlert29.TabIndex = 364
        Me.Bq40z50_PFAlert29.Text = "TS2"
        Me.Bq40z50_PFAlert29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert29, "Open Thermistor–TS2 Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFAlert28
        '
        Me.Bq40z50_PFAlert28.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFAlert28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFAlert28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert28.Location = New System.Drawing.Point(157, 309)
        Me.Bq40z50_PFAlert28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert28.Name = "Bq40z50_PFAlert28"
        Me.Bq40z50_PFAlert28.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFAlert28.TabIndex = 365
        Me.Bq40z50_PFAlert28.Text = "TS1"
        Me.Bq40z50_PFAlert28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert28, "Open Thermistor–TS1 Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFAlert27
        '
        Me.Bq40z50_PFAlert27.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFAlert27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFAlert27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert27.Location = New System.Drawing.Point(208, 309)
        Me.Bq40z50_PFAlert27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert27.Name = "Bq40z50_PFAlert27"
        Me.Bq40z50_PFAlert27.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFAlert27.TabIndex = 366
        Me.Bq40z50_PFAlert27.Text = "RSVD"
        Me.Bq40z50_PFAlert27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert27, "Reserved. Do not use.")
        '
        'Bq40z50_PFAlert26
        '
        Me.Bq40z50_PFAlert26.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFAlert26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFAlert26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert26.Location = New System.Drawing.Point(259, 309)
        Me.Bq40z50_PFAlert26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert26.Name = "Bq40z50_PFAlert26"
        Me.Bq40z50_PFAlert26.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFAlert26.TabIndex = 367
        Me.Bq40z50_PFAlert26.Text = "DFW"
        Me.Bq40z50_PFAlert26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert26, "Data Flash Wearout Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFAlert25
        '
        Me.Bq40z50_PFAlert25.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFAlert25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFAlert25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert25.Location = New System.Drawing.Point(308, 309)
        Me.Bq40z50_PFAlert25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert25.Name = "Bq40z50_PFAlert25"
        Me.Bq40z50_PFAlert25.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFAlert25.TabIndex = 368
        Me.Bq40z50_PFAlert25.Text = "OpCell"
        Me.Bq40z50_PFAlert25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert25, "Open Cell Tab Connection Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFAlert24
        '
        Me.Bq40z50_PFAlert24.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFAlert24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFAlert24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert24.Location = New System.Drawing.Point(357, 309)
        Me.Bq40z50_PFAlert24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert24.Name = "Bq40z50_PFAlert24"
        Me.Bq40z50_PFAlert24.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFAlert24.TabIndex = 369
        Me.Bq40z50_PFAlert24.Text = "IFC"
        Me.Bq40z50_PFAlert24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert24, "Instruction Flash Checksum Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFAlert15
        '
        Me.Bq40z50_PFAlert15.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFAlert15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFAlert15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert15.Location = New System.Drawing.Point(8, 327)
        Me.Bq40z50_PFAlert15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert15.Name = "Bq40z50_PFAlert15"
        Me.Bq40z50_PFAlert15.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFAlert15.TabIndex = 370
        Me.Bq40z50_PFAlert15.Text = "RSVD"
        Me.Bq40z50_PFAlert15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert15, "Reserved. Do not use.")
        '
        'Bq40z50_PFAlert23
        '
        Me.Bq40z50_PFAlert23.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFAlert23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFAlert23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert23.Location = New System.Drawing.Point(408, 309)
        Me.Bq40z50_PFAlert23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert23.Name = "Bq40z50_PFAlert23"
        Me.Bq40z50_PFAlert23.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFAlert23.TabIndex = 371
        Me.Bq40z50_PFAlert23.Text = "PTC"
        Me.Bq40z50_PFAlert23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert23, "PTC Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFAlert22
        '
        Me.Bq40z50_PFAlert22.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFAlert22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFAlert22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert22.Location = New System.Drawing.Point(459, 309)
        Me.Bq40z50_PFAlert22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert22.Name = "Bq40z50_PFAlert22"
        Me.Bq40z50_PFAlert22.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFAlert22.TabIndex = 372
        Me.Bq40z50_PFAlert22.Text = "2LVL"
        Me.Bq40z50_PFAlert22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert22, "Second Level Protector Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFAlert21
        '
        Me.Bq40z50_PFAlert21.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFAlert21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFAlert21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert21.Location = New System.Drawing.Point(508, 309)
        Me.Bq40z50_PFAlert21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert21.Name = "Bq40z50_PFAlert21"
        Me.Bq40z50_PFAlert21.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFAlert21.TabIndex = 373
        Me.Bq40z50_PFAlert21.Text = "AFEC"
        Me.Bq40z50_PFAlert21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert21, "AFE Communication Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFAlert20
        '
        Me.Bq40z50_PFAlert20.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFAlert20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFAlert20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert20.Location = New System.Drawing.Point(557, 309)
        Me.Bq40z50_PFAlert20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert20.Name = "Bq40z50_PFAlert20"
        Me.Bq40z50_PFAlert20.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFAlert20.TabIndex = 374
        Me.Bq40z50_PFAlert20.Text = "AFER"
        Me.Bq40z50_PFAlert20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert20, "AFE Register Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFAlert19
        '
        Me.Bq40z50_PFAlert19.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFAlert19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFAlert19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert19.Location = New System.Drawing.Point(608, 309)
        Me.Bq40z50_PFAlert19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert19.Name = "Bq40z50_PFAlert19"
        Me.Bq40z50_PFAlert19.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFAlert19.TabIndex = 375
        Me.Bq40z50_PFAlert19.Text = "FUSE"
        Me.Bq40z50_PFAlert19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert19, "Chemical Fuse Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFAlert18
        '
        Me.Bq40z50_PFAlert18.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFAlert18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFAlert18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert18.Location = New System.Drawing.Point(659, 309)
        Me.Bq40z50_PFAlert18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert18.Name = "Bq40z50_PFAlert18"
        Me.Bq40z50_PFAlert18.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFAlert18.TabIndex = 376
        Me.Bq40z50_PFAlert18.Text = "RSVD"
        Me.Bq40z50_PFAlert18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert18, "Reserved. Do not use.")
        '
        'Bq40z50_PFAlert17
        '
        Me.Bq40z50_PFAlert17.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFAlert17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFAlert17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFAlert17.Location = New System.Drawing.Point(708, 309)
        Me.Bq40z50_PFAlert17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert17.Name = "Bq40z50_PFAlert17"
        Me.Bq40z50_PFAlert17.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFAlert17.TabIndex = 377
        Me.Bq40z50_PFAlert17.Text = "DfeTF"
        Me.Bq40z50_PFAlert17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert17, "Discharge FET Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.BackColor = System.Drawing.Color.Transparent
        Me.Label354.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.Location = New System.Drawing.Point(3, 447)
        Me.Label354.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(93, 17)
        Me.Label354.TabIndex = 343
        Me.Label354.Text = "Safety Alert"
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.BackColor = System.Drawing.Color.Transparent
        Me.Label355.Location = New System.Drawing.Point(808, 486)
        Me.Label355.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(14, 16)
        Me.Label355.TabIndex = 345
        Me.Label355.Text = "L"
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.BackColor = System.Drawing.Color.Transparent
        Me.Label356.Location = New System.Drawing.Point(808, 465)
        Me.Label356.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(17, 16)
        Me.Label356.TabIndex = 344
        Me.Label356.Text = "H"
        '
        'Bq40z50_SfStat0
        '
        Me.Bq40z50_SfStat0.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat0.Location = New System.Drawing.Point(756, 406)
        Me.Bq40z50_SfStat0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat0.Name = "Bq40z50_SfStat0"
        Me.Bq40z50_SfStat0.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_SfStat0.TabIndex = 311
        Me.Bq40z50_SfStat0.Text = "CUV"
        Me.Bq40z50_SfStat0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat0, "Cell Undervoltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat14
        '
        Me.Bq40z50_SfStat14.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat14.Location = New System.Drawing.Point(56, 406)
        Me.Bq40z50_SfStat14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat14.Name = "Bq40z50_SfStat14"
        Me.Bq40z50_SfStat14.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_SfStat14.TabIndex = 312
        Me.Bq40z50_SfStat14.Text = "CUVC"
        Me.Bq40z50_SfStat14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat14, "Cell Undervoltage Compensated" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat13
        '
        Me.Bq40z50_SfStat13.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat13.Location = New System.Drawing.Point(107, 406)
        Me.Bq40z50_SfStat13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat13.Name = "Bq40z50_SfStat13"
        Me.Bq40z50_SfStat13.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_SfStat13.TabIndex = 313
        Me.Bq40z50_SfStat13.Text = "OTD"
        Me.Bq40z50_SfStat13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat13, "Overtemperature During Discharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat12
        '
        Me.Bq40z50_SfStat12.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat12.Location = New System.Drawing.Point(156, 406)
        Me.Bq40z50_SfStat12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat12.Name = "Bq40z50_SfStat12"
        Me.Bq40z50_SfStat12.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_SfStat12.TabIndex = 314
        Me.Bq40z50_SfStat12.Text = "OTC"
        Me.Bq40z50_SfStat12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat12, "Overtemperature During Charge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat11
        '
        Me.Bq40z50_SfStat11.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat11.Location = New System.Drawing.Point(205, 406)
        Me.Bq40z50_SfStat11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat11.Name = "Bq40z50_SfStat11"
        Me.Bq40z50_SfStat11.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_SfStat11.TabIndex = 315
        Me.Bq40z50_SfStat11.Text = "AscDL"
        Me.Bq40z50_SfStat11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat11, "Short-circuit During Discharge Latch" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat10
        '
        Me.Bq40z50_SfStat10.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat10.Location = New System.Drawing.Point(256, 406)
        Me.Bq40z50_SfStat10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat10.Name = "Bq40z50_SfStat10"
        Me.Bq40z50_SfStat10.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_SfStat10.TabIndex = 316
        Me.Bq40z50_SfStat10.Text = "ASCD"
        Me.Bq40z50_SfStat10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat10, "Short-circuit During Discharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat9
        '
        Me.Bq40z50_SfStat9.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat9.Location = New System.Drawing.Point(307, 406)
        Me.Bq40z50_SfStat9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat9.Name = "Bq40z50_SfStat9"
        Me.Bq40z50_SfStat9.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_SfStat9.TabIndex = 317
        Me.Bq40z50_SfStat9.Text = "AscCL"
        Me.Bq40z50_SfStat9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat9, "Short-circuit During Charge Latch" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat8
        '
        Me.Bq40z50_SfStat8.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat8.Location = New System.Drawing.Point(356, 406)
        Me.Bq40z50_SfStat8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat8.Name = "Bq40z50_SfStat8"
        Me.Bq40z50_SfStat8.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_SfStat8.TabIndex = 318
        Me.Bq40z50_SfStat8.Text = "ASCC"
        Me.Bq40z50_SfStat8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat8, "Short-circuit During Charge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat7
        '
        Me.Bq40z50_SfStat7.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat7.Location = New System.Drawing.Point(405, 406)
        Me.Bq40z50_SfStat7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat7.Name = "Bq40z50_SfStat7"
        Me.Bq40z50_SfStat7.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_SfStat7.TabIndex = 319
        Me.Bq40z50_SfStat7.Text = "AoldL"
        Me.Bq40z50_SfStat7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat7, "Overload During Discharge Latch" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat6
        '
        Me.Bq40z50_SfStat6.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat6.Location = New System.Drawing.Point(456, 406)
        Me.Bq40z50_SfStat6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat6.Name = "Bq40z50_SfStat6"
        Me.Bq40z50_SfStat6.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_SfStat6.TabIndex = 320
        Me.Bq40z50_SfStat6.Text = "Aold"
        Me.Bq40z50_SfStat6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat6, "Overload During Discharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat5
        '
        Me.Bq40z50_SfStat5.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat5.Location = New System.Drawing.Point(507, 406)
        Me.Bq40z50_SfStat5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat5.Name = "Bq40z50_SfStat5"
        Me.Bq40z50_SfStat5.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_SfStat5.TabIndex = 321
        Me.Bq40z50_SfStat5.Text = "OCD2"
        Me.Bq40z50_SfStat5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat5, "Overcurrent During Discharge 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat4
        '
        Me.Bq40z50_SfStat4.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat4.Location = New System.Drawing.Point(556, 406)
        Me.Bq40z50_SfStat4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat4.Name = "Bq40z50_SfStat4"
        Me.Bq40z50_SfStat4.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_SfStat4.TabIndex = 322
        Me.Bq40z50_SfStat4.Text = "OCD1"
        Me.Bq40z50_SfStat4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat4, "Overcurrent During Discharge 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat3
        '
        Me.Bq40z50_SfStat3.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat3.Location = New System.Drawing.Point(605, 406)
        Me.Bq40z50_SfStat3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat3.Name = "Bq40z50_SfStat3"
        Me.Bq40z50_SfStat3.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_SfStat3.TabIndex = 323
        Me.Bq40z50_SfStat3.Text = "OCC2"
        Me.Bq40z50_SfStat3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat3, "Overcurrent During Charge 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat2
        '
        Me.Bq40z50_SfStat2.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat2.Location = New System.Drawing.Point(656, 406)
        Me.Bq40z50_SfStat2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat2.Name = "Bq40z50_SfStat2"
        Me.Bq40z50_SfStat2.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_SfStat2.TabIndex = 324
        Me.Bq40z50_SfStat2.Text = "OCC1"
        Me.Bq40z50_SfStat2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat2, "Overcurrent During Charge 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat1
        '
        Me.Bq40z50_SfStat1.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat1.Location = New System.Drawing.Point(707, 406)
        Me.Bq40z50_SfStat1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat1.Name = "Bq40z50_SfStat1"
        Me.Bq40z50_SfStat1.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_SfStat1.TabIndex = 325
        Me.Bq40z50_SfStat1.Text = "COV"
        Me.Bq40z50_SfStat1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat1, "Cell Overvoltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.BackColor = System.Drawing.Color.Transparent
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(3, 368)
        Me.Label319.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(105, 17)
        Me.Label319.TabIndex = 308
        Me.Label319.Text = "Safety Status"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.BackColor = System.Drawing.Color.Transparent
        Me.Label320.Location = New System.Drawing.Point(808, 407)
        Me.Label320.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(14, 16)
        Me.Label320.TabIndex = 310
        Me.Label320.Text = "L"
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.BackColor = System.Drawing.Color.Transparent
        Me.Label321.Location = New System.Drawing.Point(808, 386)
        Me.Label321.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(17, 16)
        Me.Label321.TabIndex = 309
        Me.Label321.Text = "H"
        '
        'Bq40z50_SfStat16
        '
        Me.Bq40z50_SfStat16.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat16.Location = New System.Drawing.Point(756, 388)
        Me.Bq40z50_SfStat16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat16.Name = "Bq40z50_SfStat16"
        Me.Bq40z50_SfStat16.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_SfStat16.TabIndex = 291
        Me.Bq40z50_SfStat16.Text = "OTF"
        Me.Bq40z50_SfStat16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat16, "Overtemperature FET" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat31
        '
        Me.Bq40z50_SfStat31.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat31.Location = New System.Drawing.Point(5, 388)
        Me.Bq40z50_SfStat31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat31.Name = "Bq40z50_SfStat31"
        Me.Bq40z50_SfStat31.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_SfStat31.TabIndex = 292
        Me.Bq40z50_SfStat31.Text = "RSVD"
        Me.Bq40z50_SfStat31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat31, "Reserved. Do not use.")
        '
        'Bq40z50_SfStat30
        '
        Me.Bq40z50_SfStat30.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat30.Location = New System.Drawing.Point(56, 388)
        Me.Bq40z50_SfStat30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat30.Name = "Bq40z50_SfStat30"
        Me.Bq40z50_SfStat30.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_SfStat30.TabIndex = 293
        Me.Bq40z50_SfStat30.Text = "RSVD"
        Me.Bq40z50_SfStat30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat30, "Reserved. Do not use.")
        '
        'Bq40z50_SfStat29
        '
        Me.Bq40z50_SfStat29.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat29.Location = New System.Drawing.Point(107, 388)
        Me.Bq40z50_SfStat29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat29.Name = "Bq40z50_SfStat29"
        Me.Bq40z50_SfStat29.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_SfStat29.TabIndex = 294
        Me.Bq40z50_SfStat29.Text = "RSVD"
        Me.Bq40z50_SfStat29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat29, "Reserved. Do not use.")
        '
        'Bq40z50_SfStat28
        '
        Me.Bq40z50_SfStat28.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat28.Location = New System.Drawing.Point(156, 388)
        Me.Bq40z50_SfStat28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat28.Name = "Bq40z50_SfStat28"
        Me.Bq40z50_SfStat28.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_SfStat28.TabIndex = 295
        Me.Bq40z50_SfStat28.Text = "RSVD"
        Me.Bq40z50_SfStat28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat28, "Reserved. Do not use.")
        '
        'Bq40z50_SfStat27
        '
        Me.Bq40z50_SfStat27.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat27.Location = New System.Drawing.Point(205, 388)
        Me.Bq40z50_SfStat27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat27.Name = "Bq40z50_SfStat27"
        Me.Bq40z50_SfStat27.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_SfStat27.TabIndex = 296
        Me.Bq40z50_SfStat27.Text = "UTD"
        Me.Bq40z50_SfStat27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat27, "Undertemperature During Discharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat26
        '
        Me.Bq40z50_SfStat26.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat26.Location = New System.Drawing.Point(256, 388)
        Me.Bq40z50_SfStat26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat26.Name = "Bq40z50_SfStat26"
        Me.Bq40z50_SfStat26.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_SfStat26.TabIndex = 297
        Me.Bq40z50_SfStat26.Text = "UTC"
        Me.Bq40z50_SfStat26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat26, "Undertemperature During Charge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat25
        '
        Me.Bq40z50_SfStat25.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat25.Location = New System.Drawing.Point(307, 388)
        Me.Bq40z50_SfStat25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat25.Name = "Bq40z50_SfStat25"
        Me.Bq40z50_SfStat25.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_SfStat25.TabIndex = 298
        Me.Bq40z50_SfStat25.Text = "PchGC"
        Me.Bq40z50_SfStat25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat25, "Over-Precharge Current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat24
        '
        Me.Bq40z50_SfStat24.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat24.Location = New System.Drawing.Point(356, 388)
        Me.Bq40z50_SfStat24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat24.Name = "Bq40z50_SfStat24"
        Me.Bq40z50_SfStat24.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_SfStat24.TabIndex = 299
        Me.Bq40z50_SfStat24.Text = "CHGV"
        Me.Bq40z50_SfStat24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat24, "Overcharging Voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat15
        '
        Me.Bq40z50_SfStat15.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat15.Location = New System.Drawing.Point(5, 406)
        Me.Bq40z50_SfStat15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat15.Name = "Bq40z50_SfStat15"
        Me.Bq40z50_SfStat15.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_SfStat15.TabIndex = 300
        Me.Bq40z50_SfStat15.Text = "RSVD"
        Me.Bq40z50_SfStat15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat15, "Reserved. Do not use.")
        '
        'Bq40z50_SfStat23
        '
        Me.Bq40z50_SfStat23.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat23.Location = New System.Drawing.Point(405, 388)
        Me.Bq40z50_SfStat23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat23.Name = "Bq40z50_SfStat23"
        Me.Bq40z50_SfStat23.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_SfStat23.TabIndex = 301
        Me.Bq40z50_SfStat23.Text = "CHGC"
        Me.Bq40z50_SfStat23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat23, "Overcharging Current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat22
        '
        Me.Bq40z50_SfStat22.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat22.Location = New System.Drawing.Point(456, 388)
        Me.Bq40z50_SfStat22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat22.Name = "Bq40z50_SfStat22"
        Me.Bq40z50_SfStat22.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_SfStat22.TabIndex = 302
        Me.Bq40z50_SfStat22.Text = "OC"
        Me.Bq40z50_SfStat22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat22, "Overcharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat21
        '
        Me.Bq40z50_SfStat21.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat21.Location = New System.Drawing.Point(507, 388)
        Me.Bq40z50_SfStat21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat21.Name = "Bq40z50_SfStat21"
        Me.Bq40z50_SfStat21.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_SfStat21.TabIndex = 303
        Me.Bq40z50_SfStat21.Text = "RSVD"
        Me.Bq40z50_SfStat21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat21, "Reserved. Do not use.")
        '
        'Bq40z50_SfStat20
        '
        Me.Bq40z50_SfStat20.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat20.Location = New System.Drawing.Point(556, 388)
        Me.Bq40z50_SfStat20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat20.Name = "Bq40z50_SfStat20"
        Me.Bq40z50_SfStat20.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_SfStat20.TabIndex = 304
        Me.Bq40z50_SfStat20.Text = "CTO"
        Me.Bq40z50_SfStat20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat20, "Charge Timeout" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat19
        '
        Me.Bq40z50_SfStat19.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat19.Location = New System.Drawing.Point(605, 388)
        Me.Bq40z50_SfStat19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat19.Name = "Bq40z50_SfStat19"
        Me.Bq40z50_SfStat19.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_SfStat19.TabIndex = 305
        Me.Bq40z50_SfStat19.Text = "RSVD"
        Me.Bq40z50_SfStat19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat19, "Reserved. Do not use.")
        '
        'Bq40z50_SfStat18
        '
        Me.Bq40z50_SfStat18.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat18.Location = New System.Drawing.Point(656, 388)
        Me.Bq40z50_SfStat18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat18.Name = "Bq40z50_SfStat18"
        Me.Bq40z50_SfStat18.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_SfStat18.TabIndex = 306
        Me.Bq40z50_SfStat18.Text = "PTO"
        Me.Bq40z50_SfStat18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat18, "Precharge Timeout" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_SfStat17
        '
        Me.Bq40z50_SfStat17.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_SfStat17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_SfStat17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_SfStat17.Location = New System.Drawing.Point(707, 388)
        Me.Bq40z50_SfStat17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SfStat17.Name = "Bq40z50_SfStat17"
        Me.Bq40z50_SfStat17.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_SfStat17.TabIndex = 307
        Me.Bq40z50_SfStat17.Text = "RSVD"
        Me.Bq40z50_SfStat17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_SfStat17, "Reserved. Do not use.")
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.BackColor = System.Drawing.Color.Transparent
        Me.Label263.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(3, 290)
        Me.Label263.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(66, 17)
        Me.Label263.TabIndex = 273
        Me.Label263.Text = "PF Alert"
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.BackColor = System.Drawing.Color.Transparent
        Me.Label265.Location = New System.Drawing.Point(808, 330)
        Me.Label265.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(14, 16)
        Me.Label265.TabIndex = 275
        Me.Label265.Text = "L"
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.BackColor = System.Drawing.Color.Transparent
        Me.Label267.Location = New System.Drawing.Point(808, 310)
        Me.Label267.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(17, 16)
        Me.Label267.TabIndex = 274
        Me.Label267.Text = "H"
        '
        'Bq40z50_PFStat0
        '
        Me.Bq40z50_PFStat0.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat0.Location = New System.Drawing.Point(757, 252)
        Me.Bq40z50_PFStat0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat0.Name = "Bq40z50_PFStat0"
        Me.Bq40z50_PFStat0.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat0.TabIndex = 241
        Me.Bq40z50_PFStat0.Text = "SUV"
        Me.Bq40z50_PFStat0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat0, "Safety Cell Undervoltage Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat14
        '
        Me.Bq40z50_PFStat14.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat14.Location = New System.Drawing.Point(59, 252)
        Me.Bq40z50_PFStat14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat14.Name = "Bq40z50_PFStat14"
        Me.Bq40z50_PFStat14.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat14.TabIndex = 242
        Me.Bq40z50_PFStat14.Text = "RSVD"
        Me.Bq40z50_PFStat14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat14, "Reserved. Do not use.")
        '
        'Bq40z50_PFStat13
        '
        Me.Bq40z50_PFStat13.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat13.Location = New System.Drawing.Point(108, 252)
        Me.Bq40z50_PFStat13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat13.Name = "Bq40z50_PFStat13"
        Me.Bq40z50_PFStat13.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat13.TabIndex = 243
        Me.Bq40z50_PFStat13.Text = "RSVD"
        Me.Bq40z50_PFStat13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat13, "Reserved. Do not use.")
        '
        'Bq40z50_PFStat12
        '
        Me.Bq40z50_PFStat12.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat12.Location = New System.Drawing.Point(157, 252)
        Me.Bq40z50_PFStat12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat12.Name = "Bq40z50_PFStat12"
        Me.Bq40z50_PFStat12.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFStat12.TabIndex = 244
        Me.Bq40z50_PFStat12.Text = "VIMA"
        Me.Bq40z50_PFStat12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat12, "Voltage Imbalance while Pack is Active Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat11
        '
        Me.Bq40z50_PFStat11.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat11.Location = New System.Drawing.Point(208, 252)
        Me.Bq40z50_PFStat11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat11.Name = "Bq40z50_PFStat11"
        Me.Bq40z50_PFStat11.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFStat11.TabIndex = 245
        Me.Bq40z50_PFStat11.Text = "VIMR"
        Me.Bq40z50_PFStat11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat11, "Voltage Imbalance while Pack At Rest Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat10
        '
        Me.Bq40z50_PFStat10.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat10.Location = New System.Drawing.Point(259, 252)
        Me.Bq40z50_PFStat10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat10.Name = "Bq40z50_PFStat10"
        Me.Bq40z50_PFStat10.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat10.TabIndex = 246
        Me.Bq40z50_PFStat10.Text = "CD"
        Me.Bq40z50_PFStat10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat10, "Capacity Degradation Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat9
        '
        Me.Bq40z50_PFStat9.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat9.Location = New System.Drawing.Point(308, 252)
        Me.Bq40z50_PFStat9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat9.Name = "Bq40z50_PFStat9"
        Me.Bq40z50_PFStat9.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat9.TabIndex = 247
        Me.Bq40z50_PFStat9.Text = "IMP"
        Me.Bq40z50_PFStat9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat9, "Impedance Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat8
        '
        Me.Bq40z50_PFStat8.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

#End Region

End Class
