Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        '
        'Label_LT3_Name_4
        '
        Label_LT3_Name_4.Text = "Time Spent in STL"
        '
        'Label_LT3_Name_2
        '
        Label_LT3_Name_2.AutoSize = True
        Label_LT3_Name_2.BackColor = System.Drawing.Color.Transparent
        Label_LT3_Name_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT3_Name_2.Location = New System.Drawing.Point(1, 48)
        Label_LT3_Name_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT3_Name_2.Name = "Label_LT3_Name_2"
        Label_LT3_Name_2.Size = New System.Drawing.Size(118, 17)
        Label_LT3_Name_2.TabIndex = 126
        Label_LT3_Name_2.Text = "Time Spent in UT"
        '
        'Label_LT3_Val_2
        '
        Label_LT3_Val_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT3_Val_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT3_Val_2.Location = New System.Drawing.Point(171, 46)
        Label_LT3_Val_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT3_Val_2.Name = "Label_LT3_Val_2"
        Label_LT3_Val_2.Size = New System.Drawing.Size(53, 16)
        Label_LT3_Val_2.TabIndex = 127
        Label_LT3_Val_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT3_Val_4
        '
        Label_LT3_Val_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT3_Val_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT3_Val_4.Location = New System.Drawing.Point(171, 100)
        Label_LT3_Val_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT3_Val_4.Name = "Label_LT3_Val_4"
        Label_LT3_Val_4.Size = New System.Drawing.Size(53, 16)
        Label_LT3_Val_4.TabIndex = 137
        Label_LT3_Val_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox54
        '
        CheckBox54.AutoSize = True
        CheckBox54.Location = New System.Drawing.Point(700, 420)
        CheckBox54.Margin = New System.Windows.Forms.Padding(4)
        CheckBox54.Name = "CheckBox54"
        CheckBox54.Size = New System.Drawing.Size(18, 17)
        CheckBox54.TabIndex = 170
        CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        CheckBox14.AutoSize = True
        CheckBox14.Location = New System.Drawing.Point(284, 364)
        CheckBox14.Margin = New System.Windows.Forms.Padding(4)
        CheckBox14.Name = "CheckBox14"
        CheckBox14.Size = New System.Drawing.Size(18, 17)
        CheckBox14.TabIndex = 75
        CheckBox14.UseVisualStyleBackColor = True
        '
        'Bq40z50_SafetyStatus_Value
        '
        Bq40z50_SafetyStatus_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Bq40z50_SafetyStatus_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Bq40z50_SafetyStatus_Value.Location = New System.Drawing.Point(553, 420)
        Bq40z50_SafetyStatus_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Bq40z50_SafetyStatus_Value.Name = "Bq40z50_SafetyStatus_Value"
        Bq40z50_SafetyStatus_Value.Size = New System.Drawing.Size(91, 16)
        Bq40z50_SafetyStatus_Value.TabIndex = 172
        Bq40z50_SafetyStatus_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip.SetToolTip(Bq40z50_SafetyStatus_Value, " ")
        '
        'LifetimeDataBlock5_GroupBox
        '
        LifetimeDataBlock5_GroupBox.Controls.Add(Min_Max_Button_LDB5)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Name_14)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Val_16)
        LifetimeDataBlock5_GroupBox.Controls.Add(CheckBox_LT5_Log_14)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Name_16)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Val_14)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Unit_16)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Unit_14)
        LifetimeDataBlock5_GroupBox.Controls.Add(CheckBox_LT5_Log_16)
        LifetimeDataBlock5_GroupBox.Controls.Add(CheckBox_LT5_Log_15)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Unit_15)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Name_15)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Val_15)
        LifetimeDataBlock5_GroupBox.Controls.Add(CheckBox_LT5_Log_13)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Unit_13)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Name_13)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Val_13)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Name_9)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Val_11)
        LifetimeDataBlock5_GroupBox.Controls.Add(CheckBox_LT5_Log_9)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Name_11)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Val_9)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Unit_11)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Unit_9)
        LifetimeDataBlock5_GroupBox.Controls.Add(CheckBox_LT5_Log_11)
        LifetimeDataBlock5_GroupBox.Controls.Add(CheckBox_LT5_Log_12)
        LifetimeDataBlock5_GroupBox.Controls.Add(CheckBox_LT5_Log_10)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Unit_10)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Unit_12)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Name_12)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Name_10)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Val_10)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Val_12)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Name_6)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Val_8)
        LifetimeDataBlock5_GroupBox.Controls.Add(CheckBox_LT5_Log_6)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Name_8)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Val_6)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Unit_8)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Unit_6)
        LifetimeDataBlock5_GroupBox.Controls.Add(CheckBox_LT5_Log_8)
        LifetimeDataBlock5_GroupBox.Controls.Add(CheckBox_LT5_Log_7)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Unit_7)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Name_7)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Val_7)
        LifetimeDataBlock5_GroupBox.Controls.Add(CheckBox_LT5_Log_5)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Unit_5)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Name_5)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Val_5)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Name_1)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Val_3)
        LifetimeDataBlock5_GroupBox.Controls.Add(CheckBox_LT5_Log_1)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Name_3)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Val_1)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Unit_3)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Unit_1)
        LifetimeDataBlock5_GroupBox.Controls.Add(CheckBox_LT5_Log_3)
        LifetimeDataBlock5_GroupBox.Controls.Add(CheckBox_Scan_LT5)
        LifetimeDataBlock5_GroupBox.Controls.Add(CheckBox_LT5_Log_4)
        LifetimeDataBlock5_GroupBox.Controls.Add(CheckBox_LT5_Log_2)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Unit_2)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Unit_4)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Name_4)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Name_2)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Val_2)
        LifetimeDataBlock5_GroupBox.Controls.Add(Label_LT5_Val_4)
        LifetimeDataBlock5_GroupBox.Location = New System.Drawing.Point(4, 1274)
        LifetimeDataBlock5_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        LifetimeDataBlock5_GroupBox.Name = "LifetimeDataBlock5_GroupBox"
        LifetimeDataBlock5_GroupBox.Padding = New System.Windows.Forms.Padding(4)
        LifetimeDataBlock5_GroupBox.Size = New System.Drawing.Size(764, 229)
        LifetimeDataBlock5_GroupBox.TabIndex = 261
        LifetimeDataBlock5_GroupBox.TabStop = False
        LifetimeDataBlock5_GroupBox.Text = "Lifetime Data Block 5"
        '
        'Min_Max_Button_LDB5
        '
        Min_Max_Button_LDB5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Min_Max_Button_LDB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Min_Max_Button_LDB5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Min_Max_Button_LDB5.ImageKey = "(none)"
        Min_Max_Button_LDB5.Location = New System.Drawing.Point(149, 0)
        Min_Max_Button_LDB5.Margin = New System.Windows.Forms.Padding(4)
        Min_Max_Button_LDB5.Name = "Min_Max_Button_LDB5"
        Min_Max_Button_LDB5.Size = New System.Drawing.Size(21, 20)
        Min_Max_Button_LDB5.TabIndex = 203
        ToolTip.SetToolTip(Min_Max_Button_LDB5, "Click to expand/collaps Lifetime Data Block 5")
        Min_Max_Button_LDB5.UseVisualStyleBackColor = True
        '
        'Label_LT5_Name_14
        '
        Label_LT5_Name_14.AutoSize = True
        Label_LT5_Name_14.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Name_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Name_14.Location = New System.Drawing.Point(417, 153)
        Label_LT5_Name_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Name_14.Name = "Label_LT5_Name_14"
        Label_LT5_Name_14.Size = New System.Drawing.Size(107, 17)
        Label_LT5_Name_14.TabIndex = 185
        Label_LT5_Name_14.Text = "Last Ra Update"
        '
        'Label_LT5_Val_16
        '
        Label_LT5_Val_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT5_Val_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Val_16.Location = New System.Drawing.Point(587, 206)
        Label_LT5_Val_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Val_16.Name = "Label_LT5_Val_16"
        Label_LT5_Val_16.Size = New System.Drawing.Size(53, 16)
        Label_LT5_Val_16.TabIndex = 194
        Label_LT5_Val_16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT5_Log_14
        '
        CheckBox_LT5_Log_14.AutoSize = True
        CheckBox_LT5_Log_14.Location = New System.Drawing.Point(696, 153)
        CheckBox_LT5_Log_14.Margin = New System.Windows.Forms.Padding(4)
        CheckBox_LT5_Log_14.Name = "CheckBox_LT5_Log_14"
        CheckBox_LT5_Log_14.Size = New System.Drawing.Size(18, 17)
        CheckBox_LT5_Log_14.TabIndex = 184
        CheckBox_LT5_Log_14.UseVisualStyleBackColor = True
        '
        'Label_LT5_Name_16
        '
        Label_LT5_Name_16.AutoSize = True
        Label_LT5_Name_16.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Name_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Name_16.Location = New System.Drawing.Point(417, 208)
        Label_LT5_Name_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Name_16.Name = "Label_LT5_Name_16"
        Label_LT5_Name_16.Size = New System.Drawing.Size(108, 17)
        Label_LT5_Name_16.TabIndex = 193
        Label_LT5_Name_16.Text = "Last Ra Disable"
        '
        'Label_LT5_Val_14
        '
        Label_LT5_Val_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT5_Val_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Val_14.Location = New System.Drawing.Point(587, 153)
        Label_LT5_Val_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Val_14.Name = "Label_LT5_Val_14"
        Label_LT5_Val_14.Size = New System.Drawing.Size(53, 16)
        Label_LT5_Val_14.TabIndex = 186
        Label_LT5_Val_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT5_Unit_16
        '
        Label_LT5_Unit_16.AutoSize = True
        Label_LT5_Unit_16.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Unit_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Unit_16.Location = New System.Drawing.Point(644, 206)
        Label_LT5_Unit_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Unit_16.Name = "Label_LT5_Unit_16"
        Label_LT5_Unit_16.Size = New System.Drawing.Size(47, 17)
        Label_LT5_Unit_16.TabIndex = 195
        Label_LT5_Unit_16.Text = "cycles"
        '
        'Label_LT5_Unit_14
        '
        Label_LT5_Unit_14.AutoSize = True
        Label_LT5_Unit_14.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Unit_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Unit_14.Location = New System.Drawing.Point(644, 153)
        Label_LT5_Unit_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Unit_14.Name = "Label_LT5_Unit_14"
        Label_LT5_Unit_14.Size = New System.Drawing.Size(47, 17)
        Label_LT5_Unit_14.TabIndex = 187
        Label_LT5_Unit_14.Text = "cycles"
        '
        'CheckBox_LT5_Log_16
        '
        CheckBox_LT5_Log_16.AutoSize = True
        CheckBox_LT5_Log_16.Location = New System.Drawing.Point(696, 206)
        CheckBox_LT5_Log_16.Margin = New System.Windows.Forms.Padding(4)
        CheckBox_LT5_Log_16.Name = "CheckBox_LT5_Log_16"
        CheckBox_LT5_Log_16.Size = New System.Drawing.Size(18, 17)
        CheckBox_LT5_Log_16.TabIndex = 192
        CheckBox_LT5_Log_16.UseVisualStyleBackColor = True
        '
        'CheckBox_LT5_Log_15
        '
        CheckBox_LT5_Log_15.AutoSize = True
        CheckBox_LT5_Log_15.Location = New System.Drawing.Point(696, 178)
        CheckBox_LT5_Log_15.Margin = New System.Windows.Forms.Padding(4)
        CheckBox_LT5_Log_15.Name = "CheckBox_LT5_Log_15"
        CheckBox_LT5_Log_15.Size = New System.Drawing.Size(18, 17)
        CheckBox_LT5_Log_15.TabIndex = 188
        CheckBox_LT5_Log_15.UseVisualStyleBackColor = True
        '
        'Label_LT5_Unit_15
        '
        Label_LT5_Unit_15.AutoSize = True
        Label_LT5_Unit_15.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Unit_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Unit_15.Location = New System.Drawing.Point(644, 178)
        Label_LT5_Unit_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Unit_15.Name = "Label_LT5_Unit_15"
        Label_LT5_Unit_15.Size = New System.Drawing.Size(50, 17)
        Label_LT5_Unit_15.TabIndex = 191
        Label_LT5_Unit_15.Text = "events"
        '
        'Label_LT5_Name_15
        '
        Label_LT5_Name_15.AutoSize = True
        Label_LT5_Name_15.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Name_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Name_15.Location = New System.Drawing.Point(417, 181)
        Label_LT5_Name_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Name_15.Name = "Label_LT5_Name_15"
        Label_LT5_Name_15.Size = New System.Drawing.Size(119, 17)
        Label_LT5_Name_15.TabIndex = 189
        Label_LT5_Name_15.Text = "No. of Ra Disable"
        '
        'Label_LT5_Val_15
        '
        Label_LT5_Val_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT5_Val_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Val_15.Location = New System.Drawing.Point(587, 178)
        Label_LT5_Val_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Val_15.Name = "Label_LT5_Val_15"
        Label_LT5_Val_15.Size = New System.Drawing.Size(53, 16)
        Label_LT5_Val_15.TabIndex = 190
        Label_LT5_Val_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT5_Log_13
        '
        CheckBox_LT5_Log_13.AutoSize = True
        CheckBox_LT5_Log_13.Location = New System.Drawing.Point(696, 127)
        CheckBox_LT5_Log_13.Margin = New System.Windows.Forms.Padding(4)
        CheckBox_LT5_Log_13.Name = "CheckBox_LT5_Log_13"
        CheckBox_LT5_Log_13.Size = New System.Drawing.Size(18, 17)
        CheckBox_LT5_Log_13.TabIndex = 180
        CheckBox_LT5_Log_13.UseVisualStyleBackColor = True
        '
        'Label_LT5_Unit_13
        '
        Label_LT5_Unit_13.AutoSize = True
        Label_LT5_Unit_13.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Unit_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Unit_13.Location = New System.Drawing.Point(644, 127)
        Label_LT5_Unit_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Unit_13.Name = "Label_LT5_Unit_13"
        Label_LT5_Unit_13.Size = New System.Drawing.Size(50, 17)
        Label_LT5_Unit_13.TabIndex = 183
        Label_LT5_Unit_13.Text = "events"
        '
        'Label_LT5_Name_13
        '
        Label_LT5_Name_13.AutoSize = True
        Label_LT5_Name_13.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Name_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Name_13.Location = New System.Drawing.Point(417, 129)
        Label_LT5_Name_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Name_13.Name = "Label_LT5_Name_13"
        Label_LT5_Name_13.Size = New System.Drawing.Size(125, 17)
        Label_LT5_Name_13.TabIndex = 181
        Label_LT5_Name_13.Text = "No. of Ra Updates"
        '
        'Label_LT5_Val_13
        '
        Label_LT5_Val_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT5_Val_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Val_13.Location = New System.Drawing.Point(587, 127)
        Label_LT5_Val_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Val_13.Name = "Label_LT5_Val_13"
        Label_LT5_Val_13.Size = New System.Drawing.Size(53, 16)
        Label_LT5_Val_13.TabIndex = 182
        Label_LT5_Val_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT5_Name_9
        '
        Label_LT5_Name_9.AutoSize = True
        Label_LT5_Name_9.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Name_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Name_9.Location = New System.Drawing.Point(417, 20)
        Label_LT5_Name_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Name_9.Name = "Label_LT5_Name_9"
        Label_LT5_Name_9.Size = New System.Drawing.Size(152, 17)
        Label_LT5_Name_9.TabIndex = 165
        Label_LT5_Name_9.Text = "No. Valid Charge Term"
        '
        'Label_LT5_Val_11
        '
        Label_LT5_Val_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT5_Val_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Val_11.Location = New System.Drawing.Point(587, 73)
        Label_LT5_Val_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Val_11.Name = "Label_LT5_Val_11"
        Label_LT5_Val_11.Size = New System.Drawing.Size(53, 16)
        Label_LT5_Val_11.TabIndex = 174
        Label_LT5_Val_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT5_Log_9
        '
        CheckBox_LT5_Log_9.AutoSize = True
        CheckBox_LT5_Log_9.Location = New System.Drawing.Point(696, 20)
        CheckBox_LT5_Log_9.Margin = New System.Windows.Forms.Padding(4)
        CheckBox_LT5_Log_9.Name = "CheckBox_LT5_Log_9"
        CheckBox_LT5_Log_9.Size = New System.Drawing.Size(18, 17)
        CheckBox_LT5_Log_9.TabIndex = 164
        CheckBox_LT5_Log_9.UseVisualStyleBackColor = True
        '
        'Label_LT5_Name_11
        '
        Label_LT5_Name_11.AutoSize = True
        Label_LT5_Name_11.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Name_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Name_11.Location = New System.Drawing.Point(417, 75)
        Label_LT5_Name_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Name_11.Name = "Label_LT5_Name_11"
        Label_LT5_Name_11.Size = New System.Drawing.Size(143, 17)
        Label_LT5_Name_11.TabIndex = 173
        Label_LT5_Name_11.Text = "No. of Qmax Updates"
        '
        'Label_LT5_Val_9
        '
        Label_LT5_Val_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT5_Val_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Val_9.Location = New System.Drawing.Point(587, 20)
        Label_LT5_Val_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Val_9.Name = "Label_LT5_Val_9"
        Label_LT5_Val_9.Size = New System.Drawing.Size(53, 16)
        Label_LT5_Val_9.TabIndex = 166
        Label_LT5_Val_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT5_Unit_11
        '
        Label_LT5_Unit_11.AutoSize = True
        Label_LT5_Unit_11.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Unit_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Unit_11.Location = New System.Drawing.Point(644, 73)
        Label_LT5_Unit_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Unit_11.Name = "Label_LT5_Unit_11"
        Label_LT5_Unit_11.Size = New System.Drawing.Size(50, 17)
        Label_LT5_Unit_11.TabIndex = 175
        Label_LT5_Unit_11.Text = "events"
        '
        'Label_LT5_Unit_9
        '
        Label_LT5_Unit_9.AutoSize = True
        Label_LT5_Unit_9.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Unit_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Unit_9.Location = New System.Drawing.Point(644, 20)
        Label_LT5_Unit_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Unit_9.Name = "Label_LT5_Unit_9"
        Label_LT5_Unit_9.Size = New System.Drawing.Size(50, 17)
        Label_LT5_Unit_9.TabIndex = 167
        Label_LT5_Unit_9.Text = "events"
        '
        'CheckBox_LT5_Log_11
        '
        CheckBox_LT5_Log_11.AutoSize = True
        CheckBox_LT5_Log_11.Location = New System.Drawing.Point(696, 73)
        CheckBox_LT5_Log_11.Margin = New System.Windows.Forms.Padding(4)
        CheckBox_LT5_Log_11.Name = "CheckBox_LT5_Log_11"
        CheckBox_LT5_Log_11.Size = New System.Drawing.Size(18, 17)
        CheckBox_LT5_Log_11.TabIndex = 172
        CheckBox_LT5_Log_11.UseVisualStyleBackColor = True
        '
        'CheckBox_LT5_Log_12
        '
        CheckBox_LT5_Log_12.AutoSize = True
        CheckBox_LT5_Log_12.Location = New System.Drawing.Point(696, 100)
        CheckBox_LT5_Log_12.Margin = New System.Windows.Forms.Padding(4)
        CheckBox_LT5_Log_12.Name = "CheckBox_LT5_Log_12"
        CheckBox_LT5_Log_12.Size = New System.Drawing.Size(18, 17)
        CheckBox_LT5_Log_12.TabIndex = 176
        CheckBox_LT5_Log_12.UseVisualStyleBackColor = True
        '
        'CheckBox_LT5_Log_10
        '
        CheckBox_LT5_Log_10.AutoSize = True
        CheckBox_LT5_Log_10.Location = New System.Drawing.Point(696, 46)
        CheckBox_LT5_Log_10.Margin = New System.Windows.Forms.Padding(4)
        CheckBox_LT5_Log_10.Name = "CheckBox_LT5_Log_10"
        CheckBox_LT5_Log_10.Size = New System.Drawing.Size(18, 17)
        CheckBox_LT5_Log_10.TabIndex = 168
        CheckBox_LT5_Log_10.UseVisualStyleBackColor = True
        '
        'Label_LT5_Unit_10
        '
        Label_LT5_Unit_10.AutoSize = True
        Label_LT5_Unit_10.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Unit_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Unit_10.Location = New System.Drawing.Point(644, 46)
        Label_LT5_Unit_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Unit_10.Name = "Label_LT5_Unit_10"
        Label_LT5_Unit_10.Size = New System.Drawing.Size(47, 17)
        Label_LT5_Unit_10.TabIndex = 171
        Label_LT5_Unit_10.Text = "cycles"
        '
        'Label_LT5_Unit_12
        '
        Label_LT5_Unit_12.AutoSize = True
        Label_LT5_Unit_12.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Unit_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Unit_12.Location = New System.Drawing.Point(644, 100)
        Label_LT5_Unit_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Unit_12.Name = "Label_LT5_Unit_12"
        Label_LT5_Unit_12.Size = New System.Drawing.Size(47, 17)
        Label_LT5_Unit_12.TabIndex = 179
        Label_LT5_Unit_12.Text = "cycles"
        '
        'Label_LT5_Name_12
        '
        Label_LT5_Name_12.AutoSize = True
        Label_LT5_Name_12.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Name_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Name_12.Location = New System.Drawing.Point(417, 102)
        Label_LT5_Name_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Name_12.Name = "Label_LT5_Name_12"
        Label_LT5_Name_12.Size = New System.Drawing.Size(125, 17)
        Label_LT5_Name_12.TabIndex = 177
        Label_LT5_Name_12.Text = "Last Qmax Update"
        '
        'Label_LT5_Name_10
        '
        Label_LT5_Name_10.AutoSize = True
        Label_LT5_Name_10.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Name_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Name_10.Location = New System.Drawing.Point(417, 48)
        Label_LT5_Name_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Name_10.Name = "Label_LT5_Name_10"
        Label_LT5_Name_10.Size = New System.Drawing.Size(157, 17)
        Label_LT5_Name_10.TabIndex = 169
        Label_LT5_Name_10.Text = "Last Valid Charge Term"
        '
        'Label_LT5_Val_10
        '
        Label_LT5_Val_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT5_Val_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Val_10.Location = New System.Drawing.Point(587, 46)
        Label_LT5_Val_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Val_10.Name = "Label_LT5_Val_10"
        Label_LT5_Val_10.Size = New System.Drawing.Size(53, 16)
        Label_LT5_Val_10.TabIndex = 170
        Label_LT5_Val_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT5_Val_12
        '
        Label_LT5_Val_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT5_Val_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Val_12.Location = New System.Drawing.Point(587, 100)
        Label_LT5_Val_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Val_12.Name = "Label_LT5_Val_12"
        Label_LT5_Val_12.Size = New System.Drawing.Size(53, 16)
        Label_LT5_Val_12.TabIndex = 178
        Label_LT5_Val_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT5_Name_6
        '
        Label_LT5_Name_6.AutoSize = True
        Label_LT5_Name_6.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Name_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Name_6.Location = New System.Drawing.Point(1, 153)
        Label_LT5_Name_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Name_6.Name = "Label_LT5_Name_6"
        Label_LT5_Name_6.Size = New System.Drawing.Size(109, 17)
        Label_LT5_Name_6.TabIndex = 144
        Label_LT5_Name_6.Text = "Last OTD Event"
        '
        'Label_LT5_Val_8
        '
        Label_LT5_Val_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT5_Val_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Val_8.Location = New System.Drawing.Point(171, 206)
        Label_LT5_Val_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Val_8.Name = "Label_LT5_Val_8"
        Label_LT5_Val_8.Size = New System.Drawing.Size(53, 16)
        Label_LT5_Val_8.TabIndex = 154
        Label_LT5_Val_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT5_Log_6
        '
        CheckBox_LT5_Log_6.AutoSize = True
        CheckBox_LT5_Log_6.Location = New System.Drawing.Point(280, 153)
        CheckBox_LT5_Log_6.Margin = New System.Windows.Forms.Padding(4)
        CheckBox_LT5_Log_6.Name = "CheckBox_LT5_Log_6"
        CheckBox_LT5_Log_6.Size = New System.Drawing.Size(18, 17)
        CheckBox_LT5_Log_6.TabIndex = 143
        CheckBox_LT5_Log_6.UseVisualStyleBackColor = True
        '
        'Label_LT5_Name_8
        '
        Label_LT5_Name_8.AutoSize = True
        Label_LT5_Name_8.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Name_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Name_8.Location = New System.Drawing.Point(1, 208)
        Label_LT5_Name_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Name_8.Name = "Label_LT5_Name_8"
        Label_LT5_Name_8.Size = New System.Drawing.Size(107, 17)
        Label_LT5_Name_8.TabIndex = 153
        Label_LT5_Name_8.Text = "Last OTF Event"
        '
        'Label_LT5_Val_6
        '
        Label_LT5_Val_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT5_Val_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Val_6.Location = New System.Drawing.Point(171, 153)
        Label_LT5_Val_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Val_6.Name = "Label_LT5_Val_6"
        Label_LT5_Val_6.Size = New System.Drawing.Size(53, 16)
        Label_LT5_Val_6.TabIndex = 145
        Label_LT5_Val_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT5_Unit_8
        '
        Label_LT5_Unit_8.AutoSize = True
        Label_LT5_Unit_8.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Unit_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Unit_8.Location = New System.Drawing.Point(228, 206)
        Label_LT5_Unit_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Unit_8.Name = "Label_LT5_Unit_8"
        Label_LT5_Unit_8.Size = New System.Drawing.Size(47, 17)
        Label_LT5_Unit_8.TabIndex = 155
        Label_LT5_Unit_8.Text = "cycles"
        '
        'Label_LT5_Unit_6
        '
        Label_LT5_Unit_6.AutoSize = True
        Label_LT5_Unit_6.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Unit_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Unit_6.Location = New System.Drawing.Point(228, 153)
        Label_LT5_Unit_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Unit_6.Name = "Label_LT5_Unit_6"
        Label_LT5_Unit_6.Size = New System.Drawing.Size(47, 17)
        Label_LT5_Unit_6.TabIndex = 146
        Label_LT5_Unit_6.Text = "cycles"
        '
        'CheckBox_LT5_Log_8
        '
        CheckBox_LT5_Log_8.AutoSize = True
        CheckBox_LT5_Log_8.Location = New System.Drawing.Point(280, 206)
        CheckBox_LT5_Log_8.Margin = New System.Windows.Forms.Padding(4)
        CheckBox_LT5_Log_8.Name = "CheckBox_LT5_Log_8"
        CheckBox_LT5_Log_8.Size = New System.Drawing.Size(18, 17)
        CheckBox_LT5_Log_8.TabIndex = 152
        CheckBox_LT5_Log_8.UseVisualStyleBackColor = True
        '
        'CheckBox_LT5_Log_7
        '
        CheckBox_LT5_Log_7.AutoSize = True
        CheckBox_LT5_Log_7.Location = New System.Drawing.Point(280, 178)
        CheckBox_LT5_Log_7.Margin = New System.Windows.Forms.Padding(4)
        CheckBox_LT5_Log_7.Name = "CheckBox_LT5_Log_7"
        CheckBox_LT5_Log_7.Size = New System.Drawing.Size(18, 17)
        CheckBox_LT5_Log_7.TabIndex = 148
        CheckBox_LT5_Log_7.UseVisualStyleBackColor = True
        '
        'Label_LT5_Unit_7
        '
        Label_LT5_Unit_7.AutoSize = True
        Label_LT5_Unit_7.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Unit_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Unit_7.Location = New System.Drawing.Point(228, 178)
        Label_LT5_Unit_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Unit_7.Name = "Label_LT5_Unit_7"
        Label_LT5_Unit_7.Size = New System.Drawing.Size(50, 17)
        Label_LT5_Unit_7.TabIndex = 151
        Label_LT5_Unit_7.Text = "events"
        '
        'Label_LT5_Name_7
        '
        Label_LT5_Name_7.AutoSize = True
        Label_LT5_Name_7.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Name_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Name_7.Location = New System.Drawing.Point(1, 181)
        Label_LT5_Name_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Name_7.Name = "Label_LT5_Name_7"
        Label_LT5_Name_7.Size = New System.Drawing.Size(125, 17)
        Label_LT5_Name_7.TabIndex = 149
        Label_LT5_Name_7.Text = "No. of OTF Events"
        '
        'Label_LT5_Val_7
        '
        Label_LT5_Val_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT5_Val_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Val_7.Location = New System.Drawing.Point(171, 178)
        Label_LT5_Val_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Val_7.Name = "Label_LT5_Val_7"
        Label_LT5_Val_7.Size = New System.Drawing.Size(53, 16)
        Label_LT5_Val_7.TabIndex = 150
        Label_LT5_Val_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT5_Log_5
        '
        CheckBox_LT5_Log_5.AutoSize = True
        CheckBox_LT5_Log_5.Location = New System.Drawing.Point(280, 127)
        CheckBox_LT5_Log_5.Margin = New System.Windows.Forms.Padding(4)
        CheckBox_LT5_Log_5.Name = "CheckBox_LT5_Log_5"
        CheckBox_LT5_Log_5.Size = New System.Drawing.Size(18, 17)
        CheckBox_LT5_Log_5.TabIndex = 139
        CheckBox_LT5_Log_5.UseVisualStyleBackColor = True
        '
        'Label_LT5_Unit_5
        '
        Label_LT5_Unit_5.AutoSize = True
        Label_LT5_Unit_5.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Unit_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Unit_5.Location = New System.Drawing.Point(228, 127)
        Label_LT5_Unit_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Unit_5.Name = "Label_LT5_Unit_5"
        Label_LT5_Unit_5.Size = New System.Drawing.Size(50, 17)
        Label_LT5_Unit_5.TabIndex = 142
        Label_LT5_Unit_5.Text = "events"
        '
        'Label_LT5_Name_5
        '
        Label_LT5_Name_5.AutoSize = True
        Label_LT5_Name_5.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Name_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Name_5.Location = New System.Drawing.Point(1, 129)
        Label_LT5_Name_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Name_5.Name = "Label_LT5_Name_5"
        Label_LT5_Name_5.Size = New System.Drawing.Size(127, 17)
        Label_LT5_Name_5.TabIndex = 140
        Label_LT5_Name_5.Text = "No. of OTD Events"
        '
        'Label_LT5_Val_5
        '
        Label_LT5_Val_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT5_Val_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Val_5.Location = New System.Drawing.Point(171, 127)
        Label_LT5_Val_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Val_5.Name = "Label_LT5_Val_5"
        Label_LT5_Val_5.Size = New System.Drawing.Size(53, 16)
        Label_LT5_Val_5.TabIndex = 141
        Label_LT5_Val_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT5_Name_1
        '
        Label_LT5_Name_1.AutoSize = True
        Label_LT5_Name_1.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Name_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Name_1.Location = New System.Drawing.Point(1, 20)
        Label_LT5_Name_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Name_1.Name = "Label_LT5_Name_1"
        Label_LT5_Name_1.Size = New System.Drawing.Size(133, 17)
        Label_LT5_Name_1.TabIndex = 121
        Label_LT5_Name_1.Text = "No. of ASCC Events"
        '
        'Label_LT5_Val_3
        '
        Label_LT5_Val_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT5_Val_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Val_3.Location = New System.Drawing.Point(171, 73)
        Label_LT5_Val_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Val_3.Name = "Label_LT5_Val_3"
        Label_LT5_Val_3.Size = New System.Drawing.Size(53, 16)
        Label_LT5_Val_3.TabIndex = 132
        Label_LT5_Val_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT5_Log_1
        '
        CheckBox_LT5_Log_1.AutoSize = True
        CheckBox_LT5_Log_1.Location = New System.Drawing.Point(280, 20)
        CheckBox_LT5_Log_1.Margin = New System.Windows.Forms.Padding(4)
        CheckBox_LT5_Log_1.Name = "CheckBox_LT5_Log_1"
        CheckBox_LT5_Log_1.Size = New System.Drawing.Size(18, 17)
        CheckBox_LT5_Log_1.TabIndex = 120
        CheckBox_LT5_Log_1.UseVisualStyleBackColor = True
        '
        'Label_LT5_Name_3
        '
        Label_LT5_Name_3.AutoSize = True
        Label_LT5_Name_3.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Name_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Name_3.Location = New System.Drawing.Point(1, 75)
        Label_LT5_Name_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Name_3.Name = "Label_LT5_Name_3"
        Label_LT5_Name_3.Size = New System.Drawing.Size(126, 17)
        Label_LT5_Name_3.TabIndex = 131
        Label_LT5_Name_3.Text = "No. of OTC Events"
        '
        'Label_LT5_Val_1
        '
        Label_LT5_Val_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT5_Val_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Val_1.Location = New System.Drawing.Point(171, 20)
        Label_LT5_Val_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Val_1.Name = "Label_LT5_Val_1"
        Label_LT5_Val_1.Size = New System.Drawing.Size(53, 16)
        Label_LT5_Val_1.TabIndex = 122
        Label_LT5_Val_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT5_Unit_3
        '
        Label_LT5_Unit_3.AutoSize = True
        Label_LT5_Unit_3.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Unit_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Unit_3.Location = New System.Drawing.Point(228, 73)
        Label_LT5_Unit_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Unit_3.Name = "Label_LT5_Unit_3"
        Label_LT5_Unit_3.Size = New System.Drawing.Size(50, 17)
        Label_LT5_Unit_3.TabIndex = 133
        Label_LT5_Unit_3.Text = "events"
        '
        'Label_LT5_Unit_1
        '
        Label_LT5_Unit_1.AutoSize = True
        Label_LT5_Unit_1.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Unit_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Unit_1.Location = New System.Drawing.Point(228, 20)
        Label_LT5_Unit_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Unit_1.Name = "Label_LT5_Unit_1"
        Label_LT5_Unit_1.Size = New System.Drawing.Size(50, 17)
        Label_LT5_Unit_1.TabIndex = 123
        Label_LT5_Unit_1.Text = "events"
        '
        'CheckBox_LT5_Log_3
        '
        CheckBox_LT5_Log_3.AutoSize = True
        CheckBox_LT5_Log_3.Location = New System.Drawing.Point(280, 73)
        CheckBox_LT5_Log_3.Margin = New System.Windows.Forms.Padding(4)
        CheckBox_LT5_Log_3.Name = "CheckBox_LT5_Log_3"
        CheckBox_LT5_Log_3.Size = New System.Drawing.Size(18, 17)
        CheckBox_LT5_Log_3.TabIndex = 130
        CheckBox_LT5_Log_3.UseVisualStyleBackColor = True
        '
        'CheckBox_Scan_LT5
        '
        CheckBox_Scan_LT5.AutoSize = True
        CheckBox_Scan_LT5.Location = New System.Drawing.Point(324, 20)
        CheckBox_Scan_LT5.Margin = New System.Windows.Forms.Padding(4)
        CheckBox_Scan_LT5.Name = "CheckBox_Scan_LT5"
        CheckBox_Scan_LT5.Size = New System.Drawing.Size(18, 17)
        CheckBox_Scan_LT5.TabIndex = 124
        CheckBox_Scan_LT5.UseVisualStyleBackColor = True
        '
        'CheckBox_LT5_Log_4
        '
        CheckBox_LT5_Log_4.AutoSize = True
        CheckBox_LT5_Log_4.Location = New System.Drawing.Point(280, 100)
        CheckBox_LT5_Log_4.Margin = New System.Windows.Forms.Padding(4)
        CheckBox_LT5_Log_4.Name = "CheckBox_LT5_Log_4"
        CheckBox_LT5_Log_4.Size = New System.Drawing.Size(18, 17)
        CheckBox_LT5_Log_4.TabIndex = 135
        CheckBox_LT5_Log_4.UseVisualStyleBackColor = True
        '
        'CheckBox_LT5_Log_2
        '
        CheckBox_LT5_Log_2.AutoSize = True
        CheckBox_LT5_Log_2.Location = New System.Drawing.Point(280, 46)
        CheckBox_LT5_Log_2.Margin = New System.Windows.Forms.Padding(4)
        CheckBox_LT5_Log_2.Name = "CheckBox_LT5_Log_2"
        CheckBox_LT5_Log_2.Size = New System.Drawing.Size(18, 17)
        CheckBox_LT5_Log_2.TabIndex = 125
        CheckBox_LT5_Log_2.UseVisualStyleBackColor = True
        '
        'Label_LT5_Unit_2
        '
        Label_LT5_Unit_2.AutoSize = True
        Label_LT5_Unit_2.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Unit_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Unit_2.Location = New System.Drawing.Point(228, 46)
        Label_LT5_Unit_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Unit_2.Name = "Label_LT5_Unit_2"
        Label_LT5_Unit_2.Size = New System.Drawing.Size(47, 17)
        Label_LT5_Unit_2.TabIndex = 128
        Label_LT5_Unit_2.Text = "cycles"
        '
        'Label_LT5_Unit_4
        '
        Label_LT5_Unit_4.AutoSize = True
        Label_LT5_Unit_4.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Unit_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Unit_4.Location = New System.Drawing.Point(228, 100)
        Label_LT5_Unit_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Unit_4.Name = "Label_LT5_Unit_4"
        Label_LT5_Unit_4.Size = New System.Drawing.Size(47, 17)
        Label_LT5_Unit_4.TabIndex = 138
        Label_LT5_Unit_4.Text = "cycles"
        '
        'Label_LT5_Name_4
        '
        Label_LT5_Name_4.AutoSize = True
        Label_LT5_Name_4.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Name_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Name_4.Location = New System.Drawing.Point(1, 102)
        Label_LT5_Name_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Name_4.Name = "Label_LT5_Name_4"
        Label_LT5_Name_4.Size = New System.Drawing.Size(108, 17)
        Label_LT5_Name_4.TabIndex = 136
        Label_LT5_Name_4.Text = "Last OTC Event"
        '
        'Label_LT5_Name_2
        '
        Label_LT5_Name_2.AutoSize = True
        Label_LT5_Name_2.BackColor = System.Drawing.Color.Transparent
        Label_LT5_Name_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Name_2.Location = New System.Drawing.Point(1, 48)
        Label_LT5_Name_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Name_2.Name = "Label_LT5_Name_2"
        Label_LT5_Name_2.Size = New System.Drawing.Size(115, 17)
        Label_LT5_Name_2.TabIndex = 126
        Label_LT5_Name_2.Text = "Last ASCC Event"
        '
        'Label_LT5_Val_2
        '
        Label_LT5_Val_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT5_Val_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Val_2.Location = New System.Drawing.Point(171, 46)
        Label_LT5_Val_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Val_2.Name = "Label_LT5_Val_2"
        Label_LT5_Val_2.Size = New System.Drawing.Size(53, 16)
        Label_LT5_Val_2.TabIndex = 127
        Label_LT5_Val_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT5_Val_4
        '
        Label_LT5_Val_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_LT5_Val_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LT5_Val_4.Location = New System.Drawing.Point(171, 100)
        Label_LT5_Val_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_LT5_Val_4.Name = "Label_LT5_Val_4"
        Label_LT5_Val_4.Size = New System.Drawing.Size(53, 16)
        Label_LT5_Val_4.TabIndex = 137
        Label_LT5_Val_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label123
        '
        Label123.AutoSize = True
        Label123.BackColor = System.Drawing.Color.Transparent
        Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label123.Location = New System.Drawing.Point(648, 420)
        Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(32, 17)
        Label123.TabIndex = 173
        Label123.Text = "Hex"
        '
        'RSOCLabel
        '
        RSOCLabel.AutoSize = True
        RSOCLabel.BackColor = System.Drawing.Color.Transparent
        RSOCLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RSOCLabel.Location = New System.Drawing.Point(5, 364)
        RSOCLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RSOCLabel.Name = "RSOCLabel"
        RSOCLabel.Size = New System.Drawing.Size(162, 17)
        RSOCLabel.TabIndex = 76
        RSOCLabel.Text = "Relative State of Charge"
        '
        'CheckBox154
        '
        CheckBox154.AutoSize = True
        CheckBox154.Location = New System.Drawing.Point(745, 420)
        CheckBox154.Margin = New System.Windows.Forms.Padding(4)
        CheckBox154.Name = "CheckBox154"
        CheckBox154.Size = New System.Drawing.Size(18, 17)
        CheckBox154.TabIndex = 174
        CheckBox154.UseVisualStyleBackColor = True
        '
        'LifetimeDataBlock1_GroupBox
        '
        LifetimeDataBlock1_GroupBox.Controls.Add(Min_Max_Button_LDB1)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Name_15)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Val_17)
        LifetimeDataBlock1_GroupBox.Controls.Add(CheckBox_LT1_Log_15)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Name_17)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Val_15)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Unit_17)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Unit_15)
        LifetimeDataBlock1_GroupBox.Controls.Add(CheckBox_LT1_Log_17)
        LifetimeDataBlock1_GroupBox.Controls.Add(CheckBox_LT1_Log_18)
        LifetimeDataBlock1_GroupBox.Controls.Add(CheckBox_LT1_Log_16)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Unit_16)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Unit_18)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Name_18)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Name_16)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Val_16)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Val_18)
        LifetimeDataBlock1_GroupBox.Controls.Add(CheckBox_LT1_Log_14)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Unit_14)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Name_14)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Val_14)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Name_10)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Val_12)
        LifetimeDataBlock1_GroupBox.Controls.Add(CheckBox_LT1_Log_10)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Name_12)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Val_10)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Unit_12)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Unit_10)
        LifetimeDataBlock1_GroupBox.Controls.Add(CheckBox_LT1_Log_12)
        LifetimeDataBlock1_GroupBox.Controls.Add(CheckBox_LT1_Log_13)
        LifetimeDataBlock1_GroupBox.Controls.Add(CheckBox_LT1_Log_11)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Unit_11)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Unit_13)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Name_13)
        LifetimeDataBlock1_GroupBox.Controls.Add(Label_LT1_Name_11)
    End Sub

End Class
