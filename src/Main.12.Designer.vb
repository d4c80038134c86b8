Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me.Label_LT4_Name_15.Name = "Label_LT4_Name_15"
        Me.Label_LT4_Name_15.Size = New System.Drawing.Size(134, 17)
        Me.Label_LT4_Name_15.TabIndex = 189
        Me.Label_LT4_Name_15.Text = "No. of ASCD Events"
        '
        'Label_LT4_Val_15
        '
        Me.Label_LT4_Val_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT4_Val_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Val_15.Location = New System.Drawing.Point(587, 178)
        Me.Label_LT4_Val_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Val_15.Name = "Label_LT4_Val_15"
        Me.Label_LT4_Val_15.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT4_Val_15.TabIndex = 190
        Me.Label_LT4_Val_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT4_Log_13
        '
        Me.CheckBox_LT4_Log_13.AutoSize = True
        Me.CheckBox_LT4_Log_13.Location = New System.Drawing.Point(696, 127)
        Me.CheckBox_LT4_Log_13.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT4_Log_13.Name = "CheckBox_LT4_Log_13"
        Me.CheckBox_LT4_Log_13.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT4_Log_13.TabIndex = 180
        Me.CheckBox_LT4_Log_13.UseVisualStyleBackColor = True
        '
        'Label_LT4_Unit_13
        '
        Me.Label_LT4_Unit_13.AutoSize = True
        Me.Label_LT4_Unit_13.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Unit_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Unit_13.Location = New System.Drawing.Point(644, 127)
        Me.Label_LT4_Unit_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Unit_13.Name = "Label_LT4_Unit_13"
        Me.Label_LT4_Unit_13.Size = New System.Drawing.Size(50, 17)
        Me.Label_LT4_Unit_13.TabIndex = 183
        Me.Label_LT4_Unit_13.Text = "events"
        '
        'Label_LT4_Name_13
        '
        Me.Label_LT4_Name_13.AutoSize = True
        Me.Label_LT4_Name_13.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Name_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Name_13.Location = New System.Drawing.Point(417, 129)
        Me.Label_LT4_Name_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Name_13.Name = "Label_LT4_Name_13"
        Me.Label_LT4_Name_13.Size = New System.Drawing.Size(135, 17)
        Me.Label_LT4_Name_13.TabIndex = 181
        Me.Label_LT4_Name_13.Text = "No. of AOLD Events"
        '
        'Label_LT4_Val_13
        '
        Me.Label_LT4_Val_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT4_Val_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Val_13.Location = New System.Drawing.Point(587, 127)
        Me.Label_LT4_Val_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Val_13.Name = "Label_LT4_Val_13"
        Me.Label_LT4_Val_13.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT4_Val_13.TabIndex = 182
        Me.Label_LT4_Val_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT4_Name_9
        '
        Me.Label_LT4_Name_9.AutoSize = True
        Me.Label_LT4_Name_9.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Name_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Name_9.Location = New System.Drawing.Point(417, 20)
        Me.Label_LT4_Name_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Name_9.Name = "Label_LT4_Name_9"
        Me.Label_LT4_Name_9.Size = New System.Drawing.Size(134, 17)
        Me.Label_LT4_Name_9.TabIndex = 165
        Me.Label_LT4_Name_9.Text = "No. of OCC1 Events"
        '
        'Label_LT4_Val_11
        '
        Me.Label_LT4_Val_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT4_Val_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Val_11.Location = New System.Drawing.Point(587, 73)
        Me.Label_LT4_Val_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Val_11.Name = "Label_LT4_Val_11"
        Me.Label_LT4_Val_11.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT4_Val_11.TabIndex = 174
        Me.Label_LT4_Val_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT4_Log_9
        '
        Me.CheckBox_LT4_Log_9.AutoSize = True
        Me.CheckBox_LT4_Log_9.Location = New System.Drawing.Point(696, 20)
        Me.CheckBox_LT4_Log_9.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT4_Log_9.Name = "CheckBox_LT4_Log_9"
        Me.CheckBox_LT4_Log_9.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT4_Log_9.TabIndex = 164
        Me.CheckBox_LT4_Log_9.UseVisualStyleBackColor = True
        '
        'Label_LT4_Name_11
        '
        Me.Label_LT4_Name_11.AutoSize = True
        Me.Label_LT4_Name_11.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Name_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Name_11.Location = New System.Drawing.Point(417, 75)
        Me.Label_LT4_Name_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Name_11.Name = "Label_LT4_Name_11"
        Me.Label_LT4_Name_11.Size = New System.Drawing.Size(134, 17)
        Me.Label_LT4_Name_11.TabIndex = 173
        Me.Label_LT4_Name_11.Text = "No. of OCC2 Events"
        '
        'Label_LT4_Val_9
        '
        Me.Label_LT4_Val_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT4_Val_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Val_9.Location = New System.Drawing.Point(587, 20)
        Me.Label_LT4_Val_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Val_9.Name = "Label_LT4_Val_9"
        Me.Label_LT4_Val_9.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT4_Val_9.TabIndex = 166
        Me.Label_LT4_Val_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT4_Unit_11
        '
        Me.Label_LT4_Unit_11.AutoSize = True
        Me.Label_LT4_Unit_11.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Unit_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Unit_11.Location = New System.Drawing.Point(644, 73)
        Me.Label_LT4_Unit_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Unit_11.Name = "Label_LT4_Unit_11"
        Me.Label_LT4_Unit_11.Size = New System.Drawing.Size(50, 17)
        Me.Label_LT4_Unit_11.TabIndex = 175
        Me.Label_LT4_Unit_11.Text = "events"
        '
        'Label_LT4_Unit_9
        '
        Me.Label_LT4_Unit_9.AutoSize = True
        Me.Label_LT4_Unit_9.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Unit_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Unit_9.Location = New System.Drawing.Point(644, 20)
        Me.Label_LT4_Unit_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Unit_9.Name = "Label_LT4_Unit_9"
        Me.Label_LT4_Unit_9.Size = New System.Drawing.Size(50, 17)
        Me.Label_LT4_Unit_9.TabIndex = 167
        Me.Label_LT4_Unit_9.Text = "events"
        '
        'CheckBox_LT4_Log_11
        '
        Me.CheckBox_LT4_Log_11.AutoSize = True
        Me.CheckBox_LT4_Log_11.Location = New System.Drawing.Point(696, 73)
        Me.CheckBox_LT4_Log_11.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT4_Log_11.Name = "CheckBox_LT4_Log_11"
        Me.CheckBox_LT4_Log_11.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT4_Log_11.TabIndex = 172
        Me.CheckBox_LT4_Log_11.UseVisualStyleBackColor = True
        '
        'CheckBox_LT4_Log_12
        '
        Me.CheckBox_LT4_Log_12.AutoSize = True
        Me.CheckBox_LT4_Log_12.Location = New System.Drawing.Point(696, 100)
        Me.CheckBox_LT4_Log_12.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT4_Log_12.Name = "CheckBox_LT4_Log_12"
        Me.CheckBox_LT4_Log_12.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT4_Log_12.TabIndex = 176
        Me.CheckBox_LT4_Log_12.UseVisualStyleBackColor = True
        '
        'CheckBox_LT4_Log_10
        '
        Me.CheckBox_LT4_Log_10.AutoSize = True
        Me.CheckBox_LT4_Log_10.Location = New System.Drawing.Point(696, 46)
        Me.CheckBox_LT4_Log_10.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT4_Log_10.Name = "CheckBox_LT4_Log_10"
        Me.CheckBox_LT4_Log_10.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT4_Log_10.TabIndex = 168
        Me.CheckBox_LT4_Log_10.UseVisualStyleBackColor = True
        '
        'Label_LT4_Unit_10
        '
        Me.Label_LT4_Unit_10.AutoSize = True
        Me.Label_LT4_Unit_10.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Unit_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Unit_10.Location = New System.Drawing.Point(644, 46)
        Me.Label_LT4_Unit_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Unit_10.Name = "Label_LT4_Unit_10"
        Me.Label_LT4_Unit_10.Size = New System.Drawing.Size(47, 17)
        Me.Label_LT4_Unit_10.TabIndex = 171
        Me.Label_LT4_Unit_10.Text = "cycles"
        '
        'Label_LT4_Unit_12
        '
        Me.Label_LT4_Unit_12.AutoSize = True
        Me.Label_LT4_Unit_12.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Unit_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Unit_12.Location = New System.Drawing.Point(644, 100)
        Me.Label_LT4_Unit_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Unit_12.Name = "Label_LT4_Unit_12"
        Me.Label_LT4_Unit_12.Size = New System.Drawing.Size(47, 17)
        Me.Label_LT4_Unit_12.TabIndex = 179
        Me.Label_LT4_Unit_12.Text = "cycles"
        '
        'Label_LT4_Name_12
        '
        Me.Label_LT4_Name_12.AutoSize = True
        Me.Label_LT4_Name_12.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Name_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Name_12.Location = New System.Drawing.Point(417, 102)
        Me.Label_LT4_Name_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Name_12.Name = "Label_LT4_Name_12"
        Me.Label_LT4_Name_12.Size = New System.Drawing.Size(116, 17)
        Me.Label_LT4_Name_12.TabIndex = 177
        Me.Label_LT4_Name_12.Text = "Last OCC2 Event"
        '
        'Label_LT4_Name_10
        '
        Me.Label_LT4_Name_10.AutoSize = True
        Me.Label_LT4_Name_10.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Name_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Name_10.Location = New System.Drawing.Point(417, 48)
        Me.Label_LT4_Name_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Name_10.Name = "Label_LT4_Name_10"
        Me.Label_LT4_Name_10.Size = New System.Drawing.Size(116, 17)
        Me.Label_LT4_Name_10.TabIndex = 169
        Me.Label_LT4_Name_10.Text = "Last OCC1 Event"
        '
        'Label_LT4_Val_10
        '
        Me.Label_LT4_Val_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT4_Val_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Val_10.Location = New System.Drawing.Point(587, 46)
        Me.Label_LT4_Val_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Val_10.Name = "Label_LT4_Val_10"
        Me.Label_LT4_Val_10.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT4_Val_10.TabIndex = 170
        Me.Label_LT4_Val_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT4_Val_12
        '
        Me.Label_LT4_Val_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT4_Val_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Val_12.Location = New System.Drawing.Point(587, 100)
        Me.Label_LT4_Val_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Val_12.Name = "Label_LT4_Val_12"
        Me.Label_LT4_Val_12.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT4_Val_12.TabIndex = 178
        Me.Label_LT4_Val_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT4_Name_6
        '
        Me.Label_LT4_Name_6.AutoSize = True
        Me.Label_LT4_Name_6.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Name_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Name_6.Location = New System.Drawing.Point(1, 153)
        Me.Label_LT4_Name_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Name_6.Name = "Label_LT4_Name_6"
        Me.Label_LT4_Name_6.Size = New System.Drawing.Size(117, 17)
        Me.Label_LT4_Name_6.TabIndex = 144
        Me.Label_LT4_Name_6.Text = "Last OCD1 Event"
        '
        'Label_LT4_Val_8
        '
        Me.Label_LT4_Val_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT4_Val_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Val_8.Location = New System.Drawing.Point(171, 206)
        Me.Label_LT4_Val_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Val_8.Name = "Label_LT4_Val_8"
        Me.Label_LT4_Val_8.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT4_Val_8.TabIndex = 154
        Me.Label_LT4_Val_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT4_Log_6
        '
        Me.CheckBox_LT4_Log_6.AutoSize = True
        Me.CheckBox_LT4_Log_6.Location = New System.Drawing.Point(280, 153)
        Me.CheckBox_LT4_Log_6.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT4_Log_6.Name = "CheckBox_LT4_Log_6"
        Me.CheckBox_LT4_Log_6.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT4_Log_6.TabIndex = 143
        Me.CheckBox_LT4_Log_6.UseVisualStyleBackColor = True
        '
        'Label_LT4_Name_8
        '
        Me.Label_LT4_Name_8.AutoSize = True
        Me.Label_LT4_Name_8.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Name_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Name_8.Location = New System.Drawing.Point(1, 208)
        Me.Label_LT4_Name_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Name_8.Name = "Label_LT4_Name_8"
        Me.Label_LT4_Name_8.Size = New System.Drawing.Size(117, 17)
        Me.Label_LT4_Name_8.TabIndex = 153
        Me.Label_LT4_Name_8.Text = "Last OCD2 Event"
        '
        'Label_LT4_Val_6
        '
        Me.Label_LT4_Val_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT4_Val_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Val_6.Location = New System.Drawing.Point(171, 153)
        Me.Label_LT4_Val_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Val_6.Name = "Label_LT4_Val_6"
        Me.Label_LT4_Val_6.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT4_Val_6.TabIndex = 145
        Me.Label_LT4_Val_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT4_Unit_8
        '
        Me.Label_LT4_Unit_8.AutoSize = True
        Me.Label_LT4_Unit_8.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Unit_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Unit_8.Location = New System.Drawing.Point(228, 206)
        Me.Label_LT4_Unit_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Unit_8.Name = "Label_LT4_Unit_8"
        Me.Label_LT4_Unit_8.Size = New System.Drawing.Size(47, 17)
        Me.Label_LT4_Unit_8.TabIndex = 155
        Me.Label_LT4_Unit_8.Text = "cycles"
        '
        'Label_LT4_Unit_6
        '
        Me.Label_LT4_Unit_6.AutoSize = True
        Me.Label_LT4_Unit_6.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Unit_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Unit_6.Location = New System.Drawing.Point(228, 153)
        Me.Label_LT4_Unit_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Unit_6.Name = "Label_LT4_Unit_6"
        Me.Label_LT4_Unit_6.Size = New System.Drawing.Size(47, 17)
        Me.Label_LT4_Unit_6.TabIndex = 146
        Me.Label_LT4_Unit_6.Text = "cycles"
        '
        'CheckBox_LT4_Log_8
        '
        Me.CheckBox_LT4_Log_8.AutoSize = True
        Me.CheckBox_LT4_Log_8.Location = New System.Drawing.Point(280, 206)
        Me.CheckBox_LT4_Log_8.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT4_Log_8.Name = "CheckBox_LT4_Log_8"
        Me.CheckBox_LT4_Log_8.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT4_Log_8.TabIndex = 152
        Me.CheckBox_LT4_Log_8.UseVisualStyleBackColor = True
        '
        'CheckBox_LT4_Log_7
        '
        Me.CheckBox_LT4_Log_7.AutoSize = True
        Me.CheckBox_LT4_Log_7.Location = New System.Drawing.Point(280, 178)
        Me.CheckBox_LT4_Log_7.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT4_Log_7.Name = "CheckBox_LT4_Log_7"
        Me.CheckBox_LT4_Log_7.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT4_Log_7.TabIndex = 148
        Me.CheckBox_LT4_Log_7.UseVisualStyleBackColor = True
        '
        'Label_LT4_Unit_7
        '
        Me.Label_LT4_Unit_7.AutoSize = True
        Me.Label_LT4_Unit_7.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Unit_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Unit_7.Location = New System.Drawing.Point(228, 178)
        Me.Label_LT4_Unit_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Unit_7.Name = "Label_LT4_Unit_7"
        Me.Label_LT4_Unit_7.Size = New System.Drawing.Size(50, 17)
        Me.Label_LT4_Unit_7.TabIndex = 151
        Me.Label_LT4_Unit_7.Text = "events"
        '
        'Label_LT4_Name_7
        '
        Me.Label_LT4_Name_7.AutoSize = True
        Me.Label_LT4_Name_7.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Name_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Name_7.Location = New System.Drawing.Point(1, 181)
        Me.Label_LT4_Name_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Name_7.Name = "Label_LT4_Name_7"
        Me.Label_LT4_Name_7.Size = New System.Drawing.Size(135, 17)
        Me.Label_LT4_Name_7.TabIndex = 149
        Me.Label_LT4_Name_7.Text = "No. of OCD2 Events"
        '
        'Label_LT4_Val_7
        '
        Me.Label_LT4_Val_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT4_Val_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Val_7.Location = New System.Drawing.Point(171, 178)
        Me.Label_LT4_Val_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Val_7.Name = "Label_LT4_Val_7"
        Me.Label_LT4_Val_7.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT4_Val_7.TabIndex = 150
        Me.Label_LT4_Val_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT4_Log_5
        '
        Me.CheckBox_LT4_Log_5.AutoSize = True
        Me.CheckBox_LT4_Log_5.Location = New System.Drawing.Point(280, 127)
        Me.CheckBox_LT4_Log_5.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT4_Log_5.Name = "CheckBox_LT4_Log_5"
        Me.CheckBox_LT4_Log_5.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT4_Log_5.TabIndex = 139
        Me.CheckBox_LT4_Log_5.UseVisualStyleBackColor = True
        '
        'Label_LT4_Unit_5
        '
        Me.Label_LT4_Unit_5.AutoSize = True
        Me.Label_LT4_Unit_5.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Unit_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Unit_5.Location = New System.Drawing.Point(228, 127)
        Me.Label_LT4_Unit_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Unit_5.Name = "Label_LT4_Unit_5"
        Me.Label_LT4_Unit_5.Size = New System.Drawing.Size(50, 17)
        Me.Label_LT4_Unit_5.TabIndex = 142
        Me.Label_LT4_Unit_5.Text = "events"
        '
        'Label_LT4_Name_5
        '
        Me.Label_LT4_Name_5.AutoSize = True
        Me.Label_LT4_Name_5.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Name_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Name_5.Location = New System.Drawing.Point(1, 129)
        Me.Label_LT4_Name_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Name_5.Name = "Label_LT4_Name_5"
        Me.Label_LT4_Name_5.Size = New System.Drawing.Size(135, 17)
        Me.Label_LT4_Name_5.TabIndex = 140
        Me.Label_LT4_Name_5.Text = "No. of OCD1 Events"
        '
        'Label_LT4_Val_5
        '
        Me.Label_LT4_Val_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT4_Val_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Val_5.Location = New System.Drawing.Point(171, 127)
        Me.Label_LT4_Val_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Val_5.Name = "Label_LT4_Val_5"
        Me.Label_LT4_Val_5.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT4_Val_5.TabIndex = 141
        Me.Label_LT4_Val_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT4_Name_1
        '
        Me.Label_LT4_Name_1.AutoSize = True
        Me.Label_LT4_Name_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Name_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Name_1.Location = New System.Drawing.Point(1, 20)
        Me.Label_LT4_Name_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Name_1.Name = "Label_LT4_Name_1"
        Me.Label_LT4_Name_1.Size = New System.Drawing.Size(126, 17)
        Me.Label_LT4_Name_1.TabIndex = 121
        Me.Label_LT4_Name_1.Text = "No. of COV Events"
        '
        'Label_LT4_Val_3
        '
        Me.Label_LT4_Val_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT4_Val_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Val_3.Location = New System.Drawing.Point(171, 73)
        Me.Label_LT4_Val_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Val_3.Name = "Label_LT4_Val_3"
        Me.Label_LT4_Val_3.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT4_Val_3.TabIndex = 132
        Me.Label_LT4_Val_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT4_Log_1
        '
        Me.CheckBox_LT4_Log_1.AutoSize = True
        Me.CheckBox_LT4_Log_1.Location = New System.Drawing.Point(280, 20)
        Me.CheckBox_LT4_Log_1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT4_Log_1.Name = "CheckBox_LT4_Log_1"
        Me.CheckBox_LT4_Log_1.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT4_Log_1.TabIndex = 120
        Me.CheckBox_LT4_Log_1.UseVisualStyleBackColor = True
        '
        'Label_LT4_Name_3
        '
        Me.Label_LT4_Name_3.AutoSize = True
        Me.Label_LT4_Name_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Name_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Name_3.Location = New System.Drawing.Point(1, 75)
        Me.Label_LT4_Name_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Name_3.Name = "Label_LT4_Name_3"
        Me.Label_LT4_Name_3.Size = New System.Drawing.Size(125, 17)
        Me.Label_LT4_Name_3.TabIndex = 131
        Me.Label_LT4_Name_3.Text = "No. of CUV Events"
        '
        'Label_LT4_Val_1
        '
        Me.Label_LT4_Val_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT4_Val_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Val_1.Location = New System.Drawing.Point(171, 20)
        Me.Label_LT4_Val_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Val_1.Name = "Label_LT4_Val_1"
        Me.Label_LT4_Val_1.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT4_Val_1.TabIndex = 122
        Me.Label_LT4_Val_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT4_Unit_3
        '
        Me.Label_LT4_Unit_3.AutoSize = True
        Me.Label_LT4_Unit_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Unit_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Unit_3.Location = New System.Drawing.Point(228, 73)
        Me.Label_LT4_Unit_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Unit_3.Name = "Label_LT4_Unit_3"
        Me.Label_LT4_Unit_3.Size = New System.Drawing.Size(50, 17)
        Me.Label_LT4_Unit_3.TabIndex = 133
        Me.Label_LT4_Unit_3.Text = "events"
        '
        'Label_LT4_Unit_1
        '
        Me.Label_LT4_Unit_1.AutoSize = True
        Me.Label_LT4_Unit_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Unit_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Unit_1.Location = New System.Drawing.Point(228, 20)
        Me.Label_LT4_Unit_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Unit_1.Name = "Label_LT4_Unit_1"
        Me.Label_LT4_Unit_1.Size = New System.Drawing.Size(50, 17)
        Me.Label_LT4_Unit_1.TabIndex = 123
        Me.Label_LT4_Unit_1.Text = "events"
        '
        'CheckBox_LT4_Log_3
        '
        Me.CheckBox_LT4_Log_3.AutoSize = True
        Me.CheckBox_LT4_Log_3.Location = New System.Drawing.Point(280, 73)
        Me.CheckBox_LT4_Log_3.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT4_Log_3.Name = "CheckBox_LT4_Log_3"
        Me.CheckBox_LT4_Log_3.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT4_Log_3.TabIndex = 130
        Me.CheckBox_LT4_Log_3.UseVisualStyleBackColor = True
        '
        'CheckBox_Scan_LT4
        '
        Me.CheckBox_Scan_LT4.AutoSize = True
        Me.CheckBox_Scan_LT4.Location = New System.Drawing.Point(324, 20)
        Me.CheckBox_Scan_LT4.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Scan_LT4.Name = "CheckBox_Scan_LT4"
        Me.CheckBox_Scan_LT4.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_Scan_LT4.TabIndex = 124
        Me.CheckBox_Scan_LT4.UseVisualStyleBackColor = True
        '
        'CheckBox_LT4_Log_4
        '
        Me.CheckBox_LT4_Log_4.AutoSize = True
        Me.CheckBox_LT4_Log_4.Location = New System.Drawing.Point(280, 100)
        Me.CheckBox_LT4_Log_4.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT4_Log_4.Name = "CheckBox_LT4_Log_4"
        Me.CheckBox_LT4_Log_4.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT4_Log_4.TabIndex = 135
        Me.CheckBox_LT4_Log_4.UseVisualStyleBackColor = True
        '
        'CheckBox_LT4_Log_2
        '
        Me.CheckBox_LT4_Log_2.AutoSize = True
        Me.CheckBox_LT4_Log_2.Location = New System.Drawing.Point(280, 46)
        Me.CheckBox_LT4_Log_2.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT4_Log_2.Name = "CheckBox_LT4_Log_2"
        Me.CheckBox_LT4_Log_2.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT4_Log_2.TabIndex = 125
        Me.CheckBox_LT4_Log_2.UseVisualStyleBackColor = True
        '
        'Label_LT4_Unit_2
        '
        Me.Label_LT4_Unit_2.AutoSize = True
        Me.Label_LT4_Unit_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Unit_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Unit_2.Location = New System.Drawing.Point(228, 46)
        Me.Label_LT4_Unit_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Unit_2.Name = "Label_LT4_Unit_2"
        Me.Label_LT4_Unit_2.Size = New System.Drawing.Size(47, 17)
        Me.Label_LT4_Unit_2.TabIndex = 128
        Me.Label_LT4_Unit_2.Text = "cycles"
        '
        'Label_LT4_Unit_4
        '
        Me.Label_LT4_Unit_4.AutoSize = True
        Me.Label_LT4_Unit_4.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Unit_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Unit_4.Location = New System.Drawing.Point(228, 100)
        Me.Label_LT4_Unit_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Unit_4.Name = "Label_LT4_Unit_4"
        Me.Label_LT4_Unit_4.Size = New System.Drawing.Size(47, 17)
        Me.Label_LT4_Unit_4.TabIndex = 138
        Me.Label_LT4_Unit_4.Text = "cycles"
        '
        'Label_LT4_Name_4
        '
        Me.Label_LT4_Name_4.AutoSize = True
        Me.Label_LT4_Name_4.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Name_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Name_4.Location = New System.Drawing.Point(1, 102)
        Me.Label_LT4_Name_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Name_4.Name = "Label_LT4_Name_4"
        Me.Label_LT4_Name_4.Size = New System.Drawing.Size(107, 17)
        Me.Label_LT4_Name_4.TabIndex = 136
        Me.Label_LT4_Name_4.Text = "Last CUV Event"
        '
        'Label_LT4_Name_2
        '
        Me.Label_LT4_Name_2.AutoSize = True
        Me.Label_LT4_Name_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT4_Name_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Name_2.Location = New System.Drawing.Point(1, 48)
        Me.Label_LT4_Name_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Name_2.Name = "Label_LT4_Name_2"
        Me.Label_LT4_Name_2.Size = New System.Drawing.Size(108, 17)
        Me.Label_LT4_Name_2.TabIndex = 126
        Me.Label_LT4_Name_2.Text = "Last COV Event"
        '
        'Label_LT4_Val_2
        '
        Me.Label_LT4_Val_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT4_Val_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Val_2.Location = New System.Drawing.Point(171, 46)
        Me.Label_LT4_Val_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Val_2.Name = "Label_LT4_Val_2"
        Me.Label_LT4_Val_2.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT4_Val_2.TabIndex = 127
        Me.Label_LT4_Val_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT4_Val_4
        '
        Me.Label_LT4_Val_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT4_Val_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT4_Val_4.Location = New System.Drawing.Point(171, 100)
        Me.Label_LT4_Val_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT4_Val_4.Name = "Label_LT4_Val_4"
        Me.Label_LT4_Val_4.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT4_Val_4.TabIndex = 137
        Me.Label_LT4_Val_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq40z50_SafetyStatusLabel
        '
        Me.Bq40z50_SafetyStatusLabel.AutoSize = True
        Me.Bq40z50_SafetyStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.Bq40z50_SafetyStatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq40z50_SafetyStatusLabel.Location = New System.Drawing.Point(421, 420)
        Me.Bq40z50_SafetyStatusLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_SafetyStatusLabel.Name = "Bq40z50_SafetyStatusLabel"
        Me.Bq40z50_SafetyStatusLabel.Size = New System.Drawing.Size(92, 17)
        Me.Bq40z50_SafetyStatusLabel.TabIndex = 171
        Me.Bq40z50_SafetyStatusLabel.Text = "Safety Status"
        '
        'LifetimeDataBlock3_GroupBox
        '
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Min_Max_Button_LDB3)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Name_5)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Val_7)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.CheckBox_LT3_Log_5)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Name_7)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Val_5)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Unit_7)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Unit_5)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.CheckBox_LT3_Log_7)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.CheckBox_LT3_Log_8)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.CheckBox_LT3_Log_6)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Unit_6)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Unit_8)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Name_8)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Name_6)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Val_6)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Val_8)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Name_1)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Val_3)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.CheckBox_LT3_Log_1)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Name_3)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Val_1)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Unit_3)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Unit_1)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.CheckBox_LT3_Log_3)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.CheckBox_Scan_LT3)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.CheckBox_LT3_Log_4)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.CheckBox_LT3_Log_2)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Unit_2)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Unit_4)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Name_4)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Name_2)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Val_2)
        Me.LifetimeDataBlock3_GroupBox.Controls.Add(Me.Label_LT3_Val_4)
        Me.LifetimeDataBlock3_GroupBox.Location = New System.Drawing.Point(4, 905)
        Me.LifetimeDataBlock3_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LifetimeDataBlock3_GroupBox.Name = "LifetimeDataBlock3_GroupBox"
        Me.LifetimeDataBlock3_GroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.LifetimeDataBlock3_GroupBox.Size = New System.Drawing.Size(764, 128)
        Me.LifetimeDataBlock3_GroupBox.TabIndex = 261
        Me.LifetimeDataBlock3_GroupBox.TabStop = False
        Me.LifetimeDataBlock3_GroupBox.Text = "Lifetime Data Block 3"
        '
        'Min_Max_Button_LDB3
        '
        Me.Min_Max_Button_LDB3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Min_Max_Button_LDB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Max_Button_LDB3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Min_Max_Button_LDB3.ImageKey = "(none)"
        Me.Min_Max_Button_LDB3.Location = New System.Drawing.Point(149, 0)
        Me.Min_Max_Button_LDB3.Margin = New System.Windows.Forms.Padding(4)
        Me.Min_Max_Button_LDB3.Name = "Min_Max_Button_LDB3"
        Me.Min_Max_Button_LDB3.Size = New System.Drawing.Size(21, 20)
        Me.Min_Max_Button_LDB3.TabIndex = 201
        Me.ToolTip.SetToolTip(Me.Min_Max_Button_LDB3, "Click to expand/collaps Lifetime Data Block 3")
        Me.Min_Max_Button_LDB3.UseVisualStyleBackColor = True
        '
        'Label_LT3_Name_5
        '
        Me.Label_LT3_Name_5.AutoSize = True
        Me.Label_LT3_Name_5.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT3_Name_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Name_5.Location = New System.Drawing.Point(417, 20)
        Me.Label_LT3_Name_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Name_5.Name = "Label_LT3_Name_5"
        Me.Label_LT3_Name_5.Size = New System.Drawing.Size(118, 17)
        Me.Label_LT3_Name_5.TabIndex = 165
        Me.Label_LT3_Name_5.Text = "Time Spent in RT"
        '
        'Label_LT3_Val_7
        '
        Me.Label_LT3_Val_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT3_Val_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Val_7.Location = New System.Drawing.Point(587, 73)
        Me.Label_LT3_Val_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Val_7.Name = "Label_LT3_Val_7"
        Me.Label_LT3_Val_7.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT3_Val_7.TabIndex = 174
        Me.Label_LT3_Val_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT3_Log_5
        '
        Me.CheckBox_LT3_Log_5.AutoSize = True
        Me.CheckBox_LT3_Log_5.Location = New System.Drawing.Point(696, 20)
        Me.CheckBox_LT3_Log_5.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT3_Log_5.Name = "CheckBox_LT3_Log_5"
        Me.CheckBox_LT3_Log_5.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT3_Log_5.TabIndex = 164
        Me.CheckBox_LT3_Log_5.UseVisualStyleBackColor = True
        '
        'Label_LT3_Name_7
        '
        Me.Label_LT3_Name_7.AutoSize = True
        Me.Label_LT3_Name_7.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT3_Name_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Name_7.Location = New System.Drawing.Point(417, 75)
        Me.Label_LT3_Name_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Name_7.Name = "Label_LT3_Name_7"
        Me.Label_LT3_Name_7.Size = New System.Drawing.Size(118, 17)
        Me.Label_LT3_Name_7.TabIndex = 173
        Me.Label_LT3_Name_7.Text = "Time Spent in HT"
        '
        'Label_LT3_Val_5
        '
        Me.Label_LT3_Val_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT3_Val_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Val_5.Location = New System.Drawing.Point(587, 20)
        Me.Label_LT3_Val_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Val_5.Name = "Label_LT3_Val_5"
        Me.Label_LT3_Val_5.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT3_Val_5.TabIndex = 166
        Me.Label_LT3_Val_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT3_Unit_7
        '
        Me.Label_LT3_Unit_7.AutoSize = True
        Me.Label_LT3_Unit_7.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT3_Unit_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Unit_7.Location = New System.Drawing.Point(644, 73)
        Me.Label_LT3_Unit_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Unit_7.Name = "Label_LT3_Unit_7"
        Me.Label_LT3_Unit_7.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT3_Unit_7.TabIndex = 175
        Me.Label_LT3_Unit_7.Text = "2 h"
        '
        'Label_LT3_Unit_5
        '
        Me.Label_LT3_Unit_5.AutoSize = True
        Me.Label_LT3_Unit_5.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT3_Unit_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Unit_5.Location = New System.Drawing.Point(644, 20)
        Me.Label_LT3_Unit_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Unit_5.Name = "Label_LT3_Unit_5"
        Me.Label_LT3_Unit_5.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT3_Unit_5.TabIndex = 167
        Me.Label_LT3_Unit_5.Text = "2 h"
        '
        'CheckBox_LT3_Log_7
        '
        Me.CheckBox_LT3_Log_7.AutoSize = True
        Me.CheckBox_LT3_Log_7.Location = New System.Drawing.Point(696, 73)
        Me.CheckBox_LT3_Log_7.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT3_Log_7.Name = "CheckBox_LT3_Log_7"
        Me.CheckBox_LT3_Log_7.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT3_Log_7.TabIndex = 172
        Me.CheckBox_LT3_Log_7.UseVisualStyleBackColor = True
        '
        'CheckBox_LT3_Log_8
        '
        Me.CheckBox_LT3_Log_8.AutoSize = True
        Me.CheckBox_LT3_Log_8.Location = New System.Drawing.Point(696, 100)
        Me.CheckBox_LT3_Log_8.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT3_Log_8.Name = "CheckBox_LT3_Log_8"
        Me.CheckBox_LT3_Log_8.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT3_Log_8.TabIndex = 176
        Me.CheckBox_LT3_Log_8.UseVisualStyleBackColor = True
        '
        'CheckBox_LT3_Log_6
        '
        Me.CheckBox_LT3_Log_6.AutoSize = True
        Me.CheckBox_LT3_Log_6.Location = New System.Drawing.Point(696, 46)
        Me.CheckBox_LT3_Log_6.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT3_Log_6.Name = "CheckBox_LT3_Log_6"
        Me.CheckBox_LT3_Log_6.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT3_Log_6.TabIndex = 168
        Me.CheckBox_LT3_Log_6.UseVisualStyleBackColor = True
        '
        'Label_LT3_Unit_6
        '
        Me.Label_LT3_Unit_6.AutoSize = True
        Me.Label_LT3_Unit_6.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT3_Unit_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Unit_6.Location = New System.Drawing.Point(644, 46)
        Me.Label_LT3_Unit_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Unit_6.Name = "Label_LT3_Unit_6"
        Me.Label_LT3_Unit_6.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT3_Unit_6.TabIndex = 171
        Me.Label_LT3_Unit_6.Text = "2 h"
        '
        'Label_LT3_Unit_8
        '
        Me.Label_LT3_Unit_8.AutoSize = True
        Me.Label_LT3_Unit_8.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT3_Unit_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Unit_8.Location = New System.Drawing.Point(644, 100)
        Me.Label_LT3_Unit_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Unit_8.Name = "Label_LT3_Unit_8"
        Me.Label_LT3_Unit_8.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT3_Unit_8.TabIndex = 179
        Me.Label_LT3_Unit_8.Text = "2 h"
        '
        'Label_LT3_Name_8
        '
        Me.Label_LT3_Name_8.AutoSize = True
        Me.Label_LT3_Name_8.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT3_Name_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Name_8.Location = New System.Drawing.Point(417, 102)
        Me.Label_LT3_Name_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Name_8.Name = "Label_LT3_Name_8"
        Me.Label_LT3_Name_8.Size = New System.Drawing.Size(119, 17)
        Me.Label_LT3_Name_8.TabIndex = 177
        Me.Label_LT3_Name_8.Text = "Time Spent in OT"
        '
        'Label_LT3_Name_6
        '
        Me.Label_LT3_Name_6.AutoSize = True
        Me.Label_LT3_Name_6.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT3_Name_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Name_6.Location = New System.Drawing.Point(417, 48)
        Me.Label_LT3_Name_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Name_6.Name = "Label_LT3_Name_6"
        Me.Label_LT3_Name_6.Size = New System.Drawing.Size(127, 17)
        Me.Label_LT3_Name_6.TabIndex = 169
        Me.Label_LT3_Name_6.Text = "Time Spent in STH"
        '
        'Label_LT3_Val_6
        '
        Me.Label_LT3_Val_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT3_Val_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Val_6.Location = New System.Drawing.Point(587, 46)
        Me.Label_LT3_Val_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Val_6.Name = "Label_LT3_Val_6"
        Me.Label_LT3_Val_6.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT3_Val_6.TabIndex = 170
        Me.Label_LT3_Val_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT3_Val_8
        '
        Me.Label_LT3_Val_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT3_Val_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Val_8.Location = New System.Drawing.Point(587, 100)
        Me.Label_LT3_Val_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Val_8.Name = "Label_LT3_Val_8"
        Me.Label_LT3_Val_8.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT3_Val_8.TabIndex = 178
        Me.Label_LT3_Val_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT3_Name_1
        '
        Me.Label_LT3_Name_1.AutoSize = True
        Me.Label_LT3_Name_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT3_Name_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Name_1.Location = New System.Drawing.Point(1, 20)
        Me.Label_LT3_Name_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Name_1.Name = "Label_LT3_Name_1"
        Me.Label_LT3_Name_1.Size = New System.Drawing.Size(121, 17)
        Me.Label_LT3_Name_1.TabIndex = 121
        Me.Label_LT3_Name_1.Text = "Total FW Runtime"
        '
        'Label_LT3_Val_3
        '
        Me.Label_LT3_Val_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT3_Val_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Val_3.Location = New System.Drawing.Point(171, 73)
        Me.Label_LT3_Val_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Val_3.Name = "Label_LT3_Val_3"
        Me.Label_LT3_Val_3.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT3_Val_3.TabIndex = 132
        Me.Label_LT3_Val_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT3_Log_1
        '
        Me.CheckBox_LT3_Log_1.AutoSize = True
        Me.CheckBox_LT3_Log_1.Location = New System.Drawing.Point(280, 20)
        Me.CheckBox_LT3_Log_1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT3_Log_1.Name = "CheckBox_LT3_Log_1"
        Me.CheckBox_LT3_Log_1.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT3_Log_1.TabIndex = 120
        Me.CheckBox_LT3_Log_1.UseVisualStyleBackColor = True
        '
        'Label_LT3_Name_3
        '
        Me.Label_LT3_Name_3.AutoSize = True
        Me.Label_LT3_Name_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT3_Name_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Name_3.Location = New System.Drawing.Point(1, 75)
        Me.Label_LT3_Name_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Name_3.Name = "Label_LT3_Name_3"
        Me.Label_LT3_Name_3.Size = New System.Drawing.Size(116, 17)
        Me.Label_LT3_Name_3.TabIndex = 131
        Me.Label_LT3_Name_3.Text = "Time Spent in LT"
        '
        'Label_LT3_Val_1
        '
        Me.Label_LT3_Val_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT3_Val_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Val_1.Location = New System.Drawing.Point(171, 20)
        Me.Label_LT3_Val_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Val_1.Name = "Label_LT3_Val_1"
        Me.Label_LT3_Val_1.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT3_Val_1.TabIndex = 122
        Me.Label_LT3_Val_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT3_Unit_3
        '
        Me.Label_LT3_Unit_3.AutoSize = True
        Me.Label_LT3_Unit_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT3_Unit_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Unit_3.Location = New System.Drawing.Point(228, 73)
        Me.Label_LT3_Unit_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Unit_3.Name = "Label_LT3_Unit_3"
        Me.Label_LT3_Unit_3.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT3_Unit_3.TabIndex = 133
        Me.Label_LT3_Unit_3.Text = "2 h"
        '
        'Label_LT3_Unit_1
        '
        Me.Label_LT3_Unit_1.AutoSize = True
        Me.Label_LT3_Unit_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT3_Unit_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Unit_1.Location = New System.Drawing.Point(228, 20)
        Me.Label_LT3_Unit_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Unit_1.Name = "Label_LT3_Unit_1"
        Me.Label_LT3_Unit_1.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT3_Unit_1.TabIndex = 123
        Me.Label_LT3_Unit_1.Text = "2 h"
        '
        'CheckBox_LT3_Log_3
        '
        Me.CheckBox_LT3_Log_3.AutoSize = True
        Me.CheckBox_LT3_Log_3.Location = New System.Drawing.Point(280, 73)
        Me.CheckBox_LT3_Log_3.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT3_Log_3.Name = "CheckBox_LT3_Log_3"
        Me.CheckBox_LT3_Log_3.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT3_Log_3.TabIndex = 130
        Me.CheckBox_LT3_Log_3.UseVisualStyleBackColor = True
        '
        'CheckBox_Scan_LT3
        '
        Me.CheckBox_Scan_LT3.AutoSize = True
        Me.CheckBox_Scan_LT3.Location = New System.Drawing.Point(324, 20)
        Me.CheckBox_Scan_LT3.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Scan_LT3.Name = "CheckBox_Scan_LT3"
        Me.CheckBox_Scan_LT3.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_Scan_LT3.TabIndex = 124
        Me.CheckBox_Scan_LT3.UseVisualStyleBackColor = True
        '
        'CheckBox_LT3_Log_4
        '
        Me.CheckBox_LT3_Log_4.AutoSize = True
        Me.CheckBox_LT3_Log_4.Location = New System.Drawing.Point(280, 100)
        Me.CheckBox_LT3_Log_4.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT3_Log_4.Name = "CheckBox_LT3_Log_4"
        Me.CheckBox_LT3_Log_4.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT3_Log_4.TabIndex = 135
        Me.CheckBox_LT3_Log_4.UseVisualStyleBackColor = True
        '
        'CheckBox_LT3_Log_2
        '
        Me.CheckBox_LT3_Log_2.AutoSize = True
        Me.CheckBox_LT3_Log_2.Location = New System.Drawing.Point(280, 46)
        Me.CheckBox_LT3_Log_2.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT3_Log_2.Name = "CheckBox_LT3_Log_2"
        Me.CheckBox_LT3_Log_2.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT3_Log_2.TabIndex = 125
        Me.CheckBox_LT3_Log_2.UseVisualStyleBackColor = True
        '
        'Label_LT3_Unit_2
        '
        Me.Label_LT3_Unit_2.AutoSize = True
        Me.Label_LT3_Unit_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT3_Unit_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Unit_2.Location = New System.Drawing.Point(228, 46)
        Me.Label_LT3_Unit_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Unit_2.Name = "Label_LT3_Unit_2"
        Me.Label_LT3_Unit_2.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT3_Unit_2.TabIndex = 128
        Me.Label_LT3_Unit_2.Text = "2 h"
        '
        'Label_LT3_Unit_4
        '
        Me.Label_LT3_Unit_4.AutoSize = True
        Me.Label_LT3_Unit_4.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT3_Unit_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Unit_4.Location = New System.Drawing.Point(228, 100)
        Me.Label_LT3_Unit_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Unit_4.Name = "Label_LT3_Unit_4"
        Me.Label_LT3_Unit_4.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT3_Unit_4.TabIndex = 138
        Me.Label_LT3_Unit_4.Text = "2 h"
        '
        'Label_LT3_Name_4
        '
        Me.Label_LT3_Name_4.AutoSize = True
        Me.Label_LT3_Name_4.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT3_Name_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT3_Name_4.Location = New System.Drawing.Point(1, 102)
        Me.Label_LT3_Name_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT3_Name_4.Name = "Label_LT3_Name_4"
        Me.Label_LT3_Name_4.Size = New System.Drawing.Size(125, 17)
        Me.Label_LT3_Name_4.TabIndex = 136
    End Sub
End Class
