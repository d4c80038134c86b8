Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        Label100.Text = "Hex"
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Min_Max_Button_LDB2)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Name_5)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Val_7)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.CheckBox_LT2_Log_5)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Name_7)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Val_5)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Unit_7)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Unit_5)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.CheckBox_LT2_Log_7)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.CheckBox_LT2_Log_8)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.CheckBox_LT2_Log_6)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Unit_6)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Unit_8)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Name_8)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Name_6)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Val_6)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Val_8)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Name_1)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Val_3)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.CheckBox_LT2_Log_1)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Name_3)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Val_1)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Unit_3)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Unit_1)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.CheckBox_LT2_Log_3)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.CheckBox_Scan_LT2)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.CheckBox_LT2_Log_4)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.CheckBox_LT2_Log_2)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Unit_2)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Unit_4)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Name_4)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Name_2)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Val_2)
        LifetimeDataBlock2_GroupBox.Controls.Add(Me.Label_LT2_Val_4)
        Me.LifetimeDataBlock2_GroupBox.Location = New System.Drawing.Point(4, 770)
        Me.LifetimeDataBlock2_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LifetimeDataBlock2_GroupBox.Name = "LifetimeDataBlock2_GroupBox"
        Me.LifetimeDataBlock2_GroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.LifetimeDataBlock2_GroupBox.Size = New System.Drawing.Size(764, 128)
        Me.LifetimeDataBlock2_GroupBox.TabIndex = 260
        Me.LifetimeDataBlock2_GroupBox.TabStop = False
        Me.LifetimeDataBlock2_GroupBox.Text = "Lifetime Data Block 2"
        '
        'Min_Max_Button_LDB2
        '
        Me.Min_Max_Button_LDB2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Min_Max_Button_LDB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Max_Button_LDB2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Min_Max_Button_LDB2.ImageKey = "(none)"
        Me.Min_Max_Button_LDB2.Location = New System.Drawing.Point(149, 0)
        Me.Min_Max_Button_LDB2.Margin = New System.Windows.Forms.Padding(4)
        Me.Min_Max_Button_LDB2.Name = "Min_Max_Button_LDB2"
        Me.Min_Max_Button_LDB2.Size = New System.Drawing.Size(21, 20)
        Me.Min_Max_Button_LDB2.TabIndex = 200
        Me.ToolTip.SetToolTip(Me.Min_Max_Button_LDB2, "Click to expand/collaps Lifetime Data Block 2")
        Me.Min_Max_Button_LDB2.UseVisualStyleBackColor = True
        '
        'Label_LT2_Name_5
        '
        Me.Label_LT2_Name_5.AutoSize = True
        Me.Label_LT2_Name_5.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT2_Name_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Name_5.Location = New System.Drawing.Point(417, 20)
        Me.Label_LT2_Name_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Name_5.Name = "Label_LT2_Name_5"
        Me.Label_LT2_Name_5.Size = New System.Drawing.Size(100, 17)
        Me.Label_LT2_Name_5.TabIndex = 165
        Me.Label_LT2_Name_5.Text = "CB Time Cell 1"
        '
        'Label_LT2_Val_7
        '
        Me.Label_LT2_Val_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT2_Val_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Val_7.Location = New System.Drawing.Point(587, 73)
        Me.Label_LT2_Val_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Val_7.Name = "Label_LT2_Val_7"
        Me.Label_LT2_Val_7.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT2_Val_7.TabIndex = 174
        Me.Label_LT2_Val_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT2_Log_5
        '
        Me.CheckBox_LT2_Log_5.AutoSize = True
        Me.CheckBox_LT2_Log_5.Location = New System.Drawing.Point(696, 20)
        Me.CheckBox_LT2_Log_5.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT2_Log_5.Name = "CheckBox_LT2_Log_5"
        Me.CheckBox_LT2_Log_5.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT2_Log_5.TabIndex = 164
        Me.CheckBox_LT2_Log_5.UseVisualStyleBackColor = True
        '
        'Label_LT2_Name_7
        '
        Me.Label_LT2_Name_7.AutoSize = True
        Me.Label_LT2_Name_7.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT2_Name_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Name_7.Location = New System.Drawing.Point(417, 75)
        Me.Label_LT2_Name_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Name_7.Name = "Label_LT2_Name_7"
        Me.Label_LT2_Name_7.Size = New System.Drawing.Size(100, 17)
        Me.Label_LT2_Name_7.TabIndex = 173
        Me.Label_LT2_Name_7.Text = "CB Time Cell 3"
        '
        'Label_LT2_Val_5
        '
        Me.Label_LT2_Val_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT2_Val_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Val_5.Location = New System.Drawing.Point(587, 20)
        Me.Label_LT2_Val_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Val_5.Name = "Label_LT2_Val_5"
        Me.Label_LT2_Val_5.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT2_Val_5.TabIndex = 166
        Me.Label_LT2_Val_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT2_Unit_7
        '
        Me.Label_LT2_Unit_7.AutoSize = True
        Me.Label_LT2_Unit_7.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT2_Unit_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Unit_7.Location = New System.Drawing.Point(644, 73)
        Me.Label_LT2_Unit_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Unit_7.Name = "Label_LT2_Unit_7"
        Me.Label_LT2_Unit_7.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT2_Unit_7.TabIndex = 175
        Me.Label_LT2_Unit_7.Text = "2 h"
        '
        'Label_LT2_Unit_5
        '
        Me.Label_LT2_Unit_5.AutoSize = True
        Me.Label_LT2_Unit_5.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT2_Unit_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Unit_5.Location = New System.Drawing.Point(644, 20)
        Me.Label_LT2_Unit_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Unit_5.Name = "Label_LT2_Unit_5"
        Me.Label_LT2_Unit_5.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT2_Unit_5.TabIndex = 167
        Me.Label_LT2_Unit_5.Text = "2 h"
        '
        'CheckBox_LT2_Log_7
        '
        Me.CheckBox_LT2_Log_7.AutoSize = True
        Me.CheckBox_LT2_Log_7.Location = New System.Drawing.Point(696, 73)
        Me.CheckBox_LT2_Log_7.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT2_Log_7.Name = "CheckBox_LT2_Log_7"
        Me.CheckBox_LT2_Log_7.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT2_Log_7.TabIndex = 172
        Me.CheckBox_LT2_Log_7.UseVisualStyleBackColor = True
        '
        'CheckBox_LT2_Log_8
        '
        Me.CheckBox_LT2_Log_8.AutoSize = True
        Me.CheckBox_LT2_Log_8.Location = New System.Drawing.Point(696, 100)
        Me.CheckBox_LT2_Log_8.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT2_Log_8.Name = "CheckBox_LT2_Log_8"
        Me.CheckBox_LT2_Log_8.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT2_Log_8.TabIndex = 176
        Me.CheckBox_LT2_Log_8.UseVisualStyleBackColor = True
        '
        'CheckBox_LT2_Log_6
        '
        Me.CheckBox_LT2_Log_6.AutoSize = True
        Me.CheckBox_LT2_Log_6.Location = New System.Drawing.Point(696, 46)
        Me.CheckBox_LT2_Log_6.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT2_Log_6.Name = "CheckBox_LT2_Log_6"
        Me.CheckBox_LT2_Log_6.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT2_Log_6.TabIndex = 168
        Me.CheckBox_LT2_Log_6.UseVisualStyleBackColor = True
        '
        'Label_LT2_Unit_6
        '
        Me.Label_LT2_Unit_6.AutoSize = True
        Me.Label_LT2_Unit_6.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT2_Unit_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Unit_6.Location = New System.Drawing.Point(644, 46)
        Me.Label_LT2_Unit_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Unit_6.Name = "Label_LT2_Unit_6"
        Me.Label_LT2_Unit_6.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT2_Unit_6.TabIndex = 171
        Me.Label_LT2_Unit_6.Text = "2 h"
        '
        'Label_LT2_Unit_8
        '
        Me.Label_LT2_Unit_8.AutoSize = True
        Me.Label_LT2_Unit_8.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT2_Unit_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Unit_8.Location = New System.Drawing.Point(644, 100)
        Me.Label_LT2_Unit_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Unit_8.Name = "Label_LT2_Unit_8"
        Me.Label_LT2_Unit_8.Size = New System.Drawing.Size(28, 17)
        Me.Label_LT2_Unit_8.TabIndex = 179
        Me.Label_LT2_Unit_8.Text = "2 h"
        '
        'Label_LT2_Name_8
        '
        Me.Label_LT2_Name_8.AutoSize = True
        Me.Label_LT2_Name_8.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT2_Name_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Name_8.Location = New System.Drawing.Point(417, 102)
        Me.Label_LT2_Name_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Name_8.Name = "Label_LT2_Name_8"
        Me.Label_LT2_Name_8.Size = New System.Drawing.Size(100, 17)
        Me.Label_LT2_Name_8.TabIndex = 177
        Me.Label_LT2_Name_8.Text = "CB Time Cell 4"
        '
        'Label_LT2_Name_6
        '
        Me.Label_LT2_Name_6.AutoSize = True
        Me.Label_LT2_Name_6.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT2_Name_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Name_6.Location = New System.Drawing.Point(417, 48)
        Me.Label_LT2_Name_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Name_6.Name = "Label_LT2_Name_6"
        Me.Label_LT2_Name_6.Size = New System.Drawing.Size(100, 17)
        Me.Label_LT2_Name_6.TabIndex = 169
        Me.Label_LT2_Name_6.Text = "CB Time Cell 2"
        '
        'Label_LT2_Val_6
        '
        Me.Label_LT2_Val_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT2_Val_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Val_6.Location = New System.Drawing.Point(587, 46)
        Me.Label_LT2_Val_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Val_6.Name = "Label_LT2_Val_6"
        Me.Label_LT2_Val_6.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT2_Val_6.TabIndex = 170
        Me.Label_LT2_Val_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT2_Val_8
        '
        Me.Label_LT2_Val_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT2_Val_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Val_8.Location = New System.Drawing.Point(587, 100)
        Me.Label_LT2_Val_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Val_8.Name = "Label_LT2_Val_8"
        Me.Label_LT2_Val_8.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT2_Val_8.TabIndex = 178
        Me.Label_LT2_Val_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT2_Name_1
        '
        Me.Label_LT2_Name_1.AutoSize = True
        Me.Label_LT2_Name_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT2_Name_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Name_1.Location = New System.Drawing.Point(1, 20)
        Me.Label_LT2_Name_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Name_1.Name = "Label_LT2_Name_1"
        Me.Label_LT2_Name_1.Size = New System.Drawing.Size(119, 17)
        Me.Label_LT2_Name_1.TabIndex = 121
        Me.Label_LT2_Name_1.Text = "No. of Shutdowns"
        '
        'Label_LT2_Val_3
        '
        Me.Label_LT2_Val_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT2_Val_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Val_3.Location = New System.Drawing.Point(171, 73)
        Me.Label_LT2_Val_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Val_3.Name = "Label_LT2_Val_3"
        Me.Label_LT2_Val_3.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT2_Val_3.TabIndex = 132
        Me.Label_LT2_Val_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_LT2_Log_1
        '
        Me.CheckBox_LT2_Log_1.AutoSize = True
        Me.CheckBox_LT2_Log_1.Location = New System.Drawing.Point(280, 20)
        Me.CheckBox_LT2_Log_1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT2_Log_1.Name = "CheckBox_LT2_Log_1"
        Me.CheckBox_LT2_Log_1.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT2_Log_1.TabIndex = 120
        Me.CheckBox_LT2_Log_1.UseVisualStyleBackColor = True
        '
        'Label_LT2_Name_3
        '
        Me.Label_LT2_Name_3.AutoSize = True
        Me.Label_LT2_Name_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT2_Name_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Name_3.Location = New System.Drawing.Point(1, 75)
        Me.Label_LT2_Name_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Name_3.Name = "Label_LT2_Name_3"
        Me.Label_LT2_Name_3.Size = New System.Drawing.Size(120, 17)
        Me.Label_LT2_Name_3.TabIndex = 131
        Me.Label_LT2_Name_3.Text = "No. of Full Resets"
        '
        'Label_LT2_Val_1
        '
        Me.Label_LT2_Val_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT2_Val_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Val_1.Location = New System.Drawing.Point(171, 20)
        Me.Label_LT2_Val_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Val_1.Name = "Label_LT2_Val_1"
        Me.Label_LT2_Val_1.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT2_Val_1.TabIndex = 122
        Me.Label_LT2_Val_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT2_Unit_3
        '
        Me.Label_LT2_Unit_3.AutoSize = True
        Me.Label_LT2_Unit_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT2_Unit_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Unit_3.Location = New System.Drawing.Point(228, 73)
        Me.Label_LT2_Unit_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Unit_3.Name = "Label_LT2_Unit_3"
        Me.Label_LT2_Unit_3.Size = New System.Drawing.Size(50, 17)
        Me.Label_LT2_Unit_3.TabIndex = 133
        Me.Label_LT2_Unit_3.Text = "events"
        '
        'Label_LT2_Unit_1
        '
        Me.Label_LT2_Unit_1.AutoSize = True
        Me.Label_LT2_Unit_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT2_Unit_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Unit_1.Location = New System.Drawing.Point(228, 20)
        Me.Label_LT2_Unit_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Unit_1.Name = "Label_LT2_Unit_1"
        Me.Label_LT2_Unit_1.Size = New System.Drawing.Size(50, 17)
        Me.Label_LT2_Unit_1.TabIndex = 123
        Me.Label_LT2_Unit_1.Text = "events"
        '
        'CheckBox_LT2_Log_3
        '
        Me.CheckBox_LT2_Log_3.AutoSize = True
        Me.CheckBox_LT2_Log_3.Location = New System.Drawing.Point(280, 73)
        Me.CheckBox_LT2_Log_3.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT2_Log_3.Name = "CheckBox_LT2_Log_3"
        Me.CheckBox_LT2_Log_3.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT2_Log_3.TabIndex = 130
        Me.CheckBox_LT2_Log_3.UseVisualStyleBackColor = True
        '
        'CheckBox_Scan_LT2
        '
        Me.CheckBox_Scan_LT2.AutoSize = True
        Me.CheckBox_Scan_LT2.Location = New System.Drawing.Point(324, 20)
        Me.CheckBox_Scan_LT2.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Scan_LT2.Name = "CheckBox_Scan_LT2"
        Me.CheckBox_Scan_LT2.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_Scan_LT2.TabIndex = 124
        Me.CheckBox_Scan_LT2.UseVisualStyleBackColor = True
        '
        'CheckBox_LT2_Log_4
        '
        Me.CheckBox_LT2_Log_4.AutoSize = True
        Me.CheckBox_LT2_Log_4.Location = New System.Drawing.Point(280, 100)
        Me.CheckBox_LT2_Log_4.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT2_Log_4.Name = "CheckBox_LT2_Log_4"
        Me.CheckBox_LT2_Log_4.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT2_Log_4.TabIndex = 135
        Me.CheckBox_LT2_Log_4.UseVisualStyleBackColor = True
        '
        'CheckBox_LT2_Log_2
        '
        Me.CheckBox_LT2_Log_2.AutoSize = True
        Me.CheckBox_LT2_Log_2.Location = New System.Drawing.Point(280, 46)
        Me.CheckBox_LT2_Log_2.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_LT2_Log_2.Name = "CheckBox_LT2_Log_2"
        Me.CheckBox_LT2_Log_2.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_LT2_Log_2.TabIndex = 125
        Me.CheckBox_LT2_Log_2.UseVisualStyleBackColor = True
        '
        'Label_LT2_Unit_2
        '
        Me.Label_LT2_Unit_2.AutoSize = True
        Me.Label_LT2_Unit_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT2_Unit_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Unit_2.Location = New System.Drawing.Point(228, 46)
        Me.Label_LT2_Unit_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Unit_2.Name = "Label_LT2_Unit_2"
        Me.Label_LT2_Unit_2.Size = New System.Drawing.Size(50, 17)
        Me.Label_LT2_Unit_2.TabIndex = 128
        Me.Label_LT2_Unit_2.Text = "events"
        '
        'Label_LT2_Unit_4
        '
        Me.Label_LT2_Unit_4.AutoSize = True
        Me.Label_LT2_Unit_4.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT2_Unit_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Unit_4.Location = New System.Drawing.Point(228, 100)
        Me.Label_LT2_Unit_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Unit_4.Name = "Label_LT2_Unit_4"
        Me.Label_LT2_Unit_4.Size = New System.Drawing.Size(50, 17)
        Me.Label_LT2_Unit_4.TabIndex = 138
        Me.Label_LT2_Unit_4.Text = "events"
        '
        'Label_LT2_Name_4
        '
        Me.Label_LT2_Name_4.AutoSize = True
        Me.Label_LT2_Name_4.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT2_Name_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Name_4.Location = New System.Drawing.Point(1, 102)
        Me.Label_LT2_Name_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Name_4.Name = "Label_LT2_Name_4"
        Me.Label_LT2_Name_4.Size = New System.Drawing.Size(125, 17)
        Me.Label_LT2_Name_4.TabIndex = 136
        Me.Label_LT2_Name_4.Text = "No. of WDT resets"
        '
        'Label_LT2_Name_2
        '
        Me.Label_LT2_Name_2.AutoSize = True
        Me.Label_LT2_Name_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT2_Name_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Name_2.Location = New System.Drawing.Point(1, 48)
        Me.Label_LT2_Name_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Name_2.Name = "Label_LT2_Name_2"
        Me.Label_LT2_Name_2.Size = New System.Drawing.Size(138, 17)
        Me.Label_LT2_Name_2.TabIndex = 126
        Me.Label_LT2_Name_2.Text = "No. of Partial Resets"
        '
        'Label_LT2_Val_2
        '
        Me.Label_LT2_Val_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT2_Val_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Val_2.Location = New System.Drawing.Point(171, 46)
        Me.Label_LT2_Val_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Val_2.Name = "Label_LT2_Val_2"
        Me.Label_LT2_Val_2.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT2_Val_2.TabIndex = 127
        Me.Label_LT2_Val_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LT2_Val_4
        '
        Me.Label_LT2_Val_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_LT2_Val_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LT2_Val_4.Location = New System.Drawing.Point(171, 100)
        Me.Label_LT2_Val_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_LT2_Val_4.Name = "Label_LT2_Val_4"
        Me.Label_LT2_Val_4.Size = New System.Drawing.Size(53, 16)
        Me.Label_LT2_Val_4.TabIndex = 137
        Me.Label_LT2_Val_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox153
        '
        Me.CheckBox153.AutoSize = True
        Me.CheckBox153.Location = New System.Drawing.Point(745, 393)
        Me.CheckBox153.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox153.Name = "CheckBox153"
        Me.CheckBox153.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox153.TabIndex = 169
        Me.CheckBox153.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(232, 337)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(20, 17)
        Me.Label44.TabIndex = 73
        Me.Label44.Text = "%"
        '
        'Bq40z50_PermFailureStatusLabel
        '
        Me.Bq40z50_PermFailureStatusLabel.AutoSize = True
        Me.Bq40z50_PermFailureStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.Bq40z50_PermFailureStatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq40z50_PermFailureStatusLabel.Location = New System.Drawing.Point(421, 366)
        Me.Bq40z50_PermFailureStatusLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PermFailureStatusLabel.Name = "Bq40z50_PermFailureStatusLabel"
        Me.Bq40z50_PermFailureStatusLabel.Size = New System.Drawing.Size(69, 17)
        Me.Bq40z50_PermFailureStatusLabel.TabIndex = 161
        Me.Bq40z50_PermFailureStatusLabel.Text = "PF Status"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(232, 364)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(20, 17)
        Me.Label41.TabIndex = 78
        Me.Label41.Text = "%"
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(700, 366)
        Me.CheckBox52.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox52.TabIndex = 160
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(648, 254)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(28, 17)
        Me.Label83.TabIndex = 143
        Me.Label83.Text = "mV"
        '
        'Bq40z50_PermFailureStatus_Value
        '
        Me.Bq40z50_PermFailureStatus_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq40z50_PermFailureStatus_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq40z50_PermFailureStatus_Value.Location = New System.Drawing.Point(553, 366)
        Me.Bq40z50_PermFailureStatus_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PermFailureStatus_Value.Name = "Bq40z50_PermFailureStatus_Value"
        Me.Bq40z50_PermFailureStatus_Value.Size = New System.Drawing.Size(91, 16)
        Me.Bq40z50_PermFailureStatus_Value.TabIndex = 162
        Me.Bq40z50_PermFailureStatus_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.Bq40z50_PermFailureStatus_Value, " ")
        '
        'MaxErrorValue
        '
        Me.MaxErrorValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MaxErrorValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxErrorValue.Location = New System.Drawing.Point(175, 337)
        Me.MaxErrorValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxErrorValue.Name = "MaxErrorValue"
        Me.MaxErrorValue.Size = New System.Drawing.Size(53, 16)
        Me.MaxErrorValue.TabIndex = 72
        Me.MaxErrorValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(648, 366)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(32, 17)
        Me.Label105.TabIndex = 163
        Me.Label105.Text = "Hex"
        '
        'CellVoltage3Value
        '
        Me.CellVoltage3Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CellVoltage3Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellVoltage3Value.Location = New System.Drawing.Point(591, 254)
        Me.CellVoltage3Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CellVoltage3Value.Name = "CellVoltage3Value"
        Me.CellVoltage3Value.Size = New System.Drawing.Size(53, 16)
        Me.CellVoltage3Value.TabIndex = 142
        Me.CellVoltage3Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox152
        '
        Me.CheckBox152.AutoSize = True
        Me.CheckBox152.Location = New System.Drawing.Point(745, 366)
        Me.CheckBox152.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox152.Name = "CheckBox152"
        Me.CheckBox152.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox152.TabIndex = 164
        Me.CheckBox152.UseVisualStyleBackColor = True
        '
        'CheckBox114
        '
        Me.CheckBox114.AutoSize = True
        Me.CheckBox114.Location = New System.Drawing.Point(329, 364)
        Me.CheckBox114.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox114.Name = "CheckBox114"
        Me.CheckBox114.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox114.TabIndex = 79
        Me.CheckBox114.UseVisualStyleBackColor = True
        '
        'Bq40z50_OperationStatusLabel
        '
        Me.Bq40z50_OperationStatusLabel.AutoSize = True
        Me.Bq40z50_OperationStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.Bq40z50_OperationStatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq40z50_OperationStatusLabel.Location = New System.Drawing.Point(421, 338)
        Me.Bq40z50_OperationStatusLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OperationStatusLabel.Name = "Bq40z50_OperationStatusLabel"
        Me.Bq40z50_OperationStatusLabel.Size = New System.Drawing.Size(115, 17)
        Me.Bq40z50_OperationStatusLabel.TabIndex = 156
        Me.Bq40z50_OperationStatusLabel.Text = "Operation Status"
        '
        'CellVoltage3Label
        '
        Me.CellVoltage3Label.AutoSize = True
        Me.CellVoltage3Label.BackColor = System.Drawing.Color.Transparent
        Me.CellVoltage3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellVoltage3Label.Location = New System.Drawing.Point(421, 254)
        Me.CellVoltage3Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CellVoltage3Label.Name = "CellVoltage3Label"
        Me.CellVoltage3Label.Size = New System.Drawing.Size(95, 17)
        Me.CellVoltage3Label.TabIndex = 141
        Me.CellVoltage3Label.Text = "Cell 3 Voltage"
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(700, 338)
        Me.CheckBox51.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox51.TabIndex = 155
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'MaxErrorLabel
        '
        Me.MaxErrorLabel.AutoSize = True
        Me.MaxErrorLabel.BackColor = System.Drawing.Color.Transparent
        Me.MaxErrorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxErrorLabel.Location = New System.Drawing.Point(5, 337)
        Me.MaxErrorLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxErrorLabel.Name = "MaxErrorLabel"
        Me.MaxErrorLabel.Size = New System.Drawing.Size(69, 17)
        Me.MaxErrorLabel.TabIndex = 71
        Me.MaxErrorLabel.Text = "Max Error"
        '
        'Bq40z50_OperationStatus_Value
        '
        Me.Bq40z50_OperationStatus_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq40z50_OperationStatus_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq40z50_OperationStatus_Value.Location = New System.Drawing.Point(553, 338)
        Me.Bq40z50_OperationStatus_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OperationStatus_Value.Name = "Bq40z50_OperationStatus_Value"
        Me.Bq40z50_OperationStatus_Value.Size = New System.Drawing.Size(91, 16)
        Me.Bq40z50_OperationStatus_Value.TabIndex = 157
        Me.Bq40z50_OperationStatus_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.Bq40z50_OperationStatus_Value, " ")
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(700, 254)
        Me.CheckBox27.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox27.TabIndex = 140
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(648, 338)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(32, 17)
        Me.Label81.TabIndex = 158
        Me.Label81.Text = "Hex"
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(284, 393)
        Me.CheckBox15.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox15.TabIndex = 80
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox151
        '
        Me.CheckBox151.AutoSize = True
        Me.CheckBox151.Location = New System.Drawing.Point(745, 338)
        Me.CheckBox151.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox151.Name = "CheckBox151"
        Me.CheckBox151.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox151.TabIndex = 159
        Me.CheckBox151.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(284, 6)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Bq40z50_ChargingStatusLabel
        '
        Me.Bq40z50_ChargingStatusLabel.AutoSize = True
        Me.Bq40z50_ChargingStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.Bq40z50_ChargingStatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq40z50_ChargingStatusLabel.Location = New System.Drawing.Point(421, 310)
        Me.Bq40z50_ChargingStatusLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChargingStatusLabel.Name = "Bq40z50_ChargingStatusLabel"
        Me.Bq40z50_ChargingStatusLabel.Size = New System.Drawing.Size(109, 17)
        Me.Bq40z50_ChargingStatusLabel.TabIndex = 151
        Me.Bq40z50_ChargingStatusLabel.Text = "Charging Status"
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChargingStatusLabel, "Switch between Charging and Gauging Status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when ""Keep Scanning"" is Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Ctrl. + mouse click here)")
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(284, 337)
        Me.CheckBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox13.TabIndex = 70
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Location = New System.Drawing.Point(700, 310)
        Me.CheckBox50.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox50.TabIndex = 150
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox126
        '
        Me.CheckBox126.AutoSize = True
        Me.CheckBox126.Location = New System.Drawing.Point(745, 226)
        Me.CheckBox126.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox126.Name = "CheckBox126"
        Me.CheckBox126.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox126.TabIndex = 139
        Me.CheckBox126.UseVisualStyleBackColor = True
        '
        'Bq40z50_Charging_Gauging_Status_Value
        '
        Me.Bq40z50_Charging_Gauging_Status_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq40z50_Charging_Gauging_Status_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq40z50_Charging_Gauging_Status_Value.Location = New System.Drawing.Point(553, 310)
        Me.Bq40z50_Charging_Gauging_Status_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_Charging_Gauging_Status_Value.Name = "Bq40z50_Charging_Gauging_Status_Value"
        Me.Bq40z50_Charging_Gauging_Status_Value.Size = New System.Drawing.Size(91, 16)
        Me.Bq40z50_Charging_Gauging_Status_Value.TabIndex = 152
        Me.Bq40z50_Charging_Gauging_Status_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.Bq40z50_Charging_Gauging_Status_Value, " ")
        '
        'ASOCLabel
        '
        Me.ASOCLabel.BackColor = System.Drawing.Color.Transparent
        Me.ASOCLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ASOCLabel.Location = New System.Drawing.Point(5, 393)
        Me.ASOCLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ASOCLabel.Name = "ASOCLabel"
        Me.ASOCLabel.Size = New System.Drawing.Size(167, 16)
        Me.ASOCLabel.TabIndex = 81
        Me.ASOCLabel.Text = "Absolute State of Charge"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(648, 310)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(32, 17)
        Me.Label70.TabIndex = 153
        Me.Label70.Text = "Hex"
        '
        'ManufacturerAccessValue
        '
        Me.ManufacturerAccessValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ManufacturerAccessValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManufacturerAccessValue.Location = New System.Drawing.Point(175, 6)
        Me.ManufacturerAccessValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ManufacturerAccessValue.Name = "ManufacturerAccessValue"
        Me.ManufacturerAccessValue.Size = New System.Drawing.Size(53, 16)
        Me.ManufacturerAccessValue.TabIndex = 12
        Me.ManufacturerAccessValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.ManufacturerAccessValue, " ")
        '
        'CheckBox150
        '
        Me.CheckBox150.AutoSize = True
        Me.CheckBox150.Location = New System.Drawing.Point(745, 310)
        Me.CheckBox150.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox150.Name = "CheckBox150"
        Me.CheckBox150.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox150.TabIndex = 154
        Me.CheckBox150.UseVisualStyleBackColor = True
        '
        'CheckBox112
        '
        Me.CheckBox112.AutoSize = True
        Me.CheckBox112.Location = New System.Drawing.Point(329, 309)
        Me.CheckBox112.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox112.Name = "CheckBox112"
        Me.CheckBox112.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox112.TabIndex = 69
        Me.CheckBox112.UseVisualStyleBackColor = True
        '
        'Cell4Voltage
        '
        Me.Cell4Voltage.AutoSize = True
        Me.Cell4Voltage.BackColor = System.Drawing.Color.Transparent
        Me.Cell4Voltage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cell4Voltage.Location = New System.Drawing.Point(421, 283)
        Me.Cell4Voltage.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Cell4Voltage.Name = "Cell4Voltage"
        Me.Cell4Voltage.Size = New System.Drawing.Size(95, 17)
        Me.Cell4Voltage.TabIndex = 146
        Me.Cell4Voltage.Text = "Cell 4 Voltage"
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(700, 283)
        Me.CheckBox36.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox36.TabIndex = 145
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(648, 226)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(28, 17)
        Me.Label86.TabIndex = 138
        Me.Label86.Text = "mV"
        '
        'Cell4Voltage_Value
        '
        Me.Cell4Voltage_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cell4Voltage_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cell4Voltage_Value.Location = New System.Drawing.Point(589, 283)
        Me.Cell4Voltage_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Cell4Voltage_Value.Name = "Cell4Voltage_Value"
        Me.Cell4Voltage_Value.Size = New System.Drawing.Size(53, 16)
        Me.Cell4Voltage_Value.TabIndex = 147
        Me.Cell4Voltage_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ASOCValue
        '
        Me.ASOCValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ASOCValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ASOCValue.Location = New System.Drawing.Point(175, 393)
        Me.ASOCValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ASOCValue.Name = "ASOCValue"
        Me.ASOCValue.Size = New System.Drawing.Size(53, 16)
        Me.ASOCValue.TabIndex = 82
        Me.ASOCValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(648, 283)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(28, 17)
        Me.Label76.TabIndex = 148
        Me.Label76.Text = "mV"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(232, 6)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 17)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Hex"
        '
        'CheckBox136
        '
        Me.CheckBox136.AutoSize = True
        Me.CheckBox136.Location = New System.Drawing.Point(745, 283)
        Me.CheckBox136.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox136.Name = "CheckBox136"
        Me.CheckBox136.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox136.TabIndex = 149
        Me.CheckBox136.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(232, 309)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(28, 17)
        Me.Label47.TabIndex = 68
        Me.Label47.Text = "mA"
        '
        'CellVoltage2Value
        '
        Me.CellVoltage2Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CellVoltage2Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellVoltage2Value.Location = New System.Drawing.Point(591, 226)
        Me.CellVoltage2Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CellVoltage2Value.Name = "CellVoltage2Value"
        Me.CellVoltage2Value.Size = New System.Drawing.Size(53, 16)
        Me.CellVoltage2Value.TabIndex = 137
        Me.CellVoltage2Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(232, 393)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 17)
        Me.Label38.TabIndex = 83
        Me.Label38.Text = "%"
        '
        'CheckBox101
        '
        Me.CheckBox101.AutoSize = True
        Me.CheckBox101.Location = New System.Drawing.Point(329, 6)
        Me.CheckBox101.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox101.TabIndex = 14
        Me.CheckBox101.UseVisualStyleBackColor = True
        '
        'AverageCurrentValue
        '
        Me.AverageCurrentValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AverageCurrentValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AverageCurrentValue.Location = New System.Drawing.Point(175, 309)
        Me.AverageCurrentValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AverageCurrentValue.Name = "AverageCurrentValue"
        Me.AverageCurrentValue.Size = New System.Drawing.Size(53, 16)
        Me.AverageCurrentValue.TabIndex = 67
        Me.AverageCurrentValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CellVoltage2Label
        '
        Me.CellVoltage2Label.AutoSize = True
        Me.CellVoltage2Label.BackColor = System.Drawing.Color.Transparent
        Me.CellVoltage2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellVoltage2Label.Location = New System.Drawing.Point(421, 226)
        Me.CellVoltage2Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CellVoltage2Label.Name = "CellVoltage2Label"
        Me.CellVoltage2Label.Size = New System.Drawing.Size(95, 17)
        Me.CellVoltage2Label.TabIndex = 136
        Me.CellVoltage2Label.Text = "Cell 2 Voltage"
        '
        'CheckBox115
        '
        Me.CheckBox115.AutoSize = True
        Me.CheckBox115.Location = New System.Drawing.Point(329, 393)
        Me.CheckBox115.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox115.Name = "CheckBox115"
        Me.CheckBox115.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox115.TabIndex = 84
        Me.CheckBox115.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(284, 33)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox2.TabIndex = 15
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'AverageCurrentLabel
        '
        Me.AverageCurrentLabel.AutoSize = True
        Me.AverageCurrentLabel.BackColor = System.Drawing.Color.Transparent
        Me.AverageCurrentLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AverageCurrentLabel.Location = New System.Drawing.Point(5, 309)
        Me.AverageCurrentLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AverageCurrentLabel.Name = "AverageCurrentLabel"
        Me.AverageCurrentLabel.Size = New System.Drawing.Size(112, 17)
        Me.AverageCurrentLabel.TabIndex = 66
        Me.AverageCurrentLabel.Text = "Average Current"
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(700, 226)
        Me.CheckBox26.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox26.TabIndex = 135
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(284, 420)
        Me.CheckBox16.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox16.TabIndex = 85
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'RemainingCapAlarmLabel
        '
        Me.RemainingCapAlarmLabel.AutoSize = True
        Me.RemainingCapAlarmLabel.BackColor = System.Drawing.Color.Transparent
        Me.RemainingCapAlarmLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemainingCapAlarmLabel.Location = New System.Drawing.Point(5, 33)
        Me.RemainingCapAlarmLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RemainingCapAlarmLabel.Name = "RemainingCapAlarmLabel"
        Me.RemainingCapAlarmLabel.Size = New System.Drawing.Size(148, 17)
        Me.RemainingCapAlarmLabel.TabIndex = 16
        Me.RemainingCapAlarmLabel.Text = "Remaining Cap. Alarm"
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(284, 309)
        Me.CheckBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox12.TabIndex = 65
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox125
        '
        Me.CheckBox125.AutoSize = True
        Me.CheckBox125.Location = New System.Drawing.Point(745, 199)
        Me.CheckBox125.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox125.Name = "CheckBox125"
        Me.CheckBox125.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox125.TabIndex = 134
        Me.CheckBox125.UseVisualStyleBackColor = True
        '
        'RemainingCapacityLabel
        '
        Me.RemainingCapacityLabel.AutoSize = True
        Me.RemainingCapacityLabel.BackColor = System.Drawing.Color.Transparent
        Me.RemainingCapacityLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemainingCapacityLabel.Location = New System.Drawing.Point(5, 420)
        Me.RemainingCapacityLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RemainingCapacityLabel.Name = "RemainingCapacityLabel"
        Me.RemainingCapacityLabel.Size = New System.Drawing.Size(133, 17)
        Me.RemainingCapacityLabel.TabIndex = 86
        Me.RemainingCapacityLabel.Text = "Remaining Capacity"
        '
        'RemainingCapAlarmValue
        '
        Me.RemainingCapAlarmValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RemainingCapAlarmValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemainingCapAlarmValue.Location = New System.Drawing.Point(175, 33)
        Me.RemainingCapAlarmValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RemainingCapAlarmValue.Name = "RemainingCapAlarmValue"
        Me.RemainingCapAlarmValue.Size = New System.Drawing.Size(53, 16)
        Me.RemainingCapAlarmValue.TabIndex = 17
        Me.RemainingCapAlarmValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox111
        '
        Me.CheckBox111.AutoSize = True
        Me.CheckBox111.Location = New System.Drawing.Point(329, 282)
        Me.CheckBox111.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox111.TabIndex = 64
        Me.CheckBox111.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
    End Sub

#End Region

End Class
