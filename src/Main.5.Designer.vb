Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim PolygonAnnotation1 As System.Windows.Forms.DataVisualization.Charting.PolygonAnnotation = New System.Windows.Forms.DataVisualization.Charting.PolygonAnnotation()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim PolygonAnnotation2 As System.Windows.Forms.DataVisualization.Charting.PolygonAnnotation = New System.Windows.Forms.DataVisualization.Charting.PolygonAnnotation()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim PolygonAnnotation3 As System.Windows.Forms.DataVisualization.Charting.PolygonAnnotation = New System.Windows.Forms.DataVisualization.Charting.PolygonAnnotation()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.Control7.BackColor = System.Drawing.Color.LightGray
        Me.Control7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Control7.Location = New System.Drawing.Point(69, 36)
        Me.Control7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Control7.Name = "Control7"
        Me.Control7.Size = New System.Drawing.Size(71, 19)
        Me.Control7.TabIndex = 201
        Me.Control7.Text = "ShutEn"
        Me.Control7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Control7, "SHUTDN_EN = Control bit indicating that the SET_SHUTDOWN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "subcommand has been sent and signals an external shutdow" & _
                "n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the fuel gauge when conditions permit.")
        '
        'Control14
        '
        Me.Control14.BackColor = System.Drawing.Color.LightGray
        Me.Control14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Control14.Location = New System.Drawing.Point(139, 18)
        Me.Control14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Control14.Name = "Control14"
        Me.Control14.Size = New System.Drawing.Size(71, 19)
        Me.Control14.TabIndex = 200
        Me.Control14.Text = "FAS"
        Me.Control14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Control14, "FAS = Status bit indicating the fuel gauge is in FULL ACCESS SEALED state." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Active when set (no data flash access).")
        '
        'Control13
        '
        Me.Control13.BackColor = System.Drawing.Color.LightGray
        Me.Control13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Control13.Location = New System.Drawing.Point(209, 18)
        Me.Control13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Control13.Name = "Control13"
        Me.Control13.Size = New System.Drawing.Size(71, 19)
        Me.Control13.TabIndex = 199
        Me.Control13.Text = "SS"
        Me.Control13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Control13, "SS = Status bit indicating the fuel gauge is in the SEALED state." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Active when set (no ROM access)." _
                )
        '
        'Control12
        '
        Me.Control12.BackColor = System.Drawing.Color.LightGray
        Me.Control12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Control12.Location = New System.Drawing.Point(279, 18)
        Me.Control12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Control12.Name = "Control12"
        Me.Control12.Size = New System.Drawing.Size(71, 19)
        Me.Control12.TabIndex = 198
        Me.Control12.Text = "CalMode"
        Me.Control12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Control12, "CALMODE = Status bit indicating the calibration function is active." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set. Default is 0.")
        '
        'Control11
        '
        Me.Control11.BackColor = System.Drawing.Color.LightGray
        Me.Control11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Control11.Location = New System.Drawing.Point(349, 18)
        Me.Control11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Control11.Name = "Control11"
        Me.Control11.Size = New System.Drawing.Size(71, 19)
        Me.Control11.TabIndex = 197
        Me.Control11.Text = "CCA"
        Me.Control11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Control11, resources.GetString("Control11.ToolTip"))
        '
        'Control10
        '
        Me.Control10.BackColor = System.Drawing.Color.LightGray
        Me.Control10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Control10.Location = New System.Drawing.Point(419, 18)
        Me.Control10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Control10.Name = "Control10"
        Me.Control10.Size = New System.Drawing.Size(71, 19)
        Me.Control10.TabIndex = 196
        Me.Control10.Text = "BCA"
        Me.Control10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Control10, "BCA = Status bit indicating the Board Calibration routine is active." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Active when set.")
        '
        'Control9
        '
        Me.Control9.BackColor = System.Drawing.Color.LightGray
        Me.Control9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Control9.Location = New System.Drawing.Point(489, 18)
        Me.Control9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Control9.Name = "Control9"
        Me.Control9.Size = New System.Drawing.Size(71, 19)
        Me.Control9.TabIndex = 195
        Me.Control9.Text = "RSVD"
        Me.Control9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Control9, "RSVD = Reserved")
        '
        'Control15
        '
        Me.Control15.BackColor = System.Drawing.Color.LightGray
        Me.Control15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Control15.Location = New System.Drawing.Point(69, 18)
        Me.Control15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Control15.Name = "Control15"
        Me.Control15.Size = New System.Drawing.Size(71, 19)
        Me.Control15.TabIndex = 1
        Me.Control15.Text = "OCVTakn"
        Me.Control15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Control15, "OCVTAKEN = Cleared on entry to RELAXATION mode and set to 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when OCV measurement is performed" & _
                " in RELAXATION mode.")
        '
        'PackConfStatus
        '
        Me.PackConfStatus.AutoSize = True
        Me.PackConfStatus.BackColor = System.Drawing.Color.Transparent
        Me.PackConfStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PackConfStatus.Location = New System.Drawing.Point(8, 161)
        Me.PackConfStatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PackConfStatus.Name = "PackConfStatus"
        Me.PackConfStatus.Size = New System.Drawing.Size(46, 17)
        Me.PackConfStatus.TabIndex = 192
        Me.PackConfStatus.Text = "PCon."
        '
        'SafetyStatus
        '
        Me.SafetyStatus.AutoSize = True
        Me.SafetyStatus.BackColor = System.Drawing.Color.Transparent
        Me.SafetyStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SafetyStatus.Location = New System.Drawing.Point(8, 117)
        Me.SafetyStatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SafetyStatus.Name = "SafetyStatus"
        Me.SafetyStatus.Size = New System.Drawing.Size(48, 17)
        Me.SafetyStatus.TabIndex = 190
        Me.SafetyStatus.Text = "Safety"
        '
        'FlagsStatus
        '
        Me.FlagsStatus.AutoSize = True
        Me.FlagsStatus.BackColor = System.Drawing.Color.Transparent
        Me.FlagsStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagsStatus.Location = New System.Drawing.Point(8, 73)
        Me.FlagsStatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FlagsStatus.Name = "FlagsStatus"
        Me.FlagsStatus.Size = New System.Drawing.Size(42, 17)
        Me.FlagsStatus.TabIndex = 186
        Me.FlagsStatus.Text = "Flags"
        '
        'ControlStatus
        '
        Me.ControlStatus.AutoSize = True
        Me.ControlStatus.BackColor = System.Drawing.Color.Transparent
        Me.ControlStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlStatus.Location = New System.Drawing.Point(8, 30)
        Me.ControlStatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ControlStatus.Name = "ControlStatus"
        Me.ControlStatus.Size = New System.Drawing.Size(46, 17)
        Me.ControlStatus.TabIndex = 180
        Me.ControlStatus.Text = "Contr."
        '
        'UnlockGroupBox
        '
        Me.UnlockGroupBox.Controls.Add(Me.FullAccessPictureBox)
        Me.UnlockGroupBox.Controls.Add(Me.LockStatusLabel)
        Me.UnlockGroupBox.Controls.Add(Me.SealStatusPictureBox)
        Me.UnlockGroupBox.Controls.Add(Me.UnlockButton)
        Me.UnlockGroupBox.Controls.Add(Me.UnsealTextBox)
        Me.UnlockGroupBox.Controls.Add(Me.FullAccessLabel)
        Me.UnlockGroupBox.Controls.Add(Me.UnsealLabel)
        Me.UnlockGroupBox.Controls.Add(Me.FullAccessTextBox)
        Me.UnlockGroupBox.Location = New System.Drawing.Point(823, 295)
        Me.UnlockGroupBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UnlockGroupBox.Name = "UnlockGroupBox"
        Me.UnlockGroupBox.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UnlockGroupBox.Size = New System.Drawing.Size(167, 250)
        Me.UnlockGroupBox.TabIndex = 293
        Me.UnlockGroupBox.TabStop = False
        Me.UnlockGroupBox.Text = "Unlock Tool"
        '
        'FullAccessPictureBox
        '
        Me.FullAccessPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.FullAccessPictureBox.Image = Global.Battery_Reader.My.Resources.Resources.Locked
        Me.FullAccessPictureBox.Location = New System.Drawing.Point(13, 154)
        Me.FullAccessPictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FullAccessPictureBox.Name = "FullAccessPictureBox"
        Me.FullAccessPictureBox.Size = New System.Drawing.Size(29, 30)
        Me.FullAccessPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FullAccessPictureBox.TabIndex = 296
        Me.FullAccessPictureBox.TabStop = False
        '
        'LockStatusLabel
        '
        Me.LockStatusLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LockStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.LockStatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LockStatusLabel.Location = New System.Drawing.Point(13, 18)
        Me.LockStatusLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LockStatusLabel.Name = "LockStatusLabel"
        Me.LockStatusLabel.Size = New System.Drawing.Size(135, 53)
        Me.LockStatusLabel.TabIndex = 295
        Me.LockStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SealStatusPictureBox
        '
        Me.SealStatusPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.SealStatusPictureBox.Image = Global.Battery_Reader.My.Resources.Resources.Locked
        Me.SealStatusPictureBox.Location = New System.Drawing.Point(13, 97)
        Me.SealStatusPictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SealStatusPictureBox.Name = "SealStatusPictureBox"
        Me.SealStatusPictureBox.Size = New System.Drawing.Size(29, 30)
        Me.SealStatusPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.SealStatusPictureBox.TabIndex = 293
        Me.SealStatusPictureBox.TabStop = False
        '
        'UnlockButton
        '
        Me.UnlockButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.UnlockButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnlockButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UnlockButton.ImageKey = "(none)"
        Me.UnlockButton.Location = New System.Drawing.Point(13, 197)
        Me.UnlockButton.Margin = New System.Windows.Forms.Padding(4)
        Me.UnlockButton.Name = "UnlockButton"
        Me.UnlockButton.Size = New System.Drawing.Size(135, 38)
        Me.UnlockButton.TabIndex = 293
        Me.UnlockButton.Text = "Unlock"
        Me.ToolTip.SetToolTip(Me.UnlockButton, "Click to Unlock fuelgauge." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Ctrl + U) from keyboard.")
        Me.UnlockButton.UseVisualStyleBackColor = True
        '
        'UnsealTextBox
        '
        Me.UnsealTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UnsealTextBox.Location = New System.Drawing.Point(51, 100)
        Me.UnsealTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.UnsealTextBox.Name = "UnsealTextBox"
        Me.UnsealTextBox.Size = New System.Drawing.Size(95, 22)
        Me.UnsealTextBox.TabIndex = 289
        '
        'FullAccessLabel
        '
        Me.FullAccessLabel.BackColor = System.Drawing.Color.Transparent
        Me.FullAccessLabel.Location = New System.Drawing.Point(21, 133)
        Me.FullAccessLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FullAccessLabel.Name = "FullAccessLabel"
        Me.FullAccessLabel.Size = New System.Drawing.Size(127, 17)
        Me.FullAccessLabel.TabIndex = 290
        Me.FullAccessLabel.Text = "Full Access Code:"
        Me.FullAccessLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnsealLabel
        '
        Me.UnsealLabel.BackColor = System.Drawing.Color.Transparent
        Me.UnsealLabel.Location = New System.Drawing.Point(28, 76)
        Me.UnsealLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.UnsealLabel.Name = "UnsealLabel"
        Me.UnsealLabel.Size = New System.Drawing.Size(120, 17)
        Me.UnsealLabel.TabIndex = 288
        Me.UnsealLabel.Text = "Unseal Code:"
        Me.UnsealLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FullAccessTextBox
        '
        Me.FullAccessTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FullAccessTextBox.Location = New System.Drawing.Point(52, 156)
        Me.FullAccessTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FullAccessTextBox.Name = "FullAccessTextBox"
        Me.FullAccessTextBox.Size = New System.Drawing.Size(95, 22)
        Me.FullAccessTextBox.TabIndex = 291
        '
        'CommandsGroupBox
        '
        Me.CommandsGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.CommandsGroupBox.Controls.Add(Me.Command_Send_Button)
        Me.CommandsGroupBox.Controls.Add(Me.Commands_ComboBox)
        Me.CommandsGroupBox.Controls.Add(Me.Commands_Values)
        Me.CommandsGroupBox.Location = New System.Drawing.Point(823, 420)
        Me.CommandsGroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CommandsGroupBox.Name = "CommandsGroupBox"
        Me.CommandsGroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.CommandsGroupBox.Size = New System.Drawing.Size(167, 124)
        Me.CommandsGroupBox.TabIndex = 261
        Me.CommandsGroupBox.TabStop = False
        Me.CommandsGroupBox.Text = "Commands"
        '
        'Command_Send_Button
        '
        Me.Command_Send_Button.Location = New System.Drawing.Point(59, 89)
        Me.Command_Send_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.Command_Send_Button.Name = "Command_Send_Button"
        Me.Command_Send_Button.Size = New System.Drawing.Size(100, 28)
        Me.Command_Send_Button.TabIndex = 184
        Me.Command_Send_Button.Text = "Send"
        Me.ToolTip.SetToolTip(Me.Command_Send_Button, "Ctrl. + mouse click here" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Ctrl" & _
                ". + Alt + C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to send the command.")
        Me.Command_Send_Button.UseVisualStyleBackColor = True
        '
        'Commands_ComboBox
        '
        Me.Commands_ComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Commands_ComboBox.FormattingEnabled = True
        Me.Commands_ComboBox.Items.AddRange(New Object() {"CC_Offset", "PCHG_FET_Togg.", "CHG_FET_Toggle", "DSG_FET_Toggle", "Gauge_EN", "FET_EN", "Lifetime_EN", "LT_Reset", "LT_Flush", "LT_Test", "PF_EN", "PF_Clear", "BBR_EN", "BBR_Clear", "FUSE_EN", "LED_EN", "LED_Toggle", "Display_Press", "CAL_Toggle", "RESET", "SEAL", "Shutdown"})
        Me.Commands_ComboBox.Location = New System.Drawing.Point(12, 23)
        Me.Commands_ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Commands_ComboBox.Name = "Commands_ComboBox"
        Me.Commands_ComboBox.Size = New System.Drawing.Size(145, 24)
        Me.Commands_ComboBox.TabIndex = 183
        Me.ToolTip.SetToolTip(Me.Commands_ComboBox, "Unsealed mode required!")
        '
        'Commands_Values
        '
        Me.Commands_Values.AutoSize = True
        Me.Commands_Values.BackColor = System.Drawing.Color.Transparent
        Me.Commands_Values.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Commands_Values.Location = New System.Drawing.Point(12, 55)
        Me.Commands_Values.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Commands_Values.Name = "Commands_Values"
        Me.Commands_Values.Size = New System.Drawing.Size(74, 17)
        Me.Commands_Values.TabIndex = 182
        Me.Commands_Values.Text = "Cmd: 0x13"
        '
        'GraphViewTabPage
        '
        Me.GraphViewTabPage.Controls.Add(Me.TemperatureChart)
        Me.GraphViewTabPage.Controls.Add(Me.CurrentChart)
        Me.GraphViewTabPage.Controls.Add(Me.VoltageChart)
        Me.GraphViewTabPage.Location = New System.Drawing.Point(4, 25)
        Me.GraphViewTabPage.Margin = New System.Windows.Forms.Padding(4)
        Me.GraphViewTabPage.Name = "GraphViewTabPage"
        Me.GraphViewTabPage.Padding = New System.Windows.Forms.Padding(4)
        Me.GraphViewTabPage.Size = New System.Drawing.Size(1003, 759)
        Me.GraphViewTabPage.TabIndex = 1
        Me.GraphViewTabPage.Text = "Graphics View"
        Me.GraphViewTabPage.UseVisualStyleBackColor = True
        '
        'TemperatureChart
        '
        PolygonAnnotation1.Name = "PolygonAnnotation1"
        Me.TemperatureChart.Annotations.Add(PolygonAnnotation1)
        Me.TemperatureChart.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TemperatureChart.BorderlineColor = System.Drawing.Color.Gray
        Me.TemperatureChart.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea1.AxisX.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea1.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.AxisX.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.AxisX.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.AxisX.MinorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.AxisX2.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea1.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.Maximum = 30.0R
        ChartArea1.AxisY.Minimum = 25.0R
        ChartArea1.AxisY.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MinorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY2.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea1.BackColor = System.Drawing.Color.Transparent
        ChartArea1.Name = "ChartArea"
        Me.TemperatureChart.ChartAreas.Add(ChartArea1)
        Legend1.Alignment = System.Drawing.StringAlignment.Far
        Legend1.BackColor = System.Drawing.Color.Transparent
        Legend1.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.TopRight
        Legend1.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Row
        Legend1.Name = "Legend1"
        Legend1.Position.Auto = False
        Legend1.Position.Height = 10.0!
        Legend1.Position.Width = 70.0!
        Legend1.Position.X = 30.0!
        Legend1.Position.Y = 3.0!
        Me.TemperatureChart.Legends.Add(Legend1)
        Me.TemperatureChart.Location = New System.Drawing.Point(8, 507)
        Me.TemperatureChart.Margin = New System.Windows.Forms.Padding(4)
        Me.TemperatureChart.Name = "TemperatureChart"
        Series1.ChartArea = "ChartArea"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series1.Color = System.Drawing.Color.Red
        Series1.Legend = "Legend1"
        Series1.Name = "Temperature"
        Series1.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.String
        Series1.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Me.TemperatureChart.Series.Add(Series1)
        Me.TemperatureChart.Size = New System.Drawing.Size(984, 242)
        Me.TemperatureChart.TabIndex = 3
        Me.TemperatureChart.Text = "Temperature"
        Title1.Alignment = System.Drawing.ContentAlignment.TopLeft
        Title1.BackColor = System.Drawing.Color.Transparent
        Title1.Name = "Temperature"
        Title1.Text = "[°C]"
        Me.TemperatureChart.Titles.Add(Title1)
        '
        'CurrentChart
        '
        PolygonAnnotation2.Name = "PolygonAnnotation1"
        Me.CurrentChart.Annotations.Add(PolygonAnnotation2)
        Me.CurrentChart.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CurrentChart.BorderlineColor = System.Drawing.Color.Gray
        Me.CurrentChart.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea2.AxisX.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea2.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea2.AxisX.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea2.AxisX.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea2.AxisX.MinorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea2.AxisX2.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea2.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea2.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY.Maximum = 2.0R
        ChartArea2.AxisY.Minimum = -3.0R
        ChartArea2.AxisY.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY.MinorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY2.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea2.BackColor = System.Drawing.Color.Transparent
        ChartArea2.Name = "ChartArea"
        Me.CurrentChart.ChartAreas.Add(ChartArea2)
        Legend2.BackColor = System.Drawing.Color.Transparent
        Legend2.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.TopRight
        Legend2.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Row
        Legend2.Name = "Legend1"
        Legend2.Position.Auto = False
        Legend2.Position.Height = 10.0!
        Legend2.Position.Width = 70.0!
        Legend2.Position.X = 30.0!
        Legend2.Position.Y = 3.0!
        Me.CurrentChart.Legends.Add(Legend2)
        Me.CurrentChart.Location = New System.Drawing.Point(8, 257)
        Me.CurrentChart.Margin = New System.Windows.Forms.Padding(4)
        Me.CurrentChart.Name = "CurrentChart"
        Series2.ChartArea = "ChartArea"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series2.Color = System.Drawing.Color.DarkOrange
        Series2.Legend = "Legend1"
        Series2.Name = "Current"
        Series2.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.String
        Series2.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Me.CurrentChart.Series.Add(Series2)
        Me.CurrentChart.Size = New System.Drawing.Size(984, 242)
        Me.CurrentChart.TabIndex = 2
        Me.CurrentChart.Text = "Current"
        Title2.Alignment = System.Drawing.ContentAlignment.TopLeft
        Title2.BackColor = System.Drawing.Color.Transparent
        Title2.Name = "Current"
        Title2.Text = "[A]"
        Me.CurrentChart.Titles.Add(Title2)
        '
        'VoltageChart
        '
        PolygonAnnotation3.Name = "PolygonAnnotation1"
        Me.VoltageChart.Annotations.Add(PolygonAnnotation3)
        Me.VoltageChart.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VoltageChart.BorderlineColor = System.Drawing.Color.Gray
        Me.VoltageChart.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea3.AxisX.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea3.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea3.AxisX.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea3.AxisX.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea3.AxisX.MinorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea3.AxisX2.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea3.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea3.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY.Maximum = 8.8R
        ChartArea3.AxisY.Minimum = 3.0R
        ChartArea3.AxisY.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY.MinorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY2.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea3.BackColor = System.Drawing.Color.Transparent
        ChartArea3.Name = "ChartArea"
        Me.VoltageChart.ChartAreas.Add(ChartArea3)
        Legend3.BackColor = System.Drawing.Color.Transparent
        Legend3.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Row
        Legend3.Name = "Voltage_Legend"
        Legend3.Position.Auto = False
        Legend3.Position.Height = 10.0!
        Legend3.Position.Width = 70.0!
        Legend3.Position.X = 30.0!
        Legend3.Position.Y = 3.0!
        Me.VoltageChart.Legends.Add(Legend3)
        Me.VoltageChart.Location = New System.Drawing.Point(8, 7)
        Me.VoltageChart.Margin = New System.Windows.Forms.Padding(4)
        Me.VoltageChart.Name = "VoltageChart"
        Series3.ChartArea = "ChartArea"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series3.Color = System.Drawing.Color.Blue
        Series3.Legend = "Voltage_Legend"
        Series3.Name = "Pack Voltage"
        Series3.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.String
        Series3.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Series4.ChartArea = "ChartArea"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series4.Color = System.Drawing.Color.Green
        Series4.Legend = "Voltage_Legend"
        Series4.Name = "Cell 1 Voltage"
        Series4.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.String
        Series4.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Series5.ChartArea = "ChartArea"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series5.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Series5.Legend = "Voltage_Legend"
        Series5.Name = "Cell 2 Voltage"
        Series5.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.String
        Series5.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Series6.ChartArea = "ChartArea"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series6.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Series6.Legend = "Voltage_Legend"
        Series6.Name = "Cell 3 Voltage"
        Series6.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.String
        Series6.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Series7.ChartArea = "ChartArea"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series7.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series7.Legend = "Voltage_Legend"
        Series7.Name = "Cell 4 Voltage"
        Series7.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.String
        Series7.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Me.VoltageChart.Series.Add(Series3)
        Me.VoltageChart.Series.Add(Series4)
        Me.VoltageChart.Series.Add(Series5)
        Me.VoltageChart.Series.Add(Series6)
        Me.VoltageChart.Series.Add(Series7)
        Me.VoltageChart.Size = New System.Drawing.Size(984, 242)
        Me.VoltageChart.TabIndex = 1
        Me.VoltageChart.Text = "Voltage"
        Title3.Alignment = System.Drawing.ContentAlignment.TopLeft
        Title3.BackColor = System.Drawing.Color.Transparent
        Title3.Name = "Voltage"
        Title3.Text = "[V]"
        Me.VoltageChart.Titles.Add(Title3)
        '
        'StatusViewTabPage
        '
        Me.StatusViewTabPage.Controls.Add(Me.Bq27z561Status)
        Me.StatusViewTabPage.Controls.Add(Me.StatViewLabel7)
        Me.StatusViewTabPage.Controls.Add(Me.StatViewLabel6)
        Me.StatusViewTabPage.Controls.Add(Me.StatViewLabel5)
        Me.StatusViewTabPage.Controls.Add(Me.StatViewLabel4)
        Me.StatusViewTabPage.Controls.Add(Me.StatViewLabel)
        Me.StatusViewTabPage.Controls.Add(Me.StatViewLabel0)
        Me.StatusViewTabPage.Controls.Add(Me.StatViewLabel3)
        Me.StatusViewTabPage.Controls.Add(Me.StatViewLabel1)
        Me.StatusViewTabPage.Controls.Add(Me.StatViewLabel2)
        Me.StatusViewTabPage.Controls.Add(Me.Bq40z50_Ext_Reg_Panel)
        Me.StatusViewTabPage.Controls.Add(Me.RegStatusPanel)
        Me.StatusViewTabPage.Location = New System.Drawing.Point(4, 25)
        Me.StatusViewTabPage.Margin = New System.Windows.Forms.Padding(4)
        Me.StatusViewTabPage.Name = "StatusViewTabPage"
        Me.StatusViewTabPage.Padding = New System.Windows.Forms.Padding(4)
        Me.StatusViewTabPage.Size = New System.Drawing.Size(1003, 759)
        Me.StatusViewTabPage.TabIndex = 2
        Me.StatusViewTabPage.Text = "Status View"
        Me.StatusViewTabPage.UseVisualStyleBackColor = True
        '
        'Bq27z561Status
        '
        Me.Bq27z561Status.Controls.Add(Me.Label148)
        Me.Bq27z561Status.Controls.Add(Me.BSt_15)
        Me.Bq27z561Status.Controls.Add(Me.Label156)
        Me.Bq27z561Status.Controls.Add(Me.BSt_9)
        Me.Bq27z561Status.Controls.Add(Me.Label158)
        Me.Bq27z561Status.Controls.Add(Me.Label167)
        Me.Bq27z561Status.Controls.Add(Me.BSt_10)
        Me.Bq27z561Status.Controls.Add(Me.Label168)
        Me.Bq27z561Status.Controls.Add(Me.Label165)
        Me.Bq27z561Status.Controls.Add(Me.Label169)
        Me.Bq27z561Status.Controls.Add(Me.BSt_11)
        Me.Bq27z561Status.Controls.Add(Me.CSt_0)
        Me.Bq27z561Status.Controls.Add(Me.BSt_12)
        Me.Bq27z561Status.Controls.Add(Me.CSt_6)
        Me.Bq27z561Status.Controls.Add(Me.BSt_13)
        Me.Bq27z561Status.Controls.Add(Me.CSt_5)
        Me.Bq27z561Status.Controls.Add(Me.BSt_14)
        Me.Bq27z561Status.Controls.Add(Me.CSt_4)
        Me.Bq27z561Status.Controls.Add(Me.Label170)
        Me.Bq27z561Status.Controls.Add(Me.CSt_3)
        Me.Bq27z561Status.Controls.Add(Me.BSt_7)
        Me.Bq27z561Status.Controls.Add(Me.CSt_2)
        Me.Bq27z561Status.Controls.Add(Me.BSt_8)
        Me.Bq27z561Status.Controls.Add(Me.CSt_1)
        Me.Bq27z561Status.Controls.Add(Me.BSt_1)
        Me.Bq27z561Status.Controls.Add(Me.CSt_8)
        Me.Bq27z561Status.Controls.Add(Me.BSt_2)
        Me.Bq27z561Status.Controls.Add(Me.CSt_7)
        Me.Bq27z561Status.Controls.Add(Me.BSt_3)
        Me.Bq27z561Status.Controls.Add(Me.CSt_14)
        Me.Bq27z561Status.Controls.Add(Me.BSt_4)
        Me.Bq27z561Status.Controls.Add(Me.CSt_13)
        Me.Bq27z561Status.Controls.Add(Me.BSt_5)
        Me.Bq27z561Status.Controls.Add(Me.CSt_12)
        Me.Bq27z561Status.Controls.Add(Me.BSt_6)
        Me.Bq27z561Status.Controls.Add(Me.CSt_11)
        Me.Bq27z561Status.Controls.Add(Me.BSt_0)
        Me.Bq27z561Status.Controls.Add(Me.CSt_10)
        Me.Bq27z561Status.Controls.Add(Me.BSt_Label)
        Me.Bq27z561Status.Controls.Add(Me.CSt_9)
        Me.Bq27z561Status.Controls.Add(Me.OStALabel)
        Me.Bq27z561Status.Controls.Add(Me.CSt_15)
        Me.Bq27z561Status.Controls.Add(Me.OStBLabel)
        Me.Bq27z561Status.Controls.Add(Me.OStB_0)
        Me.Bq27z561Status.Controls.Add(Me.CStLabel)
        Me.Bq27z561Status.Controls.Add(Me.OStB_6)
        Me.Bq27z561Status.Controls.Add(Me.OStA_15)
        Me.Bq27z561Status.Controls.Add(Me.OStB_5)
        Me.Bq27z561Status.Controls.Add(Me.OStA_9)
        Me.Bq27z561Status.Controls.Add(Me.OStB_4)
        Me.Bq27z561Status.Controls.Add(Me.OStA_10)
        Me.Bq27z561Status.Controls.Add(Me.OStB_3)
        Me.Bq27z561Status.Controls.Add(Me.OStA_11)
        Me.Bq27z561Status.Controls.Add(Me.OStB_2)
        Me.Bq27z561Status.Controls.Add(Me.OStA_12)
        Me.Bq27z561Status.Controls.Add(Me.OStB_1)
        Me.Bq27z561Status.Controls.Add(Me.OStA_13)
        Me.Bq27z561Status.Controls.Add(Me.OStB_8)
        Me.Bq27z561Status.Controls.Add(Me.OStA_14)
        Me.Bq27z561Status.Controls.Add(Me.OStB_7)
        Me.Bq27z561Status.Controls.Add(Me.OStA_7)
        Me.Bq27z561Status.Controls.Add(Me.OStB_14)
        Me.Bq27z561Status.Controls.Add(Me.OStA_8)
        Me.Bq27z561Status.Controls.Add(Me.OStB_13)
        Me.Bq27z561Status.Controls.Add(Me.OStA_1)
        Me.Bq27z561Status.Controls.Add(Me.OStB_12)
        Me.Bq27z561Status.Controls.Add(Me.OStA_2)
        Me.Bq27z561Status.Controls.Add(Me.OStB_11)
        Me.Bq27z561Status.Controls.Add(Me.OStA_3)
        Me.Bq27z561Status.Controls.Add(Me.OStB_10)
        Me.Bq27z561Status.Controls.Add(Me.OStA_4)
        Me.Bq27z561Status.Controls.Add(Me.OStB_9)
        Me.Bq27z561Status.Controls.Add(Me.OStA_5)
        Me.Bq27z561Status.Controls.Add(Me.OStB_15)
        Me.Bq27z561Status.Controls.Add(Me.OStA_6)
        Me.Bq27z561Status.Controls.Add(Me.OStA_0)
        Me.Bq27z561Status.Location = New System.Drawing.Point(95, 63)
        Me.Bq27z561Status.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Bq27z561Status.Name = "Bq27z561Status"
        Me.Bq27z561Status.Size = New System.Drawing.Size(827, 290)
        Me.Bq27z561Status.TabIndex = 263
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(741, 244)
        Me.Label148.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(69, 17)
        Me.Label148.TabIndex = 265
        Me.Label148.Text = "High Byte"
        '
        'BSt_15
        '
        Me.BSt_15.BackColor = System.Drawing.Color.LightGray
        Me.BSt_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSt_15.Location = New System.Drawing.Point(11, 20)
        Me.BSt_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BSt_15.Name = "BSt_15"
        Me.BSt_15.Size = New System.Drawing.Size(90, 19)
        Me.BSt_15.TabIndex = 1
        Me.BSt_15.Text = "RSVD"
        Me.BSt_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BSt_15, "RSVD (Bit 15): Reserved")
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(741, 170)
        Me.Label156.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(69, 17)
        Me.Label156.TabIndex = 264
        Me.Label156.Text = "High Byte"
        '
        'BSt_9
        '
        Me.BSt_9.BackColor = System.Drawing.Color.LightGray
        Me.BSt_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSt_9.Location = New System.Drawing.Point(543, 20)
        Me.BSt_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BSt_9.Name = "BSt_9"
        Me.BSt_9.Size = New System.Drawing.Size(90, 19)
        Me.BSt_9.TabIndex = 195
        Me.BSt_9.Text = "RCA"
        Me.BSt_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BSt_9, "RCA (Bit 9): Remaining Capacity Alarm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "1 = Active")
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(741, 96)
        Me.Label158.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(69, 17)
        Me.Label158.TabIndex = 263
        Me.Label158.Text = "High Byte"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(741, 262)
        Me.Label167.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(65, 17)
        Me.Label167.TabIndex = 261
        Me.Label167.Text = "Low Byte"
        '
        'BSt_10
        '
        Me.BSt_10.BackColor = System.Drawing.Color.LightGray
        Me.BSt_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSt_10.Location = New System.Drawing.Point(453, 20)
        Me.BSt_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BSt_10.Name = "BSt_10"
        Me.BSt_10.Size = New System.Drawing.Size(90, 19)
        Me.BSt_10.TabIndex = 196
        Me.BSt_10.Text = "RSVD"
        Me.BSt_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BSt_10, "RSVD (Bit 10): Reserved")
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(741, 188)
        Me.Label168.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(65, 17)
        Me.Label168.TabIndex = 260
        Me.Label168.Text = "Low Byte"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(741, 22)
        Me.Label165.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(69, 17)
        Me.Label165.TabIndex = 262
        Me.Label165.Text = "High Byte"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(741, 114)
        Me.Label169.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(65, 17)
        Me.Label169.TabIndex = 259
        Me.Label169.Text = "Low Byte"
        '
        'BSt_11
        '
        Me.BSt_11.BackColor = System.Drawing.Color.LightGray
        Me.BSt_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSt_11.Location = New System.Drawing.Point(365, 20)
        Me.BSt_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BSt_11.Name = "BSt_11"
        Me.BSt_11.Size = New System.Drawing.Size(90, 19)
        Me.BSt_11.TabIndex = 197
        Me.BSt_11.Text = "TDA"
        Me.BSt_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BSt_11, "TDA (Bit 11): Terminate Discharge Alarm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "1 = Active")
        '
        'CSt_0
        '
        Me.CSt_0.BackColor = System.Drawing.Color.LightGray
        Me.CSt_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CSt_0.Location = New System.Drawing.Point(632, 260)
        Me.CSt_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CSt_0.Name = "CSt_0"
        Me.CSt_0.Size = New System.Drawing.Size(90, 19)
        Me.CSt_0.TabIndex = 257
        Me.CSt_0.Text = "PV"
        Me.CSt_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.CSt_0, "PV (Bit 0): Precharge Voltage Region" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'BSt_12
        '
        Me.BSt_12.BackColor = System.Drawing.Color.LightGray
        Me.BSt_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSt_12.Location = New System.Drawing.Point(277, 20)
        Me.BSt_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BSt_12.Name = "BSt_12"
        Me.BSt_12.Size = New System.Drawing.Size(90, 19)
        Me.BSt_12.TabIndex = 198
        Me.BSt_12.Text = "RSVD"
        Me.BSt_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BSt_12, "RSVD (Bit 12): Reserved")
        '
        'CSt_6
        '
        Me.CSt_6.BackColor = System.Drawing.Color.LightGray
        Me.CSt_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CSt_6.Location = New System.Drawing.Point(99, 260)
        Me.CSt_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CSt_6.Name = "CSt_6"
        Me.CSt_6.Size = New System.Drawing.Size(90, 19)
        Me.CSt_6.TabIndex = 256
        Me.CSt_6.Text = "MCHG"
        Me.CSt_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.CSt_6, "MCHG (Bit 6): Maintenance Charge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'BSt_13
        '
        Me.BSt_13.BackColor = System.Drawing.Color.LightGray
        Me.BSt_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSt_13.Location = New System.Drawing.Point(188, 20)
        Me.BSt_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BSt_13.Name = "BSt_13"
        Me.BSt_13.Size = New System.Drawing.Size(90, 19)
        Me.BSt_13.TabIndex = 199
        Me.BSt_13.Text = "RSVD"
        Me.BSt_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BSt_13, "RSVD (Bit 13): Reserved")
        '
        'CSt_5
        '
        Me.CSt_5.BackColor = System.Drawing.Color.LightGray
        Me.CSt_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CSt_5.Location = New System.Drawing.Point(188, 260)
        Me.CSt_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CSt_5.Name = "CSt_5"
        Me.CSt_5.Size = New System.Drawing.Size(90, 19)
        Me.CSt_5.TabIndex = 255
        Me.CSt_5.Text = "SU"
        Me.CSt_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.CSt_5, "SU (Bit 5): Charge Suspend" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'BSt_14
        '
        Me.BSt_14.BackColor = System.Drawing.Color.LightGray
        Me.BSt_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSt_14.Location = New System.Drawing.Point(99, 20)
        Me.BSt_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BSt_14.Name = "BSt_14"
        Me.BSt_14.Size = New System.Drawing.Size(90, 19)
        Me.BSt_14.TabIndex = 200
        Me.BSt_14.Text = "TCA"
        Me.BSt_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BSt_14, "TCA (Bit 14): Terminate Charge Alarm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "1 = Active")
        '
        'CSt_4
        '
        Me.CSt_4.BackColor = System.Drawing.Color.LightGray
        Me.CSt_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CSt_4.Location = New System.Drawing.Point(277, 260)
        Me.CSt_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CSt_4.Name = "CSt_4"
        Me.CSt_4.Size = New System.Drawing.Size(90, 19)
        Me.CSt_4.TabIndex = 254
        Me.CSt_4.Text = "IN"
        Me.CSt_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.CSt_4, "IN (Bit 4): Charge Inhibit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(741, 39)
        Me.Label170.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(65, 17)
        Me.Label170.TabIndex = 258
        Me.Label170.Text = "Low Byte"
        '
        'CSt_3
        '
        Me.CSt_3.BackColor = System.Drawing.Color.LightGray
        Me.CSt_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CSt_3.Location = New System.Drawing.Point(365, 260)
        Me.CSt_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CSt_3.Name = "CSt_3"
        Me.CSt_3.Size = New System.Drawing.Size(90, 19)
        Me.CSt_3.TabIndex = 253
        Me.CSt_3.Text = "HV"
        Me.CSt_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.CSt_3, "HV (Bit 3): High Voltage Region" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'BSt_7
        '
        Me.BSt_7.BackColor = System.Drawing.Color.LightGray
        Me.BSt_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSt_7.Location = New System.Drawing.Point(11, 38)
        Me.BSt_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BSt_7.Name = "BSt_7"
        Me.BSt_7.Size = New System.Drawing.Size(90, 19)
        Me.BSt_7.TabIndex = 201
        Me.BSt_7.Text = "INIT"
        Me.BSt_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BSt_7, "INIT (Bit 7): Initialization" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Complete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active")
        '
        'CSt_2
        '
        Me.CSt_2.BackColor = System.Drawing.Color.LightGray
        Me.CSt_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CSt_2.Location = New System.Drawing.Point(453, 260)
        Me.CSt_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CSt_2.Name = "CSt_2"
        Me.CSt_2.Size = New System.Drawing.Size(90, 19)
        Me.CSt_2.TabIndex = 252
        Me.CSt_2.Text = "MV"
        Me.CSt_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.CSt_2, "MV (Bit 2): Mid Voltage Region" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'BSt_8
        '
        Me.BSt_8.BackColor = System.Drawing.Color.LightGray
        Me.BSt_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSt_8.Location = New System.Drawing.Point(632, 20)
        Me.BSt_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BSt_8.Name = "BSt_8"
        Me.BSt_8.Size = New System.Drawing.Size(90, 19)
        Me.BSt_8.TabIndex = 202
        Me.BSt_8.Text = "RSVD"
        Me.BSt_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BSt_8, "RSVD (Bit 8): Reserved")
        '
        'CSt_1
        '
        Me.CSt_1.BackColor = System.Drawing.Color.LightGray
        Me.CSt_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CSt_1.Location = New System.Drawing.Point(543, 260)
        Me.CSt_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CSt_1.Name = "CSt_1"
        Me.CSt_1.Size = New System.Drawing.Size(90, 19)
        Me.CSt_1.TabIndex = 251
        Me.CSt_1.Text = "LV"
        Me.CSt_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.CSt_1, "LV (Bit 1): Low Voltage Region" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'BSt_1
        '
        Me.BSt_1.BackColor = System.Drawing.Color.LightGray
        Me.BSt_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSt_1.Location = New System.Drawing.Point(543, 38)
        Me.BSt_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BSt_1.Name = "BSt_1"
        Me.BSt_1.Size = New System.Drawing.Size(90, 19)
        Me.BSt_1.TabIndex = 203
        Me.BSt_1.Text = "RSVD"
        Me.BSt_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.BSt_1, "RSVD (Bit 1): Reserved")
        '
        'CSt_8
        '
        Me.CSt_8.BackColor = System.Drawing.Color.LightGray
        Me.CSt_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CSt_8.Location = New System.Drawing.Point(632, 242)
        Me.CSt_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    End Sub

End Class
