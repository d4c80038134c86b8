Partial Public Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'RemainingCapacity1Label
        '
        Me.RemainingCapacity1Label.AutoSize = True
        Me.RemainingCapacity1Label.BackColor = System.Drawing.Color.Transparent
        Me.RemainingCapacity1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemainingCapacity1Label.Location = New System.Drawing.Point(5, 172)
        Me.RemainingCapacity1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RemainingCapacity1Label.Name = "RemainingCapacity1Label"
        Me.RemainingCapacity1Label.Size = New System.Drawing.Size(135, 17)
        Me.RemainingCapacity1Label.TabIndex = 41
        Me.RemainingCapacity1Label.Text = "Remaining Capacity"
        '
        'CheckBox175
        '
        Me.CheckBox175.AutoSize = True
        Me.CheckBox175.Location = New System.Drawing.Point(745, 62)
        Me.CheckBox175.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox175.Name = "CheckBox175"
        Me.CheckBox175.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox175.TabIndex = 109
        Me.CheckBox175.UseVisualStyleBackColor = True
        '
        'RemainingCapacity1Value
        '
        Me.RemainingCapacity1Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RemainingCapacity1Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemainingCapacity1Value.Location = New System.Drawing.Point(175, 172)
        Me.RemainingCapacity1Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RemainingCapacity1Value.Name = "RemainingCapacity1Value"
        Me.RemainingCapacity1Value.Size = New System.Drawing.Size(53, 16)
        Me.RemainingCapacity1Value.TabIndex = 42
        Me.RemainingCapacity1Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StateOfChargeLabel1
        '
        Me.StateOfChargeLabel1.AutoSize = True
        Me.StateOfChargeLabel1.BackColor = System.Drawing.Color.Transparent
        Me.StateOfChargeLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateOfChargeLabel1.Location = New System.Drawing.Point(648, 62)
        Me.StateOfChargeLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StateOfChargeLabel1.Name = "StateOfChargeLabel1"
        Me.StateOfChargeLabel1.Size = New System.Drawing.Size(11, 17)
        Me.StateOfChargeLabel1.TabIndex = 108
        Me.StateOfChargeLabel1.Text = "%"
        '
        'RemainingCapacity1Label1
        '
        Me.RemainingCapacity1Label1.AutoSize = True
        Me.RemainingCapacity1Label1.BackColor = System.Drawing.Color.Transparent
        Me.RemainingCapacity1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemainingCapacity1Label1.Location = New System.Drawing.Point(232, 172)
        Me.RemainingCapacity1Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RemainingCapacity1Label1.Name = "RemainingCapacity1Label1"
        Me.RemainingCapacity1Label1.Size = New System.Drawing.Size(25, 17)
        Me.RemainingCapacity1Label1.TabIndex = 43
        Me.RemainingCapacity1Label1.Text = "mAh"
        '
        'StateOfChargeValue
        '
        Me.StateOfChargeValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StateOfChargeValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateOfChargeValue.Location = New System.Drawing.Point(591, 62)
        Me.StateOfChargeValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StateOfChargeValue.Name = "StateOfChargeValue"
        Me.StateOfChargeValue.Size = New System.Drawing.Size(53, 16)
        Me.StateOfChargeValue.TabIndex = 107
        Me.StateOfChargeValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox162
        '
        Me.CheckBox162.AutoSize = True
        Me.CheckBox162.Location = New System.Drawing.Point(329, 172)
        Me.CheckBox162.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox162.Name = "CheckBox162"
        Me.CheckBox162.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox162.TabIndex = 44
        Me.CheckBox162.UseVisualStyleBackColor = True
        '
        'StateOfChargeLabel
        '
        Me.StateOfChargeLabel.AutoSize = True
        Me.StateOfChargeLabel.BackColor = System.Drawing.Color.Transparent
        Me.StateOfChargeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateOfChargeLabel.Location = New System.Drawing.Point(421, 62)
        Me.StateOfChargeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StateOfChargeLabel.Name = "StateOfChargeLabel"
        Me.StateOfChargeLabel.Size = New System.Drawing.Size(113, 17)
        Me.StateOfChargeLabel.TabIndex = 106
        Me.StateOfChargeLabel.Text = "State Of Charge"
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Location = New System.Drawing.Point(284, 199)
        Me.CheckBox63.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox63.TabIndex = 45
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Location = New System.Drawing.Point(700, 62)
        Me.CheckBox75.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox75.TabIndex = 105
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'FullChargeCapacity1Label
        '
        Me.FullChargeCapacity1Label.AutoSize = True
        Me.FullChargeCapacity1Label.BackColor = System.Drawing.Color.Transparent
        Me.FullChargeCapacity1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullChargeCapacity1Label.Location = New System.Drawing.Point(5, 199)
        Me.FullChargeCapacity1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FullChargeCapacity1Label.Name = "FullChargeCapacity1Label"
        Me.FullChargeCapacity1Label.Size = New System.Drawing.Size(150, 17)
        Me.FullChargeCapacity1Label.TabIndex = 46
        Me.FullChargeCapacity1Label.Text = "Full Charge Capacity"
        '
        'CheckBox174
        '
        Me.CheckBox174.AutoSize = True
        Me.CheckBox174.Location = New System.Drawing.Point(745, 33)
        Me.CheckBox174.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox174.Name = "CheckBox174"
        Me.CheckBox174.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox174.TabIndex = 104
        Me.CheckBox174.UseVisualStyleBackColor = True
        '
        'FullChargeCapacity1Value
        '
        Me.FullChargeCapacity1Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FullChargeCapacity1Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullChargeCapacity1Value.Location = New System.Drawing.Point(175, 199)
        Me.FullChargeCapacity1Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FullChargeCapacity1Value.Name = "FullChargeCapacity1Value"
        Me.FullChargeCapacity1Value.Size = New System.Drawing.Size(53, 16)
        Me.FullChargeCapacity1Value.TabIndex = 47
        Me.FullChargeCapacity1Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CycleCount1Label1
        '
        Me.CycleCount1Label1.AutoSize = True
        Me.CycleCount1Label1.BackColor = System.Drawing.Color.Transparent
        Me.CycleCount1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CycleCount1Label1.Location = New System.Drawing.Point(648, 33)
        Me.CycleCount1Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CycleCount1Label1.Name = "CycleCount1Label1"
        Me.CycleCount1Label1.Size = New System.Drawing.Size(25, 17)
        Me.CycleCount1Label1.TabIndex = 103
        Me.CycleCount1Label1.Text = "Num"
        '
        'FullChargeCapacity1Label1
        '
        Me.FullChargeCapacity1Label1.AutoSize = True
        Me.FullChargeCapacity1Label1.BackColor = System.Drawing.Color.Transparent
        Me.FullChargeCapacity1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullChargeCapacity1Label1.Location = New System.Drawing.Point(232, 199)
        Me.FullChargeCapacity1Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FullChargeCapacity1Label1.Name = "FullChargeCapacity1Label1"
        Me.FullChargeCapacity1Label1.Size = New System.Drawing.Size(25, 17)
        Me.FullChargeCapacity1Label1.TabIndex = 48
        Me.FullChargeCapacity1Label1.Text = "mAh"
        '
        'CycleCount1Value
        '
        Me.CycleCount1Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CycleCount1Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CycleCount1Value.Location = New System.Drawing.Point(591, 33)
        Me.CycleCount1Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CycleCount1Value.Name = "CycleCount1Value"
        Me.CycleCount1Value.Size = New System.Drawing.Size(53, 16)
        Me.CycleCount1Value.TabIndex = 102
        Me.CycleCount1Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox163
        '
        Me.CheckBox163.AutoSize = True
        Me.CheckBox163.Location = New System.Drawing.Point(329, 199)
        Me.CheckBox163.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox163.Name = "CheckBox163"
        Me.CheckBox163.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox163.TabIndex = 49
        Me.CheckBox163.UseVisualStyleBackColor = True
        '
        'CycleCount1Label
        '
        Me.CycleCount1Label.AutoSize = True
        Me.CycleCount1Label.BackColor = System.Drawing.Color.Transparent
        Me.CycleCount1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CycleCount1Label.Location = New System.Drawing.Point(421, 33)
        Me.CycleCount1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CycleCount1Label.Name = "CycleCount1Label"
        Me.CycleCount1Label.Size = New System.Drawing.Size(84, 17)
        Me.CycleCount1Label.TabIndex = 101
        Me.CycleCount1Label.Text = "Cycle Count"
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Location = New System.Drawing.Point(284, 226)
        Me.CheckBox64.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox64.TabIndex = 50
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Location = New System.Drawing.Point(700, 33)
        Me.CheckBox74.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox74.TabIndex = 100
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'AverageCurrent1Label
        '
        Me.AverageCurrent1Label.AutoSize = True
        Me.AverageCurrent1Label.BackColor = System.Drawing.Color.Transparent
        Me.AverageCurrent1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AverageCurrent1Label.Location = New System.Drawing.Point(5, 226)
        Me.AverageCurrent1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AverageCurrent1Label.Name = "AverageCurrent1Label"
        Me.AverageCurrent1Label.Size = New System.Drawing.Size(113, 17)
        Me.AverageCurrent1Label.TabIndex = 51
        Me.AverageCurrent1Label.Text = "Average Current"
        '
        'CheckBox173
        '
        Me.CheckBox173.AutoSize = True
        Me.CheckBox173.Location = New System.Drawing.Point(745, 6)
        Me.CheckBox173.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox173.Name = "CheckBox173"
        Me.CheckBox173.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox173.TabIndex = 99
        Me.CheckBox173.UseVisualStyleBackColor = True
        '
        'AverageCurrent1Value
        '
        Me.AverageCurrent1Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AverageCurrent1Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AverageCurrent1Value.Location = New System.Drawing.Point(175, 226)
        Me.AverageCurrent1Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AverageCurrent1Value.Name = "AverageCurrent1Value"
        Me.AverageCurrent1Value.Size = New System.Drawing.Size(53, 16)
        Me.AverageCurrent1Value.TabIndex = 52
        Me.AverageCurrent1Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InternalTemperatureLabel1
        '
        Me.InternalTemperatureLabel1.AutoSize = True
        Me.InternalTemperatureLabel1.BackColor = System.Drawing.Color.Transparent
        Me.InternalTemperatureLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InternalTemperatureLabel1.Location = New System.Drawing.Point(648, 6)
        Me.InternalTemperatureLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.InternalTemperatureLabel1.Name = "InternalTemperatureLabel1"
        Me.InternalTemperatureLabel1.Size = New System.Drawing.Size(18, 17)
        Me.InternalTemperatureLabel1.TabIndex = 98
        Me.InternalTemperatureLabel1.Text = "°C"
        '
        'AverageCurrent1Label1
        '
        Me.AverageCurrent1Label1.AutoSize = True
        Me.AverageCurrent1Label1.BackColor = System.Drawing.Color.Transparent
        Me.AverageCurrent1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AverageCurrent1Label1.Location = New System.Drawing.Point(232, 226)
        Me.AverageCurrent1Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AverageCurrent1Label1.Name = "AverageCurrent1Label1"
        Me.AverageCurrent1Label1.Size = New System.Drawing.Size(18, 17)
        Me.AverageCurrent1Label1.TabIndex = 53
        Me.AverageCurrent1Label1.Text = "mA"
        '
        'InternalTemperatureValue
        '
        Me.InternalTemperatureValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InternalTemperatureValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InternalTemperatureValue.Location = New System.Drawing.Point(591, 6)
        Me.InternalTemperatureValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.InternalTemperatureValue.Name = "InternalTemperatureValue"
        Me.InternalTemperatureValue.Size = New System.Drawing.Size(53, 16)
        Me.InternalTemperatureValue.TabIndex = 97
        Me.InternalTemperatureValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox164
        '
        Me.CheckBox164.AutoSize = True
        Me.CheckBox164.Location = New System.Drawing.Point(329, 226)
        Me.CheckBox164.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox164.Name = "CheckBox164"
        Me.CheckBox164.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox164.TabIndex = 54
        Me.CheckBox164.UseVisualStyleBackColor = True
        '
        'InternalTemperatureLabel
        '
        Me.InternalTemperatureLabel.AutoSize = True
        Me.InternalTemperatureLabel.BackColor = System.Drawing.Color.Transparent
        Me.InternalTemperatureLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InternalTemperatureLabel.Location = New System.Drawing.Point(421, 6)
        Me.InternalTemperatureLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.InternalTemperatureLabel.Name = "InternalTemperatureLabel"
        Me.InternalTemperatureLabel.Size = New System.Drawing.Size(150, 17)
        Me.InternalTemperatureLabel.TabIndex = 96
        Me.InternalTemperatureLabel.Text = "Internal Temperature"
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Location = New System.Drawing.Point(284, 254)
        Me.CheckBox65.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox65.TabIndex = 55
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Location = New System.Drawing.Point(700, 6)
        Me.CheckBox73.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox73.TabIndex = 95
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'TimeToEmptyLabel
        '
        Me.TimeToEmptyLabel.AutoSize = True
        Me.TimeToEmptyLabel.BackColor = System.Drawing.Color.Transparent
        Me.TimeToEmptyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeToEmptyLabel.Location = New System.Drawing.Point(5, 254)
        Me.TimeToEmptyLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TimeToEmptyLabel.Name = "TimeToEmptyLabel"
        Me.TimeToEmptyLabel.Size = New System.Drawing.Size(98, 17)
        Me.TimeToEmptyLabel.TabIndex = 56
        Me.TimeToEmptyLabel.Text = "Time To Empty"
        '
        'CheckBox172
        '
        Me.CheckBox172.AutoSize = True
        Me.CheckBox172.Location = New System.Drawing.Point(329, 447)
        Me.CheckBox172.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox172.Name = "CheckBox172"
        Me.CheckBox172.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox172.TabIndex = 94
        Me.CheckBox172.UseVisualStyleBackColor = True
        '
        'TimeToEmptyValue
        '
        Me.TimeToEmptyValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TimeToEmptyValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeToEmptyValue.Location = New System.Drawing.Point(175, 254)
        Me.TimeToEmptyValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TimeToEmptyValue.Name = "TimeToEmptyValue"
        Me.TimeToEmptyValue.Size = New System.Drawing.Size(53, 16)
        Me.TimeToEmptyValue.TabIndex = 57
        Me.TimeToEmptyValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTPSOC1ClearLabel1
        '
        Me.BTPSOC1ClearLabel1.AutoSize = True
        Me.BTPSOC1ClearLabel1.BackColor = System.Drawing.Color.Transparent
        Me.BTPSOC1ClearLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTPSOC1ClearLabel1.Location = New System.Drawing.Point(232, 447)
        Me.BTPSOC1ClearLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTPSOC1ClearLabel1.Name = "BTPSOC1ClearLabel1"
        Me.BTPSOC1ClearLabel1.Size = New System.Drawing.Size(25, 17)
        Me.BTPSOC1ClearLabel1.TabIndex = 93
        Me.BTPSOC1ClearLabel1.Text = "mAh"
        '
        'TimeToEmptyLabel1
        '
        Me.TimeToEmptyLabel1.AutoSize = True
        Me.TimeToEmptyLabel1.BackColor = System.Drawing.Color.Transparent
        Me.TimeToEmptyLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeToEmptyLabel1.Location = New System.Drawing.Point(232, 254)
        Me.TimeToEmptyLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TimeToEmptyLabel1.Name = "TimeToEmptyLabel1"
        Me.TimeToEmptyLabel1.Size = New System.Drawing.Size(25, 17)
        Me.TimeToEmptyLabel1.TabIndex = 58
        Me.TimeToEmptyLabel1.Text = "min"
        '
        'BTPSOC1ClearValue
        '
        Me.BTPSOC1ClearValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BTPSOC1ClearValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTPSOC1ClearValue.Location = New System.Drawing.Point(175, 447)
        Me.BTPSOC1ClearValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTPSOC1ClearValue.Name = "BTPSOC1ClearValue"
        Me.BTPSOC1ClearValue.Size = New System.Drawing.Size(53, 16)
        Me.BTPSOC1ClearValue.TabIndex = 92
        Me.BTPSOC1ClearValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox165
        '
        Me.CheckBox165.AutoSize = True
        Me.CheckBox165.Location = New System.Drawing.Point(329, 254)
        Me.CheckBox165.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox165.Name = "CheckBox165"
        Me.CheckBox165.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox165.TabIndex = 59
        Me.CheckBox165.UseVisualStyleBackColor = True
        '
        'BTPSOC1ClearLabel
        '
        Me.BTPSOC1ClearLabel.AutoSize = True
        Me.BTPSOC1ClearLabel.BackColor = System.Drawing.Color.Transparent
        Me.BTPSOC1ClearLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTPSOC1ClearLabel.Location = New System.Drawing.Point(5, 447)
        Me.BTPSOC1ClearLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTPSOC1ClearLabel.Name = "BTPSOC1ClearLabel"
        Me.BTPSOC1ClearLabel.Size = New System.Drawing.Size(113, 17)
        Me.BTPSOC1ClearLabel.TabIndex = 91
        Me.BTPSOC1ClearLabel.Text = "BTP SOC 1 Clear"
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Location = New System.Drawing.Point(284, 283)
        Me.CheckBox66.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox66.TabIndex = 60
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Location = New System.Drawing.Point(284, 447)
        Me.CheckBox72.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox72.TabIndex = 90
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'FilteredFCCLabel
        '
        Me.FilteredFCCLabel.AutoSize = True
        Me.FilteredFCCLabel.BackColor = System.Drawing.Color.Transparent
        Me.FilteredFCCLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilteredFCCLabel.Location = New System.Drawing.Point(5, 283)
        Me.FilteredFCCLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FilteredFCCLabel.Name = "FilteredFCCLabel"
        Me.FilteredFCCLabel.Size = New System.Drawing.Size(91, 17)
        Me.FilteredFCCLabel.TabIndex = 61
        Me.FilteredFCCLabel.Text = "Filtered FCC"
        '
        'CheckBox171
        '
        Me.CheckBox171.AutoSize = True
        Me.CheckBox171.Location = New System.Drawing.Point(329, 420)
        Me.CheckBox171.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox171.Name = "CheckBox171"
        Me.CheckBox171.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox171.TabIndex = 89
        Me.CheckBox171.UseVisualStyleBackColor = True
        '
        'FilteredFCCValue
        '
        Me.FilteredFCCValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FilteredFCCValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilteredFCCValue.Location = New System.Drawing.Point(175, 283)
        Me.FilteredFCCValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FilteredFCCValue.Name = "FilteredFCCValue"
        Me.FilteredFCCValue.Size = New System.Drawing.Size(53, 16)
        Me.FilteredFCCValue.TabIndex = 62
        Me.FilteredFCCValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTPSOC1SetLabel1
        '
        Me.BTPSOC1SetLabel1.AutoSize = True
        Me.BTPSOC1SetLabel1.BackColor = System.Drawing.Color.Transparent
        Me.BTPSOC1SetLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTPSOC1SetLabel1.Location = New System.Drawing.Point(232, 420)
        Me.BTPSOC1SetLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTPSOC1SetLabel1.Name = "BTPSOC1SetLabel1"
        Me.BTPSOC1SetLabel1.Size = New System.Drawing.Size(25, 17)
        Me.BTPSOC1SetLabel1.TabIndex = 88
        Me.BTPSOC1SetLabel1.Text = "mAh"
        '
        'FilteredFCCLabel1
        '
        Me.FilteredFCCLabel1.AutoSize = True
        Me.FilteredFCCLabel1.BackColor = System.Drawing.Color.Transparent
        Me.FilteredFCCLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilteredFCCLabel1.Location = New System.Drawing.Point(232, 283)
        Me.FilteredFCCLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FilteredFCCLabel1.Name = "FilteredFCCLabel1"
        Me.FilteredFCCLabel1.Size = New System.Drawing.Size(25, 17)
        Me.FilteredFCCLabel1.TabIndex = 63
        Me.FilteredFCCLabel1.Text = "mAh"
        '
        'BTPSOC1SetValue
        '
        Me.BTPSOC1SetValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BTPSOC1SetValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTPSOC1SetValue.Location = New System.Drawing.Point(175, 420)
        Me.BTPSOC1SetValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTPSOC1SetValue.Name = "BTPSOC1SetValue"
        Me.BTPSOC1SetValue.Size = New System.Drawing.Size(53, 16)
        Me.BTPSOC1SetValue.TabIndex = 87
        Me.BTPSOC1SetValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox166
        '
        Me.CheckBox166.AutoSize = True
        Me.CheckBox166.Location = New System.Drawing.Point(329, 283)
        Me.CheckBox166.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox166.Name = "CheckBox166"
        Me.CheckBox166.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox166.TabIndex = 64
        Me.CheckBox166.UseVisualStyleBackColor = True
        '
        'BTPSOC1SetLabel
        '
        Me.BTPSOC1SetLabel.AutoSize = True
        Me.BTPSOC1SetLabel.BackColor = System.Drawing.Color.Transparent
        Me.BTPSOC1SetLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTPSOC1SetLabel.Location = New System.Drawing.Point(5, 420)
        Me.BTPSOC1SetLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTPSOC1SetLabel.Name = "BTPSOC1SetLabel"
        Me.BTPSOC1SetLabel.Size = New System.Drawing.Size(98, 17)
        Me.BTPSOC1SetLabel.TabIndex = 86
        Me.BTPSOC1SetLabel.Text = "BTP SOC 1 Set"
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Location = New System.Drawing.Point(284, 310)
        Me.CheckBox67.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox67.TabIndex = 65
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'CheckBox71
        '
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Location = New System.Drawing.Point(284, 420)
        Me.CheckBox71.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox71.TabIndex = 85
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'UnfilteredFCCLabel
        '
        Me.UnfilteredFCCLabel.AutoSize = True
        Me.UnfilteredFCCLabel.BackColor = System.Drawing.Color.Transparent
        Me.UnfilteredFCCLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnfilteredFCCLabel.Location = New System.Drawing.Point(5, 310)
        Me.UnfilteredFCCLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.UnfilteredFCCLabel.Name = "UnfilteredFCCLabel"
        Me.UnfilteredFCCLabel.Size = New System.Drawing.Size(106, 17)
        Me.UnfilteredFCCLabel.TabIndex = 66
        Me.UnfilteredFCCLabel.Text = "Unfiltered FCC"
        '
        'CheckBox170
        '
        Me.CheckBox170.AutoSize = True
        Me.CheckBox170.Location = New System.Drawing.Point(329, 391)
        Me.CheckBox170.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox170.Name = "CheckBox170"
        Me.CheckBox170.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox170.TabIndex = 84
        Me.CheckBox170.UseVisualStyleBackColor = True
        '
        'UnfilteredFCCValue
        '
        Me.UnfilteredFCCValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UnfilteredFCCValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnfilteredFCCValue.Location = New System.Drawing.Point(175, 310)
        Me.UnfilteredFCCValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.UnfilteredFCCValue.Name = "UnfilteredFCCValue"
        Me.UnfilteredFCCValue.Size = New System.Drawing.Size(53, 16)
        Me.UnfilteredFCCValue.TabIndex = 67
        Me.UnfilteredFCCValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FilteredRMLabel1
        '
        Me.FilteredRMLabel1.AutoSize = True
        Me.FilteredRMLabel1.BackColor = System.Drawing.Color.Transparent
        Me.FilteredRMLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilteredRMLabel1.Location = New System.Drawing.Point(232, 391)
        Me.FilteredRMLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FilteredRMLabel1.Name = "FilteredRMLabel1"
        Me.FilteredRMLabel1.Size = New System.Drawing.Size(25, 17)
        Me.FilteredRMLabel1.TabIndex = 83
        Me.FilteredRMLabel1.Text = "mAh"
        '
        'UnfilteredFCCLabel1
        '
        Me.UnfilteredFCCLabel1.AutoSize = True
        Me.UnfilteredFCCLabel1.BackColor = System.Drawing.Color.Transparent
        Me.UnfilteredFCCLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnfilteredFCCLabel1.Location = New System.Drawing.Point(232, 310)
        Me.UnfilteredFCCLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.UnfilteredFCCLabel1.Name = "UnfilteredFCCLabel1"
        Me.UnfilteredFCCLabel1.Size = New System.Drawing.Size(25, 17)
        Me.UnfilteredFCCLabel1.TabIndex = 68
        Me.UnfilteredFCCLabel1.Text = "mAh"
        '
        'FilteredRMValue
        '
        Me.FilteredRMValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FilteredRMValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilteredRMValue.Location = New System.Drawing.Point(175, 391)
        Me.FilteredRMValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FilteredRMValue.Name = "FilteredRMValue"
        Me.FilteredRMValue.Size = New System.Drawing.Size(53, 16)
        Me.FilteredRMValue.TabIndex = 82
        Me.FilteredRMValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox167
        '
        Me.CheckBox167.AutoSize = True
        Me.CheckBox167.Location = New System.Drawing.Point(329, 310)
        Me.CheckBox167.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox167.Name = "CheckBox167"
        Me.CheckBox167.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox167.TabIndex = 69
        Me.CheckBox167.UseVisualStyleBackColor = True
        '
        'FilteredRMLabel
        '
        Me.FilteredRMLabel.AutoSize = True
        Me.FilteredRMLabel.BackColor = System.Drawing.Color.Transparent
        Me.FilteredRMLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilteredRMLabel.Location = New System.Drawing.Point(5, 391)
        Me.FilteredRMLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FilteredRMLabel.Name = "FilteredRMLabel"
        Me.FilteredRMLabel.Size = New System.Drawing.Size(84, 17)
        Me.FilteredRMLabel.TabIndex = 81
        Me.FilteredRMLabel.Text = "Filtered RM"
        '
        'CheckBox68
        '
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Location = New System.Drawing.Point(284, 338)
        Me.CheckBox68.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox68.TabIndex = 70
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Location = New System.Drawing.Point(284, 391)
        Me.CheckBox70.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox70.TabIndex = 80
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'ImaxLabel
        '
        Me.ImaxLabel.AutoSize = True
        Me.ImaxLabel.BackColor = System.Drawing.Color.Transparent
        Me.ImaxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImaxLabel.Location = New System.Drawing.Point(5, 338)
        Me.ImaxLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ImaxLabel.Name = "ImaxLabel"
        Me.ImaxLabel.Size = New System.Drawing.Size(84, 17)
        Me.ImaxLabel.TabIndex = 71
        Me.ImaxLabel.Text = "Max Current"
        '
        'CheckBox169
        '
        Me.CheckBox169.AutoSize = True
        Me.CheckBox169.Location = New System.Drawing.Point(329, 366)
        Me.CheckBox169.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox169.Name = "CheckBox169"
        Me.CheckBox169.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox169.TabIndex = 79
        Me.CheckBox169.UseVisualStyleBackColor = True
        '
        'ImaxValue
        '
        Me.ImaxValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ImaxValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImaxValue.Location = New System.Drawing.Point(175, 338)
        Me.ImaxValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ImaxValue.Name = "ImaxValue"
        Me.ImaxValue.Size = New System.Drawing.Size(53, 16)
        Me.ImaxValue.TabIndex = 72
        Me.ImaxValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UnfilteredRMLabel1
        '
        Me.UnfilteredRMLabel1.AutoSize = True
        Me.UnfilteredRMLabel1.BackColor = System.Drawing.Color.Transparent
        Me.UnfilteredRMLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnfilteredRMLabel1.Location = New System.Drawing.Point(232, 366)
        Me.UnfilteredRMLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.UnfilteredRMLabel1.Name = "UnfilteredRMLabel1"
        Me.UnfilteredRMLabel1.Size = New System.Drawing.Size(25, 17)
        Me.UnfilteredRMLabel1.TabIndex = 78
        Me.UnfilteredRMLabel1.Text = "mAh"
        '
        'ImaxLabel1
        '
        Me.ImaxLabel1.AutoSize = True
        Me.ImaxLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ImaxLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImaxLabel1.Location = New System.Drawing.Point(232, 338)
        Me.ImaxLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ImaxLabel1.Name = "ImaxLabel1"
        Me.ImaxLabel1.Size = New System.Drawing.Size(18, 17)
        Me.ImaxLabel1.TabIndex = 73
        Me.ImaxLabel1.Text = "mA"
        '
        'UnfilteredRMValue
        '
        Me.UnfilteredRMValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UnfilteredRMValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnfilteredRMValue.Location = New System.Drawing.Point(175, 366)
        Me.UnfilteredRMValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.UnfilteredRMValue.Name = "UnfilteredRMValue"
        Me.UnfilteredRMValue.Size = New System.Drawing.Size(53, 16)
        Me.UnfilteredRMValue.TabIndex = 77
        Me.UnfilteredRMValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox168
        '
        Me.CheckBox168.AutoSize = True
        Me.CheckBox168.Location = New System.Drawing.Point(329, 338)
        Me.CheckBox168.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox168.Name = "CheckBox168"
        Me.CheckBox168.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox168.TabIndex = 74
        Me.CheckBox168.UseVisualStyleBackColor = True
        '
        'UnfilteredRMLabel
        '
        Me.UnfilteredRMLabel.AutoSize = True
        Me.UnfilteredRMLabel.BackColor = System.Drawing.Color.Transparent
        Me.UnfilteredRMLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnfilteredRMLabel.Location = New System.Drawing.Point(5, 366)
        Me.UnfilteredRMLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.UnfilteredRMLabel.Name = "UnfilteredRMLabel"
        Me.UnfilteredRMLabel.Size = New System.Drawing.Size(98, 17)
        Me.UnfilteredRMLabel.TabIndex = 76
        Me.UnfilteredRMLabel.Text = "Unfiltered RM"
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Location = New System.Drawing.Point(284, 366)
        Me.CheckBox69.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox69.TabIndex = 75
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'BattFuelgaugeInfoGroupBox
        '
        Me.BattFuelgaugeInfoGroupBox.Controls.Add(Me.DevInfoLabel1)
        Me.BattFuelgaugeInfoGroupBox.Controls.Add(Me.DeviceValue)
        Me.BattFuelgaugeInfoGroupBox.Controls.Add(Me.RevValue)
        Me.BattFuelgaugeInfoGroupBox.Controls.Add(Me.DevInfoLabel2)
        Me.BattFuelgaugeInfoGroupBox.Controls.Add(Me.DevInfoLabel3)
        Me.BattFuelgaugeInfoGroupBox.Controls.Add(Me.VerValue)
        Me.BattFuelgaugeInfoGroupBox.Controls.Add(Me.BuildValue)
        Me.BattFuelgaugeInfoGroupBox.Controls.Add(Me.DevInfoLabel4)
        Me.BattFuelgaugeInfoGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BattFuelgaugeInfoGroupBox.Location = New System.Drawing.Point(823, 209)
        Me.BattFuelgaugeInfoGroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.BattFuelgaugeInfoGroupBox.Name = "BattFuelgaugeInfoGroupBox"
        Me.BattFuelgaugeInfoGroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.BattFuelgaugeInfoGroupBox.Size = New System.Drawing.Size(167, 99)
        Me.BattFuelgaugeInfoGroupBox.TabIndex = 259
        Me.BattFuelgaugeInfoGroupBox.TabStop = False
        Me.BattFuelgaugeInfoGroupBox.Text = "Fuelgauge Info"
        '
        'DevInfoLabel1
        '
        Me.DevInfoLabel1.AutoSize = True
        Me.DevInfoLabel1.BackColor = System.Drawing.Color.Transparent
        Me.DevInfoLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DevInfoLabel1.Location = New System.Drawing.Point(8, 18)
        Me.DevInfoLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DevInfoLabel1.Name = "DevInfoLabel1"
        Me.DevInfoLabel1.Size = New System.Drawing.Size(55, 17)
        Me.DevInfoLabel1.TabIndex = 0
        Me.DevInfoLabel1.Text = "Device:"
        '
        'DeviceValue
        '
        Me.DeviceValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DeviceValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceValue.Location = New System.Drawing.Point(80, 18)
        Me.DeviceValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DeviceValue.Name = "DeviceValue"
        Me.DeviceValue.Size = New System.Drawing.Size(70, 16)
        Me.DeviceValue.TabIndex = 1
        Me.DeviceValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RevValue
        '
        Me.RevValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RevValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevValue.Location = New System.Drawing.Point(80, 58)
        Me.RevValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RevValue.Name = "RevValue"
        Me.RevValue.Size = New System.Drawing.Size(70, 16)
        Me.RevValue.TabIndex = 5
        Me.RevValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DevInfoLabel2
        '
        Me.DevInfoLabel2.AutoSize = True
        Me.DevInfoLabel2.BackColor = System.Drawing.Color.Transparent
        Me.DevInfoLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DevInfoLabel2.Location = New System.Drawing.Point(8, 36)
        Me.DevInfoLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DevInfoLabel2.Name = "DevInfoLabel2"
        Me.DevInfoLabel2.Size = New System.Drawing.Size(62, 17)
        Me.DevInfoLabel2.TabIndex = 2
        Me.DevInfoLabel2.Text = "FW Ver.:"
        '
        'DevInfoLabel3
        '
        Me.DevInfoLabel3.AutoSize = True
        Me.DevInfoLabel3.BackColor = System.Drawing.Color.Transparent
        Me.DevInfoLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DevInfoLabel3.Location = New System.Drawing.Point(8, 58)
        Me.DevInfoLabel3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DevInfoLabel3.Name = "DevInfoLabel3"
        Me.DevInfoLabel3.Size = New System.Drawing.Size(40, 17)
        Me.DevInfoLabel3.TabIndex = 4
        Me.DevInfoLabel3.Text = "Rev.:"
        '
        'VerValue
        '
        Me.VerValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VerValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerValue.Location = New System.Drawing.Point(80, 36)
        Me.VerValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.VerValue.Name = "VerValue"
        Me.VerValue.Size = New System.Drawing.Size(70, 16)
        Me.VerValue.TabIndex = 3
        Me.VerValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BuildValue
        '
        Me.BuildValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BuildValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuildValue.Location = New System.Drawing.Point(80, 76)
        Me.BuildValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BuildValue.Name = "BuildValue"
        Me.BuildValue.Size = New System.Drawing.Size(70, 16)
        Me.BuildValue.TabIndex = 7
        Me.BuildValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DevInfoLabel4
        '
        Me.DevInfoLabel4.AutoSize = True
        Me.DevInfoLabel4.BackColor = System.Drawing.Color.Transparent
        Me.DevInfoLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DevInfoLabel4.Location = New System.Drawing.Point(8, 76)
        Me.DevInfoLabel4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DevInfoLabel4.Name = "DevInfoLabel4"
        Me.DevInfoLabel4.Size = New System.Drawing.Size(47, 17)
        Me.DevInfoLabel4.TabIndex = 6
        Me.DevInfoLabel4.Text = "Build:"
        '
        'LiIonStaticDataBox
        '
        Me.LiIonStaticDataBox.Controls.Add(Me.DeviceChemistryValue)
        Me.LiIonStaticDataBox.Controls.Add(Me.DeviceChemistryLabel)
        Me.LiIonStaticDataBox.Controls.Add(Me.DeviceNameValue)
        Me.LiIonStaticDataBox.Controls.Add(Me.DeviceNameLabel)
        Me.LiIonStaticDataBox.Controls.Add(Me.ManufacturerNameValue)
        Me.LiIonStaticDataBox.Controls.Add(Me.ManufacturerNameLabel)
        Me.LiIonStaticDataBox.Controls.Add(Me.SerialNumberValue)
        Me.LiIonStaticDataBox.Controls.Add(Me.Label134)
        Me.LiIonStaticDataBox.Controls.Add(Me.SerialNumberLabel)
        Me.LiIonStaticDataBox.Controls.Add(Me.Label136)
        Me.LiIonStaticDataBox.Controls.Add(Me.ManufacturerDateValue)
        Me.LiIonStaticDataBox.Controls.Add(Me.ManufacturerDateLabel)
        Me.LiIonStaticDataBox.Controls.Add(Me.Label64)
        Me.LiIonStaticDataBox.Controls.Add(Me.Label122)
        Me.LiIonStaticDataBox.Controls.Add(Me.SpecificationInfoValue)
        Me.LiIonStaticDataBox.Controls.Add(Me.SpecificationInfoLabel)
        Me.LiIonStaticDataBox.Controls.Add(Me.Label119)
        Me.LiIonStaticDataBox.Controls.Add(Me.DesignVoltageValue)
        Me.LiIonStaticDataBox.Controls.Add(Me.DesignVoltageLabel)
        Me.LiIonStaticDataBox.Controls.Add(Me.Label116)
        Me.LiIonStaticDataBox.Controls.Add(Me.Label113)
        Me.LiIonStaticDataBox.Controls.Add(Me.DesignCapacityValue)
        Me.LiIonStaticDataBox.Controls.Add(Me.Label115)
        Me.LiIonStaticDataBox.Controls.Add(Me.DesignCapacityLabel)
        Me.LiIonStaticDataBox.Controls.Add(Me.Label114)
        Me.LiIonStaticDataBox.Location = New System.Drawing.Point(8, 551)
        Me.LiIonStaticDataBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LiIonStaticDataBox.Name = "LiIonStaticDataBox"
        Me.LiIonStaticDataBox.Padding = New System.Windows.Forms.Padding(4)
        Me.LiIonStaticDataBox.Size = New System.Drawing.Size(645, 197)
        Me.LiIonStaticDataBox.TabIndex = 260
        Me.LiIonStaticDataBox.TabStop = False
        Me.LiIonStaticDataBox.Text = "Static Battery Data"
        '
        'DeviceChemistryValue
        '
        Me.DeviceChemistryValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DeviceChemistryValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceChemistryValue.Location = New System.Drawing.Point(447, 168)
        Me.DeviceChemistryValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DeviceChemistryValue.Name = "DeviceChemistryValue"
        Me.DeviceChemistryValue.Size = New System.Drawing.Size(180, 16)
        Me.DeviceChemistryValue.TabIndex = 200
        Me.DeviceChemistryValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DeviceChemistryLabel
        '
        Me.DeviceChemistryLabel.AutoSize = True
        Me.DeviceChemistryLabel.BackColor = System.Drawing.Color.Transparent
        Me.DeviceChemistryLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceChemistryLabel.Location = New System.Drawing.Point(311, 168)
        Me.DeviceChemistryLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DeviceChemistryLabel.Name = "DeviceChemistryLabel"
        Me.DeviceChemistryLabel.Size = New System.Drawing.Size(120, 17)
        Me.DeviceChemistryLabel.TabIndex = 199
        Me.DeviceChemistryLabel.Text = "Device Chemistry"
        '
        'DeviceNameValue
        '
        Me.DeviceNameValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DeviceNameValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceNameValue.Location = New System.Drawing.Point(447, 141)
        Me.DeviceNameValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DeviceNameValue.Name = "DeviceNameValue"
        Me.DeviceNameValue.Size = New System.Drawing.Size(180, 16)
        Me.DeviceNameValue.TabIndex = 198
        Me.DeviceNameValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DeviceNameLabel
        '
        Me.DeviceNameLabel.AutoSize = True
        Me.DeviceNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.DeviceNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceNameLabel.Location = New System.Drawing.Point(311, 141)
        Me.DeviceNameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DeviceNameLabel.Name = "DeviceNameLabel"
        Me.DeviceNameLabel.Size = New System.Drawing.Size(84, 17)
        Me.DeviceNameLabel.TabIndex = 197
        Me.DeviceNameLabel.Text = "Device Name"
        '
        'ManufacturerNameValue
        '
        Me.ManufacturerNameValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ManufacturerNameValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManufacturerNameValue.Location = New System.Drawing.Point(447, 87)
        Me.ManufacturerNameValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ManufacturerNameValue.Name = "ManufacturerNameValue"
        Me.ManufacturerNameValue.Size = New System.Drawing.Size(180, 16)
        Me.ManufacturerNameValue.TabIndex = 194
        Me.ManufacturerNameValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ManufacturerNameLabel
        '
        Me.ManufacturerNameLabel.AutoSize = True
        Me.ManufacturerNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.ManufacturerNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManufacturerNameLabel.Location = New System.Drawing.Point(311, 87)
        Me.ManufacturerNameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ManufacturerNameLabel.Name = "ManufacturerNameLabel"
        Me.ManufacturerNameLabel.Size = New System.Drawing.Size(128, 17)
        Me.ManufacturerNameLabel.TabIndex = 193
        Me.ManufacturerNameLabel.Text = "Manufacturer Name"
        '
        'SerialNumberValue
        '
        Me.SerialNumberValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SerialNumberValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialNumberValue.Location = New System.Drawing.Point(447, 60)
        Me.SerialNumberValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SerialNumberValue.Name = "SerialNumberValue"
        Me.SerialNumberValue.Size = New System.Drawing.Size(53, 16)
        Me.SerialNumberValue.TabIndex = 192
        Me.SerialNumberValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(311, 33)
        Me.Label134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(33, 17)
        Me.Label134.TabIndex = 189
        Me.Label134.Text = "Name"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SerialNumberLabel
        '
        Me.SerialNumberLabel.AutoSize = True
        Me.SerialNumberLabel.BackColor = System.Drawing.Color.Transparent
        Me.SerialNumberLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialNumberLabel.Location = New System.Drawing.Point(311, 60)
        Me.SerialNumberLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SerialNumberLabel.Name = "SerialNumberLabel"
        Me.SerialNumberLabel.Size = New System.Drawing.Size(98, 17)
        Me.SerialNumberLabel.TabIndex = 191
        Me.SerialNumberLabel.Text = "Serial Number"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(447, 33)
        Me.Label136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(40, 17)
        Me.Label136.TabIndex = 190
        Me.Label136.Text = "Value"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ManufacturerDateValue
        '
        Me.ManufacturerDateValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ManufacturerDateValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManufacturerDateValue.Location = New System.Drawing.Point(447, 114)
        Me.ManufacturerDateValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ManufacturerDateValue.Name = "ManufacturerDateValue"
        Me.ManufacturerDateValue.Size = New System.Drawing.Size(90, 16)
        Me.ManufacturerDateValue.TabIndex = 196
        Me.ManufacturerDateValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ManufacturerDateLabel
        '
        Me.ManufacturerDateLabel.AutoSize = True
        Me.ManufacturerDateLabel.BackColor = System.Drawing.Color.Transparent
        Me.ManufacturerDateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManufacturerDateLabel.Location = New System.Drawing.Point(311, 114)
        Me.ManufacturerDateLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ManufacturerDateLabel.Name = "ManufacturerDateLabel"
        Me.ManufacturerDateLabel.Size = New System.Drawing.Size(128, 17)
        Me.ManufacturerDateLabel.TabIndex = 195
        Me.ManufacturerDateLabel.Text = "Manufacturer Date"
    End Sub

End Class
