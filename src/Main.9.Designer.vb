Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.ReadSMBWordGroupBox.Text = "Read SMB Word"
        Me.ReadWordSMBSendCommandButton.Location = New System.Drawing.Point(220, 34)
        Me.ReadWordSMBSendCommandButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ReadWordSMBSendCommandButton.Name = "ReadWordSMBSendCommandButton"
        Me.ReadWordSMBSendCommandButton.Size = New System.Drawing.Size(83, 28)
        Me.ReadWordSMBSendCommandButton.TabIndex = 16
        Me.ReadWordSMBSendCommandButton.Text = "Read"
        Me.ReadWordSMBSendCommandButton.UseVisualStyleBackColor = True
        '
        'LabelPro6
        '
        Me.LabelPro6.AutoSize = True
        Me.LabelPro6.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro6.Location = New System.Drawing.Point(369, 41)
        Me.LabelPro6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro6.Name = "LabelPro6"
        Me.LabelPro6.Size = New System.Drawing.Size(83, 16)
        Me.LabelPro6.TabIndex = 13
        Me.LabelPro6.Text = "Result (Hex):"
        '
        'ResultReadWordSMB
        '
        Me.ResultReadWordSMB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ResultReadWordSMB.Location = New System.Drawing.Point(464, 37)
        Me.ResultReadWordSMB.Margin = New System.Windows.Forms.Padding(4)
        Me.ResultReadWordSMB.Name = "ResultReadWordSMB"
        Me.ResultReadWordSMB.Size = New System.Drawing.Size(49, 22)
        Me.ResultReadWordSMB.TabIndex = 15
        '
        'LabelPro5
        '
        Me.LabelPro5.AutoSize = True
        Me.LabelPro5.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro5.Location = New System.Drawing.Point(15, 41)
        Me.LabelPro5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro5.Name = "LabelPro5"
        Me.LabelPro5.Size = New System.Drawing.Size(104, 16)
        Me.LabelPro5.TabIndex = 13
        Me.LabelPro5.Text = "SMB Command:"
        '
        'ReadWordSMBSendCommand
        '
        Me.ReadWordSMBSendCommand.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ReadWordSMBSendCommand.Location = New System.Drawing.Point(129, 37)
        Me.ReadWordSMBSendCommand.Margin = New System.Windows.Forms.Padding(4)
        Me.ReadWordSMBSendCommand.Name = "ReadWordSMBSendCommand"
        Me.ReadWordSMBSendCommand.Size = New System.Drawing.Size(32, 22)
        Me.ReadWordSMBSendCommand.TabIndex = 15
        '
        'SendSMBCommandGroupBox
        '
        Me.SendSMBCommandGroupBox.Controls.Add(Me.SMBSendCommandButton)
        Me.SendSMBCommandGroupBox.Controls.Add(Me.LabelPro4)
        Me.SendSMBCommandGroupBox.Controls.Add(Me.SMBSendCommand)
        Me.SendSMBCommandGroupBox.Location = New System.Drawing.Point(20, 103)
        Me.SendSMBCommandGroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SendSMBCommandGroupBox.Name = "SendSMBCommandGroupBox"
        Me.SendSMBCommandGroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.SendSMBCommandGroupBox.Size = New System.Drawing.Size(659, 86)
        Me.SendSMBCommandGroupBox.TabIndex = 0
        Me.SendSMBCommandGroupBox.TabStop = False
        Me.SendSMBCommandGroupBox.Text = "Send SMB Command"
        '
        'SMBSendCommandButton
        '
        Me.SMBSendCommandButton.Location = New System.Drawing.Point(220, 34)
        Me.SMBSendCommandButton.Margin = New System.Windows.Forms.Padding(4)
        Me.SMBSendCommandButton.Name = "SMBSendCommandButton"
        Me.SMBSendCommandButton.Size = New System.Drawing.Size(83, 28)
        Me.SMBSendCommandButton.TabIndex = 16
        Me.SMBSendCommandButton.Text = "Send"
        Me.ToolTip.SetToolTip(Me.SMBSendCommandButton, "Ctrl. + mouse click here" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will send command + PEC.")
        Me.SMBSendCommandButton.UseVisualStyleBackColor = True
        '
        'LabelPro4
        '
        Me.LabelPro4.AutoSize = True
        Me.LabelPro4.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro4.Location = New System.Drawing.Point(15, 41)
        Me.LabelPro4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro4.Name = "LabelPro4"
        Me.LabelPro4.Size = New System.Drawing.Size(104, 16)
        Me.LabelPro4.TabIndex = 13
        Me.LabelPro4.Text = "SMB Command:"
        '
        'SMBSendCommand
        '
        Me.SMBSendCommand.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SMBSendCommand.Location = New System.Drawing.Point(129, 37)
        Me.SMBSendCommand.Margin = New System.Windows.Forms.Padding(4)
        Me.SMBSendCommand.Name = "SMBSendCommand"
        Me.SMBSendCommand.Size = New System.Drawing.Size(32, 22)
        Me.SMBSendCommand.TabIndex = 15
        '
        'PictureBoxPro
        '
        Me.PictureBoxPro.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxPro.Image = My.Resources.Resources.Pro
        Me.PictureBoxPro.Location = New System.Drawing.Point(569, 0)
        Me.PictureBoxPro.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBoxPro.Name = "PictureBoxPro"
        Me.PictureBoxPro.Size = New System.Drawing.Size(109, 107)
        Me.PictureBoxPro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPro.TabIndex = 19
        Me.PictureBoxPro.TabStop = False
        Me.PictureBoxPro.Visible = False
        '
        'StartStopLoggingButton
        '
        Me.StartStopLoggingButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartStopLoggingButton.Location = New System.Drawing.Point(1040, 754)
        Me.StartStopLoggingButton.Margin = New System.Windows.Forms.Padding(4)
        Me.StartStopLoggingButton.Name = "StartStopLoggingButton"
        Me.StartStopLoggingButton.Size = New System.Drawing.Size(131, 66)
        Me.StartStopLoggingButton.TabIndex = 5
        Me.StartStopLoggingButton.Text = "Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Logging"
        Me.StartStopLoggingButton.UseVisualStyleBackColor = True
        '
        'ScaningIntervalTimer
        '
        Me.ScaningIntervalTimer.Interval = 2000
        '
        'RCA_Flash_Arrow
        '
        Me.RCA_Flash_Arrow.Interval = 500
        '
        'LoggingIntervalTimer
        '
        Me.LoggingIntervalTimer.Interval = 5000
        '
        'StatusStrip
        '
        Me.StatusStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 833)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Padding = New System.Windows.Forms.Padding(1, 0, 13, 0)
        Me.StatusStrip.Size = New System.Drawing.Size(1188, 26)
        Me.StatusStrip.SizingGrip = False
        Me.StatusStrip.TabIndex = 6
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.Enabled = False
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(129, 20)
        Me.ToolStripStatusLabel1.Text = "SBR Task Progress:"
        '
        'lblClock
        '
        Me.lblClock.AccessibleRole = System.Windows.Forms.AccessibleRole.Clock
        Me.lblClock.BackColor = System.Drawing.Color.Transparent
        Me.lblClock.Location = New System.Drawing.Point(863, 838)
        Me.lblClock.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblClock.Name = "lblClock"
        Me.lblClock.Size = New System.Drawing.Size(307, 21)
        Me.lblClock.TabIndex = 8
        Me.lblClock.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Clock
        '
        Me.Clock.Enabled = True
        Me.Clock.Interval = 1000
        '
        'VoltageYAxis
        '
        Me.VoltageYAxis.AutoSize = True
        Me.VoltageYAxis.BackColor = System.Drawing.Color.Transparent
        Me.VoltageYAxis.Checked = True
        Me.VoltageYAxis.Location = New System.Drawing.Point(15, 37)
        Me.VoltageYAxis.Margin = New System.Windows.Forms.Padding(4)
        Me.VoltageYAxis.Name = "VoltageYAxis"
        Me.VoltageYAxis.Size = New System.Drawing.Size(75, 20)
        Me.VoltageYAxis.TabIndex = 9
        Me.VoltageYAxis.TabStop = True
        Me.VoltageYAxis.Text = "Voltage"
        Me.VoltageYAxis.UseVisualStyleBackColor = False
        '
        'CurrentYAxis
        '
        Me.CurrentYAxis.AutoSize = True
        Me.CurrentYAxis.BackColor = System.Drawing.Color.Transparent
        Me.CurrentYAxis.Location = New System.Drawing.Point(15, 62)
        Me.CurrentYAxis.Margin = New System.Windows.Forms.Padding(4)
        Me.CurrentYAxis.Name = "CurrentYAxis"
        Me.CurrentYAxis.Size = New System.Drawing.Size(70, 20)
        Me.CurrentYAxis.TabIndex = 10
        Me.CurrentYAxis.Text = "Current"
        Me.CurrentYAxis.UseVisualStyleBackColor = False
        '
        'TempYAxis
        '
        Me.TempYAxis.AutoSize = True
        Me.TempYAxis.BackColor = System.Drawing.Color.Transparent
        Me.TempYAxis.Location = New System.Drawing.Point(15, 86)
        Me.TempYAxis.Margin = New System.Windows.Forms.Padding(4)
        Me.TempYAxis.Name = "TempYAxis"
        Me.TempYAxis.Size = New System.Drawing.Size(106, 20)
        Me.TempYAxis.TabIndex = 11
        Me.TempYAxis.Text = "Temperature"
        Me.TempYAxis.UseVisualStyleBackColor = False
        '
        'MinYAxisScaleLabel
        '
        Me.MinYAxisScaleLabel.AutoSize = True
        Me.MinYAxisScaleLabel.Location = New System.Drawing.Point(11, 130)
        Me.MinYAxisScaleLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinYAxisScaleLabel.Name = "MinYAxisScaleLabel"
        Me.MinYAxisScaleLabel.Size = New System.Drawing.Size(31, 16)
        Me.MinYAxisScaleLabel.TabIndex = 12
        Me.MinYAxisScaleLabel.Text = "Min."
        '
        'YAxisScaleGroupBox
        '
        Me.YAxisScaleGroupBox.Controls.Add(Me.ScaleApplyButton)
        Me.YAxisScaleGroupBox.Controls.Add(Me.MaxScaleTextBox)
        Me.YAxisScaleGroupBox.Controls.Add(Me.MinScaleTextBox)
        Me.YAxisScaleGroupBox.Controls.Add(Me.MaxYAxisScaleLabel)
        Me.YAxisScaleGroupBox.Controls.Add(Me.VoltageYAxis)
        Me.YAxisScaleGroupBox.Controls.Add(Me.MinYAxisScaleLabel)
        Me.YAxisScaleGroupBox.Controls.Add(Me.CurrentYAxis)
        Me.YAxisScaleGroupBox.Controls.Add(Me.TempYAxis)
        Me.YAxisScaleGroupBox.Location = New System.Drawing.Point(1037, 278)
        Me.YAxisScaleGroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.YAxisScaleGroupBox.Name = "YAxisScaleGroupBox"
        Me.YAxisScaleGroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.YAxisScaleGroupBox.Size = New System.Drawing.Size(137, 266)
        Me.YAxisScaleGroupBox.TabIndex = 13
        Me.YAxisScaleGroupBox.TabStop = False
        Me.YAxisScaleGroupBox.Text = "Y Axis Scale"
        Me.YAxisScaleGroupBox.Visible = False
        '
        'ScaleApplyButton
        '
        Me.ScaleApplyButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScaleApplyButton.Location = New System.Drawing.Point(3, 217)
        Me.ScaleApplyButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ScaleApplyButton.Name = "ScaleApplyButton"
        Me.ScaleApplyButton.Size = New System.Drawing.Size(131, 34)
        Me.ScaleApplyButton.TabIndex = 16
        Me.ScaleApplyButton.Text = "Apply"
        Me.ScaleApplyButton.UseVisualStyleBackColor = True
        '
        'MaxScaleTextBox
        '
        Me.MaxScaleTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaxScaleTextBox.Location = New System.Drawing.Point(55, 159)
        Me.MaxScaleTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.MaxScaleTextBox.Name = "MaxScaleTextBox"
        Me.MaxScaleTextBox.Size = New System.Drawing.Size(68, 22)
        Me.MaxScaleTextBox.TabIndex = 15
        '
        'MinScaleTextBox
        '
        Me.MinScaleTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MinScaleTextBox.Location = New System.Drawing.Point(55, 127)
        Me.MinScaleTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.MinScaleTextBox.Name = "MinScaleTextBox"
        Me.MinScaleTextBox.Size = New System.Drawing.Size(68, 22)
        Me.MinScaleTextBox.TabIndex = 14
        '
        'MaxYAxisScaleLabel
        '
        Me.MaxYAxisScaleLabel.AutoSize = True
        Me.MaxYAxisScaleLabel.Location = New System.Drawing.Point(11, 162)
        Me.MaxYAxisScaleLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxYAxisScaleLabel.Name = "MaxYAxisScaleLabel"
        Me.MaxYAxisScaleLabel.Size = New System.Drawing.Size(35, 16)
        Me.MaxYAxisScaleLabel.TabIndex = 13
        Me.MaxYAxisScaleLabel.Text = "Max."
        '
        'TSP_Instrument_GroupBox
        '
        Me.TSP_Instrument_GroupBox.Controls.Add(Me.TSP_Ins_I_Value)
        Me.TSP_Instrument_GroupBox.Controls.Add(Me.TSP_Ins_V_Value)
        Me.TSP_Instrument_GroupBox.Controls.Add(Me.TSP_Stat_PictureBox)
        Me.TSP_Instrument_GroupBox.Controls.Add(Me.TSP_Ins_Err_Label)
        Me.TSP_Instrument_GroupBox.Controls.Add(Me.TSP_Ins_Label_4)
        Me.TSP_Instrument_GroupBox.Controls.Add(Me.TSP_Ins_Label_3)
        Me.TSP_Instrument_GroupBox.Controls.Add(Me.TSP_Ins_Label_2)
        Me.TSP_Instrument_GroupBox.Controls.Add(Me.TSP_Ins_Label_1)
        Me.TSP_Instrument_GroupBox.Controls.Add(Me.TSP_Ins_CheckBox_22)
        Me.TSP_Instrument_GroupBox.Controls.Add(Me.TSP_Ins_CheckBox_2)
        Me.TSP_Instrument_GroupBox.Controls.Add(Me.TSP_Ins_CheckBox_11)
        Me.TSP_Instrument_GroupBox.Controls.Add(Me.TSP_Ins_CheckBox_1)
        Me.TSP_Instrument_GroupBox.Location = New System.Drawing.Point(1040, 356)
        Me.TSP_Instrument_GroupBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TSP_Instrument_GroupBox.Name = "TSP_Instrument_GroupBox"
        Me.TSP_Instrument_GroupBox.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TSP_Instrument_GroupBox.Size = New System.Drawing.Size(131, 188)
        Me.TSP_Instrument_GroupBox.TabIndex = 105
        Me.TSP_Instrument_GroupBox.TabStop = False
        Me.TSP_Instrument_GroupBox.Text = "TSP Instrument"
        Me.TSP_Instrument_GroupBox.Visible = False
        '
        'TSP_Ins_I_Value
        '
        Me.TSP_Ins_I_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TSP_Ins_I_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSP_Ins_I_Value.Location = New System.Drawing.Point(7, 151)
        Me.TSP_Ins_I_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TSP_Ins_I_Value.Name = "TSP_Ins_I_Value"
        Me.TSP_Ins_I_Value.Size = New System.Drawing.Size(69, 16)
        Me.TSP_Ins_I_Value.TabIndex = 295
        Me.TSP_Ins_I_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.TSP_Ins_I_Value, " ")
        '
        'TSP_Ins_V_Value
        '
        Me.TSP_Ins_V_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TSP_Ins_V_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSP_Ins_V_Value.Location = New System.Drawing.Point(7, 100)
        Me.TSP_Ins_V_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TSP_Ins_V_Value.Name = "TSP_Ins_V_Value"
        Me.TSP_Ins_V_Value.Size = New System.Drawing.Size(69, 16)
        Me.TSP_Ins_V_Value.TabIndex = 294
        Me.TSP_Ins_V_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.TSP_Ins_V_Value, " ")
        '
        'TSP_Stat_PictureBox
        '
        Me.TSP_Stat_PictureBox.BackColor = System.Drawing.Color.Transparent
        Me.TSP_Stat_PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TSP_Stat_PictureBox.Image = My.Resources.Resources.Empty_Led_1
        Me.TSP_Stat_PictureBox.Location = New System.Drawing.Point(99, 22)
        Me.TSP_Stat_PictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.TSP_Stat_PictureBox.Name = "TSP_Stat_PictureBox"
        Me.TSP_Stat_PictureBox.Size = New System.Drawing.Size(26, 9)
        Me.TSP_Stat_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TSP_Stat_PictureBox.TabIndex = 253
        Me.TSP_Stat_PictureBox.TabStop = False
        '
        'TSP_Ins_Err_Label
        '
        Me.TSP_Ins_Err_Label.AutoSize = True
        Me.TSP_Ins_Err_Label.BackColor = System.Drawing.Color.Transparent
        Me.TSP_Ins_Err_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSP_Ins_Err_Label.ForeColor = System.Drawing.Color.Crimson
        Me.TSP_Ins_Err_Label.Location = New System.Drawing.Point(27, 49)
        Me.TSP_Ins_Err_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TSP_Ins_Err_Label.Name = "TSP_Ins_Err_Label"
        Me.TSP_Ins_Err_Label.Size = New System.Drawing.Size(0, 17)
        Me.TSP_Ins_Err_Label.TabIndex = 118
        '
        'TSP_Ins_Label_4
        '
        Me.TSP_Ins_Label_4.AutoSize = True
        Me.TSP_Ins_Label_4.BackColor = System.Drawing.Color.Transparent
        Me.TSP_Ins_Label_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSP_Ins_Label_4.Location = New System.Drawing.Point(105, 76)
        Me.TSP_Ins_Label_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TSP_Ins_Label_4.Name = "TSP_Ins_Label_4"
        Me.TSP_Ins_Label_4.Size = New System.Drawing.Size(17, 17)
        Me.TSP_Ins_Label_4.TabIndex = 117
        Me.TSP_Ins_Label_4.Text = "S"
        '
        'TSP_Ins_Label_3
        '
        Me.TSP_Ins_Label_3.AutoSize = True
        Me.TSP_Ins_Label_3.BackColor = System.Drawing.Color.Transparent
        Me.TSP_Ins_Label_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSP_Ins_Label_3.Location = New System.Drawing.Point(83, 76)
        Me.TSP_Ins_Label_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TSP_Ins_Label_3.Name = "TSP_Ins_Label_3"
        Me.TSP_Ins_Label_3.Size = New System.Drawing.Size(16, 17)
        Me.TSP_Ins_Label_3.TabIndex = 116
        Me.TSP_Ins_Label_3.Text = "L"
        '
        'TSP_Ins_Label_2
        '
        Me.TSP_Ins_Label_2.AutoSize = True
        Me.TSP_Ins_Label_2.BackColor = System.Drawing.Color.Transparent
        Me.TSP_Ins_Label_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSP_Ins_Label_2.Location = New System.Drawing.Point(7, 127)
        Me.TSP_Ins_Label_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TSP_Ins_Label_2.Name = "TSP_Ins_Label_2"
        Me.TSP_Ins_Label_2.Size = New System.Drawing.Size(36, 17)
        Me.TSP_Ins_Label_2.TabIndex = 115
        Me.TSP_Ins_Label_2.Text = "[mA]"
        '
        'TSP_Ins_Label_1
        '
        Me.TSP_Ins_Label_1.AutoSize = True
        Me.TSP_Ins_Label_1.BackColor = System.Drawing.Color.Transparent
        Me.TSP_Ins_Label_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSP_Ins_Label_1.Location = New System.Drawing.Point(7, 76)
        Me.TSP_Ins_Label_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TSP_Ins_Label_1.Name = "TSP_Ins_Label_1"
        Me.TSP_Ins_Label_1.Size = New System.Drawing.Size(36, 17)
        Me.TSP_Ins_Label_1.TabIndex = 106
        Me.TSP_Ins_Label_1.Text = "[mV]"
        '
        'TSP_Ins_CheckBox_22
        '
        Me.TSP_Ins_CheckBox_22.AutoSize = True
        Me.TSP_Ins_CheckBox_22.Location = New System.Drawing.Point(107, 151)
        Me.TSP_Ins_CheckBox_22.Margin = New System.Windows.Forms.Padding(4)
        Me.TSP_Ins_CheckBox_22.Name = "TSP_Ins_CheckBox_22"
        Me.TSP_Ins_CheckBox_22.Size = New System.Drawing.Size(18, 17)
        Me.TSP_Ins_CheckBox_22.TabIndex = 114
        Me.TSP_Ins_CheckBox_22.UseVisualStyleBackColor = True
        '
        'TSP_Ins_CheckBox_2
        '
        Me.TSP_Ins_CheckBox_2.AutoSize = True
        Me.TSP_Ins_CheckBox_2.Location = New System.Drawing.Point(83, 151)
        Me.TSP_Ins_CheckBox_2.Margin = New System.Windows.Forms.Padding(4)
        Me.TSP_Ins_CheckBox_2.Name = "TSP_Ins_CheckBox_2"
        Me.TSP_Ins_CheckBox_2.Size = New System.Drawing.Size(18, 17)
        Me.TSP_Ins_CheckBox_2.TabIndex = 113
        Me.TSP_Ins_CheckBox_2.UseVisualStyleBackColor = True
        '
        'TSP_Ins_CheckBox_11
        '
        Me.TSP_Ins_CheckBox_11.AutoSize = True
        Me.TSP_Ins_CheckBox_11.Location = New System.Drawing.Point(107, 100)
        Me.TSP_Ins_CheckBox_11.Margin = New System.Windows.Forms.Padding(4)
        Me.TSP_Ins_CheckBox_11.Name = "TSP_Ins_CheckBox_11"
        Me.TSP_Ins_CheckBox_11.Size = New System.Drawing.Size(18, 17)
        Me.TSP_Ins_CheckBox_11.TabIndex = 112
        Me.TSP_Ins_CheckBox_11.UseVisualStyleBackColor = True
        '
        'TSP_Ins_CheckBox_1
        '
        Me.TSP_Ins_CheckBox_1.AutoSize = True
        Me.TSP_Ins_CheckBox_1.Location = New System.Drawing.Point(83, 100)
        Me.TSP_Ins_CheckBox_1.Margin = New System.Windows.Forms.Padding(4)
        Me.TSP_Ins_CheckBox_1.Name = "TSP_Ins_CheckBox_1"
        Me.TSP_Ins_CheckBox_1.Size = New System.Drawing.Size(18, 17)
        Me.TSP_Ins_CheckBox_1.TabIndex = 111
        Me.TSP_Ins_CheckBox_1.UseVisualStyleBackColor = True
        '
        'RelayBoardOnOff
        '
        Me.RelayBoardOnOff.AutoSize = True
        Me.RelayBoardOnOff.BackColor = System.Drawing.Color.Transparent
        Me.RelayBoardOnOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayBoardOnOff.Location = New System.Drawing.Point(1047, 270)
        Me.RelayBoardOnOff.Margin = New System.Windows.Forms.Padding(4)
        Me.RelayBoardOnOff.Name = "RelayBoardOnOff"
        Me.RelayBoardOnOff.Size = New System.Drawing.Size(119, 21)
        Me.RelayBoardOnOff.TabIndex = 99
        Me.RelayBoardOnOff.Text = "Relay Board"
        Me.RelayBoardOnOff.UseVisualStyleBackColor = False
        '
        'RelaxTimeLeftLabel
        '
        Me.RelaxTimeLeftLabel.AccessibleRole = System.Windows.Forms.AccessibleRole.Clock
        Me.RelaxTimeLeftLabel.BackColor = System.Drawing.Color.Transparent
        Me.RelaxTimeLeftLabel.Location = New System.Drawing.Point(333, 838)
        Me.RelaxTimeLeftLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RelaxTimeLeftLabel.Name = "RelaxTimeLeftLabel"
        Me.RelaxTimeLeftLabel.Size = New System.Drawing.Size(257, 21)
        Me.RelaxTimeLeftLabel.TabIndex = 15
        Me.RelaxTimeLeftLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TimerPulsingONTime
        '
        Me.TimerPulsingONTime.Interval = 10000
        '
        'TimerPulsingOFFTime
        '
        Me.TimerPulsingOFFTime.Interval = 2000
        '
        'StopDrawing
        '
        Me.StopDrawing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopDrawing.Location = New System.Drawing.Point(1040, 626)
        Me.StopDrawing.Margin = New System.Windows.Forms.Padding(4)
        Me.StopDrawing.Name = "StopDrawing"
        Me.StopDrawing.Size = New System.Drawing.Size(131, 48)
        Me.StopDrawing.TabIndex = 17
        Me.StopDrawing.Text = "Stop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drawing"
        Me.StopDrawing.UseVisualStyleBackColor = True
        Me.StopDrawing.Visible = False
        '
        'I2CErrorLabel
        '
        Me.I2CErrorLabel.AccessibleRole = System.Windows.Forms.AccessibleRole.Clock
        Me.I2CErrorLabel.BackColor = System.Drawing.Color.Transparent
        Me.I2CErrorLabel.Location = New System.Drawing.Point(699, 838)
        Me.I2CErrorLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.I2CErrorLabel.Name = "I2CErrorLabel"
        Me.I2CErrorLabel.Size = New System.Drawing.Size(123, 21)
        Me.I2CErrorLabel.TabIndex = 18
        Me.I2CErrorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolTip
        '
        Me.ToolTip.AutoPopDelay = 10000
        Me.ToolTip.InitialDelay = 500
        Me.ToolTip.ReshowDelay = 100
        '
        'PrintButton
        '
        Me.PrintButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.PrintButton.Location = New System.Drawing.Point(1040, 201)
        Me.PrintButton.Margin = New System.Windows.Forms.Padding(4)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(131, 48)
        Me.PrintButton.TabIndex = 102
        Me.PrintButton.Text = "Print" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Report"
        Me.ToolTip.SetToolTip(Me.PrintButton, "Print Report" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Alt + P)")
        Me.PrintButton.UseVisualStyleBackColor = True
        '
        'PrintStatusButton
        '
        Me.PrintStatusButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.PrintStatusButton.Location = New System.Drawing.Point(1040, 201)
        Me.PrintStatusButton.Margin = New System.Windows.Forms.Padding(4)
        Me.PrintStatusButton.Name = "PrintStatusButton"
        Me.PrintStatusButton.Size = New System.Drawing.Size(131, 48)
        Me.PrintStatusButton.TabIndex = 103
        Me.PrintStatusButton.Text = "Print" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Status"
        Me.ToolTip.SetToolTip(Me.PrintStatusButton, "Print Status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Alt + P)")
        Me.PrintStatusButton.UseVisualStyleBackColor = True
        Me.PrintStatusButton.Visible = False
        '
        'PrintGraphicsButton
        '
        Me.PrintGraphicsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.PrintGraphicsButton.Location = New System.Drawing.Point(1040, 201)
        Me.PrintGraphicsButton.Margin = New System.Windows.Forms.Padding(4)
        Me.PrintGraphicsButton.Name = "PrintGraphicsButton"
        Me.PrintGraphicsButton.Size = New System.Drawing.Size(131, 48)
        Me.PrintGraphicsButton.TabIndex = 104
        Me.PrintGraphicsButton.Text = "Print" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Graphics"
        Me.ToolTip.SetToolTip(Me.PrintGraphicsButton, "Print Graphics" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Alt + P)")
        Me.PrintGraphicsButton.UseVisualStyleBackColor = True
        Me.PrintGraphicsButton.Visible = False
        '
        'Clear
        '
        Me.Clear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clear.Location = New System.Drawing.Point(1040, 565)
        Me.Clear.Margin = New System.Windows.Forms.Padding(4)
        Me.Clear.Name = "Clear"
        Me.Clear.Size = New System.Drawing.Size(131, 48)
        Me.Clear.TabIndex = 17
        Me.Clear.Text = "Erase"
        Me.Clear.UseVisualStyleBackColor = True
        Me.Clear.Visible = False
        '
        'ConnectionStatusLabel
        '
        Me.ConnectionStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.ConnectionStatusLabel.Location = New System.Drawing.Point(657, 37)
        Me.ConnectionStatusLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ConnectionStatusLabel.Name = "ConnectionStatusLabel"
        Me.ConnectionStatusLabel.Size = New System.Drawing.Size(369, 16)
        Me.ConnectionStatusLabel.TabIndex = 100
        Me.ConnectionStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgBarLabel
        '
        Me.ProgBarLabel.BackColor = System.Drawing.SystemColors.Highlight
        Me.ProgBarLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProgBarLabel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ProgBarLabel.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ProgBarLabel.Location = New System.Drawing.Point(140, 843)
        Me.ProgBarLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ProgBarLabel.MaximumSize = New System.Drawing.Size(133, 12)
        Me.ProgBarLabel.Name = "ProgBarLabel"
        Me.ProgBarLabel.Size = New System.Drawing.Size(1, 12)
        Me.ProgBarLabel.TabIndex = 0
        Me.ProgBarLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ProgBarLabel.UseMnemonic = False
        '
        'AutoCycleStatusLabel
        '
        Me.AutoCycleStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.AutoCycleStatusLabel.Location = New System.Drawing.Point(647, 0)
        Me.AutoCycleStatusLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AutoCycleStatusLabel.Name = "AutoCycleStatusLabel"
        Me.AutoCycleStatusLabel.Size = New System.Drawing.Size(523, 30)
        Me.AutoCycleStatusLabel.TabIndex = 101
        Me.AutoCycleStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AutoCycleStatusLabel.Visible = False
        '
        'PrintDialog
        '
        Me.PrintDialog.UseEXDialog = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Location = New System.Drawing.Point(1068, 703)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(62, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        '
        'Main_Logo_PictureBox
        '
        Me.Main_Logo_PictureBox.BackColor = System.Drawing.Color.Transparent
        Me.Main_Logo_PictureBox.Image = My.Resources.Resources.SBR_Logo
        Me.Main_Logo_PictureBox.Location = New System.Drawing.Point(1040, 58)
        Me.Main_Logo_PictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Main_Logo_PictureBox.Name = "Main_Logo_PictureBox"
        Me.Main_Logo_PictureBox.Size = New System.Drawing.Size(129, 119)
        Me.Main_Logo_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Main_Logo_PictureBox.TabIndex = 2
        Me.Main_Logo_PictureBox.TabStop = False
        '
        'AutoCycleCheckTimer
        '
        Me.AutoCycleCheckTimer.Interval = 1000
        '
        'ErrorTimer
        '
        Me.ErrorTimer.Interval = 300000
        '
        'CSV_Export_Progres_Label
        '
        Me.CSV_Export_Progres_Label.AutoSize = True
        Me.CSV_Export_Progres_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CSV_Export_Progres_Label.ForeColor = System.Drawing.Color.Blue
        Me.CSV_Export_Progres_Label.Location = New System.Drawing.Point(304, 838)
        Me.CSV_Export_Progres_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CSV_Export_Progres_Label.Name = "CSV_Export_Progres_Label"
        Me.CSV_Export_Progres_Label.Size = New System.Drawing.Size(0, 20)
        Me.CSV_Export_Progres_Label.TabIndex = 122
        Me.CSV_Export_Progres_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CSV_Export_Progres_Label.Visible = False
        '
        'Bq40z50_Panel
        '
        Me.Bq40z50_Panel.AutoScroll = True
        Me.Bq40z50_Panel.Controls.Add(Me.Custom_GroupBox)
        Me.Bq40z50_Panel.Controls.Add(Me.Help_Develop_Label)
        Me.Bq40z50_Panel.Controls.Add(Me.Bq40z50_SafetyAlertLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.DAStatus2_GroupBox)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox55)
        Me.Bq40z50_Panel.Controls.Add(Me.ManufacturerAccessLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.Bq40z50_SafetyAlert_Value)
        Me.Bq40z50_Panel.Controls.Add(Me.DAStatus1_GroupBox)
        Me.Bq40z50_Panel.Controls.Add(Me.Label117)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox155)
        Me.Bq40z50_Panel.Controls.Add(Me.LifetimeDataBlock4_GroupBox)
        Me.Bq40z50_Panel.Controls.Add(Me.Bq40z50_SafetyStatusLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.LifetimeDataBlock3_GroupBox)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox54)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox14)
        Me.Bq40z50_Panel.Controls.Add(Me.Bq40z50_SafetyStatus_Value)
        Me.Bq40z50_Panel.Controls.Add(Me.LifetimeDataBlock5_GroupBox)
        Me.Bq40z50_Panel.Controls.Add(Me.Label123)
        Me.Bq40z50_Panel.Controls.Add(Me.RSOCLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox154)
        Me.Bq40z50_Panel.Controls.Add(Me.LifetimeDataBlock1_GroupBox)
        Me.Bq40z50_Panel.Controls.Add(Me.Bq40z50_PFAlertLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox113)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox53)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox127)
        Me.Bq40z50_Panel.Controls.Add(Me.Bq40z50_PFAlert_Value)
        Me.Bq40z50_Panel.Controls.Add(Me.RSOCValue)
        Me.Bq40z50_Panel.Controls.Add(Me.Label100)
        Me.Bq40z50_Panel.Controls.Add(Me.LifetimeDataBlock2_GroupBox)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox153)
        Me.Bq40z50_Panel.Controls.Add(Me.Label44)
        Me.Bq40z50_Panel.Controls.Add(Me.Bq40z50_PermFailureStatusLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.Label41)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox52)
        Me.Bq40z50_Panel.Controls.Add(Me.Label83)
        Me.Bq40z50_Panel.Controls.Add(Me.Bq40z50_PermFailureStatus_Value)
        Me.Bq40z50_Panel.Controls.Add(Me.MaxErrorValue)
        Me.Bq40z50_Panel.Controls.Add(Me.Label105)
        Me.Bq40z50_Panel.Controls.Add(Me.CellVoltage3Value)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox152)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox114)
        Me.Bq40z50_Panel.Controls.Add(Me.Bq40z50_OperationStatusLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CellVoltage3Label)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox51)
        Me.Bq40z50_Panel.Controls.Add(Me.MaxErrorLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.Bq40z50_OperationStatus_Value)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox27)
        Me.Bq40z50_Panel.Controls.Add(Me.Label81)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox15)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox151)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox1)
        Me.Bq40z50_Panel.Controls.Add(Me.Bq40z50_ChargingStatusLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox13)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox50)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox126)
        Me.Bq40z50_Panel.Controls.Add(Me.Bq40z50_Charging_Gauging_Status_Value)
        Me.Bq40z50_Panel.Controls.Add(Me.ASOCLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.Label70)
        Me.Bq40z50_Panel.Controls.Add(Me.ManufacturerAccessValue)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox150)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox112)
        Me.Bq40z50_Panel.Controls.Add(Me.Cell4Voltage)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox36)
        Me.Bq40z50_Panel.Controls.Add(Me.Label86)
        Me.Bq40z50_Panel.Controls.Add(Me.Cell4Voltage_Value)
        Me.Bq40z50_Panel.Controls.Add(Me.ASOCValue)
        Me.Bq40z50_Panel.Controls.Add(Me.Label76)
        Me.Bq40z50_Panel.Controls.Add(Me.Label11)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox136)
        Me.Bq40z50_Panel.Controls.Add(Me.Label47)
        Me.Bq40z50_Panel.Controls.Add(Me.CellVoltage2Value)
        Me.Bq40z50_Panel.Controls.Add(Me.Label38)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox101)
        Me.Bq40z50_Panel.Controls.Add(Me.AverageCurrentValue)
        Me.Bq40z50_Panel.Controls.Add(Me.CellVoltage2Label)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox115)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox2)
        Me.Bq40z50_Panel.Controls.Add(Me.AverageCurrentLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox26)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox16)
        Me.Bq40z50_Panel.Controls.Add(Me.RemainingCapAlarmLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox12)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox125)
        Me.Bq40z50_Panel.Controls.Add(Me.RemainingCapacityLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.RemainingCapAlarmValue)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox111)
        Me.Bq40z50_Panel.Controls.Add(Me.Label89)
        Me.Bq40z50_Panel.Controls.Add(Me.RemainingCapacityValue)
        Me.Bq40z50_Panel.Controls.Add(Me.Label14)
        Me.Bq40z50_Panel.Controls.Add(Me.Label50)
        Me.Bq40z50_Panel.Controls.Add(Me.CellVoltage1Value)
        Me.Bq40z50_Panel.Controls.Add(Me.Label35)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox102)
        Me.Bq40z50_Panel.Controls.Add(Me.CurrentValue)
        Me.Bq40z50_Panel.Controls.Add(Me.CellVoltage1Label)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox116)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox3)
        Me.Bq40z50_Panel.Controls.Add(Me.CurrentLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox25)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox17)
        Me.Bq40z50_Panel.Controls.Add(Me.RemainingTimeAlarmLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox11)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox124)
        Me.Bq40z50_Panel.Controls.Add(Me.FullChargeCapacityLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.RemainingTimeAlarmValue)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox110)
        Me.Bq40z50_Panel.Controls.Add(Me.Label92)
        Me.Bq40z50_Panel.Controls.Add(Me.FullChargeCapacityValue)
        Me.Bq40z50_Panel.Controls.Add(Me.Label20)
        Me.Bq40z50_Panel.Controls.Add(Me.Label53)
        Me.Bq40z50_Panel.Controls.Add(Me.CycleCountValue)
        Me.Bq40z50_Panel.Controls.Add(Me.Label59)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox103)
        Me.Bq40z50_Panel.Controls.Add(Me.VoltageValue)
        Me.Bq40z50_Panel.Controls.Add(Me.CycleCountLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox117)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox4)
        Me.Bq40z50_Panel.Controls.Add(Me.VoltageLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox24)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox18)
        Me.Bq40z50_Panel.Controls.Add(Me.BatteryModeLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox10)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox123)
        Me.Bq40z50_Panel.Controls.Add(Me.RunTimetoEmptyLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.BatMod_ManStaus_Value)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox109)
        Me.Bq40z50_Panel.Controls.Add(Me.Label95)
        Me.Bq40z50_Panel.Controls.Add(Me.RunTimetoEmptyValue)
        Me.Bq40z50_Panel.Controls.Add(Me.Label17)
        Me.Bq40z50_Panel.Controls.Add(Me.Label56)
        Me.Bq40z50_Panel.Controls.Add(Me.BatteryStatusValue)
        Me.Bq40z50_Panel.Controls.Add(Me.Label110)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox104)
        Me.Bq40z50_Panel.Controls.Add(Me.TemperatureValue)
        Me.Bq40z50_Panel.Controls.Add(Me.BatteryStatusLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox118)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox5)
        Me.Bq40z50_Panel.Controls.Add(Me.TemperatureLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox23)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox19)
        Me.Bq40z50_Panel.Controls.Add(Me.AtRateLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox9)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox122)
        Me.Bq40z50_Panel.Controls.Add(Me.AverageTimetoEmptyLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.AtRateValue)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox108)
        Me.Bq40z50_Panel.Controls.Add(Me.Label98)
        Me.Bq40z50_Panel.Controls.Add(Me.AverageTimetoEmptyValue)
        Me.Bq40z50_Panel.Controls.Add(Me.Label32)
        Me.Bq40z50_Panel.Controls.Add(Me.Label23)
        Me.Bq40z50_Panel.Controls.Add(Me.ChargingVoltageValue)
        Me.Bq40z50_Panel.Controls.Add(Me.Label107)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox105)
        Me.Bq40z50_Panel.Controls.Add(Me.AtRateOKValue)
        Me.Bq40z50_Panel.Controls.Add(Me.ChargingVoltageLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox119)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox6)
        Me.Bq40z50_Panel.Controls.Add(Me.AtRateOKLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox22)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox20)
        Me.Bq40z50_Panel.Controls.Add(Me.AtRateTimetoFullLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox8)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox121)
        Me.Bq40z50_Panel.Controls.Add(Me.AverageTimetoFullLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.AtRateTimetoFullValue)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox107)
        Me.Bq40z50_Panel.Controls.Add(Me.Label101)
        Me.Bq40z50_Panel.Controls.Add(Me.AverageTimetoFullValue)
        Me.Bq40z50_Panel.Controls.Add(Me.Label29)
        Me.Bq40z50_Panel.Controls.Add(Me.Label26)
        Me.Bq40z50_Panel.Controls.Add(Me.ChargingCurrentValue)
        Me.Bq40z50_Panel.Controls.Add(Me.Label104)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox106)
        Me.Bq40z50_Panel.Controls.Add(Me.AtRateTimetoEmptyValue)
        Me.Bq40z50_Panel.Controls.Add(Me.ChargingCurrentLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox120)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox7)
        Me.Bq40z50_Panel.Controls.Add(Me.AtRateTimetoEmptyLabel)
        Me.Bq40z50_Panel.Controls.Add(Me.CheckBox21)
        Me.Bq40z50_Panel.Location = New System.Drawing.Point(4, 57)
        Me.Bq40z50_Panel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Bq40z50_Panel.Name = "Bq40z50_Panel"
        Me.Bq40z50_Panel.Size = New System.Drawing.Size(799, 473)
        Me.Bq40z50_Panel.TabIndex = 105
        Me.Bq40z50_Panel.Visible = False
        '
        'Custom_GroupBox
        '
        Me.Custom_GroupBox.Controls.Add(Me.Set_Result_PictureBox)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_1)
        Me.Custom_GroupBox.Controls.Add(Me.Custom_Legend_RtbNoZoom)
        Me.Custom_GroupBox.Controls.Add(Me.Set_Button)
        Me.Custom_GroupBox.Controls.Add(Me.Custom_Set_TextBox)
        Me.Custom_GroupBox.Controls.Add(Me.CheckBox_Scan_Custom_2)
        Me.Custom_GroupBox.Controls.Add(Me.CheckBox_Scan_Custom_5)
        Me.Custom_GroupBox.Controls.Add(Me.CheckBox_Scan_Custom_6)
        Me.Custom_GroupBox.Controls.Add(Me.CheckBox_Scan_Custom_4)
        Me.Custom_GroupBox.Controls.Add(Me.CheckBox_Scan_Custom_3)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Val_5)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Name_5)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Unit_5)
        Me.Custom_GroupBox.Controls.Add(Me.CheckBox_Custom_Log_5)
        Me.Custom_GroupBox.Controls.Add(Me.CheckBox_Custom_Log_6)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Unit_6)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Name_6)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Val_6)
        Me.Custom_GroupBox.Controls.Add(Me.Min_Max_Button_Custom)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Name_1)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Val_3)
        Me.Custom_GroupBox.Controls.Add(Me.CheckBox_Custom_Log_1)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Name_3)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Val_1)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Unit_3)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Unit_1)
        Me.Custom_GroupBox.Controls.Add(Me.CheckBox_Custom_Log_3)
        Me.Custom_GroupBox.Controls.Add(Me.CheckBox_Scan_Custom_1)
        Me.Custom_GroupBox.Controls.Add(Me.CheckBox_Custom_Log_4)
        Me.Custom_GroupBox.Controls.Add(Me.CheckBox_Custom_Log_2)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Unit_2)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Unit_4)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Name_4)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Name_2)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Val_2)
        Me.Custom_GroupBox.Controls.Add(Me.Label_Custom_Val_4)
        Me.Custom_GroupBox.Location = New System.Drawing.Point(4, 1877)
        Me.Custom_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Custom_GroupBox.Name = "Custom_GroupBox"
        Me.Custom_GroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.Custom_GroupBox.Size = New System.Drawing.Size(764, 271)
        Me.Custom_GroupBox.TabIndex = 265
        Me.Custom_GroupBox.TabStop = False
        Me.Custom_GroupBox.Text = "Extra Registers"
        '
        'Set_Result_PictureBox
        '
        Me.Set_Result_PictureBox.BackColor = System.Drawing.Color.Transparent
        Me.Set_Result_PictureBox.Location = New System.Drawing.Point(601, 20)
        Me.Set_Result_PictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Set_Result_PictureBox.Name = "Set_Result_PictureBox"
        Me.Set_Result_PictureBox.Size = New System.Drawing.Size(35, 36)
        Me.Set_Result_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Set_Result_PictureBox.TabIndex = 224
        Me.Set_Result_PictureBox.TabStop = False
        '
        'Label_Custom_1
        '
        Me.Label_Custom_1.AutoSize = True
        Me.Label_Custom_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Custom_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_1.Location = New System.Drawing.Point(417, 44)
        Me.Label_Custom_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_1.Name = "Label_Custom_1"
        Me.Label_Custom_1.Size = New System.Drawing.Size(173, 17)
        Me.Label_Custom_1.TabIndex = 223
        Me.Label_Custom_1.Text = "Custom command set box:"
        '
        'Custom_Legend_RtbNoZoom
        '
        Me.Custom_Legend_RtbNoZoom.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Custom_Legend_RtbNoZoom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Custom_Legend_RtbNoZoom.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Custom_Legend_RtbNoZoom.Location = New System.Drawing.Point(7, 180)
        Me.Custom_Legend_RtbNoZoom.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Custom_Legend_RtbNoZoom.Name = "Custom_Legend_RtbNoZoom"
        Me.Custom_Legend_RtbNoZoom.ReadOnly = True
        Me.Custom_Legend_RtbNoZoom.Size = New System.Drawing.Size(749, 82)
        Me.Custom_Legend_RtbNoZoom.TabIndex = 222
        Me.Custom_Legend_RtbNoZoom.Text = resources.GetString("Custom_Legend_RtbNoZoom.Text")
        '
        'Set_Button
        '
        Me.Set_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Set_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Set_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Set_Button.ImageKey = "(none)"
        Me.Set_Button.Location = New System.Drawing.Point(648, 20)
        Me.Set_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.Set_Button.Name = "Set_Button"
        Me.Set_Button.Size = New System.Drawing.Size(112, 38)
        Me.Set_Button.TabIndex = 221
        Me.Set_Button.Text = "Set"
        Me.ToolTip.SetToolTip(Me.Set_Button, "Set extra register field." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
        "Ctrl + mouse click here" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will copy current setup" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to Clipboard." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Set_Button.UseVisualStyleBackColor = True
        '
        'Custom_Set_TextBox
        '
        Me.Custom_Set_TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Custom_Set_TextBox.Location = New System.Drawing.Point(420, 64)
        Me.Custom_Set_TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Custom_Set_TextBox.Name = "Custom_Set_TextBox"
        Me.Custom_Set_TextBox.Size = New System.Drawing.Size(339, 23)
        Me.Custom_Set_TextBox.TabIndex = 219
        '
        'CheckBox_Scan_Custom_2
        '
        Me.CheckBox_Scan_Custom_2.AutoSize = True
        Me.CheckBox_Scan_Custom_2.Enabled = False
        Me.CheckBox_Scan_Custom_2.Location = New System.Drawing.Point(324, 46)
        Me.CheckBox_Scan_Custom_2.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Scan_Custom_2.Name = "CheckBox_Scan_Custom_2"
        Me.CheckBox_Scan_Custom_2.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_Scan_Custom_2.TabIndex = 218
        Me.CheckBox_Scan_Custom_2.UseVisualStyleBackColor = True
        '
        'CheckBox_Scan_Custom_5
        '
        Me.CheckBox_Scan_Custom_5.AutoSize = True
        Me.CheckBox_Scan_Custom_5.Enabled = False
        Me.CheckBox_Scan_Custom_5.Location = New System.Drawing.Point(740, 127)
        Me.CheckBox_Scan_Custom_5.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Scan_Custom_5.Name = "CheckBox_Scan_Custom_5"
        Me.CheckBox_Scan_Custom_5.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_Scan_Custom_5.TabIndex = 217
        Me.CheckBox_Scan_Custom_5.UseVisualStyleBackColor = True
        '
        'CheckBox_Scan_Custom_6
        '
        Me.CheckBox_Scan_Custom_6.AutoSize = True
        Me.CheckBox_Scan_Custom_6.Enabled = False
        Me.CheckBox_Scan_Custom_6.Location = New System.Drawing.Point(740, 154)
        Me.CheckBox_Scan_Custom_6.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Scan_Custom_6.Name = "CheckBox_Scan_Custom_6"
        Me.CheckBox_Scan_Custom_6.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_Scan_Custom_6.TabIndex = 216
        Me.CheckBox_Scan_Custom_6.UseVisualStyleBackColor = True
        '
        'CheckBox_Scan_Custom_4
        '
        Me.CheckBox_Scan_Custom_4.AutoSize = True
        Me.CheckBox_Scan_Custom_4.Enabled = False
        Me.CheckBox_Scan_Custom_4.Location = New System.Drawing.Point(740, 100)
        Me.CheckBox_Scan_Custom_4.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Scan_Custom_4.Name = "CheckBox_Scan_Custom_4"
        Me.CheckBox_Scan_Custom_4.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_Scan_Custom_4.TabIndex = 215
        Me.CheckBox_Scan_Custom_4.UseVisualStyleBackColor = True
        '
        'CheckBox_Scan_Custom_3
        '
        Me.CheckBox_Scan_Custom_3.AutoSize = True
        Me.CheckBox_Scan_Custom_3.Enabled = False
        Me.CheckBox_Scan_Custom_3.Location = New System.Drawing.Point(324, 73)
        Me.CheckBox_Scan_Custom_3.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Scan_Custom_3.Name = "CheckBox_Scan_Custom_3"
        Me.CheckBox_Scan_Custom_3.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_Scan_Custom_3.TabIndex = 214
        Me.CheckBox_Scan_Custom_3.UseVisualStyleBackColor = True
        '
        'Label_Custom_Val_5
        '
        Me.Label_Custom_Val_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Custom_Val_5.Enabled = False
        Me.Label_Custom_Val_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Val_5.Location = New System.Drawing.Point(133, 127)
        Me.Label_Custom_Val_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    End Sub

End Class
