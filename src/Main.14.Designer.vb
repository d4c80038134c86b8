Partial Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Val_11)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Val_13)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.CheckBox_LT1_Log_19)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Unit_19)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Name_19)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Val_19)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Name_6)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Val_8)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.CheckBox_LT1_Log_6)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Name_8)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Val_6)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Unit_8)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Unit_6)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.CheckBox_LT1_Log_8)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.CheckBox_LT1_Log_9)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.CheckBox_LT1_Log_7)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Unit_7)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Unit_9)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Name_9)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Name_7)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Val_7)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Val_9)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.CheckBox_LT1_Log_5)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Unit_5)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Name_5)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Val_5)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Name_1)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Val_3)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.CheckBox_LT1_Log_1)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Name_3)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Val_1)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Unit_3)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Unit_1)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.CheckBox_LT1_Log_3)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.CheckBox_Scan_LT1)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.CheckBox_LT1_Log_4)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.CheckBox_LT1_Log_2)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Unit_2)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Unit_4)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Name_4)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Name_2)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Val_2)
        Me.LifetimeDataBlock1_GroupBox.Controls.Add(Me.Label_LT1_Val_4)
        Me.LifetimeDataBlock1_GroupBox.Location = New System.Drawing.Point(4, 479)
        Me.LifetimeDataBlock1_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LifetimeDataBlock1_GroupBox.Name = "LifetimeDataBlock1_GroupBox"
        Me.LifetimeDataBlock1_GroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.LifetimeDataBlock1_GroupBox.Size = New System.Drawing.Size(764, 286)
        Me.LifetimeDataBlock1_GroupBox.TabIndex = 259
        Me.LifetimeDataBlock1_GroupBox.TabStop = False
        Me.LifetimeDataBlock1_GroupBox.Text = "Lifetime Data Block 1"
        '
        'Min_Max_Button_LDB1
        '
        Me.Min_Max_Button_LDB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Min_Max_Button_LDB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Max_Button_LDB1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Min_Max_Button_LDB1.ImageKey = "(none)"
        Me.Min_Max_Button_LDB1.Location = New System.Drawing.Point(149, 0)
        Me.Min_Max_Button_LDB1.Margin = New System.Windows.Forms.Padding(4)
        Me.Min_Max_Button_LDB1.Name = "Min_Max_Button_LDB1"
        Me.Min_Max_Button_LDB1.Size = New System.Drawing.Size(21, 20)
        Me.Min_Max_Button_LDB1.TabIndex = 14
        Me.ToolTip.SetToolTip(Me.Min_Max_Button_LDB1, "Click to expand/collaps Lifetime Data Block 1")
        Me.Min_Max_Button_LDB1.UseVisualStyleBackColor = True
        '
        'Label_LT1_Name_15
        '
        Me.Label_LT1_Name_15.AutoSize = True
        Me.Label_LT1_Name_15.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_15.Location = New System.Drawing.Point(417, 153)
        Me.Label_LT1_Name_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_15.Name = "Label_LT1_Name_15"
        Me.Label_LT1_Name_15.Size = New System.Drawing.Size(97, 17)
        Me.Label_LT1_Name_15.TabIndex = 185
        Me.Label_LT1_Name_15.Text = "Min Temp Cell"
        '
        'Label_LT1_Val_17
        '
        Me.Label_LT1_Val_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_17.Location = New System.Drawing.Point(587, 206)
        Me.Label_LT1_Val_17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_17.Name = "Label_LT1_Val_17"
        Me.Label_LT1_Val_17.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_17.TabIndex = 194
        Me.Label_LT1_Val_17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT1_Log_15
        '
        Me.CheckBox_LT1_Log_15.AutoSize = True
        Me.CheckBox_LT1_Log_15.Location = New System.Drawing.Point(696, 153)
        Me.CheckBox_LT1_Log_15.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_15.Name = "CheckBox_LT1_Log_15"
        Me.CheckBox_LT1_Log_15.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_15.TabIndex = 184
        Me.CheckBox_LT1_Log_15.UseVisualStyleBackColor = True
        '
        'Label_LT1_Name_17
        '
        Me.Label_LT1_Name_17.AutoSize = True
        Me.Label_LT1_Name_17.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_17.Location = New System.Drawing.Point(417, 208)
        Me.Label_LT1_Name_17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_17.Name = "Label_LT1_Name_17"
        Me.Label_LT1_Name_17.Size = New System.Drawing.Size(141, 17)
        Me.Label_LT1_Name_17.TabIndex = 193
        Me.Label_LT1_Name_17.Text = "Max Temp Int Sensor"
        '
        'Label_LT1_Val_15
        '
        Me.Label_LT1_Val_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_15.Location = New System.Drawing.Point(587, 153)
        Me.Label_LT1_Val_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_15.Name = "Label_LT1_Val_15"
        Me.Label_LT1_Val_15.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_15.TabIndex = 186
        Me.Label_LT1_Val_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT1_Unit_17
        '
        Me.Label_LT1_Unit_17.AutoSize = True
        Me.Label_LT1_Unit_17.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_17.Location = New System.Drawing.Point(644, 206)
        Me.Label_LT1_Unit_17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_17.Name = "Label_LT1_Unit_17"
        Me.Label_LT1_Unit_17.Size = New System.Drawing.Size(23, 17)
        Me.Label_LT1_Unit_17.TabIndex = 195
        Me.Label_LT1_Unit_17.Text = "°C"
        '
        'Label_LT1_Unit_15
        '
        Me.Label_LT1_Unit_15.AutoSize = True
        Me.Label_LT1_Unit_15.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_15.Location = New System.Drawing.Point(644, 153)
        Me.Label_LT1_Unit_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_15.Name = "Label_LT1_Unit_15"
        Me.Label_LT1_Unit_15.Size = New System.Drawing.Size(23, 17)
        Me.Label_LT1_Unit_15.TabIndex = 187
        Me.Label_LT1_Unit_15.Text = "°C"
        '
        'CheckBox_LT1_Log_17
        '
        Me.CheckBox_LT1_Log_17.AutoSize = True
        Me.CheckBox_LT1_Log_17.Location = New System.Drawing.Point(696, 206)
        Me.CheckBox_LT1_Log_17.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_17.Name = "CheckBox_LT1_Log_17"
        Me.CheckBox_LT1_Log_17.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_17.TabIndex = 192
        Me.CheckBox_LT1_Log_17.UseVisualStyleBackColor = True
        '
        'CheckBox_LT1_Log_18
        '
        Me.CheckBox_LT1_Log_18.AutoSize = True
        Me.CheckBox_LT1_Log_18.Location = New System.Drawing.Point(696, 233)
        Me.CheckBox_LT1_Log_18.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_18.Name = "CheckBox_LT1_Log_18"
        Me.CheckBox_LT1_Log_18.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_18.TabIndex = 196
        Me.CheckBox_LT1_Log_18.UseVisualStyleBackColor = True
        '
        'CheckBox_LT1_Log_16
        '
        Me.CheckBox_LT1_Log_16.AutoSize = True
        Me.CheckBox_LT1_Log_16.Location = New System.Drawing.Point(696, 178)
        Me.CheckBox_LT1_Log_16.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_16.Name = "CheckBox_LT1_Log_16"
        Me.CheckBox_LT1_Log_16.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_16.TabIndex = 188
        Me.CheckBox_LT1_Log_16.UseVisualStyleBackColor = True
        '
        'Label_LT1_Unit_16
        '
        Me.Label_LT1_Unit_16.AutoSize = True
        Me.Label_LT1_Unit_16.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_16.Location = New System.Drawing.Point(644, 178)
        Me.Label_LT1_Unit_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_16.Name = "Label_LT1_Unit_16"
        Me.Label_LT1_Unit_16.Size = New System.Drawing.Size(23, 17)
        Me.Label_LT1_Unit_16.TabIndex = 191
        Me.Label_LT1_Unit_16.Text = "°C"
        '
        'Label_LT1_Unit_18
        '
        Me.Label_LT1_Unit_18.AutoSize = True
        Me.Label_LT1_Unit_18.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_18.Location = New System.Drawing.Point(644, 233)
        Me.Label_LT1_Unit_18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_18.Name = "Label_LT1_Unit_18"
        Me.Label_LT1_Unit_18.Size = New System.Drawing.Size(23, 17)
        Me.Label_LT1_Unit_18.TabIndex = 199
        Me.Label_LT1_Unit_18.Text = "°C"
        '
        'Label_LT1_Name_18
        '
        Me.Label_LT1_Name_18.AutoSize = True
        Me.Label_LT1_Name_18.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_18.Location = New System.Drawing.Point(417, 235)
        Me.Label_LT1_Name_18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_18.Name = "Label_LT1_Name_18"
        Me.Label_LT1_Name_18.Size = New System.Drawing.Size(138, 17)
        Me.Label_LT1_Name_18.TabIndex = 197
        Me.Label_LT1_Name_18.Text = "Min Temp Int Sensor"
        '
        'Label_LT1_Name_16
        '
        Me.Label_LT1_Name_16.AutoSize = True
        Me.Label_LT1_Name_16.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_16.Location = New System.Drawing.Point(417, 181)
        Me.Label_LT1_Name_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_16.Name = "Label_LT1_Name_16"
        Me.Label_LT1_Name_16.Size = New System.Drawing.Size(137, 17)
        Me.Label_LT1_Name_16.TabIndex = 189
        Me.Label_LT1_Name_16.Text = "Max Delta Cell Temp"
        '
        'Label_LT1_Val_16
        '
        Me.Label_LT1_Val_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_16.Location = New System.Drawing.Point(587, 178)
        Me.Label_LT1_Val_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_16.Name = "Label_LT1_Val_16"
        Me.Label_LT1_Val_16.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_16.TabIndex = 190
        Me.Label_LT1_Val_16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT1_Val_18
        '
        Me.Label_LT1_Val_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_18.Location = New System.Drawing.Point(587, 233)
        Me.Label_LT1_Val_18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_18.Name = "Label_LT1_Val_18"
        Me.Label_LT1_Val_18.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_18.TabIndex = 198
        Me.Label_LT1_Val_18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT1_Log_14
        '
        Me.CheckBox_LT1_Log_14.AutoSize = True
        Me.CheckBox_LT1_Log_14.Location = New System.Drawing.Point(696, 127)
        Me.CheckBox_LT1_Log_14.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_14.Name = "CheckBox_LT1_Log_14"
        Me.CheckBox_LT1_Log_14.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_14.TabIndex = 180
        Me.CheckBox_LT1_Log_14.UseVisualStyleBackColor = True
        '
        'Label_LT1_Unit_14
        '
        Me.Label_LT1_Unit_14.AutoSize = True
        Me.Label_LT1_Unit_14.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_14.Location = New System.Drawing.Point(644, 127)
        Me.Label_LT1_Unit_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_14.Name = "Label_LT1_Unit_14"
        Me.Label_LT1_Unit_14.Size = New System.Drawing.Size(23, 17)
        Me.Label_LT1_Unit_14.TabIndex = 183
        Me.Label_LT1_Unit_14.Text = "°C"
        '
        'Label_LT1_Name_14
        '
        Me.Label_LT1_Name_14.AutoSize = True
        Me.Label_LT1_Name_14.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_14.Location = New System.Drawing.Point(417, 129)
        Me.Label_LT1_Name_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_14.Name = "Label_LT1_Name_14"
        Me.Label_LT1_Name_14.Size = New System.Drawing.Size(100, 17)
        Me.Label_LT1_Name_14.TabIndex = 181
        Me.Label_LT1_Name_14.Text = "Max Temp Cell"
        '
        'Label_LT1_Val_14
        '
        Me.Label_LT1_Val_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_14.Location = New System.Drawing.Point(587, 127)
        Me.Label_LT1_Val_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_14.Name = "Label_LT1_Val_14"
        Me.Label_LT1_Val_14.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_14.TabIndex = 182
        Me.Label_LT1_Val_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT1_Name_10
        '
        Me.Label_LT1_Name_10.AutoSize = True
        Me.Label_LT1_Name_10.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_10.Location = New System.Drawing.Point(417, 20)
        Me.Label_LT1_Name_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_10.Name = "Label_LT1_Name_10"
        Me.Label_LT1_Name_10.Size = New System.Drawing.Size(134, 17)
        Me.Label_LT1_Name_10.TabIndex = 165
        Me.Label_LT1_Name_10.Text = "Max Charge Current"
        '
        'Label_LT1_Val_12
        '
        Me.Label_LT1_Val_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_12.Location = New System.Drawing.Point(587, 73)
        Me.Label_LT1_Val_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_12.Name = "Label_LT1_Val_12"
        Me.Label_LT1_Val_12.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_12.TabIndex = 174
        Me.Label_LT1_Val_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT1_Log_10
        '
        Me.CheckBox_LT1_Log_10.AutoSize = True
        Me.CheckBox_LT1_Log_10.Location = New System.Drawing.Point(696, 20)
        Me.CheckBox_LT1_Log_10.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_10.Name = "CheckBox_LT1_Log_10"
        Me.CheckBox_LT1_Log_10.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_10.TabIndex = 164
        Me.CheckBox_LT1_Log_10.UseVisualStyleBackColor = True
        '
        'Label_LT1_Name_12
        '
        Me.Label_LT1_Name_12.AutoSize = True
        Me.Label_LT1_Name_12.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_12.Location = New System.Drawing.Point(417, 75)
        Me.Label_LT1_Name_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_12.Name = "Label_LT1_Name_12"
        Me.Label_LT1_Name_12.Size = New System.Drawing.Size(141, 17)
        Me.Label_LT1_Name_12.TabIndex = 173
        Me.Label_LT1_Name_12.Text = "Max Avg Dsg Current"
        '
        'Label_LT1_Val_10
        '
        Me.Label_LT1_Val_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_10.Location = New System.Drawing.Point(587, 20)
        Me.Label_LT1_Val_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_10.Name = "Label_LT1_Val_10"
        Me.Label_LT1_Val_10.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_10.TabIndex = 166
        Me.Label_LT1_Val_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT1_Unit_12
        '
        Me.Label_LT1_Unit_12.AutoSize = True
        Me.Label_LT1_Unit_12.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_12.Location = New System.Drawing.Point(644, 73)
        Me.Label_LT1_Unit_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_12.Name = "Label_LT1_Unit_12"
        Me.Label_LT1_Unit_12.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT1_Unit_12.TabIndex = 175
        Me.Label_LT1_Unit_12.Text = "mA"
        '
        'Label_LT1_Unit_10
        '
        Me.Label_LT1_Unit_10.AutoSize = True
        Me.Label_LT1_Unit_10.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_10.Location = New System.Drawing.Point(644, 20)
        Me.Label_LT1_Unit_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_10.Name = "Label_LT1_Unit_10"
        Me.Label_LT1_Unit_10.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT1_Unit_10.TabIndex = 167
        Me.Label_LT1_Unit_10.Text = "mA"
        '
        'CheckBox_LT1_Log_12
        '
        Me.CheckBox_LT1_Log_12.AutoSize = True
        Me.CheckBox_LT1_Log_12.Location = New System.Drawing.Point(696, 73)
        Me.CheckBox_LT1_Log_12.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_12.Name = "CheckBox_LT1_Log_12"
        Me.CheckBox_LT1_Log_12.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_12.TabIndex = 172
        Me.CheckBox_LT1_Log_12.UseVisualStyleBackColor = True
        '
        'CheckBox_LT1_Log_13
        '
        Me.CheckBox_LT1_Log_13.AutoSize = True
        Me.CheckBox_LT1_Log_13.Location = New System.Drawing.Point(696, 100)
        Me.CheckBox_LT1_Log_13.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_13.Name = "CheckBox_LT1_Log_13"
        Me.CheckBox_LT1_Log_13.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_13.TabIndex = 176
        Me.CheckBox_LT1_Log_13.UseVisualStyleBackColor = True
        '
        'CheckBox_LT1_Log_11
        '
        Me.CheckBox_LT1_Log_11.AutoSize = True
        Me.CheckBox_LT1_Log_11.Location = New System.Drawing.Point(696, 46)
        Me.CheckBox_LT1_Log_11.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_11.Name = "CheckBox_LT1_Log_11"
        Me.CheckBox_LT1_Log_11.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_11.TabIndex = 168
        Me.CheckBox_LT1_Log_11.UseVisualStyleBackColor = True
        '
        'Label_LT1_Unit_11
        '
        Me.Label_LT1_Unit_11.AutoSize = True
        Me.Label_LT1_Unit_11.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_11.Location = New System.Drawing.Point(644, 46)
        Me.Label_LT1_Unit_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_11.Name = "Label_LT1_Unit_11"
        Me.Label_LT1_Unit_11.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT1_Unit_11.TabIndex = 171
        Me.Label_LT1_Unit_11.Text = "mA"
        '
        'Label_LT1_Unit_13
        '
        Me.Label_LT1_Unit_13.AutoSize = True
        Me.Label_LT1_Unit_13.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_13.Location = New System.Drawing.Point(644, 100)
        Me.Label_LT1_Unit_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_13.Name = "Label_LT1_Unit_13"
        Me.Label_LT1_Unit_13.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT1_Unit_13.TabIndex = 179
        Me.Label_LT1_Unit_13.Text = "cW"
        '
        'Label_LT1_Name_13
        '
        Me.Label_LT1_Name_13.AutoSize = True
        Me.Label_LT1_Name_13.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_13.Location = New System.Drawing.Point(417, 102)
        Me.Label_LT1_Name_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_13.Name = "Label_LT1_Name_13"
        Me.Label_LT1_Name_13.Size = New System.Drawing.Size(133, 17)
        Me.Label_LT1_Name_13.TabIndex = 177
        Me.Label_LT1_Name_13.Text = "Max Avg Dsg Power"
        '
        'Label_LT1_Name_11
        '
        Me.Label_LT1_Name_11.AutoSize = True
        Me.Label_LT1_Name_11.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_11.Location = New System.Drawing.Point(417, 48)
        Me.Label_LT1_Name_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_11.Name = "Label_LT1_Name_11"
        Me.Label_LT1_Name_11.Size = New System.Drawing.Size(152, 17)
        Me.Label_LT1_Name_11.TabIndex = 169
        Me.Label_LT1_Name_11.Text = "Max Discharge Current"
        '
        'Label_LT1_Val_11
        '
        Me.Label_LT1_Val_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_11.Location = New System.Drawing.Point(587, 46)
        Me.Label_LT1_Val_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_11.Name = "Label_LT1_Val_11"
        Me.Label_LT1_Val_11.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_11.TabIndex = 170
        Me.Label_LT1_Val_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT1_Val_13
        '
        Me.Label_LT1_Val_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_13.Location = New System.Drawing.Point(587, 100)
        Me.Label_LT1_Val_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_13.Name = "Label_LT1_Val_13"
        Me.Label_LT1_Val_13.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_13.TabIndex = 178
        Me.Label_LT1_Val_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT1_Log_19
        '
        Me.CheckBox_LT1_Log_19.AutoSize = True
        Me.CheckBox_LT1_Log_19.Location = New System.Drawing.Point(280, 260)
        Me.CheckBox_LT1_Log_19.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_19.Name = "CheckBox_LT1_Log_19"
        Me.CheckBox_LT1_Log_19.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_19.TabIndex = 160
        Me.CheckBox_LT1_Log_19.UseVisualStyleBackColor = True
        '
        'Label_LT1_Unit_19
        '
        Me.Label_LT1_Unit_19.AutoSize = True
        Me.Label_LT1_Unit_19.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_19.Location = New System.Drawing.Point(228, 260)
        Me.Label_LT1_Unit_19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_19.Name = "Label_LT1_Unit_19"
        Me.Label_LT1_Unit_19.Size = New System.Drawing.Size(23, 17)
        Me.Label_LT1_Unit_19.TabIndex = 163
        Me.Label_LT1_Unit_19.Text = "°C"
        '
        'Label_LT1_Name_19
        '
        Me.Label_LT1_Name_19.AutoSize = True
        Me.Label_LT1_Name_19.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_19.Location = New System.Drawing.Point(1, 262)
        Me.Label_LT1_Name_19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_19.Name = "Label_LT1_Name_19"
        Me.Label_LT1_Name_19.Size = New System.Drawing.Size(103, 17)
        Me.Label_LT1_Name_19.TabIndex = 161
        Me.Label_LT1_Name_19.Text = "Max Temp FET"
        '
        'Label_LT1_Val_19
        '
        Me.Label_LT1_Val_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_19.Location = New System.Drawing.Point(171, 260)
        Me.Label_LT1_Val_19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_19.Name = "Label_LT1_Val_19"
        Me.Label_LT1_Val_19.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_19.TabIndex = 162
        Me.Label_LT1_Val_19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT1_Name_6
        '
        Me.Label_LT1_Name_6.AutoSize = True
        Me.Label_LT1_Name_6.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_6.Location = New System.Drawing.Point(1, 153)
        Me.Label_LT1_Name_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_6.Name = "Label_LT1_Name_6"
        Me.Label_LT1_Name_6.Size = New System.Drawing.Size(121, 17)
        Me.Label_LT1_Name_6.TabIndex = 144
        Me.Label_LT1_Name_6.Text = "Cell 2 Min Voltage"
        '
        'Label_LT1_Val_8
        '
        Me.Label_LT1_Val_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_8.Location = New System.Drawing.Point(171, 206)
        Me.Label_LT1_Val_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_8.Name = "Label_LT1_Val_8"
        Me.Label_LT1_Val_8.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_8.TabIndex = 154
        Me.Label_LT1_Val_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT1_Log_6
        '
        Me.CheckBox_LT1_Log_6.AutoSize = True
        Me.CheckBox_LT1_Log_6.Location = New System.Drawing.Point(280, 153)
        Me.CheckBox_LT1_Log_6.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_6.Name = "CheckBox_LT1_Log_6"
        Me.CheckBox_LT1_Log_6.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_6.TabIndex = 143
        Me.CheckBox_LT1_Log_6.UseVisualStyleBackColor = True
        '
        'Label_LT1_Name_8
        '
        Me.Label_LT1_Name_8.AutoSize = True
        Me.Label_LT1_Name_8.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_8.Location = New System.Drawing.Point(1, 208)
        Me.Label_LT1_Name_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_8.Name = "Label_LT1_Name_8"
        Me.Label_LT1_Name_8.Size = New System.Drawing.Size(121, 17)
        Me.Label_LT1_Name_8.TabIndex = 153
        Me.Label_LT1_Name_8.Text = "Cell 4 Min Voltage"
        '
        'Label_LT1_Val_6
        '
        Me.Label_LT1_Val_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_6.Location = New System.Drawing.Point(171, 153)
        Me.Label_LT1_Val_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_6.Name = "Label_LT1_Val_6"
        Me.Label_LT1_Val_6.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_6.TabIndex = 145
        Me.Label_LT1_Val_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT1_Unit_8
        '
        Me.Label_LT1_Unit_8.AutoSize = True
        Me.Label_LT1_Unit_8.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_8.Location = New System.Drawing.Point(228, 206)
        Me.Label_LT1_Unit_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_8.Name = "Label_LT1_Unit_8"
        Me.Label_LT1_Unit_8.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT1_Unit_8.TabIndex = 155
        Me.Label_LT1_Unit_8.Text = "mV"
        '
        'Label_LT1_Unit_6
        '
        Me.Label_LT1_Unit_6.AutoSize = True
        Me.Label_LT1_Unit_6.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_6.Location = New System.Drawing.Point(228, 153)
        Me.Label_LT1_Unit_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_6.Name = "Label_LT1_Unit_6"
        Me.Label_LT1_Unit_6.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT1_Unit_6.TabIndex = 146
        Me.Label_LT1_Unit_6.Text = "mV"
        '
        'CheckBox_LT1_Log_8
        '
        Me.CheckBox_LT1_Log_8.AutoSize = True
        Me.CheckBox_LT1_Log_8.Location = New System.Drawing.Point(280, 206)
        Me.CheckBox_LT1_Log_8.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_8.Name = "CheckBox_LT1_Log_8"
        Me.CheckBox_LT1_Log_8.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_8.TabIndex = 152
        Me.CheckBox_LT1_Log_8.UseVisualStyleBackColor = True
        '
        'CheckBox_LT1_Log_9
        '
        Me.CheckBox_LT1_Log_9.AutoSize = True
        Me.CheckBox_LT1_Log_9.Location = New System.Drawing.Point(280, 233)
        Me.CheckBox_LT1_Log_9.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_9.Name = "CheckBox_LT1_Log_9"
        Me.CheckBox_LT1_Log_9.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_9.TabIndex = 156
        Me.CheckBox_LT1_Log_9.UseVisualStyleBackColor = True
        '
        'CheckBox_LT1_Log_7
        '
        Me.CheckBox_LT1_Log_7.AutoSize = True
        Me.CheckBox_LT1_Log_7.Location = New System.Drawing.Point(280, 178)
        Me.CheckBox_LT1_Log_7.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_7.Name = "CheckBox_LT1_Log_7"
        Me.CheckBox_LT1_Log_7.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_7.TabIndex = 148
        Me.CheckBox_LT1_Log_7.UseVisualStyleBackColor = True
        '
        'Label_LT1_Unit_7
        '
        Me.Label_LT1_Unit_7.AutoSize = True
        Me.Label_LT1_Unit_7.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_7.Location = New System.Drawing.Point(228, 178)
        Me.Label_LT1_Unit_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_7.Name = "Label_LT1_Unit_7"
        Me.Label_LT1_Unit_7.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT1_Unit_7.TabIndex = 151
        Me.Label_LT1_Unit_7.Text = "mV"
        '
        'Label_LT1_Unit_9
        '
        Me.Label_LT1_Unit_9.AutoSize = True
        Me.Label_LT1_Unit_9.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_9.Location = New System.Drawing.Point(228, 233)
        Me.Label_LT1_Unit_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_9.Name = "Label_LT1_Unit_9"
        Me.Label_LT1_Unit_9.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT1_Unit_9.TabIndex = 159
        Me.Label_LT1_Unit_9.Text = "mV"
        '
        'Label_LT1_Name_9
        '
        Me.Label_LT1_Name_9.AutoSize = True
        Me.Label_LT1_Name_9.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_9.Location = New System.Drawing.Point(1, 235)
        Me.Label_LT1_Name_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_9.Name = "Label_LT1_Name_9"
        Me.Label_LT1_Name_9.Size = New System.Drawing.Size(149, 17)
        Me.Label_LT1_Name_9.TabIndex = 157
        Me.Label_LT1_Name_9.Text = "Max Delta Cell Voltage"
        '
        'Label_LT1_Name_7
        '
        Me.Label_LT1_Name_7.AutoSize = True
        Me.Label_LT1_Name_7.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_7.Location = New System.Drawing.Point(1, 181)
        Me.Label_LT1_Name_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_7.Name = "Label_LT1_Name_7"
        Me.Label_LT1_Name_7.Size = New System.Drawing.Size(121, 17)
        Me.Label_LT1_Name_7.TabIndex = 149
        Me.Label_LT1_Name_7.Text = "Cell 3 Min Voltage"
        '
        'Label_LT1_Val_7
        '
        Me.Label_LT1_Val_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_7.Location = New System.Drawing.Point(171, 178)
        Me.Label_LT1_Val_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_7.Name = "Label_LT1_Val_7"
        Me.Label_LT1_Val_7.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_7.TabIndex = 150
        Me.Label_LT1_Val_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT1_Val_9
        '
        Me.Label_LT1_Val_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_9.Location = New System.Drawing.Point(171, 233)
        Me.Label_LT1_Val_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_9.Name = "Label_LT1_Val_9"
        Me.Label_LT1_Val_9.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_9.TabIndex = 158
        Me.Label_LT1_Val_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT1_Log_5
        '
        Me.CheckBox_LT1_Log_5.AutoSize = True
        Me.CheckBox_LT1_Log_5.Location = New System.Drawing.Point(280, 127)
        Me.CheckBox_LT1_Log_5.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_5.Name = "CheckBox_LT1_Log_5"
        Me.CheckBox_LT1_Log_5.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_5.TabIndex = 139
        Me.CheckBox_LT1_Log_5.UseVisualStyleBackColor = True
        '
        'Label_LT1_Unit_5
        '
        Me.Label_LT1_Unit_5.AutoSize = True
        Me.Label_LT1_Unit_5.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_5.Location = New System.Drawing.Point(228, 127)
        Me.Label_LT1_Unit_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_5.Name = "Label_LT1_Unit_5"
        Me.Label_LT1_Unit_5.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT1_Unit_5.TabIndex = 142
        Me.Label_LT1_Unit_5.Text = "mV"
        '
        'Label_LT1_Name_5
        '
        Me.Label_LT1_Name_5.AutoSize = True
        Me.Label_LT1_Name_5.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_5.Location = New System.Drawing.Point(1, 129)
        Me.Label_LT1_Name_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_5.Name = "Label_LT1_Name_5"
        Me.Label_LT1_Name_5.Size = New System.Drawing.Size(121, 17)
        Me.Label_LT1_Name_5.TabIndex = 140
        Me.Label_LT1_Name_5.Text = "Cell 1 Min Voltage"
        '
        'Label_LT1_Val_5
        '
        Me.Label_LT1_Val_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_5.Location = New System.Drawing.Point(171, 127)
        Me.Label_LT1_Val_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_5.Name = "Label_LT1_Val_5"
        Me.Label_LT1_Val_5.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_5.TabIndex = 141
        Me.Label_LT1_Val_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT1_Name_1
        '
        Me.Label_LT1_Name_1.AutoSize = True
        Me.Label_LT1_Name_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_1.Location = New System.Drawing.Point(1, 20)
        Me.Label_LT1_Name_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_1.Name = "Label_LT1_Name_1"
        Me.Label_LT1_Name_1.Size = New System.Drawing.Size(124, 17)
        Me.Label_LT1_Name_1.TabIndex = 121
        Me.Label_LT1_Name_1.Text = "Cell 1 Max Voltage"
        '
        'Label_LT1_Val_3
        '
        Me.Label_LT1_Val_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_3.Location = New System.Drawing.Point(171, 73)
        Me.Label_LT1_Val_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_3.Name = "Label_LT1_Val_3"
        Me.Label_LT1_Val_3.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_3.TabIndex = 132
        Me.Label_LT1_Val_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT1_Log_1
        '
        Me.CheckBox_LT1_Log_1.AutoSize = True
        Me.CheckBox_LT1_Log_1.Location = New System.Drawing.Point(280, 20)
        Me.CheckBox_LT1_Log_1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_1.Name = "CheckBox_LT1_Log_1"
        Me.CheckBox_LT1_Log_1.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_1.TabIndex = 120
        Me.CheckBox_LT1_Log_1.UseVisualStyleBackColor = True
        '
        'Label_LT1_Name_3
        '
        Me.Label_LT1_Name_3.AutoSize = True
        Me.Label_LT1_Name_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_3.Location = New System.Drawing.Point(1, 75)
        Me.Label_LT1_Name_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_3.Name = "Label_LT1_Name_3"
        Me.Label_LT1_Name_3.Size = New System.Drawing.Size(124, 17)
        Me.Label_LT1_Name_3.TabIndex = 131
        Me.Label_LT1_Name_3.Text = "Cell 3 Max Voltage"
        '
        'Label_LT1_Val_1
        '
        Me.Label_LT1_Val_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_1.Location = New System.Drawing.Point(171, 20)
        Me.Label_LT1_Val_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_1.Name = "Label_LT1_Val_1"
        Me.Label_LT1_Val_1.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_1.TabIndex = 122
        Me.Label_LT1_Val_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT1_Unit_3
        '
        Me.Label_LT1_Unit_3.AutoSize = True
        Me.Label_LT1_Unit_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_3.Location = New System.Drawing.Point(228, 73)
        Me.Label_LT1_Unit_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_3.Name = "Label_LT1_Unit_3"
        Me.Label_LT1_Unit_3.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT1_Unit_3.TabIndex = 133
        Me.Label_LT1_Unit_3.Text = "mV"
        '
        'Label_LT1_Unit_1
        '
        Me.Label_LT1_Unit_1.AutoSize = True
        Me.Label_LT1_Unit_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_1.Location = New System.Drawing.Point(228, 20)
        Me.Label_LT1_Unit_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_1.Name = "Label_LT1_Unit_1"
        Me.Label_LT1_Unit_1.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT1_Unit_1.TabIndex = 123
        Me.Label_LT1_Unit_1.Text = "mV"
        '
        'CheckBox_LT1_Log_3
        '
        Me.CheckBox_LT1_Log_3.AutoSize = True
        Me.CheckBox_LT1_Log_3.Location = New System.Drawing.Point(280, 73)
        Me.CheckBox_LT1_Log_3.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_3.Name = "CheckBox_LT1_Log_3"
        Me.CheckBox_LT1_Log_3.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_3.TabIndex = 130
        Me.CheckBox_LT1_Log_3.UseVisualStyleBackColor = True
        '
        'CheckBox_Scan_LT1
        '
        Me.CheckBox_Scan_LT1.AutoSize = True
        Me.CheckBox_Scan_LT1.Location = New System.Drawing.Point(324, 20)
        Me.CheckBox_Scan_LT1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Scan_LT1.Name = "CheckBox_Scan_LT1"
        Me.CheckBox_Scan_LT1.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_Scan_LT1.TabIndex = 124
        Me.CheckBox_Scan_LT1.UseVisualStyleBackColor = True
        '
        'CheckBox_LT1_Log_4
        '
        Me.CheckBox_LT1_Log_4.AutoSize = True
        Me.CheckBox_LT1_Log_4.Location = New System.Drawing.Point(280, 100)
        Me.CheckBox_LT1_Log_4.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_4.Name = "CheckBox_LT1_Log_4"
        Me.CheckBox_LT1_Log_4.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_4.TabIndex = 135
        Me.CheckBox_LT1_Log_4.UseVisualStyleBackColor = True
        '
        'CheckBox_LT1_Log_2
        '
        Me.CheckBox_LT1_Log_2.AutoSize = True
        Me.CheckBox_LT1_Log_2.Location = New System.Drawing.Point(280, 46)
        Me.CheckBox_LT1_Log_2.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT1_Log_2.Name = "CheckBox_LT1_Log_2"
        Me.CheckBox_LT1_Log_2.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT1_Log_2.TabIndex = 125
        Me.CheckBox_LT1_Log_2.UseVisualStyleBackColor = True
        '
        'Label_LT1_Unit_2
        '
        Me.Label_LT1_Unit_2.AutoSize = True
        Me.Label_LT1_Unit_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_2.Location = New System.Drawing.Point(228, 46)
        Me.Label_LT1_Unit_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_2.Name = "Label_LT1_Unit_2"
        Me.Label_LT1_Unit_2.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT1_Unit_2.TabIndex = 128
        Me.Label_LT1_Unit_2.Text = "mV"
        '
        'Label_LT1_Unit_4
        '
        Me.Label_LT1_Unit_4.AutoSize = True
        Me.Label_LT1_Unit_4.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Unit_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Unit_4.Location = New System.Drawing.Point(228, 100)
        Me.Label_LT1_Unit_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Unit_4.Name = "Label_LT1_Unit_4"
        Me.Label_LT1_Unit_4.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT1_Unit_4.TabIndex = 138
        Me.Label_LT1_Unit_4.Text = "mV"
        '
        'Label_LT1_Name_4
        '
        Me.Label_LT1_Name_4.AutoSize = True
        Me.Label_LT1_Name_4.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_4.Location = New System.Drawing.Point(1, 102)
        Me.Label_LT1_Name_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_4.Name = "Label_LT1_Name_4"
        Me.Label_LT1_Name_4.Size = New System.Drawing.Size(124, 17)
        Me.Label_LT1_Name_4.TabIndex = 136
        Me.Label_LT1_Name_4.Text = "Cell 4 Max Voltage"
        '
        'Label_LT1_Name_2
        '
        Me.Label_LT1_Name_2.AutoSize = True
        Me.Label_LT1_Name_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT1_Name_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Name_2.Location = New System.Drawing.Point(1, 48)
        Me.Label_LT1_Name_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Name_2.Name = "Label_LT1_Name_2"
        Me.Label_LT1_Name_2.Size = New System.Drawing.Size(124, 17)
        Me.Label_LT1_Name_2.TabIndex = 126
        Me.Label_LT1_Name_2.Text = "Cell 2 Max Voltage"
        '
        'Label_LT1_Val_2
        '
        Me.Label_LT1_Val_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_2.Location = New System.Drawing.Point(171, 46)
        Me.Label_LT1_Val_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_2.Name = "Label_LT1_Val_2"
        Me.Label_LT1_Val_2.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_2.TabIndex = 127
        Me.Label_LT1_Val_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT1_Val_4
        '
        Me.Label_LT1_Val_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT1_Val_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT1_Val_4.Location = New System.Drawing.Point(171, 100)
        Me.Label_LT1_Val_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT1_Val_4.Name = "Label_LT1_Val_4"
        Me.Label_LT1_Val_4.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT1_Val_4.TabIndex = 137
        Me.Label_LT1_Val_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq40z50_PFAlertLabel
        '
        Me.Bq40z50_PFAlertLabel.AutoSize = True
        Me.Bq40z50_PFAlertLabel.BackColor = System.Drawing.Color.Transparent
        Me.Bq40z50_PFAlertLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq40z50_PFAlertLabel.Location = New System.Drawing.Point(421, 393)
        Me.Bq40z50_PFAlertLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlertLabel.Name = "Bq40z50_PFAlertLabel"
        Me.Bq40z50_PFAlertLabel.Size = New System.Drawing.Size(58, 17)
        Me.Bq40z50_PFAlertLabel.TabIndex = 166
        Me.Bq40z50_PFAlertLabel.Text = "PF Alert"
        '
        'CheckBox113
        '
        Me.CheckBox113.AutoSize = True
        Me.CheckBox113.Location = New System.Drawing.Point(329, 337)
        Me.CheckBox113.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox113.TabIndex = 74
        Me.CheckBox113.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Location = New System.Drawing.Point(700, 393)
        Me.CheckBox53.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox53.TabIndex = 165
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'CheckBox127
        '
        Me.CheckBox127.AutoSize = True
        Me.CheckBox127.Location = New System.Drawing.Point(745, 254)
        Me.CheckBox127.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox127.Name = "CheckBox127"
        Me.CheckBox127.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox127.TabIndex = 144
        Me.CheckBox127.UseVisualStyleBackColor = True
        '
        'Bq40z50_PFAlert_Value
        '
        Me.Bq40z50_PFAlert_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq40z50_PFAlert_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq40z50_PFAlert_Value.Location = New System.Drawing.Point(553, 393)
        Me.Bq40z50_PFAlert_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFAlert_Value.Name = "Bq40z50_PFAlert_Value"
        Me.Bq40z50_PFAlert_Value.Size = New System.Drawing.Size(91, 16)
        Me.Bq40z50_PFAlert_Value.TabIndex = 167
        Me.Bq40z50_PFAlert_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFAlert_Value, " ")
        '
        'RSOCValue
        '
        Me.RSOCValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RSOCValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RSOCValue.Location = New System.Drawing.Point(175, 364)
        Me.RSOCValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RSOCValue.Name = "RSOCValue"
        Me.RSOCValue.Size = New System.Drawing.Size(53, 16)
        Me.RSOCValue.TabIndex = 77
        Me.RSOCValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(648, 393)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(32, 17)
        Me.Label100.TabIndex = 168
    End Sub

End Class
