Partial Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        '
        'Label89
        '
        Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label89.Location = New System.Drawing.Point(648, 199)
        Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(28, 17)
        Label89.TabIndex = 133
        Label89.Text = "mV"
        '
        'RemainingCapacityValue
        '
        RemainingCapacityValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        RemainingCapacityValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RemainingCapacityValue.Location = New System.Drawing.Point(175, 420)
        RemainingCapacityValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RemainingCapacityValue.Name = "RemainingCapacityValue"
        RemainingCapacityValue.Size = New System.Drawing.Size(53, 16)
        RemainingCapacityValue.TabIndex = 87
        RemainingCapacityValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.Location = New System.Drawing.Point(232, 33)
        Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(36, 17)
        Label14.TabIndex = 18
        Label14.Text = "mAh"
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.BackColor = System.Drawing.Color.Transparent
        Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label50.Location = New System.Drawing.Point(232, 282)
        Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(28, 17)
        Label50.TabIndex = 63
        Label50.Text = "mA"
        '
        'CellVoltage1Value
        '
        CellVoltage1Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        CellVoltage1Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CellVoltage1Value.Location = New System.Drawing.Point(591, 199)
        CellVoltage1Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CellVoltage1Value.Name = "CellVoltage1Value"
        CellVoltage1Value.Size = New System.Drawing.Size(53, 16)
        CellVoltage1Value.TabIndex = 132
        CellVoltage1Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.BackColor = System.Drawing.Color.Transparent
        Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label35.Location = New System.Drawing.Point(232, 420)
        Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(36, 17)
        Label35.TabIndex = 88
        Label35.Text = "mAh"
        '
        'CheckBox102
        '
        CheckBox102.AutoSize = True
        CheckBox102.Location = New System.Drawing.Point(329, 33)
        CheckBox102.Margin = New System.Windows.Forms.Padding(4)
        CheckBox102.Name = "CheckBox102"
        CheckBox102.Size = New System.Drawing.Size(18, 17)
        CheckBox102.TabIndex = 19
        CheckBox102.UseVisualStyleBackColor = True
        '
        'CurrentValue
        '
        CurrentValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        CurrentValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentValue.Location = New System.Drawing.Point(175, 282)
        CurrentValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CurrentValue.Name = "CurrentValue"
        CurrentValue.Size = New System.Drawing.Size(53, 16)
        CurrentValue.TabIndex = 62
        CurrentValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CellVoltage1Label
        '
        CellVoltage1Label.AutoSize = True
        CellVoltage1Label.BackColor = System.Drawing.Color.Transparent
        CellVoltage1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CellVoltage1Label.Location = New System.Drawing.Point(421, 199)
        CellVoltage1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CellVoltage1Label.Name = "CellVoltage1Label"
        CellVoltage1Label.Size = New System.Drawing.Size(95, 17)
        CellVoltage1Label.TabIndex = 131
        CellVoltage1Label.Text = "Cell 1 Voltage"
        '
        'CheckBox116
        '
        CheckBox116.AutoSize = True
        CheckBox116.Location = New System.Drawing.Point(329, 420)
        CheckBox116.Margin = New System.Windows.Forms.Padding(4)
        CheckBox116.Name = "CheckBox116"
        CheckBox116.Size = New System.Drawing.Size(18, 17)
        CheckBox116.TabIndex = 89
        CheckBox116.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        CheckBox3.AutoSize = True
        CheckBox3.Location = New System.Drawing.Point(284, 62)
        CheckBox3.Margin = New System.Windows.Forms.Padding(4)
        CheckBox3.Name = "CheckBox3"
        CheckBox3.Size = New System.Drawing.Size(18, 17)
        CheckBox3.TabIndex = 20
        CheckBox3.UseVisualStyleBackColor = True
        '
        'CurrentLabel
        '
        CurrentLabel.AutoSize = True
        CurrentLabel.BackColor = System.Drawing.Color.Transparent
        CurrentLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentLabel.Location = New System.Drawing.Point(5, 282)
        CurrentLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CurrentLabel.Name = "CurrentLabel"
        CurrentLabel.Size = New System.Drawing.Size(55, 17)
        CurrentLabel.TabIndex = 61
        CurrentLabel.Text = "Current"
        '
        'CheckBox25
        '
        CheckBox25.AutoSize = True
        CheckBox25.Location = New System.Drawing.Point(700, 199)
        CheckBox25.Margin = New System.Windows.Forms.Padding(4)
        CheckBox25.Name = "CheckBox25"
        CheckBox25.Size = New System.Drawing.Size(18, 17)
        CheckBox25.TabIndex = 130
        CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        CheckBox17.AutoSize = True
        CheckBox17.Location = New System.Drawing.Point(284, 447)
        CheckBox17.Margin = New System.Windows.Forms.Padding(4)
        CheckBox17.Name = "CheckBox17"
        CheckBox17.Size = New System.Drawing.Size(18, 17)
        CheckBox17.TabIndex = 90
        CheckBox17.UseVisualStyleBackColor = True
        '
        'RemainingTimeAlarmLabel
        '
        RemainingTimeAlarmLabel.AutoSize = True
        RemainingTimeAlarmLabel.BackColor = System.Drawing.Color.Transparent
        RemainingTimeAlarmLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RemainingTimeAlarmLabel.Location = New System.Drawing.Point(5, 62)
        RemainingTimeAlarmLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RemainingTimeAlarmLabel.Name = "RemainingTimeAlarmLabel"
        RemainingTimeAlarmLabel.Size = New System.Drawing.Size(150, 17)
        RemainingTimeAlarmLabel.TabIndex = 21
        RemainingTimeAlarmLabel.Text = "Remaining Time Alarm"
        '
        'CheckBox11
        '
        CheckBox11.AutoSize = True
        CheckBox11.Location = New System.Drawing.Point(284, 282)
        CheckBox11.Margin = New System.Windows.Forms.Padding(4)
        CheckBox11.Name = "CheckBox11"
        CheckBox11.Size = New System.Drawing.Size(18, 17)
        CheckBox11.TabIndex = 60
        CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox124
        '
        CheckBox124.AutoSize = True
        CheckBox124.Location = New System.Drawing.Point(745, 172)
        CheckBox124.Margin = New System.Windows.Forms.Padding(4)
        CheckBox124.Name = "CheckBox124"
        CheckBox124.Size = New System.Drawing.Size(18, 17)
        CheckBox124.TabIndex = 129
        CheckBox124.UseVisualStyleBackColor = True
        '
        'FullChargeCapacityLabel
        '
        FullChargeCapacityLabel.AutoSize = True
        FullChargeCapacityLabel.BackColor = System.Drawing.Color.Transparent
        FullChargeCapacityLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FullChargeCapacityLabel.Location = New System.Drawing.Point(5, 447)
        FullChargeCapacityLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FullChargeCapacityLabel.Name = "FullChargeCapacityLabel"
        FullChargeCapacityLabel.Size = New System.Drawing.Size(138, 17)
        FullChargeCapacityLabel.TabIndex = 91
        FullChargeCapacityLabel.Text = "Full Charge Capacity"
        '
        'RemainingTimeAlarmValue
        '
        RemainingTimeAlarmValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        RemainingTimeAlarmValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RemainingTimeAlarmValue.Location = New System.Drawing.Point(175, 62)
        RemainingTimeAlarmValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RemainingTimeAlarmValue.Name = "RemainingTimeAlarmValue"
        RemainingTimeAlarmValue.Size = New System.Drawing.Size(53, 16)
        RemainingTimeAlarmValue.TabIndex = 22
        RemainingTimeAlarmValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox110
        '
        CheckBox110.AutoSize = True
        CheckBox110.Location = New System.Drawing.Point(329, 254)
        CheckBox110.Margin = New System.Windows.Forms.Padding(4)
        CheckBox110.Name = "CheckBox110"
        CheckBox110.Size = New System.Drawing.Size(18, 17)
        CheckBox110.TabIndex = 59
        CheckBox110.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Label92.AutoSize = True
        Label92.BackColor = System.Drawing.Color.Transparent
        Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label92.Location = New System.Drawing.Point(648, 172)
        Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(13, 17)
        Label92.TabIndex = 128
        Label92.Text = "-"
        '
        'FullChargeCapacityValue
        '
        FullChargeCapacityValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        FullChargeCapacityValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FullChargeCapacityValue.Location = New System.Drawing.Point(175, 447)
        FullChargeCapacityValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FullChargeCapacityValue.Name = "FullChargeCapacityValue"
        FullChargeCapacityValue.Size = New System.Drawing.Size(53, 16)
        FullChargeCapacityValue.TabIndex = 92
        FullChargeCapacityValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.BackColor = System.Drawing.Color.Transparent
        Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.Location = New System.Drawing.Point(232, 62)
        Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(34, 17)
        Label20.TabIndex = 23
        Label20.Text = "min."
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.BackColor = System.Drawing.Color.Transparent
        Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label53.Location = New System.Drawing.Point(232, 254)
        Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(28, 17)
        Label53.TabIndex = 58
        Label53.Text = "mV"
        '
        'CycleCountValue
        '
        CycleCountValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        CycleCountValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CycleCountValue.Location = New System.Drawing.Point(591, 172)
        CycleCountValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CycleCountValue.Name = "CycleCountValue"
        CycleCountValue.Size = New System.Drawing.Size(53, 16)
        CycleCountValue.TabIndex = 127
        CycleCountValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.BackColor = System.Drawing.Color.Transparent
        Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label59.Location = New System.Drawing.Point(232, 447)
        Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(36, 17)
        Label59.TabIndex = 93
        Label59.Text = "mAh"
        '
        'CheckBox103
        '
        CheckBox103.AutoSize = True
        CheckBox103.Location = New System.Drawing.Point(329, 62)
        CheckBox103.Margin = New System.Windows.Forms.Padding(4)
        CheckBox103.Name = "CheckBox103"
        CheckBox103.Size = New System.Drawing.Size(18, 17)
        CheckBox103.TabIndex = 24
        CheckBox103.UseVisualStyleBackColor = True
        '
        'VoltageValue
        '
        VoltageValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        VoltageValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VoltageValue.Location = New System.Drawing.Point(175, 254)
        VoltageValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        VoltageValue.Name = "VoltageValue"
        VoltageValue.Size = New System.Drawing.Size(53, 16)
        VoltageValue.TabIndex = 57
        VoltageValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CycleCountLabel
        '
        CycleCountLabel.AutoSize = True
        CycleCountLabel.BackColor = System.Drawing.Color.Transparent
        CycleCountLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CycleCountLabel.Location = New System.Drawing.Point(421, 172)
        CycleCountLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CycleCountLabel.Name = "CycleCountLabel"
        CycleCountLabel.Size = New System.Drawing.Size(83, 17)
        CycleCountLabel.TabIndex = 126
        CycleCountLabel.Text = "Cycle Count"
        '
        'CheckBox117
        '
        CheckBox117.AutoSize = True
        CheckBox117.Location = New System.Drawing.Point(329, 447)
        CheckBox117.Margin = New System.Windows.Forms.Padding(4)
        CheckBox117.Name = "CheckBox117"
        CheckBox117.Size = New System.Drawing.Size(18, 17)
        CheckBox117.TabIndex = 94
        CheckBox117.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        CheckBox4.AutoSize = True
        CheckBox4.Location = New System.Drawing.Point(284, 89)
        CheckBox4.Margin = New System.Windows.Forms.Padding(4)
        CheckBox4.Name = "CheckBox4"
        CheckBox4.Size = New System.Drawing.Size(18, 17)
        CheckBox4.TabIndex = 25
        CheckBox4.UseVisualStyleBackColor = True
        '
        'VoltageLabel
        '
        VoltageLabel.AutoSize = True
        VoltageLabel.BackColor = System.Drawing.Color.Transparent
        VoltageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VoltageLabel.Location = New System.Drawing.Point(5, 254)
        VoltageLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        VoltageLabel.Name = "VoltageLabel"
        VoltageLabel.Size = New System.Drawing.Size(56, 17)
        VoltageLabel.TabIndex = 56
        VoltageLabel.Text = "Voltage"
        '
        'CheckBox24
        '
        CheckBox24.AutoSize = True
        CheckBox24.Location = New System.Drawing.Point(700, 172)
        CheckBox24.Margin = New System.Windows.Forms.Padding(4)
        CheckBox24.Name = "CheckBox24"
        CheckBox24.Size = New System.Drawing.Size(18, 17)
        CheckBox24.TabIndex = 125
        CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        CheckBox18.AutoSize = True
        CheckBox18.Location = New System.Drawing.Point(700, 6)
        CheckBox18.Margin = New System.Windows.Forms.Padding(4)
        CheckBox18.Name = "CheckBox18"
        CheckBox18.Size = New System.Drawing.Size(18, 17)
        CheckBox18.TabIndex = 95
        CheckBox18.UseVisualStyleBackColor = True
        '
        'BatteryModeLabel
        '
        BatteryModeLabel.AutoSize = True
        BatteryModeLabel.BackColor = System.Drawing.Color.Transparent
        BatteryModeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BatteryModeLabel.Location = New System.Drawing.Point(5, 89)
        BatteryModeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BatteryModeLabel.Name = "BatteryModeLabel"
        BatteryModeLabel.Size = New System.Drawing.Size(92, 17)
        BatteryModeLabel.TabIndex = 26
        BatteryModeLabel.Text = "Battery Mode"
        ToolTip.SetToolTip(BatteryModeLabel, "Switch between Battery Mode and Manufacturing Status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when Bq40z50 is selected and 'Keep Scanning' is Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Ctrl. + mouse click here)")
        '
        'CheckBox10
        '
        CheckBox10.AutoSize = True
        CheckBox10.Location = New System.Drawing.Point(284, 254)
        CheckBox10.Margin = New System.Windows.Forms.Padding(4)
        CheckBox10.Name = "CheckBox10"
        CheckBox10.Size = New System.Drawing.Size(18, 17)
        CheckBox10.TabIndex = 55
        CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox123
        '
        CheckBox123.AutoSize = True
        CheckBox123.Location = New System.Drawing.Point(745, 144)
        CheckBox123.Margin = New System.Windows.Forms.Padding(4)
        CheckBox123.Name = "CheckBox123"
        CheckBox123.Size = New System.Drawing.Size(18, 17)
        CheckBox123.TabIndex = 124
        CheckBox123.UseVisualStyleBackColor = True
        '
        'RunTimetoEmptyLabel
        '
        RunTimetoEmptyLabel.AutoSize = True
        RunTimetoEmptyLabel.BackColor = System.Drawing.Color.Transparent
        RunTimetoEmptyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RunTimetoEmptyLabel.Location = New System.Drawing.Point(421, 6)
        RunTimetoEmptyLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RunTimetoEmptyLabel.Name = "RunTimetoEmptyLabel"
        RunTimetoEmptyLabel.Size = New System.Drawing.Size(128, 17)
        RunTimetoEmptyLabel.TabIndex = 96
        RunTimetoEmptyLabel.Text = "Run Time to Empty"
        '
        'BatMod_ManStaus_Value
        '
        BatMod_ManStaus_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        BatMod_ManStaus_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BatMod_ManStaus_Value.Location = New System.Drawing.Point(175, 89)
        BatMod_ManStaus_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BatMod_ManStaus_Value.Name = "BatMod_ManStaus_Value"
        BatMod_ManStaus_Value.Size = New System.Drawing.Size(53, 16)
        BatMod_ManStaus_Value.TabIndex = 27
        BatMod_ManStaus_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip.SetToolTip(BatMod_ManStaus_Value, " ")
        '
        'CheckBox109
        '
        CheckBox109.AutoSize = True
        CheckBox109.Location = New System.Drawing.Point(329, 226)
        CheckBox109.Margin = New System.Windows.Forms.Padding(4)
        CheckBox109.Name = "CheckBox109"
        CheckBox109.Size = New System.Drawing.Size(18, 17)
        CheckBox109.TabIndex = 54
        CheckBox109.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Label95.AutoSize = True
        Label95.BackColor = System.Drawing.Color.Transparent
        Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label95.Location = New System.Drawing.Point(648, 144)
        Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(32, 17)
        Label95.TabIndex = 123
        Label95.Text = "Hex"
        '
        'RunTimetoEmptyValue
        '
        RunTimetoEmptyValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        RunTimetoEmptyValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RunTimetoEmptyValue.Location = New System.Drawing.Point(591, 6)
        RunTimetoEmptyValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RunTimetoEmptyValue.Name = "RunTimetoEmptyValue"
        RunTimetoEmptyValue.Size = New System.Drawing.Size(53, 16)
        RunTimetoEmptyValue.TabIndex = 97
        RunTimetoEmptyValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.BackColor = System.Drawing.Color.Transparent
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.Location = New System.Drawing.Point(232, 89)
        Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(32, 17)
        Label17.TabIndex = 28
        Label17.Text = "Hex"
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.BackColor = System.Drawing.Color.Transparent
        Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label56.Location = New System.Drawing.Point(232, 226)
        Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(23, 17)
        Label56.TabIndex = 53
        Label56.Text = "°C"
        '
        'BatteryStatusValue
        '
        BatteryStatusValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        BatteryStatusValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BatteryStatusValue.Location = New System.Drawing.Point(591, 144)
        BatteryStatusValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BatteryStatusValue.Name = "BatteryStatusValue"
        BatteryStatusValue.Size = New System.Drawing.Size(53, 16)
        BatteryStatusValue.TabIndex = 122
        BatteryStatusValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip.SetToolTip(BatteryStatusValue, " ")
        '
        'Label110
        '
        Label110.AutoSize = True
        Label110.BackColor = System.Drawing.Color.Transparent
        Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label110.Location = New System.Drawing.Point(648, 6)
        Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(34, 17)
        Label110.TabIndex = 98
        Label110.Text = "min."
        '
        'CheckBox104
        '
        CheckBox104.AutoSize = True
        CheckBox104.Location = New System.Drawing.Point(329, 89)
        CheckBox104.Margin = New System.Windows.Forms.Padding(4)
        CheckBox104.Name = "CheckBox104"
        CheckBox104.Size = New System.Drawing.Size(18, 17)
        CheckBox104.TabIndex = 29
        CheckBox104.UseVisualStyleBackColor = True
        '
        'TemperatureValue
        '
        TemperatureValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TemperatureValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TemperatureValue.Location = New System.Drawing.Point(175, 226)
        TemperatureValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        TemperatureValue.Name = "TemperatureValue"
        TemperatureValue.Size = New System.Drawing.Size(53, 16)
        TemperatureValue.TabIndex = 52
        TemperatureValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BatteryStatusLabel
        '
        BatteryStatusLabel.AutoSize = True
        BatteryStatusLabel.BackColor = System.Drawing.Color.Transparent
        BatteryStatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BatteryStatusLabel.Location = New System.Drawing.Point(421, 144)
        BatteryStatusLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BatteryStatusLabel.Name = "BatteryStatusLabel"
        BatteryStatusLabel.Size = New System.Drawing.Size(97, 17)
        BatteryStatusLabel.TabIndex = 121
        BatteryStatusLabel.Text = "Battery Status"
        '
        'CheckBox118
        '
        CheckBox118.AutoSize = True
        CheckBox118.Location = New System.Drawing.Point(745, 6)
        CheckBox118.Margin = New System.Windows.Forms.Padding(4)
        CheckBox118.Name = "CheckBox118"
        CheckBox118.Size = New System.Drawing.Size(18, 17)
        CheckBox118.TabIndex = 99
        CheckBox118.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        CheckBox5.AutoSize = True
        CheckBox5.Location = New System.Drawing.Point(284, 117)
        CheckBox5.Margin = New System.Windows.Forms.Padding(4)
        CheckBox5.Name = "CheckBox5"
        CheckBox5.Size = New System.Drawing.Size(18, 17)
        CheckBox5.TabIndex = 30
        CheckBox5.UseVisualStyleBackColor = True
        '
        'TemperatureLabel
        '
        TemperatureLabel.AutoSize = True
        TemperatureLabel.BackColor = System.Drawing.Color.Transparent
        TemperatureLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TemperatureLabel.Location = New System.Drawing.Point(5, 226)
        TemperatureLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        TemperatureLabel.Name = "TemperatureLabel"
        TemperatureLabel.Size = New System.Drawing.Size(90, 17)
        TemperatureLabel.TabIndex = 51
        TemperatureLabel.Text = "Temperature"
        '
        'CheckBox23
        '
        CheckBox23.AutoSize = True
        CheckBox23.Location = New System.Drawing.Point(700, 144)
        CheckBox23.Margin = New System.Windows.Forms.Padding(4)
        CheckBox23.Name = "CheckBox23"
        CheckBox23.Size = New System.Drawing.Size(18, 17)
        CheckBox23.TabIndex = 120
        CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        CheckBox19.AutoSize = True
        CheckBox19.Location = New System.Drawing.Point(700, 33)
        CheckBox19.Margin = New System.Windows.Forms.Padding(4)
        CheckBox19.Name = "CheckBox19"
        CheckBox19.Size = New System.Drawing.Size(18, 17)
        CheckBox19.TabIndex = 100
        CheckBox19.UseVisualStyleBackColor = True
        '
        'AtRateLabel
        '
        AtRateLabel.AutoSize = True
        AtRateLabel.BackColor = System.Drawing.Color.Transparent
        AtRateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AtRateLabel.Location = New System.Drawing.Point(5, 117)
        AtRateLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AtRateLabel.Name = "AtRateLabel"
        AtRateLabel.Size = New System.Drawing.Size(55, 17)
        AtRateLabel.TabIndex = 31
        AtRateLabel.Text = "At Rate"
        '
        'CheckBox9
        '
        CheckBox9.AutoSize = True
        CheckBox9.Location = New System.Drawing.Point(284, 226)
        CheckBox9.Margin = New System.Windows.Forms.Padding(4)
        CheckBox9.Name = "CheckBox9"
        CheckBox9.Size = New System.Drawing.Size(18, 17)
        CheckBox9.TabIndex = 50
        CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox122
        '
        CheckBox122.AutoSize = True
        CheckBox122.Location = New System.Drawing.Point(745, 117)
        CheckBox122.Margin = New System.Windows.Forms.Padding(4)
        CheckBox122.Name = "CheckBox122"
        CheckBox122.Size = New System.Drawing.Size(18, 17)
        CheckBox122.TabIndex = 119
        CheckBox122.UseVisualStyleBackColor = True
        '
        'AverageTimetoEmptyLabel
        '
        AverageTimetoEmptyLabel.AutoSize = True
        AverageTimetoEmptyLabel.BackColor = System.Drawing.Color.Transparent
        AverageTimetoEmptyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AverageTimetoEmptyLabel.Location = New System.Drawing.Point(421, 33)
        AverageTimetoEmptyLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AverageTimetoEmptyLabel.Name = "AverageTimetoEmptyLabel"
        AverageTimetoEmptyLabel.Size = New System.Drawing.Size(155, 17)
        AverageTimetoEmptyLabel.TabIndex = 101
        AverageTimetoEmptyLabel.Text = "Average Time to Empty"
        '
        'AtRateValue
        '
        AtRateValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        AtRateValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AtRateValue.Location = New System.Drawing.Point(175, 117)
        AtRateValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AtRateValue.Name = "AtRateValue"
        AtRateValue.Size = New System.Drawing.Size(53, 16)
        AtRateValue.TabIndex = 32
        AtRateValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox108
        '
        CheckBox108.AutoSize = True
        CheckBox108.Location = New System.Drawing.Point(329, 199)
        CheckBox108.Margin = New System.Windows.Forms.Padding(4)
        CheckBox108.Name = "CheckBox108"
        CheckBox108.Size = New System.Drawing.Size(18, 17)
        CheckBox108.TabIndex = 49
        CheckBox108.UseVisualStyleBackColor = True
        '
        'Label98
        '
        Label98.AutoSize = True
        Label98.BackColor = System.Drawing.Color.Transparent
        Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label98.Location = New System.Drawing.Point(648, 117)
        Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(28, 17)
        Label98.TabIndex = 118
        Label98.Text = "mV"
        '
        'AverageTimetoEmptyValue
        '
        AverageTimetoEmptyValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        AverageTimetoEmptyValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AverageTimetoEmptyValue.Location = New System.Drawing.Point(591, 33)
        AverageTimetoEmptyValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AverageTimetoEmptyValue.Name = "AverageTimetoEmptyValue"
        AverageTimetoEmptyValue.Size = New System.Drawing.Size(53, 16)
        AverageTimetoEmptyValue.TabIndex = 102
        AverageTimetoEmptyValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.BackColor = System.Drawing.Color.Transparent
        Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.Location = New System.Drawing.Point(232, 117)
        Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(28, 17)
        Label32.TabIndex = 33
        Label32.Text = "mA"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.BackColor = System.Drawing.Color.Transparent
        Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label23.Location = New System.Drawing.Point(232, 199)
        Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(13, 17)
        Label23.TabIndex = 48
        Label23.Text = "-"
        '
        'ChargingVoltageValue
        '
        ChargingVoltageValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ChargingVoltageValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChargingVoltageValue.Location = New System.Drawing.Point(591, 117)
        ChargingVoltageValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ChargingVoltageValue.Name = "ChargingVoltageValue"
        ChargingVoltageValue.Size = New System.Drawing.Size(53, 16)
        ChargingVoltageValue.TabIndex = 117
        ChargingVoltageValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Label107.AutoSize = True
        Label107.BackColor = System.Drawing.Color.Transparent
        Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label107.Location = New System.Drawing.Point(648, 33)
        Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(34, 17)
        Label107.TabIndex = 103
        Label107.Text = "min."
        '
        'CheckBox105
        '
        CheckBox105.AutoSize = True
        CheckBox105.Location = New System.Drawing.Point(329, 117)
        CheckBox105.Margin = New System.Windows.Forms.Padding(4)
        CheckBox105.Name = "CheckBox105"
        CheckBox105.Size = New System.Drawing.Size(18, 17)
        CheckBox105.TabIndex = 34
        CheckBox105.UseVisualStyleBackColor = True
        '
        'AtRateOKValue
        '
        AtRateOKValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        AtRateOKValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AtRateOKValue.Location = New System.Drawing.Point(175, 199)
        AtRateOKValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AtRateOKValue.Name = "AtRateOKValue"
        AtRateOKValue.Size = New System.Drawing.Size(53, 16)
        AtRateOKValue.TabIndex = 47
        AtRateOKValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChargingVoltageLabel
        '
        ChargingVoltageLabel.AutoSize = True
        ChargingVoltageLabel.BackColor = System.Drawing.Color.Transparent
        ChargingVoltageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChargingVoltageLabel.Location = New System.Drawing.Point(421, 117)
        ChargingVoltageLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ChargingVoltageLabel.Name = "ChargingVoltageLabel"
        ChargingVoltageLabel.Size = New System.Drawing.Size(117, 17)
        ChargingVoltageLabel.TabIndex = 116
        ChargingVoltageLabel.Text = "Charging Voltage"
        '
        'CheckBox119
        '
        CheckBox119.AutoSize = True
        CheckBox119.Location = New System.Drawing.Point(745, 33)
        CheckBox119.Margin = New System.Windows.Forms.Padding(4)
        CheckBox119.Name = "CheckBox119"
        CheckBox119.Size = New System.Drawing.Size(18, 17)
        CheckBox119.TabIndex = 104
        CheckBox119.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        CheckBox6.AutoSize = True
        CheckBox6.Location = New System.Drawing.Point(284, 144)
        CheckBox6.Margin = New System.Windows.Forms.Padding(4)
        CheckBox6.Name = "CheckBox6"
        CheckBox6.Size = New System.Drawing.Size(18, 17)
        CheckBox6.TabIndex = 35
        CheckBox6.UseVisualStyleBackColor = True
        '
        'AtRateOKLabel
        '
        AtRateOKLabel.AutoSize = True
        AtRateOKLabel.BackColor = System.Drawing.Color.Transparent
        AtRateOKLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AtRateOKLabel.Location = New System.Drawing.Point(5, 199)
        AtRateOKLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AtRateOKLabel.Name = "AtRateOKLabel"
        AtRateOKLabel.Size = New System.Drawing.Size(79, 17)
        AtRateOKLabel.TabIndex = 46
        AtRateOKLabel.Text = "At Rate OK"
        '
        'CheckBox22
        '
        CheckBox22.AutoSize = True
        CheckBox22.Location = New System.Drawing.Point(700, 117)
        CheckBox22.Margin = New System.Windows.Forms.Padding(4)
        CheckBox22.Name = "CheckBox22"
        CheckBox22.Size = New System.Drawing.Size(18, 17)
        CheckBox22.TabIndex = 115
        CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        CheckBox20.AutoSize = True
        CheckBox20.Location = New System.Drawing.Point(700, 62)
        CheckBox20.Margin = New System.Windows.Forms.Padding(4)
        CheckBox20.Name = "CheckBox20"
        CheckBox20.Size = New System.Drawing.Size(18, 17)
        CheckBox20.TabIndex = 105
        CheckBox20.UseVisualStyleBackColor = True
        '
        'AtRateTimetoFullLabel
        '
        AtRateTimetoFullLabel.AutoSize = True
        AtRateTimetoFullLabel.BackColor = System.Drawing.Color.Transparent
        AtRateTimetoFullLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AtRateTimetoFullLabel.Location = New System.Drawing.Point(5, 144)
        AtRateTimetoFullLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AtRateTimetoFullLabel.Name = "AtRateTimetoFullLabel"
        AtRateTimetoFullLabel.Size = New System.Drawing.Size(132, 17)
        AtRateTimetoFullLabel.TabIndex = 36
        AtRateTimetoFullLabel.Text = "At Rate Time to Full"
        '
        'CheckBox8
        '
        CheckBox8.AutoSize = True
        CheckBox8.Location = New System.Drawing.Point(284, 199)
        CheckBox8.Margin = New System.Windows.Forms.Padding(4)
        CheckBox8.Name = "CheckBox8"
        CheckBox8.Size = New System.Drawing.Size(18, 17)
        CheckBox8.TabIndex = 45
        CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox121
        '
        CheckBox121.AutoSize = True
        CheckBox121.Location = New System.Drawing.Point(745, 89)
        CheckBox121.Margin = New System.Windows.Forms.Padding(4)
        CheckBox121.Name = "CheckBox121"
        CheckBox121.Size = New System.Drawing.Size(18, 17)
        CheckBox121.TabIndex = 114
        CheckBox121.UseVisualStyleBackColor = True
        '
        'AverageTimetoFullLabel
        '
        AverageTimetoFullLabel.AutoSize = True
        AverageTimetoFullLabel.BackColor = System.Drawing.Color.Transparent
        AverageTimetoFullLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AverageTimetoFullLabel.Location = New System.Drawing.Point(421, 62)
        AverageTimetoFullLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AverageTimetoFullLabel.Name = "AverageTimetoFullLabel"
        AverageTimetoFullLabel.Size = New System.Drawing.Size(138, 17)
        AverageTimetoFullLabel.TabIndex = 106
        AverageTimetoFullLabel.Text = "Average Time to Full"
        '
        'AtRateTimetoFullValue
        '
        AtRateTimetoFullValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        AtRateTimetoFullValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AtRateTimetoFullValue.Location = New System.Drawing.Point(175, 144)
        AtRateTimetoFullValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AtRateTimetoFullValue.Name = "AtRateTimetoFullValue"
        AtRateTimetoFullValue.Size = New System.Drawing.Size(53, 16)
        AtRateTimetoFullValue.TabIndex = 37
        AtRateTimetoFullValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox107
        '
        CheckBox107.AutoSize = True
        CheckBox107.Location = New System.Drawing.Point(329, 172)
        CheckBox107.Margin = New System.Windows.Forms.Padding(4)
        CheckBox107.Name = "CheckBox107"
        CheckBox107.Size = New System.Drawing.Size(18, 17)
        CheckBox107.TabIndex = 44
        CheckBox107.UseVisualStyleBackColor = True
        '
        'Label101
        '
        Label101.AutoSize = True
        Label101.BackColor = System.Drawing.Color.Transparent
        Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label101.Location = New System.Drawing.Point(648, 89)
        Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(28, 17)
        Label101.TabIndex = 113
        Label101.Text = "mA"
        '
        'AverageTimetoFullValue
        '
        AverageTimetoFullValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        AverageTimetoFullValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AverageTimetoFullValue.Location = New System.Drawing.Point(591, 62)
        AverageTimetoFullValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AverageTimetoFullValue.Name = "AverageTimetoFullValue"
        AverageTimetoFullValue.Size = New System.Drawing.Size(53, 16)
        AverageTimetoFullValue.TabIndex = 107
        AverageTimetoFullValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.BackColor = System.Drawing.Color.Transparent
        Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.Location = New System.Drawing.Point(232, 144)
        Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(34, 17)
        Label29.TabIndex = 38
        Label29.Text = "min."
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.BackColor = System.Drawing.Color.Transparent
        Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label26.Location = New System.Drawing.Point(232, 172)
        Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(34, 17)
        Label26.TabIndex = 43
        Label26.Text = "min."
        '
        'ChargingCurrentValue
        '
        ChargingCurrentValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ChargingCurrentValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChargingCurrentValue.Location = New System.Drawing.Point(591, 89)
        ChargingCurrentValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ChargingCurrentValue.Name = "ChargingCurrentValue"
        ChargingCurrentValue.Size = New System.Drawing.Size(53, 16)
        ChargingCurrentValue.TabIndex = 112
        ChargingCurrentValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Label104.AutoSize = True
        Label104.BackColor = System.Drawing.Color.Transparent
        Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label104.Location = New System.Drawing.Point(648, 62)
        Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(34, 17)
        Label104.TabIndex = 108
        Label104.Text = "min."
        '
        'CheckBox106
        '
        CheckBox106.AutoSize = True
        CheckBox106.Location = New System.Drawing.Point(329, 144)
        CheckBox106.Margin = New System.Windows.Forms.Padding(4)
        CheckBox106.Name = "CheckBox106"
        CheckBox106.Size = New System.Drawing.Size(18, 17)
        CheckBox106.TabIndex = 39
        CheckBox106.UseVisualStyleBackColor = True
        '
        'AtRateTimetoEmptyValue
        '
        AtRateTimetoEmptyValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        AtRateTimetoEmptyValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AtRateTimetoEmptyValue.Location = New System.Drawing.Point(175, 172)
        AtRateTimetoEmptyValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AtRateTimetoEmptyValue.Name = "AtRateTimetoEmptyValue"
        AtRateTimetoEmptyValue.Size = New System.Drawing.Size(53, 16)
        AtRateTimetoEmptyValue.TabIndex = 42
        AtRateTimetoEmptyValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChargingCurrentLabel
        '
        ChargingCurrentLabel.AutoSize = True
        ChargingCurrentLabel.BackColor = System.Drawing.Color.Transparent
        ChargingCurrentLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChargingCurrentLabel.Location = New System.Drawing.Point(421, 89)
        ChargingCurrentLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ChargingCurrentLabel.Name = "ChargingCurrentLabel"
        ChargingCurrentLabel.Size = New System.Drawing.Size(116, 17)
        ChargingCurrentLabel.TabIndex = 111
        ChargingCurrentLabel.Text = "Charging Current"
        '
        'CheckBox120
        '
        CheckBox120.AutoSize = True
        CheckBox120.Location = New System.Drawing.Point(745, 62)
        CheckBox120.Margin = New System.Windows.Forms.Padding(4)
        CheckBox120.Name = "CheckBox120"
        CheckBox120.Size = New System.Drawing.Size(18, 17)
        CheckBox120.TabIndex = 109
        CheckBox120.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        CheckBox7.AutoSize = True
        CheckBox7.Location = New System.Drawing.Point(284, 172)
        CheckBox7.Margin = New System.Windows.Forms.Padding(4)
        CheckBox7.Name = "CheckBox7"
        CheckBox7.Size = New System.Drawing.Size(18, 17)
        CheckBox7.TabIndex = 40
        CheckBox7.UseVisualStyleBackColor = True
        '
        'AtRateTimetoEmptyLabel
        '
        AtRateTimetoEmptyLabel.AutoSize = True
        AtRateTimetoEmptyLabel.BackColor = System.Drawing.Color.Transparent
        AtRateTimetoEmptyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AtRateTimetoEmptyLabel.Location = New System.Drawing.Point(5, 172)
        AtRateTimetoEmptyLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AtRateTimetoEmptyLabel.Name = "AtRateTimetoEmptyLabel"
        AtRateTimetoEmptyLabel.Size = New System.Drawing.Size(149, 17)
        AtRateTimetoEmptyLabel.TabIndex = 41
        AtRateTimetoEmptyLabel.Text = "At Rate Time to Empty"
        '
        'CheckBox21
        '
        CheckBox21.AutoSize = True
        CheckBox21.Location = New System.Drawing.Point(700, 89)
        CheckBox21.Margin = New System.Windows.Forms.Padding(4)
        CheckBox21.Name = "CheckBox21"
        CheckBox21.Size = New System.Drawing.Size(18, 17)
        CheckBox21.TabIndex = 110
        CheckBox21.UseVisualStyleBackColor = True
        '
        'Bq27z561R1_Panel
        '
        Bq27z561R1_Panel.AutoScroll = True
        Bq27z561R1_Panel.Controls.Add(CheckBox370)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Man_Acc_Label)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_SoH_FC_25CE_Label1)
        Bq27z561R1_Panel.Controls.Add(CheckBox319)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_SoH_FC_25CE_Value)
        Bq27z561R1_Panel.Controls.Add(CheckBox213)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_SoH_FC_25CE_Label)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Max_LC_Label)
        Bq27z561R1_Panel.Controls.Add(CheckBox270)
        Bq27z561R1_Panel.Controls.Add(CheckBox312)
        Bq27z561R1_Panel.Controls.Add(CheckBox335)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Max_LC_Value)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Int_Temp_Label1)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Av_TtF_Label1)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Int_Temp_Value)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Max_LC_Label1)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Int_Temp_Label)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Av_TtF_Value)
        Bq27z561R1_Panel.Controls.Add(CheckBox235)
        Bq27z561R1_Panel.Controls.Add(CheckBox313)
        Bq27z561R1_Panel.Controls.Add(CheckBox334)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Av_TtF_Label)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Pow_Label1)
        Bq27z561R1_Panel.Controls.Add(CheckBox214)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Pow_Value)
        Bq27z561R1_Panel.Controls.Add(CheckBox212)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Pow_Label)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Max_LTtE_Label)
        Bq27z561R1_Panel.Controls.Add(CheckBox234)
        Bq27z561R1_Panel.Controls.Add(CheckBox311)
        Bq27z561R1_Panel.Controls.Add(CheckBox369)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Max_LTtE_Value)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_SoH_FC_25CQ_Label1)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Av_TtE_Label1)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_SoH_FC_25CQ_Value)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Max_LTtE_Label1)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_SoH_FC_25CQ_Label)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Av_TtE_Value)
        Bq27z561R1_Panel.Controls.Add(CheckBox269)
        Bq27z561R1_Panel.Controls.Add(CheckBox314)
        Bq27z561R1_Panel.Controls.Add(CheckBox368)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Av_TtE_Label)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Cell1_RawDOD_Label1)
        Bq27z561R1_Panel.Controls.Add(CheckBox215)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Cell1_RawDOD_Value)
        Bq27z561R1_Panel.Controls.Add(CheckBox211)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Cell1_RawDOD_Label)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Volt_Hi_Set_Label)
        Bq27z561R1_Panel.Controls.Add(CheckBox268)
        Bq27z561R1_Panel.Controls.Add(CheckBox310)
        Bq27z561R1_Panel.Controls.Add(CheckBox367)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Volt_Hi_Set_Value)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Temp_a_Label1)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_FCC_Label1)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Temp_a_Value)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Volt_Hi_Set_Label1)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_Temp_a_Label)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_FCC_Value)
        Bq27z561R1_Panel.Controls.Add(CheckBox267)
        Bq27z561R1_Panel.Controls.Add(CheckBox315)
        Bq27z561R1_Panel.Controls.Add(CheckBox366)
        Bq27z561R1_Panel.Controls.Add(Bq27z561_FCC_Label)
    End Sub

End Class
