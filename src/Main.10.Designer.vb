Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.Label_Custom_Val_5.Name = "Label_Custom_Val_5"
        Me.Label_Custom_Val_5.Size = New System.Drawing.Size(507, 16)
        Me.Label_Custom_Val_5.TabIndex = 208
        Me.Label_Custom_Val_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Custom_Name_5
        '
        Me.Label_Custom_Name_5.AutoSize = True
        Me.Label_Custom_Name_5.BackColor = System.Drawing.Color.Transparent
        Me.Label_Custom_Name_5.Enabled = False
        Me.Label_Custom_Name_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Name_5.Location = New System.Drawing.Point(0, 129)
        Me.Label_Custom_Name_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_Name_5.Name = "Label_Custom_Name_5"
        Me.Label_Custom_Name_5.Size = New System.Drawing.Size(67, 17)
        Me.Label_Custom_Name_5.TabIndex = 207
        Me.Label_Custom_Name_5.Text = "Custom 5"
        '
        'Label_Custom_Unit_5
        '
        Me.Label_Custom_Unit_5.AutoSize = True
        Me.Label_Custom_Unit_5.BackColor = System.Drawing.Color.Transparent
        Me.Label_Custom_Unit_5.Enabled = False
        Me.Label_Custom_Unit_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Unit_5.Location = New System.Drawing.Point(644, 127)
        Me.Label_Custom_Unit_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_Unit_5.Name = "Label_Custom_Unit_5"
        Me.Label_Custom_Unit_5.Size = New System.Drawing.Size(45, 17)
        Me.Label_Custom_Unit_5.TabIndex = 209
        Me.Label_Custom_Unit_5.Text = "Unit 5"
        '
        'CheckBox_Custom_Log_5
        '
        Me.CheckBox_Custom_Log_5.AutoSize = True
        Me.CheckBox_Custom_Log_5.Enabled = False
        Me.CheckBox_Custom_Log_5.Location = New System.Drawing.Point(695, 127)
        Me.CheckBox_Custom_Log_5.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Custom_Log_5.Name = "CheckBox_Custom_Log_5"
        Me.CheckBox_Custom_Log_5.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_Custom_Log_5.TabIndex = 206
        Me.CheckBox_Custom_Log_5.UseVisualStyleBackColor = True
        '
        'CheckBox_Custom_Log_6
        '
        Me.CheckBox_Custom_Log_6.AutoSize = True
        Me.CheckBox_Custom_Log_6.Enabled = False
        Me.CheckBox_Custom_Log_6.Location = New System.Drawing.Point(695, 154)
        Me.CheckBox_Custom_Log_6.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Custom_Log_6.Name = "CheckBox_Custom_Log_6"
        Me.CheckBox_Custom_Log_6.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_Custom_Log_6.TabIndex = 210
        Me.CheckBox_Custom_Log_6.UseVisualStyleBackColor = True
        '
        'Label_Custom_Unit_6
        '
        Me.Label_Custom_Unit_6.AutoSize = True
        Me.Label_Custom_Unit_6.BackColor = System.Drawing.Color.Transparent
        Me.Label_Custom_Unit_6.Enabled = False
        Me.Label_Custom_Unit_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Unit_6.Location = New System.Drawing.Point(644, 154)
        Me.Label_Custom_Unit_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_Unit_6.Name = "Label_Custom_Unit_6"
        Me.Label_Custom_Unit_6.Size = New System.Drawing.Size(45, 17)
        Me.Label_Custom_Unit_6.TabIndex = 213
        Me.Label_Custom_Unit_6.Text = "Unit 6"
        '
        'Label_Custom_Name_6
        '
        Me.Label_Custom_Name_6.AutoSize = True
        Me.Label_Custom_Name_6.BackColor = System.Drawing.Color.Transparent
        Me.Label_Custom_Name_6.Enabled = False
        Me.Label_Custom_Name_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Name_6.Location = New System.Drawing.Point(0, 156)
        Me.Label_Custom_Name_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_Name_6.Name = "Label_Custom_Name_6"
        Me.Label_Custom_Name_6.Size = New System.Drawing.Size(67, 17)
        Me.Label_Custom_Name_6.TabIndex = 211
        Me.Label_Custom_Name_6.Text = "Custom 6"
        '
        'Label_Custom_Val_6
        '
        Me.Label_Custom_Val_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Custom_Val_6.Enabled = False
        Me.Label_Custom_Val_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Val_6.Location = New System.Drawing.Point(133, 154)
        Me.Label_Custom_Val_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_Val_6.Name = "Label_Custom_Val_6"
        Me.Label_Custom_Val_6.Size = New System.Drawing.Size(507, 16)
        Me.Label_Custom_Val_6.TabIndex = 212
        Me.Label_Custom_Val_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Min_Max_Button_Custom
        '
        Me.Min_Max_Button_Custom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Min_Max_Button_Custom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Max_Button_Custom.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Min_Max_Button_Custom.ImageKey = "(none)"
        Me.Min_Max_Button_Custom.Location = New System.Drawing.Point(149, 0)
        Me.Min_Max_Button_Custom.Margin = New System.Windows.Forms.Padding(4)
        Me.Min_Max_Button_Custom.Name = "Min_Max_Button_Custom"
        Me.Min_Max_Button_Custom.Size = New System.Drawing.Size(21, 20)
        Me.Min_Max_Button_Custom.TabIndex = 205
        Me.ToolTip.SetToolTip(Me.Min_Max_Button_Custom, "Click to expand/collaps DAStatus 2")
        Me.Min_Max_Button_Custom.UseVisualStyleBackColor = True
        '
        'Label_Custom_Name_1
        '
        Me.Label_Custom_Name_1.AutoSize = True
        Me.Label_Custom_Name_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Custom_Name_1.Enabled = False
        Me.Label_Custom_Name_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Name_1.Location = New System.Drawing.Point(1, 20)
        Me.Label_Custom_Name_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_Name_1.Name = "Label_Custom_Name_1"
        Me.Label_Custom_Name_1.Size = New System.Drawing.Size(67, 17)
        Me.Label_Custom_Name_1.TabIndex = 121
        Me.Label_Custom_Name_1.Text = "Custom 1"
        '
        'Label_Custom_Val_3
        '
        Me.Label_Custom_Val_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Custom_Val_3.Enabled = False
        Me.Label_Custom_Val_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Val_3.Location = New System.Drawing.Point(133, 73)
        Me.Label_Custom_Val_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_Val_3.Name = "Label_Custom_Val_3"
        Me.Label_Custom_Val_3.Size = New System.Drawing.Size(91, 16)
        Me.Label_Custom_Val_3.TabIndex = 132
        Me.Label_Custom_Val_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Custom_Log_1
        '
        Me.CheckBox_Custom_Log_1.AutoSize = True
        Me.CheckBox_Custom_Log_1.Enabled = False
        Me.CheckBox_Custom_Log_1.Location = New System.Drawing.Point(280, 20)
        Me.CheckBox_Custom_Log_1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Custom_Log_1.Name = "CheckBox_Custom_Log_1"
        Me.CheckBox_Custom_Log_1.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_Custom_Log_1.TabIndex = 120
        Me.CheckBox_Custom_Log_1.UseVisualStyleBackColor = True
        '
        'Label_Custom_Name_3
        '
        Me.Label_Custom_Name_3.AutoSize = True
        Me.Label_Custom_Name_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Custom_Name_3.Enabled = False
        Me.Label_Custom_Name_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Name_3.Location = New System.Drawing.Point(1, 75)
        Me.Label_Custom_Name_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_Name_3.Name = "Label_Custom_Name_3"
        Me.Label_Custom_Name_3.Size = New System.Drawing.Size(67, 17)
        Me.Label_Custom_Name_3.TabIndex = 131
        Me.Label_Custom_Name_3.Text = "Custom 3"
        '
        'Label_Custom_Val_1
        '
        Me.Label_Custom_Val_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Custom_Val_1.Enabled = False
        Me.Label_Custom_Val_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Val_1.Location = New System.Drawing.Point(133, 20)
        Me.Label_Custom_Val_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_Val_1.Name = "Label_Custom_Val_1"
        Me.Label_Custom_Val_1.Size = New System.Drawing.Size(91, 16)
        Me.Label_Custom_Val_1.TabIndex = 122
        Me.Label_Custom_Val_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Custom_Unit_3
        '
        Me.Label_Custom_Unit_3.AutoSize = True
        Me.Label_Custom_Unit_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Custom_Unit_3.Enabled = False
        Me.Label_Custom_Unit_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Unit_3.Location = New System.Drawing.Point(228, 73)
        Me.Label_Custom_Unit_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_Unit_3.Name = "Label_Custom_Unit_3"
        Me.Label_Custom_Unit_3.Size = New System.Drawing.Size(45, 17)
        Me.Label_Custom_Unit_3.TabIndex = 133
        Me.Label_Custom_Unit_3.Text = "Unit 3"
        '
        'Label_Custom_Unit_1
        '
        Me.Label_Custom_Unit_1.AutoSize = True
        Me.Label_Custom_Unit_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Custom_Unit_1.Enabled = False
        Me.Label_Custom_Unit_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Unit_1.Location = New System.Drawing.Point(228, 20)
        Me.Label_Custom_Unit_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_Unit_1.Name = "Label_Custom_Unit_1"
        Me.Label_Custom_Unit_1.Size = New System.Drawing.Size(45, 17)
        Me.Label_Custom_Unit_1.TabIndex = 123
        Me.Label_Custom_Unit_1.Text = "Unit 1"
        '
        'CheckBox_Custom_Log_3
        '
        Me.CheckBox_Custom_Log_3.AutoSize = True
        Me.CheckBox_Custom_Log_3.Enabled = False
        Me.CheckBox_Custom_Log_3.Location = New System.Drawing.Point(280, 73)
        Me.CheckBox_Custom_Log_3.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Custom_Log_3.Name = "CheckBox_Custom_Log_3"
        Me.CheckBox_Custom_Log_3.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_Custom_Log_3.TabIndex = 130
        Me.CheckBox_Custom_Log_3.UseVisualStyleBackColor = True
        '
        'CheckBox_Scan_Custom_1
        '
        Me.CheckBox_Scan_Custom_1.AutoSize = True
        Me.CheckBox_Scan_Custom_1.Enabled = False
        Me.CheckBox_Scan_Custom_1.Location = New System.Drawing.Point(324, 20)
        Me.CheckBox_Scan_Custom_1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Scan_Custom_1.Name = "CheckBox_Scan_Custom_1"
        Me.CheckBox_Scan_Custom_1.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_Scan_Custom_1.TabIndex = 124
        Me.CheckBox_Scan_Custom_1.UseVisualStyleBackColor = True
        '
        'CheckBox_Custom_Log_4
        '
        Me.CheckBox_Custom_Log_4.AutoSize = True
        Me.CheckBox_Custom_Log_4.Enabled = False
        Me.CheckBox_Custom_Log_4.Location = New System.Drawing.Point(695, 100)
        Me.CheckBox_Custom_Log_4.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Custom_Log_4.Name = "CheckBox_Custom_Log_4"
        Me.CheckBox_Custom_Log_4.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_Custom_Log_4.TabIndex = 135
        Me.CheckBox_Custom_Log_4.UseVisualStyleBackColor = True
        '
        'CheckBox_Custom_Log_2
        '
        Me.CheckBox_Custom_Log_2.AutoSize = True
        Me.CheckBox_Custom_Log_2.Enabled = False
        Me.CheckBox_Custom_Log_2.Location = New System.Drawing.Point(280, 46)
        Me.CheckBox_Custom_Log_2.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Custom_Log_2.Name = "CheckBox_Custom_Log_2"
        Me.CheckBox_Custom_Log_2.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_Custom_Log_2.TabIndex = 125
        Me.CheckBox_Custom_Log_2.UseVisualStyleBackColor = True
        '
        'Label_Custom_Unit_2
        '
        Me.Label_Custom_Unit_2.AutoSize = True
        Me.Label_Custom_Unit_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Custom_Unit_2.Enabled = False
        Me.Label_Custom_Unit_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Unit_2.Location = New System.Drawing.Point(228, 46)
        Me.Label_Custom_Unit_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_Unit_2.Name = "Label_Custom_Unit_2"
        Me.Label_Custom_Unit_2.Size = New System.Drawing.Size(45, 17)
        Me.Label_Custom_Unit_2.TabIndex = 128
        Me.Label_Custom_Unit_2.Text = "Unit 2"
        '
        'Label_Custom_Unit_4
        '
        Me.Label_Custom_Unit_4.AutoSize = True
        Me.Label_Custom_Unit_4.BackColor = System.Drawing.Color.Transparent
        Me.Label_Custom_Unit_4.Enabled = False
        Me.Label_Custom_Unit_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Unit_4.Location = New System.Drawing.Point(644, 100)
        Me.Label_Custom_Unit_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_Unit_4.Name = "Label_Custom_Unit_4"
        Me.Label_Custom_Unit_4.Size = New System.Drawing.Size(45, 17)
        Me.Label_Custom_Unit_4.TabIndex = 138
        Me.Label_Custom_Unit_4.Text = "Unit 4"
        '
        'Label_Custom_Name_4
        '
        Me.Label_Custom_Name_4.AutoSize = True
        Me.Label_Custom_Name_4.BackColor = System.Drawing.Color.Transparent
        Me.Label_Custom_Name_4.Enabled = False
        Me.Label_Custom_Name_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Name_4.Location = New System.Drawing.Point(1, 102)
        Me.Label_Custom_Name_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_Name_4.Name = "Label_Custom_Name_4"
        Me.Label_Custom_Name_4.Size = New System.Drawing.Size(67, 17)
        Me.Label_Custom_Name_4.TabIndex = 136
        Me.Label_Custom_Name_4.Text = "Custom 4"
        '
        'Label_Custom_Name_2
        '
        Me.Label_Custom_Name_2.AutoSize = True
        Me.Label_Custom_Name_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Custom_Name_2.Enabled = False
        Me.Label_Custom_Name_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Name_2.Location = New System.Drawing.Point(1, 48)
        Me.Label_Custom_Name_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_Name_2.Name = "Label_Custom_Name_2"
        Me.Label_Custom_Name_2.Size = New System.Drawing.Size(67, 17)
        Me.Label_Custom_Name_2.TabIndex = 126
        Me.Label_Custom_Name_2.Text = "Custom 2"
        '
        'Label_Custom_Val_2
        '
        Me.Label_Custom_Val_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Custom_Val_2.Enabled = False
        Me.Label_Custom_Val_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Val_2.Location = New System.Drawing.Point(133, 46)
        Me.Label_Custom_Val_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_Val_2.Name = "Label_Custom_Val_2"
        Me.Label_Custom_Val_2.Size = New System.Drawing.Size(91, 16)
        Me.Label_Custom_Val_2.TabIndex = 127
        Me.Label_Custom_Val_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Custom_Val_4
        '
        Me.Label_Custom_Val_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Custom_Val_4.Enabled = False
        Me.Label_Custom_Val_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Custom_Val_4.Location = New System.Drawing.Point(133, 100)
        Me.Label_Custom_Val_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Custom_Val_4.Name = "Label_Custom_Val_4"
        Me.Label_Custom_Val_4.Size = New System.Drawing.Size(507, 16)
        Me.Label_Custom_Val_4.TabIndex = 137
        Me.Label_Custom_Val_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Help_Develop_Label
        '
        Me.Help_Develop_Label.AutoSize = True
        Me.Help_Develop_Label.BackColor = System.Drawing.Color.Transparent
        Me.Help_Develop_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Help_Develop_Label.Location = New System.Drawing.Point(5, 2151)
        Me.Help_Develop_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Help_Develop_Label.Name = "Help_Develop_Label"
        Me.Help_Develop_Label.Size = New System.Drawing.Size(257, 17)
        Me.Help_Develop_Label.TabIndex = 264
        Me.Help_Develop_Label.Text = "For developing needs - can be Deleted!"
        Me.Help_Develop_Label.Visible = False
        '
        'Bq40z50_SafetyAlertLabel
        '
        Me.Bq40z50_SafetyAlertLabel.AutoSize = True
        Me.Bq40z50_SafetyAlertLabel.BackColor = System.Drawing.Color.Transparent
        Me.Bq40z50_SafetyAlertLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq40z50_SafetyAlertLabel.Location = New System.Drawing.Point(421, 449)
        Me.Bq40z50_SafetyAlertLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SafetyAlertLabel.Name = "Bq40z50_SafetyAlertLabel"
        Me.Bq40z50_SafetyAlertLabel.Size = New System.Drawing.Size(81, 17)
        Me.Bq40z50_SafetyAlertLabel.TabIndex = 176
        Me.Bq40z50_SafetyAlertLabel.Text = "Safety Alert"
        '
        'DAStatus2_GroupBox
        '
        Me.DAStatus2_GroupBox.Controls.Add(Me.Min_Max_Button_DAS2)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Name_1)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Val_7)
        Me.DAStatus2_GroupBox.Controls.Add(Me.CheckBox_DAStat2_Log_1)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Name_7)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Val_1)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Unit_7)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Unit_1)
        Me.DAStatus2_GroupBox.Controls.Add(Me.CheckBox_DAStat2_Log_7)
        Me.DAStatus2_GroupBox.Controls.Add(Me.CheckBox_DAStat2_Log_8)
        Me.DAStatus2_GroupBox.Controls.Add(Me.CheckBox_DAStat2_Log_6)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Unit_6)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Unit_8)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Name_8)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Name_6)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Val_6)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Val_8)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Name_2)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Val_4)
        Me.DAStatus2_GroupBox.Controls.Add(Me.CheckBox_DAStat2_Log_2)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Name_4)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Val_2)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Unit_4)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Unit_2)
        Me.DAStatus2_GroupBox.Controls.Add(Me.CheckBox_DAStat2_Log_4)
        Me.DAStatus2_GroupBox.Controls.Add(Me.CheckBox_Scan_DAStat2)
        Me.DAStatus2_GroupBox.Controls.Add(Me.CheckBox_DAStat2_Log_5)
        Me.DAStatus2_GroupBox.Controls.Add(Me.CheckBox_DAStat2_Log_3)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Unit_3)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Unit_5)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Name_5)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Name_3)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Val_3)
        Me.DAStatus2_GroupBox.Controls.Add(Me.Label_DAStat2_Val_5)
        Me.DAStatus2_GroupBox.Location = New System.Drawing.Point(4, 1744)
        Me.DAStatus2_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DAStatus2_GroupBox.Name = "DAStatus2_GroupBox"
        Me.DAStatus2_GroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.DAStatus2_GroupBox.Size = New System.Drawing.Size(764, 128)
        Me.DAStatus2_GroupBox.TabIndex = 263
        Me.DAStatus2_GroupBox.TabStop = False
        Me.DAStatus2_GroupBox.Text = "DAStatus 2"
        '
        'Min_Max_Button_DAS2
        '
        Me.Min_Max_Button_DAS2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Min_Max_Button_DAS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Max_Button_DAS2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Min_Max_Button_DAS2.ImageKey = "(none)"
        Me.Min_Max_Button_DAS2.Location = New System.Drawing.Point(149, 0)
        Me.Min_Max_Button_DAS2.Margin = New System.Windows.Forms.Padding(4)
        Me.Min_Max_Button_DAS2.Name = "Min_Max_Button_DAS2"
        Me.Min_Max_Button_DAS2.Size = New System.Drawing.Size(21, 20)
        Me.Min_Max_Button_DAS2.TabIndex = 205
        Me.ToolTip.SetToolTip(Me.Min_Max_Button_DAS2, "Click to expand/collaps DAStatus 2")
        Me.Min_Max_Button_DAS2.UseVisualStyleBackColor = True
        '
        'Label_DAStat2_Name_1
        '
        Me.Label_DAStat2_Name_1.AutoSize = True
        Me.Label_DAStat2_Name_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat2_Name_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Name_1.Location = New System.Drawing.Point(417, 20)
        Me.Label_DAStat2_Name_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Name_1.Name = "Label_DAStat2_Name_1"
        Me.Label_DAStat2_Name_1.Size = New System.Drawing.Size(109, 17)
        Me.Label_DAStat2_Name_1.TabIndex = 165
        Me.Label_DAStat2_Name_1.Text = "Int Temperature"
        '
        'Label_DAStat2_Val_7
        '
        Me.Label_DAStat2_Val_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_DAStat2_Val_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Val_7.Location = New System.Drawing.Point(587, 73)
        Me.Label_DAStat2_Val_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Val_7.Name = "Label_DAStat2_Val_7"
        Me.Label_DAStat2_Val_7.Size = New System.Drawing.Size(53, 16)
        Me.Label_DAStat2_Val_7.TabIndex = 174
        Me.Label_DAStat2_Val_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_DAStat2_Log_1
        '
        Me.CheckBox_DAStat2_Log_1.AutoSize = True
        Me.CheckBox_DAStat2_Log_1.Location = New System.Drawing.Point(696, 20)
        Me.CheckBox_DAStat2_Log_1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_DAStat2_Log_1.Name = "CheckBox_DAStat2_Log_1"
        Me.CheckBox_DAStat2_Log_1.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_DAStat2_Log_1.TabIndex = 164
        Me.CheckBox_DAStat2_Log_1.UseVisualStyleBackColor = True
        '
        'Label_DAStat2_Name_7
        '
        Me.Label_DAStat2_Name_7.AutoSize = True
        Me.Label_DAStat2_Name_7.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat2_Name_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Name_7.Location = New System.Drawing.Point(417, 75)
        Me.Label_DAStat2_Name_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Name_7.Name = "Label_DAStat2_Name_7"
        Me.Label_DAStat2_Name_7.Size = New System.Drawing.Size(120, 17)
        Me.Label_DAStat2_Name_7.TabIndex = 173
        Me.Label_DAStat2_Name_7.Text = "FET Temperature"
        '
        'Label_DAStat2_Val_1
        '
        Me.Label_DAStat2_Val_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_DAStat2_Val_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Val_1.Location = New System.Drawing.Point(587, 20)
        Me.Label_DAStat2_Val_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Val_1.Name = "Label_DAStat2_Val_1"
        Me.Label_DAStat2_Val_1.Size = New System.Drawing.Size(53, 16)
        Me.Label_DAStat2_Val_1.TabIndex = 166
        Me.Label_DAStat2_Val_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_DAStat2_Unit_7
        '
        Me.Label_DAStat2_Unit_7.AutoSize = True
        Me.Label_DAStat2_Unit_7.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat2_Unit_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Unit_7.Location = New System.Drawing.Point(644, 73)
        Me.Label_DAStat2_Unit_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Unit_7.Name = "Label_DAStat2_Unit_7"
        Me.Label_DAStat2_Unit_7.Size = New System.Drawing.Size(23, 17)
        Me.Label_DAStat2_Unit_7.TabIndex = 175
        Me.Label_DAStat2_Unit_7.Text = "°C"
        '
        'Label_DAStat2_Unit_1
        '
        Me.Label_DAStat2_Unit_1.AutoSize = True
        Me.Label_DAStat2_Unit_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat2_Unit_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Unit_1.Location = New System.Drawing.Point(644, 20)
        Me.Label_DAStat2_Unit_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Unit_1.Name = "Label_DAStat2_Unit_1"
        Me.Label_DAStat2_Unit_1.Size = New System.Drawing.Size(23, 17)
        Me.Label_DAStat2_Unit_1.TabIndex = 167
        Me.Label_DAStat2_Unit_1.Text = "°C"
        '
        'CheckBox_DAStat2_Log_7
        '
        Me.CheckBox_DAStat2_Log_7.AutoSize = True
        Me.CheckBox_DAStat2_Log_7.Location = New System.Drawing.Point(696, 73)
        Me.CheckBox_DAStat2_Log_7.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_DAStat2_Log_7.Name = "CheckBox_DAStat2_Log_7"
        Me.CheckBox_DAStat2_Log_7.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_DAStat2_Log_7.TabIndex = 172
        Me.CheckBox_DAStat2_Log_7.UseVisualStyleBackColor = True
        '
        'CheckBox_DAStat2_Log_8
        '
        Me.CheckBox_DAStat2_Log_8.AutoSize = True
        Me.CheckBox_DAStat2_Log_8.Location = New System.Drawing.Point(696, 100)
        Me.CheckBox_DAStat2_Log_8.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_DAStat2_Log_8.Name = "CheckBox_DAStat2_Log_8"
        Me.CheckBox_DAStat2_Log_8.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_DAStat2_Log_8.TabIndex = 176
        Me.CheckBox_DAStat2_Log_8.UseVisualStyleBackColor = True
        '
        'CheckBox_DAStat2_Log_6
        '
        Me.CheckBox_DAStat2_Log_6.AutoSize = True
        Me.CheckBox_DAStat2_Log_6.Location = New System.Drawing.Point(696, 46)
        Me.CheckBox_DAStat2_Log_6.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_DAStat2_Log_6.Name = "CheckBox_DAStat2_Log_6"
        Me.CheckBox_DAStat2_Log_6.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_DAStat2_Log_6.TabIndex = 168
        Me.CheckBox_DAStat2_Log_6.UseVisualStyleBackColor = True
        '
        'Label_DAStat2_Unit_6
        '
        Me.Label_DAStat2_Unit_6.AutoSize = True
        Me.Label_DAStat2_Unit_6.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat2_Unit_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Unit_6.Location = New System.Drawing.Point(644, 46)
        Me.Label_DAStat2_Unit_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Unit_6.Name = "Label_DAStat2_Unit_6"
        Me.Label_DAStat2_Unit_6.Size = New System.Drawing.Size(23, 17)
        Me.Label_DAStat2_Unit_6.TabIndex = 171
        Me.Label_DAStat2_Unit_6.Text = "°C"
        '
        'Label_DAStat2_Unit_8
        '
        Me.Label_DAStat2_Unit_8.AutoSize = True
        Me.Label_DAStat2_Unit_8.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat2_Unit_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Unit_8.Location = New System.Drawing.Point(644, 100)
        Me.Label_DAStat2_Unit_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Unit_8.Name = "Label_DAStat2_Unit_8"
        Me.Label_DAStat2_Unit_8.Size = New System.Drawing.Size(23, 17)
        Me.Label_DAStat2_Unit_8.TabIndex = 179
        Me.Label_DAStat2_Unit_8.Text = "°C"
        '
        'Label_DAStat2_Name_8
        '
        Me.Label_DAStat2_Name_8.AutoSize = True
        Me.Label_DAStat2_Name_8.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat2_Name_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Name_8.Location = New System.Drawing.Point(417, 102)
        Me.Label_DAStat2_Name_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Name_8.Name = "Label_DAStat2_Name_8"
        Me.Label_DAStat2_Name_8.Size = New System.Drawing.Size(148, 17)
        Me.Label_DAStat2_Name_8.TabIndex = 177
        Me.Label_DAStat2_Name_8.Text = "Gauging Temperature"
        '
        'Label_DAStat2_Name_6
        '
        Me.Label_DAStat2_Name_6.AutoSize = True
        Me.Label_DAStat2_Name_6.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat2_Name_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Name_6.Location = New System.Drawing.Point(417, 48)
        Me.Label_DAStat2_Name_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Name_6.Name = "Label_DAStat2_Name_6"
        Me.Label_DAStat2_Name_6.Size = New System.Drawing.Size(117, 17)
        Me.Label_DAStat2_Name_6.TabIndex = 169
        Me.Label_DAStat2_Name_6.Text = "Cell Temperature"
        '
        'Label_DAStat2_Val_6
        '
        Me.Label_DAStat2_Val_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_DAStat2_Val_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Val_6.Location = New System.Drawing.Point(587, 46)
        Me.Label_DAStat2_Val_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Val_6.Name = "Label_DAStat2_Val_6"
        Me.Label_DAStat2_Val_6.Size = New System.Drawing.Size(53, 16)
        Me.Label_DAStat2_Val_6.TabIndex = 170
        Me.Label_DAStat2_Val_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_DAStat2_Val_8
        '
        Me.Label_DAStat2_Val_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_DAStat2_Val_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Val_8.Location = New System.Drawing.Point(587, 100)
        Me.Label_DAStat2_Val_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Val_8.Name = "Label_DAStat2_Val_8"
        Me.Label_DAStat2_Val_8.Size = New System.Drawing.Size(53, 16)
        Me.Label_DAStat2_Val_8.TabIndex = 178
        Me.Label_DAStat2_Val_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_DAStat2_Name_2
        '
        Me.Label_DAStat2_Name_2.AutoSize = True
        Me.Label_DAStat2_Name_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat2_Name_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Name_2.Location = New System.Drawing.Point(1, 20)
        Me.Label_DAStat2_Name_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Name_2.Name = "Label_DAStat2_Name_2"
        Me.Label_DAStat2_Name_2.Size = New System.Drawing.Size(120, 17)
        Me.Label_DAStat2_Name_2.TabIndex = 121
        Me.Label_DAStat2_Name_2.Text = "TS1 Temperature"
        '
        'Label_DAStat2_Val_4
        '
        Me.Label_DAStat2_Val_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_DAStat2_Val_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Val_4.Location = New System.Drawing.Point(171, 73)
        Me.Label_DAStat2_Val_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Val_4.Name = "Label_DAStat2_Val_4"
        Me.Label_DAStat2_Val_4.Size = New System.Drawing.Size(53, 16)
        Me.Label_DAStat2_Val_4.TabIndex = 132
        Me.Label_DAStat2_Val_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_DAStat2_Log_2
        '
        Me.CheckBox_DAStat2_Log_2.AutoSize = True
        Me.CheckBox_DAStat2_Log_2.Location = New System.Drawing.Point(280, 20)
        Me.CheckBox_DAStat2_Log_2.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_DAStat2_Log_2.Name = "CheckBox_DAStat2_Log_2"
        Me.CheckBox_DAStat2_Log_2.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_DAStat2_Log_2.TabIndex = 120
        Me.CheckBox_DAStat2_Log_2.UseVisualStyleBackColor = True
        '
        'Label_DAStat2_Name_4
        '
        Me.Label_DAStat2_Name_4.AutoSize = True
        Me.Label_DAStat2_Name_4.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat2_Name_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Name_4.Location = New System.Drawing.Point(1, 75)
        Me.Label_DAStat2_Name_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Name_4.Name = "Label_DAStat2_Name_4"
        Me.Label_DAStat2_Name_4.Size = New System.Drawing.Size(120, 17)
        Me.Label_DAStat2_Name_4.TabIndex = 131
        Me.Label_DAStat2_Name_4.Text = "TS3 Temperature"
        '
        'Label_DAStat2_Val_2
        '
        Me.Label_DAStat2_Val_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_DAStat2_Val_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Val_2.Location = New System.Drawing.Point(171, 20)
        Me.Label_DAStat2_Val_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Val_2.Name = "Label_DAStat2_Val_2"
        Me.Label_DAStat2_Val_2.Size = New System.Drawing.Size(53, 16)
        Me.Label_DAStat2_Val_2.TabIndex = 122
        Me.Label_DAStat2_Val_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_DAStat2_Unit_4
        '
        Me.Label_DAStat2_Unit_4.AutoSize = True
        Me.Label_DAStat2_Unit_4.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat2_Unit_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Unit_4.Location = New System.Drawing.Point(228, 73)
        Me.Label_DAStat2_Unit_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Unit_4.Name = "Label_DAStat2_Unit_4"
        Me.Label_DAStat2_Unit_4.Size = New System.Drawing.Size(23, 17)
        Me.Label_DAStat2_Unit_4.TabIndex = 133
        Me.Label_DAStat2_Unit_4.Text = "°C"
        '
        'Label_DAStat2_Unit_2
        '
        Me.Label_DAStat2_Unit_2.AutoSize = True
        Me.Label_DAStat2_Unit_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat2_Unit_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Unit_2.Location = New System.Drawing.Point(228, 20)
        Me.Label_DAStat2_Unit_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Unit_2.Name = "Label_DAStat2_Unit_2"
        Me.Label_DAStat2_Unit_2.Size = New System.Drawing.Size(23, 17)
        Me.Label_DAStat2_Unit_2.TabIndex = 123
        Me.Label_DAStat2_Unit_2.Text = "°C"
        '
        'CheckBox_DAStat2_Log_4
        '
        Me.CheckBox_DAStat2_Log_4.AutoSize = True
        Me.CheckBox_DAStat2_Log_4.Location = New System.Drawing.Point(280, 73)
        Me.CheckBox_DAStat2_Log_4.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_DAStat2_Log_4.Name = "CheckBox_DAStat2_Log_4"
        Me.CheckBox_DAStat2_Log_4.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_DAStat2_Log_4.TabIndex = 130
        Me.CheckBox_DAStat2_Log_4.UseVisualStyleBackColor = True
        '
        'CheckBox_Scan_DAStat2
        '
        Me.CheckBox_Scan_DAStat2.AutoSize = True
        Me.CheckBox_Scan_DAStat2.Location = New System.Drawing.Point(324, 20)
        Me.CheckBox_Scan_DAStat2.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Scan_DAStat2.Name = "CheckBox_Scan_DAStat2"
        Me.CheckBox_Scan_DAStat2.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_Scan_DAStat2.TabIndex = 124
        Me.CheckBox_Scan_DAStat2.UseVisualStyleBackColor = True
        '
        'CheckBox_DAStat2_Log_5
        '
        Me.CheckBox_DAStat2_Log_5.AutoSize = True
        Me.CheckBox_DAStat2_Log_5.Location = New System.Drawing.Point(280, 100)
        Me.CheckBox_DAStat2_Log_5.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_DAStat2_Log_5.Name = "CheckBox_DAStat2_Log_5"
        Me.CheckBox_DAStat2_Log_5.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_DAStat2_Log_5.TabIndex = 135
        Me.CheckBox_DAStat2_Log_5.UseVisualStyleBackColor = True
        '
        'CheckBox_DAStat2_Log_3
        '
        Me.CheckBox_DAStat2_Log_3.AutoSize = True
        Me.CheckBox_DAStat2_Log_3.Location = New System.Drawing.Point(280, 46)
        Me.CheckBox_DAStat2_Log_3.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_DAStat2_Log_3.Name = "CheckBox_DAStat2_Log_3"
        Me.CheckBox_DAStat2_Log_3.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_DAStat2_Log_3.TabIndex = 125
        Me.CheckBox_DAStat2_Log_3.UseVisualStyleBackColor = True
        '
        'Label_DAStat2_Unit_3
        '
        Me.Label_DAStat2_Unit_3.AutoSize = True
        Me.Label_DAStat2_Unit_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat2_Unit_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Unit_3.Location = New System.Drawing.Point(228, 46)
        Me.Label_DAStat2_Unit_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Unit_3.Name = "Label_DAStat2_Unit_3"
        Me.Label_DAStat2_Unit_3.Size = New System.Drawing.Size(23, 17)
        Me.Label_DAStat2_Unit_3.TabIndex = 128
        Me.Label_DAStat2_Unit_3.Text = "°C"
        '
        'Label_DAStat2_Unit_5
        '
        Me.Label_DAStat2_Unit_5.AutoSize = True
        Me.Label_DAStat2_Unit_5.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat2_Unit_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Unit_5.Location = New System.Drawing.Point(228, 100)
        Me.Label_DAStat2_Unit_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Unit_5.Name = "Label_DAStat2_Unit_5"
        Me.Label_DAStat2_Unit_5.Size = New System.Drawing.Size(23, 17)
        Me.Label_DAStat2_Unit_5.TabIndex = 138
        Me.Label_DAStat2_Unit_5.Text = "°C"
        '
        'Label_DAStat2_Name_5
        '
        Me.Label_DAStat2_Name_5.AutoSize = True
        Me.Label_DAStat2_Name_5.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat2_Name_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Name_5.Location = New System.Drawing.Point(1, 102)
        Me.Label_DAStat2_Name_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Name_5.Name = "Label_DAStat2_Name_5"
        Me.Label_DAStat2_Name_5.Size = New System.Drawing.Size(120, 17)
        Me.Label_DAStat2_Name_5.TabIndex = 136
        Me.Label_DAStat2_Name_5.Text = "TS4 Temperature"
        '
        'Label_DAStat2_Name_3
        '
        Me.Label_DAStat2_Name_3.AutoSize = True
        Me.Label_DAStat2_Name_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat2_Name_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Name_3.Location = New System.Drawing.Point(1, 48)
        Me.Label_DAStat2_Name_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Name_3.Name = "Label_DAStat2_Name_3"
        Me.Label_DAStat2_Name_3.Size = New System.Drawing.Size(120, 17)
        Me.Label_DAStat2_Name_3.TabIndex = 126
        Me.Label_DAStat2_Name_3.Text = "TS2 Temperature"
        '
        'Label_DAStat2_Val_3
        '
        Me.Label_DAStat2_Val_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_DAStat2_Val_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Val_3.Location = New System.Drawing.Point(171, 46)
        Me.Label_DAStat2_Val_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Val_3.Name = "Label_DAStat2_Val_3"
        Me.Label_DAStat2_Val_3.Size = New System.Drawing.Size(53, 16)
        Me.Label_DAStat2_Val_3.TabIndex = 127
        Me.Label_DAStat2_Val_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_DAStat2_Val_5
        '
        Me.Label_DAStat2_Val_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_DAStat2_Val_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat2_Val_5.Location = New System.Drawing.Point(171, 100)
        Me.Label_DAStat2_Val_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat2_Val_5.Name = "Label_DAStat2_Val_5"
        Me.Label_DAStat2_Val_5.Size = New System.Drawing.Size(53, 16)
        Me.Label_DAStat2_Val_5.TabIndex = 137
        Me.Label_DAStat2_Val_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Location = New System.Drawing.Point(700, 449)
        Me.CheckBox55.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox55.TabIndex = 175
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'ManufacturerAccessLabel
        '
        Me.ManufacturerAccessLabel.AutoSize = True
        Me.ManufacturerAccessLabel.BackColor = System.Drawing.Color.Transparent
        Me.ManufacturerAccessLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManufacturerAccessLabel.Location = New System.Drawing.Point(5, 6)
        Me.ManufacturerAccessLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ManufacturerAccessLabel.Name = "ManufacturerAccessLabel"
        Me.ManufacturerAccessLabel.Size = New System.Drawing.Size(141, 17)
        Me.ManufacturerAccessLabel.TabIndex = 11
        Me.ManufacturerAccessLabel.Text = "Manufacturer Access"
        '
        'Bq40z50_SafetyAlert_Value
        '
        Me.Bq40z50_SafetyAlert_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq40z50_SafetyAlert_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq40z50_SafetyAlert_Value.Location = New System.Drawing.Point(553, 449)
        Me.Bq40z50_SafetyAlert_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SafetyAlert_Value.Name = "Bq40z50_SafetyAlert_Value"
        Me.Bq40z50_SafetyAlert_Value.Size = New System.Drawing.Size(91, 16)
        Me.Bq40z50_SafetyAlert_Value.TabIndex = 177
        Me.Bq40z50_SafetyAlert_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.Bq40z50_SafetyAlert_Value, " ")
        '
        'DAStatus1_GroupBox
        '
        Me.DAStatus1_GroupBox.Controls.Add(Me.Min_Max_Button_DAS1)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Name_6)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Val_16)
        Me.DAStatus1_GroupBox.Controls.Add(Me.CheckBox_DAStat1_Log_6)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Name_16)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Val_6)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Unit_16)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Unit_6)
        Me.DAStatus1_GroupBox.Controls.Add(Me.CheckBox_DAStat1_Log_16)
        Me.DAStatus1_GroupBox.Controls.Add(Me.CheckBox_DAStat1_Log_15)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Unit_15)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Name_15)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Val_15)
        Me.DAStatus1_GroupBox.Controls.Add(Me.CheckBox_DAStat1_Log_5)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Unit_5)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Name_5)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Val_5)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Name_11)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Val_13)
        Me.DAStatus1_GroupBox.Controls.Add(Me.CheckBox_DAStat1_Log_11)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Name_13)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Val_11)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Unit_13)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Unit_11)
        Me.DAStatus1_GroupBox.Controls.Add(Me.CheckBox_DAStat1_Log_13)
        Me.DAStatus1_GroupBox.Controls.Add(Me.CheckBox_DAStat1_Log_14)
        Me.DAStatus1_GroupBox.Controls.Add(Me.CheckBox_DAStat1_Log_12)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Unit_12)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Unit_14)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Name_14)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Name_12)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Val_12)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Val_14)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Name_8)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Val_10)
        Me.DAStatus1_GroupBox.Controls.Add(Me.CheckBox_DAStat1_Log_8)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Name_10)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Val_8)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Unit_10)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Unit_8)
        Me.DAStatus1_GroupBox.Controls.Add(Me.CheckBox_DAStat1_Log_10)
        Me.DAStatus1_GroupBox.Controls.Add(Me.CheckBox_DAStat1_Log_9)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Unit_9)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Name_9)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Val_9)
        Me.DAStatus1_GroupBox.Controls.Add(Me.CheckBox_DAStat1_Log_7)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Unit_7)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Name_7)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Val_7)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Name_1)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Val_3)
        Me.DAStatus1_GroupBox.Controls.Add(Me.CheckBox_DAStat1_Log_1)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Name_3)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Val_1)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Unit_3)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Unit_1)
        Me.DAStatus1_GroupBox.Controls.Add(Me.CheckBox_DAStat1_Log_3)
        Me.DAStatus1_GroupBox.Controls.Add(Me.CheckBox_Scan_DAStat1)
        Me.DAStatus1_GroupBox.Controls.Add(Me.CheckBox_DAStat1_Log_4)
        Me.DAStatus1_GroupBox.Controls.Add(Me.CheckBox_DAStat1_Log_2)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Unit_2)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Unit_4)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Name_4)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Name_2)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Val_2)
        Me.DAStatus1_GroupBox.Controls.Add(Me.Label_DAStat1_Val_4)
        Me.DAStatus1_GroupBox.Location = New System.Drawing.Point(4, 1509)
        Me.DAStatus1_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DAStatus1_GroupBox.Name = "DAStatus1_GroupBox"
        Me.DAStatus1_GroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.DAStatus1_GroupBox.Size = New System.Drawing.Size(764, 229)
        Me.DAStatus1_GroupBox.TabIndex = 262
        Me.DAStatus1_GroupBox.TabStop = False
        Me.DAStatus1_GroupBox.Text = "DAStatus 1"
        '
        'Min_Max_Button_DAS1
        '
        Me.Min_Max_Button_DAS1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Min_Max_Button_DAS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Max_Button_DAS1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Min_Max_Button_DAS1.ImageKey = "(none)"
        Me.Min_Max_Button_DAS1.Location = New System.Drawing.Point(149, 0)
        Me.Min_Max_Button_DAS1.Margin = New System.Windows.Forms.Padding(4)
        Me.Min_Max_Button_DAS1.Name = "Min_Max_Button_DAS1"
        Me.Min_Max_Button_DAS1.Size = New System.Drawing.Size(21, 20)
        Me.Min_Max_Button_DAS1.TabIndex = 204
        Me.ToolTip.SetToolTip(Me.Min_Max_Button_DAS1, "Click to expand/collaps DAStatus 1")
        Me.Min_Max_Button_DAS1.UseVisualStyleBackColor = True
        '
        'Label_DAStat1_Name_6
        '
        Me.Label_DAStat1_Name_6.AutoSize = True
        Me.Label_DAStat1_Name_6.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat1_Name_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat1_Name_6.Location = New System.Drawing.Point(417, 153)
        Me.Label_DAStat1_Name_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat1_Name_6.Name = "Label_DAStat1_Name_6"
        Me.Label_DAStat1_Name_6.Size = New System.Drawing.Size(96, 17)
        Me.Label_DAStat1_Name_6.TabIndex = 185
        Me.Label_DAStat1_Name_6.Text = "PACK Voltage"
        '
        'Label_DAStat1_Val_16
        '
        Me.Label_DAStat1_Val_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_DAStat1_Val_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat1_Val_16.Location = New System.Drawing.Point(587, 206)
        Me.Label_DAStat1_Val_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DAStat1_Val_16.Name = "Label_DAStat1_Val_16"
        Me.Label_DAStat1_Val_16.Size = New System.Drawing.Size(53, 16)
        Me.Label_DAStat1_Val_16.TabIndex = 194
        Me.Label_DAStat1_Val_16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_DAStat1_Log_6
        '
        Me.CheckBox_DAStat1_Log_6.AutoSize = True
        Me.CheckBox_DAStat1_Log_6.Location = New System.Drawing.Point(696, 153)
        Me.CheckBox_DAStat1_Log_6.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_DAStat1_Log_6.Name = "CheckBox_DAStat1_Log_6"
        Me.CheckBox_DAStat1_Log_6.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_DAStat1_Log_6.TabIndex = 184
        Me.CheckBox_DAStat1_Log_6.UseVisualStyleBackColor = True
        '
        'Label_DAStat1_Name_16
        '
        Me.Label_DAStat1_Name_16.AutoSize = True
        Me.Label_DAStat1_Name_16.BackColor = System.Drawing.Color.Transparent
        Me.Label_DAStat1_Name_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DAStat1_Name_16.Location = New System.Drawing.Point(417, 208)
        Me.Label_DAStat1_Name_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    End Sub

End Class
