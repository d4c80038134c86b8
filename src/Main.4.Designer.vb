Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.FlagsLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagsLabel1.Location = New System.Drawing.Point(648, 447)
        Me.FlagsLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FlagsLabel1.Name = "FlagsLabel1"
        Me.FlagsLabel1.Size = New System.Drawing.Size(32, 17)
        Me.FlagsLabel1.TabIndex = 178
        Me.FlagsLabel1.Text = "Hex"
        '
        'FlagsValue
        '
        Me.FlagsValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FlagsValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagsValue.Location = New System.Drawing.Point(591, 447)
        Me.FlagsValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FlagsValue.Name = "FlagsValue"
        Me.FlagsValue.Size = New System.Drawing.Size(53, 16)
        Me.FlagsValue.TabIndex = 177
        Me.FlagsValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.FlagsValue, " ")
        '
        'FlagsLabel
        '
        Me.FlagsLabel.AutoSize = True
        Me.FlagsLabel.BackColor = System.Drawing.Color.Transparent
        Me.FlagsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagsLabel.Location = New System.Drawing.Point(421, 447)
        Me.FlagsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FlagsLabel.Name = "FlagsLabel"
        Me.FlagsLabel.Size = New System.Drawing.Size(42, 17)
        Me.FlagsLabel.TabIndex = 176
        Me.FlagsLabel.Text = "Flags"
        '
        'CheckBox89
        '
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Location = New System.Drawing.Point(700, 447)
        Me.CheckBox89.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox89.TabIndex = 175
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'CheckBox188
        '
        Me.CheckBox188.AutoSize = True
        Me.CheckBox188.Location = New System.Drawing.Point(745, 420)
        Me.CheckBox188.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox188.Name = "CheckBox188"
        Me.CheckBox188.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox188.TabIndex = 174
        Me.CheckBox188.UseVisualStyleBackColor = True
        '
        'ProtectorStateLabel1
        '
        Me.ProtectorStateLabel1.AutoSize = True
        Me.ProtectorStateLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ProtectorStateLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectorStateLabel1.Location = New System.Drawing.Point(648, 420)
        Me.ProtectorStateLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ProtectorStateLabel1.Name = "ProtectorStateLabel1"
        Me.ProtectorStateLabel1.Size = New System.Drawing.Size(32, 17)
        Me.ProtectorStateLabel1.TabIndex = 173
        Me.ProtectorStateLabel1.Text = "Hex"
        '
        'ProtectorStateValue
        '
        Me.ProtectorStateValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ProtectorStateValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectorStateValue.Location = New System.Drawing.Point(591, 420)
        Me.ProtectorStateValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ProtectorStateValue.Name = "ProtectorStateValue"
        Me.ProtectorStateValue.Size = New System.Drawing.Size(53, 16)
        Me.ProtectorStateValue.TabIndex = 172
        Me.ProtectorStateValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.ProtectorStateValue, " ")
        '
        'ProtectorStateLabel
        '
        Me.ProtectorStateLabel.AutoSize = True
        Me.ProtectorStateLabel.BackColor = System.Drawing.Color.Transparent
        Me.ProtectorStateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectorStateLabel.Location = New System.Drawing.Point(421, 420)
        Me.ProtectorStateLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ProtectorStateLabel.Name = "ProtectorStateLabel"
        Me.ProtectorStateLabel.Size = New System.Drawing.Size(103, 17)
        Me.ProtectorStateLabel.TabIndex = 171
        Me.ProtectorStateLabel.Text = "Protector State"
        '
        'CheckBox88
        '
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Location = New System.Drawing.Point(700, 420)
        Me.CheckBox88.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox88.TabIndex = 170
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'CheckBox187
        '
        Me.CheckBox187.AutoSize = True
        Me.CheckBox187.Location = New System.Drawing.Point(745, 391)
        Me.CheckBox187.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox187.Name = "CheckBox187"
        Me.CheckBox187.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox187.TabIndex = 169
        Me.CheckBox187.UseVisualStyleBackColor = True
        '
        'FETTestLabel1
        '
        Me.FETTestLabel1.AutoSize = True
        Me.FETTestLabel1.BackColor = System.Drawing.Color.Transparent
        Me.FETTestLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FETTestLabel1.Location = New System.Drawing.Point(648, 391)
        Me.FETTestLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FETTestLabel1.Name = "FETTestLabel1"
        Me.FETTestLabel1.Size = New System.Drawing.Size(32, 17)
        Me.FETTestLabel1.TabIndex = 168
        Me.FETTestLabel1.Text = "Hex"
        '
        'FETTestValue
        '
        Me.FETTestValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FETTestValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FETTestValue.Location = New System.Drawing.Point(591, 391)
        Me.FETTestValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FETTestValue.Name = "FETTestValue"
        Me.FETTestValue.Size = New System.Drawing.Size(53, 16)
        Me.FETTestValue.TabIndex = 167
        Me.FETTestValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.FETTestValue, " ")
        '
        'FETTestLabel
        '
        Me.FETTestLabel.AutoSize = True
        Me.FETTestLabel.BackColor = System.Drawing.Color.Transparent
        Me.FETTestLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FETTestLabel.Location = New System.Drawing.Point(421, 391)
        Me.FETTestLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FETTestLabel.Name = "FETTestLabel"
        Me.FETTestLabel.Size = New System.Drawing.Size(66, 17)
        Me.FETTestLabel.TabIndex = 166
        Me.FETTestLabel.Text = "FET Test"
        '
        'CheckBox87
        '
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.Location = New System.Drawing.Point(700, 391)
        Me.CheckBox87.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox87.TabIndex = 165
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckBox186
        '
        Me.CheckBox186.AutoSize = True
        Me.CheckBox186.Location = New System.Drawing.Point(745, 366)
        Me.CheckBox186.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox186.Name = "CheckBox186"
        Me.CheckBox186.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox186.TabIndex = 164
        Me.CheckBox186.UseVisualStyleBackColor = True
        '
        'InternalStatusLabel1
        '
        Me.InternalStatusLabel1.AutoSize = True
        Me.InternalStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.InternalStatusLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InternalStatusLabel1.Location = New System.Drawing.Point(648, 366)
        Me.InternalStatusLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.InternalStatusLabel1.Name = "InternalStatusLabel1"
        Me.InternalStatusLabel1.Size = New System.Drawing.Size(32, 17)
        Me.InternalStatusLabel1.TabIndex = 163
        Me.InternalStatusLabel1.Text = "Hex"
        '
        'InternalStatusValue
        '
        Me.InternalStatusValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InternalStatusValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InternalStatusValue.Location = New System.Drawing.Point(591, 366)
        Me.InternalStatusValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.InternalStatusValue.Name = "InternalStatusValue"
        Me.InternalStatusValue.Size = New System.Drawing.Size(53, 16)
        Me.InternalStatusValue.TabIndex = 162
        Me.InternalStatusValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.InternalStatusValue, " ")
        '
        'InternalStatusLabel
        '
        Me.InternalStatusLabel.AutoSize = True
        Me.InternalStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.InternalStatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InternalStatusLabel.Location = New System.Drawing.Point(421, 366)
        Me.InternalStatusLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.InternalStatusLabel.Name = "InternalStatusLabel"
        Me.InternalStatusLabel.Size = New System.Drawing.Size(99, 17)
        Me.InternalStatusLabel.TabIndex = 161
        Me.InternalStatusLabel.Text = "Internal Status"
        '
        'CheckBox86
        '
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Location = New System.Drawing.Point(700, 366)
        Me.CheckBox86.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox86.TabIndex = 160
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'CheckBox185
        '
        Me.CheckBox185.AutoSize = True
        Me.CheckBox185.Location = New System.Drawing.Point(745, 338)
        Me.CheckBox185.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox185.Name = "CheckBox185"
        Me.CheckBox185.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox185.TabIndex = 159
        Me.CheckBox185.UseVisualStyleBackColor = True
        '
        'ProtectorStatusLabel1
        '
        Me.ProtectorStatusLabel1.AutoSize = True
        Me.ProtectorStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ProtectorStatusLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectorStatusLabel1.Location = New System.Drawing.Point(648, 338)
        Me.ProtectorStatusLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ProtectorStatusLabel1.Name = "ProtectorStatusLabel1"
        Me.ProtectorStatusLabel1.Size = New System.Drawing.Size(32, 17)
        Me.ProtectorStatusLabel1.TabIndex = 158
        Me.ProtectorStatusLabel1.Text = "Hex"
        '
        'ProtectorStatusValue
        '
        Me.ProtectorStatusValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ProtectorStatusValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectorStatusValue.Location = New System.Drawing.Point(591, 338)
        Me.ProtectorStatusValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ProtectorStatusValue.Name = "ProtectorStatusValue"
        Me.ProtectorStatusValue.Size = New System.Drawing.Size(53, 16)
        Me.ProtectorStatusValue.TabIndex = 157
        Me.ProtectorStatusValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.ProtectorStatusValue, " ")
        '
        'ProtectorStatusLabel
        '
        Me.ProtectorStatusLabel.AutoSize = True
        Me.ProtectorStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.ProtectorStatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectorStatusLabel.Location = New System.Drawing.Point(421, 338)
        Me.ProtectorStatusLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ProtectorStatusLabel.Name = "ProtectorStatusLabel"
        Me.ProtectorStatusLabel.Size = New System.Drawing.Size(110, 17)
        Me.ProtectorStatusLabel.TabIndex = 156
        Me.ProtectorStatusLabel.Text = "Protector Status"
        '
        'CheckBox85
        '
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Location = New System.Drawing.Point(700, 338)
        Me.CheckBox85.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox85.TabIndex = 155
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'CheckBox184
        '
        Me.CheckBox184.AutoSize = True
        Me.CheckBox184.Location = New System.Drawing.Point(745, 310)
        Me.CheckBox184.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox184.Name = "CheckBox184"
        Me.CheckBox184.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox184.TabIndex = 154
        Me.CheckBox184.UseVisualStyleBackColor = True
        '
        'FastQmaxLabel1
        '
        Me.FastQmaxLabel1.AutoSize = True
        Me.FastQmaxLabel1.BackColor = System.Drawing.Color.Transparent
        Me.FastQmaxLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FastQmaxLabel1.Location = New System.Drawing.Point(648, 310)
        Me.FastQmaxLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FastQmaxLabel1.Name = "FastQmaxLabel1"
        Me.FastQmaxLabel1.Size = New System.Drawing.Size(36, 17)
        Me.FastQmaxLabel1.TabIndex = 153
        Me.FastQmaxLabel1.Text = "mAh"
        '
        'FastQmaxValue
        '
        Me.FastQmaxValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FastQmaxValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FastQmaxValue.Location = New System.Drawing.Point(591, 310)
        Me.FastQmaxValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FastQmaxValue.Name = "FastQmaxValue"
        Me.FastQmaxValue.Size = New System.Drawing.Size(53, 16)
        Me.FastQmaxValue.TabIndex = 152
        Me.FastQmaxValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FastQmaxLabel
        '
        Me.FastQmaxLabel.AutoSize = True
        Me.FastQmaxLabel.BackColor = System.Drawing.Color.Transparent
        Me.FastQmaxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FastQmaxLabel.Location = New System.Drawing.Point(421, 310)
        Me.FastQmaxLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FastQmaxLabel.Name = "FastQmaxLabel"
        Me.FastQmaxLabel.Size = New System.Drawing.Size(75, 17)
        Me.FastQmaxLabel.TabIndex = 151
        Me.FastQmaxLabel.Text = "Fast Qmax"
        '
        'CheckBox84
        '
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.Location = New System.Drawing.Point(700, 310)
        Me.CheckBox84.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox84.TabIndex = 150
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'CheckBox183
        '
        Me.CheckBox183.AutoSize = True
        Me.CheckBox183.Location = New System.Drawing.Point(745, 283)
        Me.CheckBox183.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox183.Name = "CheckBox183"
        Me.CheckBox183.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox183.TabIndex = 149
        Me.CheckBox183.UseVisualStyleBackColor = True
        '
        'QstartLabel1
        '
        Me.QstartLabel1.AutoSize = True
        Me.QstartLabel1.BackColor = System.Drawing.Color.Transparent
        Me.QstartLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QstartLabel1.Location = New System.Drawing.Point(648, 283)
        Me.QstartLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QstartLabel1.Name = "QstartLabel1"
        Me.QstartLabel1.Size = New System.Drawing.Size(36, 17)
        Me.QstartLabel1.TabIndex = 148
        Me.QstartLabel1.Text = "mAh"
        '
        'QstartValue
        '
        Me.QstartValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.QstartValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QstartValue.Location = New System.Drawing.Point(591, 283)
        Me.QstartValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QstartValue.Name = "QstartValue"
        Me.QstartValue.Size = New System.Drawing.Size(53, 16)
        Me.QstartValue.TabIndex = 147
        Me.QstartValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QstartLabel
        '
        Me.QstartLabel.AutoSize = True
        Me.QstartLabel.BackColor = System.Drawing.Color.Transparent
        Me.QstartLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QstartLabel.Location = New System.Drawing.Point(421, 283)
        Me.QstartLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QstartLabel.Name = "QstartLabel"
        Me.QstartLabel.Size = New System.Drawing.Size(47, 17)
        Me.QstartLabel.TabIndex = 146
        Me.QstartLabel.Text = "Qstart"
        '
        'CheckBox83
        '
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Location = New System.Drawing.Point(700, 283)
        Me.CheckBox83.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox83.TabIndex = 145
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'CheckBox182
        '
        Me.CheckBox182.AutoSize = True
        Me.CheckBox182.Location = New System.Drawing.Point(745, 254)
        Me.CheckBox182.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox182.Name = "CheckBox182"
        Me.CheckBox182.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox182.TabIndex = 144
        Me.CheckBox182.UseVisualStyleBackColor = True
        '
        'ControlLabel
        '
        Me.ControlLabel.AutoSize = True
        Me.ControlLabel.BackColor = System.Drawing.Color.Transparent
        Me.ControlLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlLabel.Location = New System.Drawing.Point(5, 6)
        Me.ControlLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ControlLabel.Name = "ControlLabel"
        Me.ControlLabel.Size = New System.Drawing.Size(53, 17)
        Me.ControlLabel.TabIndex = 11
        Me.ControlLabel.Text = "Control"
        '
        'DODatEOCLabel1
        '
        Me.DODatEOCLabel1.AutoSize = True
        Me.DODatEOCLabel1.BackColor = System.Drawing.Color.Transparent
        Me.DODatEOCLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DODatEOCLabel1.Location = New System.Drawing.Point(648, 254)
        Me.DODatEOCLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DODatEOCLabel1.Name = "DODatEOCLabel1"
        Me.DODatEOCLabel1.Size = New System.Drawing.Size(37, 17)
        Me.DODatEOCLabel1.TabIndex = 143
        Me.DODatEOCLabel1.Text = "Num"
        '
        'DODatEOCValue
        '
        Me.DODatEOCValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DODatEOCValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DODatEOCValue.Location = New System.Drawing.Point(591, 254)
        Me.DODatEOCValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DODatEOCValue.Name = "DODatEOCValue"
        Me.DODatEOCValue.Size = New System.Drawing.Size(53, 16)
        Me.DODatEOCValue.TabIndex = 142
        Me.DODatEOCValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DODatEOCLabel
        '
        Me.DODatEOCLabel.AutoSize = True
        Me.DODatEOCLabel.BackColor = System.Drawing.Color.Transparent
        Me.DODatEOCLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DODatEOCLabel.Location = New System.Drawing.Point(421, 254)
        Me.DODatEOCLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DODatEOCLabel.Name = "DODatEOCLabel"
        Me.DODatEOCLabel.Size = New System.Drawing.Size(88, 17)
        Me.DODatEOCLabel.TabIndex = 141
        Me.DODatEOCLabel.Text = "DOD at EOC"
        '
        'CheckBox82
        '
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Location = New System.Drawing.Point(700, 254)
        Me.CheckBox82.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox82.TabIndex = 140
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Location = New System.Drawing.Point(284, 6)
        Me.CheckBox56.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox56.TabIndex = 0
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'CheckBox181
        '
        Me.CheckBox181.AutoSize = True
        Me.CheckBox181.Location = New System.Drawing.Point(745, 226)
        Me.CheckBox181.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox181.Name = "CheckBox181"
        Me.CheckBox181.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox181.TabIndex = 139
        Me.CheckBox181.UseVisualStyleBackColor = True
        '
        'ControlValue
        '
        Me.ControlValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ControlValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlValue.Location = New System.Drawing.Point(175, 6)
        Me.ControlValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ControlValue.Name = "ControlValue"
        Me.ControlValue.Size = New System.Drawing.Size(53, 16)
        Me.ControlValue.TabIndex = 12
        Me.ControlValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.ControlValue, " ")
        '
        'SelfDischargeCurrentLabel1
        '
        Me.SelfDischargeCurrentLabel1.AutoSize = True
        Me.SelfDischargeCurrentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SelfDischargeCurrentLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelfDischargeCurrentLabel1.Location = New System.Drawing.Point(648, 226)
        Me.SelfDischargeCurrentLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SelfDischargeCurrentLabel1.Name = "SelfDischargeCurrentLabel1"
        Me.SelfDischargeCurrentLabel1.Size = New System.Drawing.Size(28, 17)
        Me.SelfDischargeCurrentLabel1.TabIndex = 138
        Me.SelfDischargeCurrentLabel1.Text = "mA"
        '
        'ControlLabel1
        '
        Me.ControlLabel1.AutoSize = True
        Me.ControlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ControlLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlLabel1.Location = New System.Drawing.Point(232, 6)
        Me.ControlLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ControlLabel1.Name = "ControlLabel1"
        Me.ControlLabel1.Size = New System.Drawing.Size(32, 17)
        Me.ControlLabel1.TabIndex = 13
        Me.ControlLabel1.Text = "Hex"
        '
        'SelfDischargeCurrentValue
        '
        Me.SelfDischargeCurrentValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SelfDischargeCurrentValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelfDischargeCurrentValue.Location = New System.Drawing.Point(591, 226)
        Me.SelfDischargeCurrentValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SelfDischargeCurrentValue.Name = "SelfDischargeCurrentValue"
        Me.SelfDischargeCurrentValue.Size = New System.Drawing.Size(53, 16)
        Me.SelfDischargeCurrentValue.TabIndex = 137
        Me.SelfDischargeCurrentValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox156
        '
        Me.CheckBox156.AutoSize = True
        Me.CheckBox156.Location = New System.Drawing.Point(329, 6)
        Me.CheckBox156.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox156.Name = "CheckBox156"
        Me.CheckBox156.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox156.TabIndex = 14
        Me.CheckBox156.UseVisualStyleBackColor = True
        '
        'SelfDischargeCurrentLabel
        '
        Me.SelfDischargeCurrentLabel.AutoSize = True
        Me.SelfDischargeCurrentLabel.BackColor = System.Drawing.Color.Transparent
        Me.SelfDischargeCurrentLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelfDischargeCurrentLabel.Location = New System.Drawing.Point(421, 226)
        Me.SelfDischargeCurrentLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SelfDischargeCurrentLabel.Name = "SelfDischargeCurrentLabel"
        Me.SelfDischargeCurrentLabel.Size = New System.Drawing.Size(151, 17)
        Me.SelfDischargeCurrentLabel.TabIndex = 136
        Me.SelfDischargeCurrentLabel.Text = "Self Discharge Current"
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Location = New System.Drawing.Point(284, 33)
        Me.CheckBox57.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox57.TabIndex = 15
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Location = New System.Drawing.Point(700, 226)
        Me.CheckBox81.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox81.TabIndex = 135
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'UnfilteredSOCLabel
        '
        Me.UnfilteredSOCLabel.AutoSize = True
        Me.UnfilteredSOCLabel.BackColor = System.Drawing.Color.Transparent
        Me.UnfilteredSOCLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnfilteredSOCLabel.Location = New System.Drawing.Point(5, 33)
        Me.UnfilteredSOCLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.UnfilteredSOCLabel.Name = "UnfilteredSOCLabel"
        Me.UnfilteredSOCLabel.Size = New System.Drawing.Size(102, 17)
        Me.UnfilteredSOCLabel.TabIndex = 16
        Me.UnfilteredSOCLabel.Text = "Unfiltered SOC"
        '
        'CheckBox180
        '
        Me.CheckBox180.AutoSize = True
        Me.CheckBox180.Location = New System.Drawing.Point(745, 199)
        Me.CheckBox180.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox180.Name = "CheckBox180"
        Me.CheckBox180.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox180.TabIndex = 134
        Me.CheckBox180.UseVisualStyleBackColor = True
        '
        'UnfilteredSOCValue
        '
        Me.UnfilteredSOCValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UnfilteredSOCValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnfilteredSOCValue.Location = New System.Drawing.Point(175, 33)
        Me.UnfilteredSOCValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.UnfilteredSOCValue.Name = "UnfilteredSOCValue"
        Me.UnfilteredSOCValue.Size = New System.Drawing.Size(53, 16)
        Me.UnfilteredSOCValue.TabIndex = 17
        Me.UnfilteredSOCValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DOD0Label1
        '
        Me.DOD0Label1.AutoSize = True
        Me.DOD0Label1.BackColor = System.Drawing.Color.Transparent
        Me.DOD0Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOD0Label1.Location = New System.Drawing.Point(648, 199)
        Me.DOD0Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DOD0Label1.Name = "DOD0Label1"
        Me.DOD0Label1.Size = New System.Drawing.Size(13, 17)
        Me.DOD0Label1.TabIndex = 133
        Me.DOD0Label1.Text = "-"
        '
        'UnfilteredSOCLabel1
        '
        Me.UnfilteredSOCLabel1.AutoSize = True
        Me.UnfilteredSOCLabel1.BackColor = System.Drawing.Color.Transparent
        Me.UnfilteredSOCLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnfilteredSOCLabel1.Location = New System.Drawing.Point(232, 33)
        Me.UnfilteredSOCLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.UnfilteredSOCLabel1.Name = "UnfilteredSOCLabel1"
        Me.UnfilteredSOCLabel1.Size = New System.Drawing.Size(20, 17)
        Me.UnfilteredSOCLabel1.TabIndex = 18
        Me.UnfilteredSOCLabel1.Text = "%"
        '
        'DOD0Value
        '
        Me.DOD0Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DOD0Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOD0Value.Location = New System.Drawing.Point(591, 199)
        Me.DOD0Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DOD0Value.Name = "DOD0Value"
        Me.DOD0Value.Size = New System.Drawing.Size(53, 16)
        Me.DOD0Value.TabIndex = 132
        Me.DOD0Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox157
        '
        Me.CheckBox157.AutoSize = True
        Me.CheckBox157.Location = New System.Drawing.Point(329, 33)
        Me.CheckBox157.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox157.Name = "CheckBox157"
        Me.CheckBox157.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox157.TabIndex = 19
        Me.CheckBox157.UseVisualStyleBackColor = True
        '
        'DOD0Label
        '
        Me.DOD0Label.AutoSize = True
        Me.DOD0Label.BackColor = System.Drawing.Color.Transparent
        Me.DOD0Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOD0Label.Location = New System.Drawing.Point(421, 199)
        Me.DOD0Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DOD0Label.Name = "DOD0Label"
        Me.DOD0Label.Size = New System.Drawing.Size(51, 17)
        Me.DOD0Label.TabIndex = 131
        Me.DOD0Label.Text = "DOD 0"
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(284, 62)
        Me.CheckBox58.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox58.TabIndex = 20
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'CheckBox80
        '
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Location = New System.Drawing.Point(700, 199)
        Me.CheckBox80.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox80.TabIndex = 130
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'Temperature1Label
        '
        Me.Temperature1Label.AutoSize = True
        Me.Temperature1Label.BackColor = System.Drawing.Color.Transparent
        Me.Temperature1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature1Label.Location = New System.Drawing.Point(5, 62)
        Me.Temperature1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Temperature1Label.Name = "Temperature1Label"
        Me.Temperature1Label.Size = New System.Drawing.Size(90, 17)
        Me.Temperature1Label.TabIndex = 21
        Me.Temperature1Label.Text = "Temperature"
        '
        'CheckBox179
        '
        Me.CheckBox179.AutoSize = True
        Me.CheckBox179.Location = New System.Drawing.Point(745, 172)
        Me.CheckBox179.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox179.Name = "CheckBox179"
        Me.CheckBox179.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox179.TabIndex = 129
        Me.CheckBox179.UseVisualStyleBackColor = True
        '
        'Temperature1Value
        '
        Me.Temperature1Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Temperature1Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature1Value.Location = New System.Drawing.Point(175, 62)
        Me.Temperature1Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Temperature1Value.Name = "Temperature1Value"
        Me.Temperature1Value.Size = New System.Drawing.Size(53, 16)
        Me.Temperature1Value.TabIndex = 22
        Me.Temperature1Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PassedChargeLabel1
        '
        Me.PassedChargeLabel1.AutoSize = True
        Me.PassedChargeLabel1.BackColor = System.Drawing.Color.Transparent
        Me.PassedChargeLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PassedChargeLabel1.Location = New System.Drawing.Point(648, 172)
        Me.PassedChargeLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PassedChargeLabel1.Name = "PassedChargeLabel1"
        Me.PassedChargeLabel1.Size = New System.Drawing.Size(36, 17)
        Me.PassedChargeLabel1.TabIndex = 128
        Me.PassedChargeLabel1.Text = "mAh"
        '
        'Temperature1Label1
        '
        Me.Temperature1Label1.AutoSize = True
        Me.Temperature1Label1.BackColor = System.Drawing.Color.Transparent
        Me.Temperature1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature1Label1.Location = New System.Drawing.Point(232, 62)
        Me.Temperature1Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Temperature1Label1.Name = "Temperature1Label1"
        Me.Temperature1Label1.Size = New System.Drawing.Size(23, 17)
        Me.Temperature1Label1.TabIndex = 23
        Me.Temperature1Label1.Text = "°C"
        '
        'PassedChargeValue
        '
        Me.PassedChargeValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PassedChargeValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PassedChargeValue.Location = New System.Drawing.Point(591, 172)
        Me.PassedChargeValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PassedChargeValue.Name = "PassedChargeValue"
        Me.PassedChargeValue.Size = New System.Drawing.Size(53, 16)
        Me.PassedChargeValue.TabIndex = 127
        Me.PassedChargeValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox158
        '
        Me.CheckBox158.AutoSize = True
        Me.CheckBox158.Location = New System.Drawing.Point(329, 62)
        Me.CheckBox158.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox158.Name = "CheckBox158"
        Me.CheckBox158.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox158.TabIndex = 24
        Me.CheckBox158.UseVisualStyleBackColor = True
        '
        'PassedChargeLabel
        '
        Me.PassedChargeLabel.AutoSize = True
        Me.PassedChargeLabel.BackColor = System.Drawing.Color.Transparent
        Me.PassedChargeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PassedChargeLabel.Location = New System.Drawing.Point(421, 172)
        Me.PassedChargeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PassedChargeLabel.Name = "PassedChargeLabel"
        Me.PassedChargeLabel.Size = New System.Drawing.Size(105, 17)
        Me.PassedChargeLabel.TabIndex = 126
        Me.PassedChargeLabel.Text = "Passed Charge"
        '
        'CheckBox59
        '
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Location = New System.Drawing.Point(284, 89)
        Me.CheckBox59.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox59.TabIndex = 25
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Location = New System.Drawing.Point(700, 172)
        Me.CheckBox79.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox79.TabIndex = 125
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'Voltage1Label
        '
        Me.Voltage1Label.AutoSize = True
        Me.Voltage1Label.BackColor = System.Drawing.Color.Transparent
        Me.Voltage1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Voltage1Label.Location = New System.Drawing.Point(5, 89)
        Me.Voltage1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Voltage1Label.Name = "Voltage1Label"
        Me.Voltage1Label.Size = New System.Drawing.Size(56, 17)
        Me.Voltage1Label.TabIndex = 26
        Me.Voltage1Label.Text = "Voltage"
        Me.ToolTip.SetToolTip(Me.Voltage1Label, "Switch between Battery Mode and Manufacturing Status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when Bq40z50 is se" & _
        "lected and 'Keep Scanning' is Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Ctrl. + mouse click here)")
        '
        'CheckBox178
        '
        Me.CheckBox178.AutoSize = True
        Me.CheckBox178.Location = New System.Drawing.Point(745, 144)
        Me.CheckBox178.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox178.Name = "CheckBox178"
        Me.CheckBox178.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox178.TabIndex = 124
        Me.CheckBox178.UseVisualStyleBackColor = True
        '
        'Voltage1Value
        '
        Me.Voltage1Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Voltage1Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Voltage1Value.Location = New System.Drawing.Point(175, 89)
        Me.Voltage1Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Voltage1Value.Name = "Voltage1Value"
        Me.Voltage1Value.Size = New System.Drawing.Size(53, 16)
        Me.Voltage1Value.TabIndex = 27
        Me.Voltage1Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChargingCurrent1Label1
        '
        Me.ChargingCurrent1Label1.AutoSize = True
        Me.ChargingCurrent1Label1.BackColor = System.Drawing.Color.Transparent
        Me.ChargingCurrent1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargingCurrent1Label1.Location = New System.Drawing.Point(648, 144)
        Me.ChargingCurrent1Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ChargingCurrent1Label1.Name = "ChargingCurrent1Label1"
        Me.ChargingCurrent1Label1.Size = New System.Drawing.Size(28, 17)
        Me.ChargingCurrent1Label1.TabIndex = 123
        Me.ChargingCurrent1Label1.Text = "mA"
        '
        'Voltage1Label1
        '
        Me.Voltage1Label1.AutoSize = True
        Me.Voltage1Label1.BackColor = System.Drawing.Color.Transparent
        Me.Voltage1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Voltage1Label1.Location = New System.Drawing.Point(232, 89)
        Me.Voltage1Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Voltage1Label1.Name = "Voltage1Label1"
        Me.Voltage1Label1.Size = New System.Drawing.Size(28, 17)
        Me.Voltage1Label1.TabIndex = 28
        Me.Voltage1Label1.Text = "mV"
        '
        'ChargingCurrent1Value
        '
        Me.ChargingCurrent1Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ChargingCurrent1Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargingCurrent1Value.Location = New System.Drawing.Point(591, 144)
        Me.ChargingCurrent1Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ChargingCurrent1Value.Name = "ChargingCurrent1Value"
        Me.ChargingCurrent1Value.Size = New System.Drawing.Size(53, 16)
        Me.ChargingCurrent1Value.TabIndex = 122
        Me.ChargingCurrent1Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.ChargingCurrent1Value, " ")
        '
        'CheckBox159
        '
        Me.CheckBox159.AutoSize = True
        Me.CheckBox159.Location = New System.Drawing.Point(329, 89)
        Me.CheckBox159.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox159.Name = "CheckBox159"
        Me.CheckBox159.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox159.TabIndex = 29
        Me.CheckBox159.UseVisualStyleBackColor = True
        '
        'ChargingCurrent1Label
        '
        Me.ChargingCurrent1Label.AutoSize = True
        Me.ChargingCurrent1Label.BackColor = System.Drawing.Color.Transparent
        Me.ChargingCurrent1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargingCurrent1Label.Location = New System.Drawing.Point(421, 144)
        Me.ChargingCurrent1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ChargingCurrent1Label.Name = "ChargingCurrent1Label"
        Me.ChargingCurrent1Label.Size = New System.Drawing.Size(116, 17)
        Me.ChargingCurrent1Label.TabIndex = 121
        Me.ChargingCurrent1Label.Text = "Charging Current"
        '
        'CheckBox60
        '
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Location = New System.Drawing.Point(284, 117)
        Me.CheckBox60.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox60.TabIndex = 30
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Location = New System.Drawing.Point(700, 144)
        Me.CheckBox78.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox78.TabIndex = 120
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'NomAvailableCapacityLabel
        '
        Me.NomAvailableCapacityLabel.AutoSize = True
        Me.NomAvailableCapacityLabel.BackColor = System.Drawing.Color.Transparent
        Me.NomAvailableCapacityLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomAvailableCapacityLabel.Location = New System.Drawing.Point(5, 117)
        Me.NomAvailableCapacityLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NomAvailableCapacityLabel.Name = "NomAvailableCapacityLabel"
        Me.NomAvailableCapacityLabel.Size = New System.Drawing.Size(156, 17)
        Me.NomAvailableCapacityLabel.TabIndex = 31
        Me.NomAvailableCapacityLabel.Text = "Nom Available Capacity"
        '
        'CheckBox177
        '
        Me.CheckBox177.AutoSize = True
        Me.CheckBox177.Location = New System.Drawing.Point(745, 117)
        Me.CheckBox177.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox177.Name = "CheckBox177"
        Me.CheckBox177.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox177.TabIndex = 119
        Me.CheckBox177.UseVisualStyleBackColor = True
        '
        'NomAvailableCapacityValue
        '
        Me.NomAvailableCapacityValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NomAvailableCapacityValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomAvailableCapacityValue.Location = New System.Drawing.Point(175, 117)
        Me.NomAvailableCapacityValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NomAvailableCapacityValue.Name = "NomAvailableCapacityValue"
        Me.NomAvailableCapacityValue.Size = New System.Drawing.Size(53, 16)
        Me.NomAvailableCapacityValue.TabIndex = 32
        Me.NomAvailableCapacityValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChargingVoltage1Label1
        '
        Me.ChargingVoltage1Label1.AutoSize = True
        Me.ChargingVoltage1Label1.BackColor = System.Drawing.Color.Transparent
        Me.ChargingVoltage1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargingVoltage1Label1.Location = New System.Drawing.Point(648, 117)
        Me.ChargingVoltage1Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ChargingVoltage1Label1.Name = "ChargingVoltage1Label1"
        Me.ChargingVoltage1Label1.Size = New System.Drawing.Size(28, 17)
        Me.ChargingVoltage1Label1.TabIndex = 118
        Me.ChargingVoltage1Label1.Text = "mV"
        '
        'NomAvailableCapacityLabel1
        '
        Me.NomAvailableCapacityLabel1.AutoSize = True
        Me.NomAvailableCapacityLabel1.BackColor = System.Drawing.Color.Transparent
        Me.NomAvailableCapacityLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomAvailableCapacityLabel1.Location = New System.Drawing.Point(232, 117)
        Me.NomAvailableCapacityLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NomAvailableCapacityLabel1.Name = "NomAvailableCapacityLabel1"
        Me.NomAvailableCapacityLabel1.Size = New System.Drawing.Size(36, 17)
        Me.NomAvailableCapacityLabel1.TabIndex = 33
        Me.NomAvailableCapacityLabel1.Text = "mAh"
        '
        'ChargingVoltage1Value
        '
        Me.ChargingVoltage1Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ChargingVoltage1Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargingVoltage1Value.Location = New System.Drawing.Point(591, 117)
        Me.ChargingVoltage1Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ChargingVoltage1Value.Name = "ChargingVoltage1Value"
        Me.ChargingVoltage1Value.Size = New System.Drawing.Size(53, 16)
        Me.ChargingVoltage1Value.TabIndex = 117
        Me.ChargingVoltage1Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox160
        '
        Me.CheckBox160.AutoSize = True
        Me.CheckBox160.Location = New System.Drawing.Point(329, 117)
        Me.CheckBox160.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox160.Name = "CheckBox160"
        Me.CheckBox160.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox160.TabIndex = 34
        Me.CheckBox160.UseVisualStyleBackColor = True
        '
        'ChargingVoltage1Label
        '
        Me.ChargingVoltage1Label.AutoSize = True
        Me.ChargingVoltage1Label.BackColor = System.Drawing.Color.Transparent
        Me.ChargingVoltage1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargingVoltage1Label.Location = New System.Drawing.Point(421, 117)
        Me.ChargingVoltage1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ChargingVoltage1Label.Name = "ChargingVoltage1Label"
        Me.ChargingVoltage1Label.Size = New System.Drawing.Size(117, 17)
        Me.ChargingVoltage1Label.TabIndex = 116
        Me.ChargingVoltage1Label.Text = "Charging Voltage"
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Location = New System.Drawing.Point(284, 144)
        Me.CheckBox61.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox61.TabIndex = 35
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Location = New System.Drawing.Point(700, 117)
        Me.CheckBox77.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox77.TabIndex = 115
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'FullAvailableCapacityLabel
        '
        Me.FullAvailableCapacityLabel.AutoSize = True
        Me.FullAvailableCapacityLabel.BackColor = System.Drawing.Color.Transparent
        Me.FullAvailableCapacityLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullAvailableCapacityLabel.Location = New System.Drawing.Point(5, 144)
        Me.FullAvailableCapacityLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FullAvailableCapacityLabel.Name = "FullAvailableCapacityLabel"
        Me.FullAvailableCapacityLabel.Size = New System.Drawing.Size(149, 17)
        Me.FullAvailableCapacityLabel.TabIndex = 36
        Me.FullAvailableCapacityLabel.Text = "Full Available Capacity"
        '
        'CheckBox176
        '
        Me.CheckBox176.AutoSize = True
        Me.CheckBox176.Location = New System.Drawing.Point(745, 89)
        Me.CheckBox176.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox176.Name = "CheckBox176"
        Me.CheckBox176.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox176.TabIndex = 114
        Me.CheckBox176.UseVisualStyleBackColor = True
        '
        'FullAvailableCapacityValue
        '
        Me.FullAvailableCapacityValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FullAvailableCapacityValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullAvailableCapacityValue.Location = New System.Drawing.Point(175, 144)
        Me.FullAvailableCapacityValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FullAvailableCapacityValue.Name = "FullAvailableCapacityValue"
        Me.FullAvailableCapacityValue.Size = New System.Drawing.Size(53, 16)
        Me.FullAvailableCapacityValue.TabIndex = 37
        Me.FullAvailableCapacityValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StateOfHealthLabel1
        '
        Me.StateOfHealthLabel1.AutoSize = True
        Me.StateOfHealthLabel1.BackColor = System.Drawing.Color.Transparent
        Me.StateOfHealthLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateOfHealthLabel1.Location = New System.Drawing.Point(648, 89)
        Me.StateOfHealthLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StateOfHealthLabel1.Name = "StateOfHealthLabel1"
        Me.StateOfHealthLabel1.Size = New System.Drawing.Size(13, 17)
        Me.StateOfHealthLabel1.TabIndex = 113
        Me.StateOfHealthLabel1.Text = "-"
        '
        'FullAvailableCapacityLabel1
        '
        Me.FullAvailableCapacityLabel1.AutoSize = True
        Me.FullAvailableCapacityLabel1.BackColor = System.Drawing.Color.Transparent
        Me.FullAvailableCapacityLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullAvailableCapacityLabel1.Location = New System.Drawing.Point(232, 144)
        Me.FullAvailableCapacityLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FullAvailableCapacityLabel1.Name = "FullAvailableCapacityLabel1"
        Me.FullAvailableCapacityLabel1.Size = New System.Drawing.Size(36, 17)
        Me.FullAvailableCapacityLabel1.TabIndex = 38
        Me.FullAvailableCapacityLabel1.Text = "mAh"
        '
        'StateOfHealthValue
        '
        Me.StateOfHealthValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StateOfHealthValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateOfHealthValue.Location = New System.Drawing.Point(591, 89)
        Me.StateOfHealthValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StateOfHealthValue.Name = "StateOfHealthValue"
        Me.StateOfHealthValue.Size = New System.Drawing.Size(53, 16)
        Me.StateOfHealthValue.TabIndex = 112
        Me.StateOfHealthValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox161
        '
        Me.CheckBox161.AutoSize = True
        Me.CheckBox161.Location = New System.Drawing.Point(329, 144)
        Me.CheckBox161.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox161.Name = "CheckBox161"
        Me.CheckBox161.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox161.TabIndex = 39
        Me.CheckBox161.UseVisualStyleBackColor = True
        '
        'StateOfHealthLabel
        '
        Me.StateOfHealthLabel.AutoSize = True
        Me.StateOfHealthLabel.BackColor = System.Drawing.Color.Transparent
        Me.StateOfHealthLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateOfHealthLabel.Location = New System.Drawing.Point(421, 89)
        Me.StateOfHealthLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StateOfHealthLabel.Name = "StateOfHealthLabel"
        Me.StateOfHealthLabel.Size = New System.Drawing.Size(105, 17)
        Me.StateOfHealthLabel.TabIndex = 111
        Me.StateOfHealthLabel.Text = "State Of Health"
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Location = New System.Drawing.Point(284, 172)
        Me.CheckBox62.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox62.TabIndex = 40
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Location = New System.Drawing.Point(700, 89)
        Me.CheckBox76.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox76.TabIndex = 110
        Me.CheckBox76.UseVisualStyleBackColor = True
    End Sub

End Class
