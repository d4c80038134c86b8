Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Me.CheckBox239.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox239.TabIndex = 110
        Me.CheckBox239.UseVisualStyleBackColor = True
        '
        'CheckBox318
        '
        Me.CheckBox318.AutoSize = True
        Me.CheckBox318.Location = New System.Drawing.Point(329, 500)
        Me.CheckBox318.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox318.Name = "CheckBox318"
        Me.CheckBox318.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox318.TabIndex = 190
        Me.CheckBox318.UseVisualStyleBackColor = True
        '
        'CheckBox206
        '
        Me.CheckBox206.AutoSize = True
        Me.CheckBox206.Location = New System.Drawing.Point(284, 172)
        Me.CheckBox206.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox206.Name = "CheckBox206"
        Me.CheckBox206.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox206.TabIndex = 40
        Me.CheckBox206.UseVisualStyleBackColor = True
        '
        'Bq27z561_DOD0_Time_Label
        '
        Me.Bq27z561_DOD0_Time_Label.AutoSize = True
        Me.Bq27z561_DOD0_Time_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_DOD0_Time_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_DOD0_Time_Label.Location = New System.Drawing.Point(421, 666)
        Me.Bq27z561_DOD0_Time_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_DOD0_Time_Label.Name = "Bq27z561_DOD0_Time_Label"
        Me.Bq27z561_DOD0_Time_Label.Size = New System.Drawing.Size(82, 17)
        Me.Bq27z561_DOD0_Time_Label.TabIndex = 302
        Me.Bq27z561_DOD0_Time_Label.Text = "DOD0 Time"
        '
        'Bq27z561_Wake_CompCurr_Label
        '
        Me.Bq27z561_Wake_CompCurr_Label.AutoSize = True
        Me.Bq27z561_Wake_CompCurr_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Wake_CompCurr_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Wake_CompCurr_Label.Location = New System.Drawing.Point(421, 89)
        Me.Bq27z561_Wake_CompCurr_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Wake_CompCurr_Label.Name = "Bq27z561_Wake_CompCurr_Label"
        Me.Bq27z561_Wake_CompCurr_Label.Size = New System.Drawing.Size(139, 17)
        Me.Bq27z561_Wake_CompCurr_Label.TabIndex = 111
        Me.Bq27z561_Wake_CompCurr_Label.Text = "Wake Comp. Current"
        '
        'CheckBox219
        '
        Me.CheckBox219.AutoSize = True
        Me.CheckBox219.Location = New System.Drawing.Point(284, 528)
        Me.CheckBox219.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox219.Name = "CheckBox219"
        Me.CheckBox219.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox219.TabIndex = 191
        Me.CheckBox219.UseVisualStyleBackColor = True
        '
        'CheckBox305
        '
        Me.CheckBox305.AutoSize = True
        Me.CheckBox305.Location = New System.Drawing.Point(329, 144)
        Me.CheckBox305.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox305.Name = "CheckBox305"
        Me.CheckBox305.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox305.TabIndex = 39
        Me.CheckBox305.UseVisualStyleBackColor = True
        '
        'CheckBox260
        '
        Me.CheckBox260.AutoSize = True
        Me.CheckBox260.Location = New System.Drawing.Point(700, 666)
        Me.CheckBox260.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox260.Name = "CheckBox260"
        Me.CheckBox260.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox260.TabIndex = 301
        Me.CheckBox260.UseVisualStyleBackColor = True
        '
        'Bq27z561_Wake_CompCurr_Value
        '
        Me.Bq27z561_Wake_CompCurr_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Wake_CompCurr_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Wake_CompCurr_Value.Location = New System.Drawing.Point(591, 89)
        Me.Bq27z561_Wake_CompCurr_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Wake_CompCurr_Value.Name = "Bq27z561_Wake_CompCurr_Value"
        Me.Bq27z561_Wake_CompCurr_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Wake_CompCurr_Value.TabIndex = 112
        Me.Bq27z561_Wake_CompCurr_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Temp_Hi_Set_Label
        '
        Me.Bq27z561_Temp_Hi_Set_Label.AutoSize = True
        Me.Bq27z561_Temp_Hi_Set_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Temp_Hi_Set_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_Hi_Set_Label.Location = New System.Drawing.Point(5, 528)
        Me.Bq27z561_Temp_Hi_Set_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_Hi_Set_Label.Name = "Bq27z561_Temp_Hi_Set_Label"
        Me.Bq27z561_Temp_Hi_Set_Label.Size = New System.Drawing.Size(132, 17)
        Me.Bq27z561_Temp_Hi_Set_Label.TabIndex = 192
        Me.Bq27z561_Temp_Hi_Set_Label.Text = "Temperature Hi Set"
        '
        'Bq27z561_Curr_Label1
        '
        Me.Bq27z561_Curr_Label1.AutoSize = True
        Me.Bq27z561_Curr_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Curr_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Curr_Label1.Location = New System.Drawing.Point(232, 144)
        Me.Bq27z561_Curr_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Curr_Label1.Name = "Bq27z561_Curr_Label1"
        Me.Bq27z561_Curr_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Curr_Label1.TabIndex = 38
        Me.Bq27z561_Curr_Label1.Text = "mA"
        '
        'CheckBox359
        '
        Me.CheckBox359.AutoSize = True
        Me.CheckBox359.Location = New System.Drawing.Point(745, 639)
        Me.CheckBox359.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox359.Name = "CheckBox359"
        Me.CheckBox359.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox359.TabIndex = 300
        Me.CheckBox359.UseVisualStyleBackColor = True
        '
        'Bq27z561_Wake_CompCurr_Label1
        '
        Me.Bq27z561_Wake_CompCurr_Label1.AutoSize = True
        Me.Bq27z561_Wake_CompCurr_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Wake_CompCurr_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Wake_CompCurr_Label1.Location = New System.Drawing.Point(648, 89)
        Me.Bq27z561_Wake_CompCurr_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Wake_CompCurr_Label1.Name = "Bq27z561_Wake_CompCurr_Label1"
        Me.Bq27z561_Wake_CompCurr_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Wake_CompCurr_Label1.TabIndex = 113
        Me.Bq27z561_Wake_CompCurr_Label1.Text = "mA"
        '
        'Bq27z561_Temp_Hi_Set_Value
        '
        Me.Bq27z561_Temp_Hi_Set_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Temp_Hi_Set_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_Hi_Set_Value.Location = New System.Drawing.Point(175, 528)
        Me.Bq27z561_Temp_Hi_Set_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_Hi_Set_Value.Name = "Bq27z561_Temp_Hi_Set_Value"
        Me.Bq27z561_Temp_Hi_Set_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Temp_Hi_Set_Value.TabIndex = 193
        Me.Bq27z561_Temp_Hi_Set_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Curr_Value
        '
        Me.Bq27z561_Curr_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Curr_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Curr_Value.Location = New System.Drawing.Point(175, 144)
        Me.Bq27z561_Curr_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Curr_Value.Name = "Bq27z561_Curr_Value"
        Me.Bq27z561_Curr_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Curr_Value.TabIndex = 37
        Me.Bq27z561_Curr_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_DOD0_PE_Label1
        '
        Me.Bq27z561_DOD0_PE_Label1.AutoSize = True
        Me.Bq27z561_DOD0_PE_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_DOD0_PE_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_DOD0_PE_Label1.Location = New System.Drawing.Point(648, 639)
        Me.Bq27z561_DOD0_PE_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_DOD0_PE_Label1.Name = "Bq27z561_DOD0_PE_Label1"
        Me.Bq27z561_DOD0_PE_Label1.Size = New System.Drawing.Size(36, 17)
        Me.Bq27z561_DOD0_PE_Label1.TabIndex = 299
        Me.Bq27z561_DOD0_PE_Label1.Text = "cWh"
        '
        'CheckBox339
        '
        Me.CheckBox339.AutoSize = True
        Me.CheckBox339.Location = New System.Drawing.Point(745, 89)
        Me.CheckBox339.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox339.Name = "CheckBox339"
        Me.CheckBox339.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox339.TabIndex = 114
        Me.CheckBox339.UseVisualStyleBackColor = True
        '
        'Bq27z561_Temp_Hi_Set_Label1
        '
        Me.Bq27z561_Temp_Hi_Set_Label1.AutoSize = True
        Me.Bq27z561_Temp_Hi_Set_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Temp_Hi_Set_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_Hi_Set_Label1.Location = New System.Drawing.Point(232, 528)
        Me.Bq27z561_Temp_Hi_Set_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_Hi_Set_Label1.Name = "Bq27z561_Temp_Hi_Set_Label1"
        Me.Bq27z561_Temp_Hi_Set_Label1.Size = New System.Drawing.Size(23, 17)
        Me.Bq27z561_Temp_Hi_Set_Label1.TabIndex = 194
        Me.Bq27z561_Temp_Hi_Set_Label1.Text = "°C"
        '
        'Bq27z561_Curr_Label
        '
        Me.Bq27z561_Curr_Label.AutoSize = True
        Me.Bq27z561_Curr_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Curr_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Curr_Label.Location = New System.Drawing.Point(5, 144)
        Me.Bq27z561_Curr_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Curr_Label.Name = "Bq27z561_Curr_Label"
        Me.Bq27z561_Curr_Label.Size = New System.Drawing.Size(55, 17)
        Me.Bq27z561_Curr_Label.TabIndex = 36
        Me.Bq27z561_Curr_Label.Text = "Current"
        '
        'Bq27z561_DOD0_PE_Value
        '
        Me.Bq27z561_DOD0_PE_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_DOD0_PE_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_DOD0_PE_Value.Location = New System.Drawing.Point(591, 639)
        Me.Bq27z561_DOD0_PE_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_DOD0_PE_Value.Name = "Bq27z561_DOD0_PE_Value"
        Me.Bq27z561_DOD0_PE_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_DOD0_PE_Value.TabIndex = 298
        Me.Bq27z561_DOD0_PE_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox240
        '
        Me.CheckBox240.AutoSize = True
        Me.CheckBox240.Location = New System.Drawing.Point(700, 117)
        Me.CheckBox240.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox240.Name = "CheckBox240"
        Me.CheckBox240.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox240.TabIndex = 115
        Me.CheckBox240.UseVisualStyleBackColor = True
        '
        'Bq27z561_DOD0_PE_Label
        '
        Me.Bq27z561_DOD0_PE_Label.AutoSize = True
        Me.Bq27z561_DOD0_PE_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_DOD0_PE_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_DOD0_PE_Label.Location = New System.Drawing.Point(421, 639)
        Me.Bq27z561_DOD0_PE_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_DOD0_PE_Label.Name = "Bq27z561_DOD0_PE_Label"
        Me.Bq27z561_DOD0_PE_Label.Size = New System.Drawing.Size(111, 17)
        Me.Bq27z561_DOD0_PE_Label.TabIndex = 297
        Me.Bq27z561_DOD0_PE_Label.Text = "DOD0 Passed E"
        '
        'CheckBox205
        '
        Me.CheckBox205.AutoSize = True
        Me.CheckBox205.Location = New System.Drawing.Point(284, 144)
        Me.CheckBox205.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox205.Name = "CheckBox205"
        Me.CheckBox205.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox205.TabIndex = 35
        Me.CheckBox205.UseVisualStyleBackColor = True
        '
        'CheckBox220
        '
        Me.CheckBox220.AutoSize = True
        Me.CheckBox220.Location = New System.Drawing.Point(284, 555)
        Me.CheckBox220.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox220.Name = "CheckBox220"
        Me.CheckBox220.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox220.TabIndex = 196
        Me.CheckBox220.UseVisualStyleBackColor = True
        '
        'Bq27z561_Flt_RemQ_Label
        '
        Me.Bq27z561_Flt_RemQ_Label.AutoSize = True
        Me.Bq27z561_Flt_RemQ_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Flt_RemQ_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Flt_RemQ_Label.Location = New System.Drawing.Point(421, 117)
        Me.Bq27z561_Flt_RemQ_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Flt_RemQ_Label.Name = "Bq27z561_Flt_RemQ_Label"
        Me.Bq27z561_Flt_RemQ_Label.Size = New System.Drawing.Size(71, 17)
        Me.Bq27z561_Flt_RemQ_Label.TabIndex = 116
        Me.Bq27z561_Flt_RemQ_Label.Text = "Flt Rem Q"
        '
        'CheckBox259
        '
        Me.CheckBox259.AutoSize = True
        Me.CheckBox259.Location = New System.Drawing.Point(700, 639)
        Me.CheckBox259.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox259.Name = "CheckBox259"
        Me.CheckBox259.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox259.TabIndex = 296
        Me.CheckBox259.UseVisualStyleBackColor = True
        '
        'CheckBox304
        '
        Me.CheckBox304.AutoSize = True
        Me.CheckBox304.Location = New System.Drawing.Point(329, 117)
        Me.CheckBox304.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox304.Name = "CheckBox304"
        Me.CheckBox304.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox304.TabIndex = 34
        Me.CheckBox304.UseVisualStyleBackColor = True
        '
        'Bq27z561_Temp_Hi_Cl_Label
        '
        Me.Bq27z561_Temp_Hi_Cl_Label.AutoSize = True
        Me.Bq27z561_Temp_Hi_Cl_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Temp_Hi_Cl_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_Hi_Cl_Label.Location = New System.Drawing.Point(5, 555)
        Me.Bq27z561_Temp_Hi_Cl_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_Hi_Cl_Label.Name = "Bq27z561_Temp_Hi_Cl_Label"
        Me.Bq27z561_Temp_Hi_Cl_Label.Size = New System.Drawing.Size(144, 17)
        Me.Bq27z561_Temp_Hi_Cl_Label.TabIndex = 197
        Me.Bq27z561_Temp_Hi_Cl_Label.Text = "Temperature Hi Clear"
        Me.ToolTip.SetToolTip(Me.Bq27z561_Temp_Hi_Cl_Label, "Switch between Battery Mode and Manufacturing Status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when Bq40z50 is selected and 'Keep" & _
                " Scanning' is Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Ctrl. + mouse click here)")
        '
        'Bq27z561_Flt_RemQ_Value
        '
        Me.Bq27z561_Flt_RemQ_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Flt_RemQ_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Flt_RemQ_Value.Location = New System.Drawing.Point(591, 117)
        Me.Bq27z561_Flt_RemQ_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Flt_RemQ_Value.Name = "Bq27z561_Flt_RemQ_Value"
        Me.Bq27z561_Flt_RemQ_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Flt_RemQ_Value.TabIndex = 117
        Me.Bq27z561_Flt_RemQ_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox358
        '
        Me.CheckBox358.AutoSize = True
        Me.CheckBox358.Location = New System.Drawing.Point(745, 610)
        Me.CheckBox358.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox358.Name = "CheckBox358"
        Me.CheckBox358.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox358.TabIndex = 295
        Me.CheckBox358.UseVisualStyleBackColor = True
        '
        'Bq27z561_Volt_Label1
        '
        Me.Bq27z561_Volt_Label1.AutoSize = True
        Me.Bq27z561_Volt_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Volt_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Volt_Label1.Location = New System.Drawing.Point(232, 117)
        Me.Bq27z561_Volt_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Volt_Label1.Name = "Bq27z561_Volt_Label1"
        Me.Bq27z561_Volt_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Volt_Label1.TabIndex = 33
        Me.Bq27z561_Volt_Label1.Text = "mV"
        '
        'Bq27z561_Temp_Hi_Cl_Value
        '
        Me.Bq27z561_Temp_Hi_Cl_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Temp_Hi_Cl_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_Hi_Cl_Value.Location = New System.Drawing.Point(175, 555)
        Me.Bq27z561_Temp_Hi_Cl_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_Hi_Cl_Value.Name = "Bq27z561_Temp_Hi_Cl_Value"
        Me.Bq27z561_Temp_Hi_Cl_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Temp_Hi_Cl_Value.TabIndex = 198
        Me.Bq27z561_Temp_Hi_Cl_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Flt_RemQ_Label1
        '
        Me.Bq27z561_Flt_RemQ_Label1.AutoSize = True
        Me.Bq27z561_Flt_RemQ_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Flt_RemQ_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Flt_RemQ_Label1.Location = New System.Drawing.Point(648, 117)
        Me.Bq27z561_Flt_RemQ_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Flt_RemQ_Label1.Name = "Bq27z561_Flt_RemQ_Label1"
        Me.Bq27z561_Flt_RemQ_Label1.Size = New System.Drawing.Size(38, 17)
        Me.Bq27z561_Flt_RemQ_Label1.TabIndex = 118
        Me.Bq27z561_Flt_RemQ_Label1.Text = "mAH"
        '
        'Bq27z561_DOD0_PQ_Label1
        '
        Me.Bq27z561_DOD0_PQ_Label1.AutoSize = True
        Me.Bq27z561_DOD0_PQ_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_DOD0_PQ_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_DOD0_PQ_Label1.Location = New System.Drawing.Point(648, 610)
        Me.Bq27z561_DOD0_PQ_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_DOD0_PQ_Label1.Name = "Bq27z561_DOD0_PQ_Label1"
        Me.Bq27z561_DOD0_PQ_Label1.Size = New System.Drawing.Size(36, 17)
        Me.Bq27z561_DOD0_PQ_Label1.TabIndex = 294
        Me.Bq27z561_DOD0_PQ_Label1.Text = "mAh"
        '
        'Bq27z561_Volt_Value
        '
        Me.Bq27z561_Volt_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Volt_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Volt_Value.Location = New System.Drawing.Point(175, 117)
        Me.Bq27z561_Volt_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Volt_Value.Name = "Bq27z561_Volt_Value"
        Me.Bq27z561_Volt_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Volt_Value.TabIndex = 32
        Me.Bq27z561_Volt_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Temp_Hi_Cl_Label1
        '
        Me.Bq27z561_Temp_Hi_Cl_Label1.AutoSize = True
        Me.Bq27z561_Temp_Hi_Cl_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Temp_Hi_Cl_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_Hi_Cl_Label1.Location = New System.Drawing.Point(232, 555)
        Me.Bq27z561_Temp_Hi_Cl_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_Hi_Cl_Label1.Name = "Bq27z561_Temp_Hi_Cl_Label1"
        Me.Bq27z561_Temp_Hi_Cl_Label1.Size = New System.Drawing.Size(23, 17)
        Me.Bq27z561_Temp_Hi_Cl_Label1.TabIndex = 199
        Me.Bq27z561_Temp_Hi_Cl_Label1.Text = "°C"
        '
        'CheckBox340
        '
        Me.CheckBox340.AutoSize = True
        Me.CheckBox340.Location = New System.Drawing.Point(745, 117)
        Me.CheckBox340.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox340.Name = "CheckBox340"
        Me.CheckBox340.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox340.TabIndex = 119
        Me.CheckBox340.UseVisualStyleBackColor = True
        '
        'Bq27z561_DOD0_PQ_Value
        '
        Me.Bq27z561_DOD0_PQ_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_DOD0_PQ_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_DOD0_PQ_Value.Location = New System.Drawing.Point(591, 610)
        Me.Bq27z561_DOD0_PQ_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_DOD0_PQ_Value.Name = "Bq27z561_DOD0_PQ_Value"
        Me.Bq27z561_DOD0_PQ_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_DOD0_PQ_Value.TabIndex = 293
        Me.Bq27z561_DOD0_PQ_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.Bq27z561_DOD0_PQ_Value, " ")
        '
        'Bq27z561_Volt_Label
        '
        Me.Bq27z561_Volt_Label.AutoSize = True
        Me.Bq27z561_Volt_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Volt_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Volt_Label.Location = New System.Drawing.Point(5, 117)
        Me.Bq27z561_Volt_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Volt_Label.Name = "Bq27z561_Volt_Label"
        Me.Bq27z561_Volt_Label.Size = New System.Drawing.Size(56, 17)
        Me.Bq27z561_Volt_Label.TabIndex = 31
        Me.Bq27z561_Volt_Label.Text = "Voltage"
        '
        'CheckBox320
        '
        Me.CheckBox320.AutoSize = True
        Me.CheckBox320.Location = New System.Drawing.Point(329, 555)
        Me.CheckBox320.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox320.Name = "CheckBox320"
        Me.CheckBox320.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox320.TabIndex = 200
        Me.CheckBox320.UseVisualStyleBackColor = True
        '
        'CheckBox241
        '
        Me.CheckBox241.AutoSize = True
        Me.CheckBox241.Location = New System.Drawing.Point(700, 144)
        Me.CheckBox241.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox241.Name = "CheckBox241"
        Me.CheckBox241.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox241.TabIndex = 120
        Me.CheckBox241.UseVisualStyleBackColor = True
        '
        'Bq27z561_DOD0_PQ_Label
        '
        Me.Bq27z561_DOD0_PQ_Label.AutoSize = True
        Me.Bq27z561_DOD0_PQ_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_DOD0_PQ_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_DOD0_PQ_Label.Location = New System.Drawing.Point(421, 610)
        Me.Bq27z561_DOD0_PQ_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_DOD0_PQ_Label.Name = "Bq27z561_DOD0_PQ_Label"
        Me.Bq27z561_DOD0_PQ_Label.Size = New System.Drawing.Size(113, 17)
        Me.Bq27z561_DOD0_PQ_Label.TabIndex = 292
        Me.Bq27z561_DOD0_PQ_Label.Text = "DOD0 Passed Q"
        '
        'CheckBox204
        '
        Me.CheckBox204.AutoSize = True
        Me.CheckBox204.Location = New System.Drawing.Point(284, 117)
        Me.CheckBox204.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox204.Name = "CheckBox204"
        Me.CheckBox204.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox204.TabIndex = 30
        Me.CheckBox204.UseVisualStyleBackColor = True
        '
        'CheckBox221
        '
        Me.CheckBox221.AutoSize = True
        Me.CheckBox221.Location = New System.Drawing.Point(284, 583)
        Me.CheckBox221.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox221.Name = "CheckBox221"
        Me.CheckBox221.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox221.TabIndex = 201
        Me.CheckBox221.UseVisualStyleBackColor = True
        '
        'Bq27z561_Flt_RemE_Label
        '
        Me.Bq27z561_Flt_RemE_Label.AutoSize = True
        Me.Bq27z561_Flt_RemE_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Flt_RemE_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Flt_RemE_Label.Location = New System.Drawing.Point(421, 144)
        Me.Bq27z561_Flt_RemE_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Flt_RemE_Label.Name = "Bq27z561_Flt_RemE_Label"
        Me.Bq27z561_Flt_RemE_Label.Size = New System.Drawing.Size(69, 17)
        Me.Bq27z561_Flt_RemE_Label.TabIndex = 121
        Me.Bq27z561_Flt_RemE_Label.Text = "Flt Rem E"
        '
        'CheckBox258
        '
        Me.CheckBox258.AutoSize = True
        Me.CheckBox258.Location = New System.Drawing.Point(700, 610)
        Me.CheckBox258.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox258.Name = "CheckBox258"
        Me.CheckBox258.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox258.TabIndex = 291
        Me.CheckBox258.UseVisualStyleBackColor = True
        '
        'CheckBox303
        '
        Me.CheckBox303.AutoSize = True
        Me.CheckBox303.Location = New System.Drawing.Point(329, 89)
        Me.CheckBox303.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox303.Name = "CheckBox303"
        Me.CheckBox303.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox303.TabIndex = 29
        Me.CheckBox303.UseVisualStyleBackColor = True
        '
        'Bq27z561_Temp_Lo_Set_Label
        '
        Me.Bq27z561_Temp_Lo_Set_Label.AutoSize = True
        Me.Bq27z561_Temp_Lo_Set_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Temp_Lo_Set_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_Lo_Set_Label.Location = New System.Drawing.Point(5, 583)
        Me.Bq27z561_Temp_Lo_Set_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_Lo_Set_Label.Name = "Bq27z561_Temp_Lo_Set_Label"
        Me.Bq27z561_Temp_Lo_Set_Label.Size = New System.Drawing.Size(135, 17)
        Me.Bq27z561_Temp_Lo_Set_Label.TabIndex = 202
        Me.Bq27z561_Temp_Lo_Set_Label.Text = "Temperature Lo Set"
        '
        'Bq27z561_Flt_RemE_Value
        '
        Me.Bq27z561_Flt_RemE_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Flt_RemE_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Flt_RemE_Value.Location = New System.Drawing.Point(591, 144)
        Me.Bq27z561_Flt_RemE_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Flt_RemE_Value.Name = "Bq27z561_Flt_RemE_Value"
        Me.Bq27z561_Flt_RemE_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Flt_RemE_Value.TabIndex = 122
        Me.Bq27z561_Flt_RemE_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.Bq27z561_Flt_RemE_Value, " ")
        '
        'CheckBox357
        '
        Me.CheckBox357.AutoSize = True
        Me.CheckBox357.Location = New System.Drawing.Point(745, 583)
        Me.CheckBox357.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox357.Name = "CheckBox357"
        Me.CheckBox357.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox357.TabIndex = 290
        Me.CheckBox357.UseVisualStyleBackColor = True
        '
        'Bq27z561_Temp_Label1
        '
        Me.Bq27z561_Temp_Label1.AutoSize = True
        Me.Bq27z561_Temp_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Temp_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_Label1.Location = New System.Drawing.Point(232, 89)
        Me.Bq27z561_Temp_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_Label1.Name = "Bq27z561_Temp_Label1"
        Me.Bq27z561_Temp_Label1.Size = New System.Drawing.Size(23, 17)
        Me.Bq27z561_Temp_Label1.TabIndex = 28
        Me.Bq27z561_Temp_Label1.Text = "°C"
        '
        'Bq27z561_Temp_Lo_Set_Value
        '
        Me.Bq27z561_Temp_Lo_Set_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Temp_Lo_Set_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_Lo_Set_Value.Location = New System.Drawing.Point(175, 583)
        Me.Bq27z561_Temp_Lo_Set_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_Lo_Set_Value.Name = "Bq27z561_Temp_Lo_Set_Value"
        Me.Bq27z561_Temp_Lo_Set_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Temp_Lo_Set_Value.TabIndex = 203
        Me.Bq27z561_Temp_Lo_Set_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Flt_RemE_Label1
        '
        Me.Bq27z561_Flt_RemE_Label1.AutoSize = True
        Me.Bq27z561_Flt_RemE_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Flt_RemE_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Flt_RemE_Label1.Location = New System.Drawing.Point(648, 144)
        Me.Bq27z561_Flt_RemE_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Flt_RemE_Label1.Name = "Bq27z561_Flt_RemE_Label1"
        Me.Bq27z561_Flt_RemE_Label1.Size = New System.Drawing.Size(38, 17)
        Me.Bq27z561_Flt_RemE_Label1.TabIndex = 123
        Me.Bq27z561_Flt_RemE_Label1.Text = "cWH"
        '
        'Bq27z561_Cell1DOD0_Label1
        '
        Me.Bq27z561_Cell1DOD0_Label1.AutoSize = True
        Me.Bq27z561_Cell1DOD0_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1DOD0_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1DOD0_Label1.Location = New System.Drawing.Point(648, 583)
        Me.Bq27z561_Cell1DOD0_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1DOD0_Label1.Name = "Bq27z561_Cell1DOD0_Label1"
        Me.Bq27z561_Cell1DOD0_Label1.Size = New System.Drawing.Size(13, 17)
        Me.Bq27z561_Cell1DOD0_Label1.TabIndex = 289
        Me.Bq27z561_Cell1DOD0_Label1.Text = "-"
        '
        'Bq27z561_Temp_Value
        '
        Me.Bq27z561_Temp_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Temp_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_Value.Location = New System.Drawing.Point(175, 89)
        Me.Bq27z561_Temp_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_Value.Name = "Bq27z561_Temp_Value"
        Me.Bq27z561_Temp_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Temp_Value.TabIndex = 27
        Me.Bq27z561_Temp_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Temp_Lo_Set_Label1
        '
        Me.Bq27z561_Temp_Lo_Set_Label1.AutoSize = True
        Me.Bq27z561_Temp_Lo_Set_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Temp_Lo_Set_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_Lo_Set_Label1.Location = New System.Drawing.Point(232, 583)
        Me.Bq27z561_Temp_Lo_Set_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_Lo_Set_Label1.Name = "Bq27z561_Temp_Lo_Set_Label1"
        Me.Bq27z561_Temp_Lo_Set_Label1.Size = New System.Drawing.Size(23, 17)
        Me.Bq27z561_Temp_Lo_Set_Label1.TabIndex = 204
        Me.Bq27z561_Temp_Lo_Set_Label1.Text = "°C"
        '
        'CheckBox341
        '
        Me.CheckBox341.AutoSize = True
        Me.CheckBox341.Location = New System.Drawing.Point(745, 144)
        Me.CheckBox341.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox341.Name = "CheckBox341"
        Me.CheckBox341.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox341.TabIndex = 124
        Me.CheckBox341.UseVisualStyleBackColor = True
        '
        'Bq27z561_Cell1DOD0_Value
        '
        Me.Bq27z561_Cell1DOD0_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Cell1DOD0_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1DOD0_Value.Location = New System.Drawing.Point(591, 583)
        Me.Bq27z561_Cell1DOD0_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1DOD0_Value.Name = "Bq27z561_Cell1DOD0_Value"
        Me.Bq27z561_Cell1DOD0_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Cell1DOD0_Value.TabIndex = 288
        Me.Bq27z561_Cell1DOD0_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Temp_Label
        '
        Me.Bq27z561_Temp_Label.AutoSize = True
        Me.Bq27z561_Temp_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Temp_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_Label.Location = New System.Drawing.Point(5, 89)
        Me.Bq27z561_Temp_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_Label.Name = "Bq27z561_Temp_Label"
        Me.Bq27z561_Temp_Label.Size = New System.Drawing.Size(90, 17)
        Me.Bq27z561_Temp_Label.TabIndex = 26
        Me.Bq27z561_Temp_Label.Text = "Temperature"
        Me.ToolTip.SetToolTip(Me.Bq27z561_Temp_Label, "Switch between Battery Mode and Manufacturing Status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when Bq40z50 is selected and 'Keep" & _
                " Scanning' is Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Ctrl. + mouse click here)")
        '
        'CheckBox321
        '
        Me.CheckBox321.AutoSize = True
        Me.CheckBox321.Location = New System.Drawing.Point(329, 583)
        Me.CheckBox321.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox321.Name = "CheckBox321"
        Me.CheckBox321.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox321.TabIndex = 205
        Me.CheckBox321.UseVisualStyleBackColor = True
        '
        'CheckBox242
        '
        Me.CheckBox242.AutoSize = True
        Me.CheckBox242.Location = New System.Drawing.Point(700, 172)
        Me.CheckBox242.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox242.Name = "CheckBox242"
        Me.CheckBox242.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox242.TabIndex = 125
        Me.CheckBox242.UseVisualStyleBackColor = True
        '
        'Bq27z561_Cell1DOD0_Label
        '
        Me.Bq27z561_Cell1DOD0_Label.AutoSize = True
        Me.Bq27z561_Cell1DOD0_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1DOD0_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1DOD0_Label.Location = New System.Drawing.Point(421, 583)
        Me.Bq27z561_Cell1DOD0_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1DOD0_Label.Name = "Bq27z561_Cell1DOD0_Label"
        Me.Bq27z561_Cell1DOD0_Label.Size = New System.Drawing.Size(86, 17)
        Me.Bq27z561_Cell1DOD0_Label.TabIndex = 287
        Me.Bq27z561_Cell1DOD0_Label.Text = "Cell 1 DOD0"
        '
        'CheckBox203
        '
        Me.CheckBox203.AutoSize = True
        Me.CheckBox203.Location = New System.Drawing.Point(284, 89)
        Me.CheckBox203.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox203.Name = "CheckBox203"
        Me.CheckBox203.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox203.TabIndex = 25
        Me.CheckBox203.UseVisualStyleBackColor = True
        '
        'CheckBox222
        '
        Me.CheckBox222.AutoSize = True
        Me.CheckBox222.Location = New System.Drawing.Point(284, 610)
        Me.CheckBox222.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox222.Name = "CheckBox222"
        Me.CheckBox222.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox222.TabIndex = 206
        Me.CheckBox222.UseVisualStyleBackColor = True
        '
        'Bq27z561_Flt_FCQ_Label
        '
        Me.Bq27z561_Flt_FCQ_Label.AutoSize = True
        Me.Bq27z561_Flt_FCQ_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Flt_FCQ_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Flt_FCQ_Label.Location = New System.Drawing.Point(421, 172)
        Me.Bq27z561_Flt_FCQ_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Flt_FCQ_Label.Name = "Bq27z561_Flt_FCQ_Label"
        Me.Bq27z561_Flt_FCQ_Label.Size = New System.Drawing.Size(93, 17)
        Me.Bq27z561_Flt_FCQ_Label.TabIndex = 126
        Me.Bq27z561_Flt_FCQ_Label.Text = "Flt Full Chg Q"
        '
        'CheckBox257
        '
        Me.CheckBox257.AutoSize = True
        Me.CheckBox257.Location = New System.Drawing.Point(700, 583)
        Me.CheckBox257.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox257.Name = "CheckBox257"
        Me.CheckBox257.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox257.TabIndex = 286
        Me.CheckBox257.UseVisualStyleBackColor = True
        '
        'CheckBox302
        '
        Me.CheckBox302.AutoSize = True
        Me.CheckBox302.Location = New System.Drawing.Point(329, 62)
        Me.CheckBox302.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox302.Name = "CheckBox302"
        Me.CheckBox302.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox302.TabIndex = 24
        Me.CheckBox302.UseVisualStyleBackColor = True
        '
        'Bq27z561_Temp_Lo_Cl_Label
        '
        Me.Bq27z561_Temp_Lo_Cl_Label.AutoSize = True
        Me.Bq27z561_Temp_Lo_Cl_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Temp_Lo_Cl_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_Lo_Cl_Label.Location = New System.Drawing.Point(5, 610)
        Me.Bq27z561_Temp_Lo_Cl_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_Lo_Cl_Label.Name = "Bq27z561_Temp_Lo_Cl_Label"
        Me.Bq27z561_Temp_Lo_Cl_Label.Size = New System.Drawing.Size(147, 17)
        Me.Bq27z561_Temp_Lo_Cl_Label.TabIndex = 207
        Me.Bq27z561_Temp_Lo_Cl_Label.Text = "Temperature Lo Clear"
        '
        'Bq27z561_Flt_FCQ_Value
        '
        Me.Bq27z561_Flt_FCQ_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Flt_FCQ_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Flt_FCQ_Value.Location = New System.Drawing.Point(591, 172)
        Me.Bq27z561_Flt_FCQ_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Flt_FCQ_Value.Name = "Bq27z561_Flt_FCQ_Value"
        Me.Bq27z561_Flt_FCQ_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Flt_FCQ_Value.TabIndex = 127
        Me.Bq27z561_Flt_FCQ_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox356
        '
        Me.CheckBox356.AutoSize = True
        Me.CheckBox356.Location = New System.Drawing.Point(745, 555)
        Me.CheckBox356.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox356.Name = "CheckBox356"
        Me.CheckBox356.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox356.TabIndex = 285
        Me.CheckBox356.UseVisualStyleBackColor = True
        '
        'Bq27z561_At_Rate_TtE_Label1
        '
        Me.Bq27z561_At_Rate_TtE_Label1.AutoSize = True
        Me.Bq27z561_At_Rate_TtE_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_At_Rate_TtE_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_At_Rate_TtE_Label1.Location = New System.Drawing.Point(232, 62)
        Me.Bq27z561_At_Rate_TtE_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_At_Rate_TtE_Label1.Name = "Bq27z561_At_Rate_TtE_Label1"
        Me.Bq27z561_At_Rate_TtE_Label1.Size = New System.Drawing.Size(34, 17)
        Me.Bq27z561_At_Rate_TtE_Label1.TabIndex = 23
        Me.Bq27z561_At_Rate_TtE_Label1.Text = "min."
        '
        'Bq27z561_Temp_Lo_Cl_Value
        '
        Me.Bq27z561_Temp_Lo_Cl_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Temp_Lo_Cl_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_Lo_Cl_Value.Location = New System.Drawing.Point(175, 610)
        Me.Bq27z561_Temp_Lo_Cl_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_Lo_Cl_Value.Name = "Bq27z561_Temp_Lo_Cl_Value"
        Me.Bq27z561_Temp_Lo_Cl_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Temp_Lo_Cl_Value.TabIndex = 208
        Me.Bq27z561_Temp_Lo_Cl_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Flt_FCQ_Label1
        '
        Me.Bq27z561_Flt_FCQ_Label1.AutoSize = True
        Me.Bq27z561_Flt_FCQ_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Flt_FCQ_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Flt_FCQ_Label1.Location = New System.Drawing.Point(648, 172)
        Me.Bq27z561_Flt_FCQ_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Flt_FCQ_Label1.Name = "Bq27z561_Flt_FCQ_Label1"
        Me.Bq27z561_Flt_FCQ_Label1.Size = New System.Drawing.Size(38, 17)
        Me.Bq27z561_Flt_FCQ_Label1.TabIndex = 128
        Me.Bq27z561_Flt_FCQ_Label1.Text = "mAH"
        '
        'Bq27z561_State_Time_Label1
        '
        Me.Bq27z561_State_Time_Label1.AutoSize = True
        Me.Bq27z561_State_Time_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_State_Time_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_State_Time_Label1.Location = New System.Drawing.Point(648, 555)
        Me.Bq27z561_State_Time_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_State_Time_Label1.Name = "Bq27z561_State_Time_Label1"
        Me.Bq27z561_State_Time_Label1.Size = New System.Drawing.Size(34, 17)
        Me.Bq27z561_State_Time_Label1.TabIndex = 284
        Me.Bq27z561_State_Time_Label1.Text = "sec."
        '
        'Bq27z561_At_Rate_TtE_Value
        '
        Me.Bq27z561_At_Rate_TtE_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_At_Rate_TtE_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_At_Rate_TtE_Value.Location = New System.Drawing.Point(175, 62)
        Me.Bq27z561_At_Rate_TtE_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_At_Rate_TtE_Value.Name = "Bq27z561_At_Rate_TtE_Value"
        Me.Bq27z561_At_Rate_TtE_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_At_Rate_TtE_Value.TabIndex = 22
        Me.Bq27z561_At_Rate_TtE_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Temp_Lo_Cl_Label1
        '
        Me.Bq27z561_Temp_Lo_Cl_Label1.AutoSize = True
        Me.Bq27z561_Temp_Lo_Cl_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Temp_Lo_Cl_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_Lo_Cl_Label1.Location = New System.Drawing.Point(232, 610)
        Me.Bq27z561_Temp_Lo_Cl_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_Lo_Cl_Label1.Name = "Bq27z561_Temp_Lo_Cl_Label1"
        Me.Bq27z561_Temp_Lo_Cl_Label1.Size = New System.Drawing.Size(23, 17)
        Me.Bq27z561_Temp_Lo_Cl_Label1.TabIndex = 209
        Me.Bq27z561_Temp_Lo_Cl_Label1.Text = "°C"
        '
        'CheckBox342
        '
        Me.CheckBox342.AutoSize = True
        Me.CheckBox342.Location = New System.Drawing.Point(745, 172)
        Me.CheckBox342.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox342.Name = "CheckBox342"
        Me.CheckBox342.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox342.TabIndex = 129
        Me.CheckBox342.UseVisualStyleBackColor = True
        '
        'Bq27z561_State_Time_Value
        '
        Me.Bq27z561_State_Time_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_State_Time_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_State_Time_Value.Location = New System.Drawing.Point(591, 555)
        Me.Bq27z561_State_Time_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_State_Time_Value.Name = "Bq27z561_State_Time_Value"
        Me.Bq27z561_State_Time_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_State_Time_Value.TabIndex = 283
        Me.Bq27z561_State_Time_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_At_Rate_TtE_Label
        '
        Me.Bq27z561_At_Rate_TtE_Label.AutoSize = True
        Me.Bq27z561_At_Rate_TtE_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_At_Rate_TtE_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_At_Rate_TtE_Label.Location = New System.Drawing.Point(5, 62)
        Me.Bq27z561_At_Rate_TtE_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_At_Rate_TtE_Label.Name = "Bq27z561_At_Rate_TtE_Label"
        Me.Bq27z561_At_Rate_TtE_Label.Size = New System.Drawing.Size(149, 17)
        Me.Bq27z561_At_Rate_TtE_Label.TabIndex = 21
        Me.Bq27z561_At_Rate_TtE_Label.Text = "At Rate Time to Empty"
        '
        'CheckBox322
        '
        Me.CheckBox322.AutoSize = True
        Me.CheckBox322.Location = New System.Drawing.Point(329, 610)
        Me.CheckBox322.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox322.Name = "CheckBox322"
        Me.CheckBox322.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox322.TabIndex = 210
        Me.CheckBox322.UseVisualStyleBackColor = True
        '
        'CheckBox243
        '
        Me.CheckBox243.AutoSize = True
        Me.CheckBox243.Location = New System.Drawing.Point(700, 199)
        Me.CheckBox243.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox243.Name = "CheckBox243"
        Me.CheckBox243.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox243.TabIndex = 130
        Me.CheckBox243.UseVisualStyleBackColor = True
        '
        'Bq27z561_State_Time_Label
        '
        Me.Bq27z561_State_Time_Label.AutoSize = True
        Me.Bq27z561_State_Time_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_State_Time_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_State_Time_Label.Location = New System.Drawing.Point(421, 555)
        Me.Bq27z561_State_Time_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_State_Time_Label.Name = "Bq27z561_State_Time_Label"
        Me.Bq27z561_State_Time_Label.Size = New System.Drawing.Size(76, 17)
        Me.Bq27z561_State_Time_Label.TabIndex = 282
        Me.Bq27z561_State_Time_Label.Text = "State Time"
        '
        'CheckBox202
        '
        Me.CheckBox202.AutoSize = True
        Me.CheckBox202.Location = New System.Drawing.Point(284, 62)
        Me.CheckBox202.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox202.Name = "CheckBox202"
        Me.CheckBox202.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox202.TabIndex = 20
        Me.CheckBox202.UseVisualStyleBackColor = True
        '
        'CheckBox223
        '
        Me.CheckBox223.AutoSize = True
        Me.CheckBox223.Location = New System.Drawing.Point(284, 639)
        Me.CheckBox223.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox223.Name = "CheckBox223"
        Me.CheckBox223.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox223.TabIndex = 211
        Me.CheckBox223.UseVisualStyleBackColor = True
        '
        'Bq27z561_Flt_FCE_Label
        '
        Me.Bq27z561_Flt_FCE_Label.AutoSize = True
        Me.Bq27z561_Flt_FCE_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Flt_FCE_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Flt_FCE_Label.Location = New System.Drawing.Point(421, 199)
        Me.Bq27z561_Flt_FCE_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Flt_FCE_Label.Name = "Bq27z561_Flt_FCE_Label"
        Me.Bq27z561_Flt_FCE_Label.Size = New System.Drawing.Size(91, 17)
        Me.Bq27z561_Flt_FCE_Label.TabIndex = 131
        Me.Bq27z561_Flt_FCE_Label.Text = "Flt Full Chg E"
        '
        'CheckBox256
        '
        Me.CheckBox256.AutoSize = True
        Me.CheckBox256.Location = New System.Drawing.Point(700, 555)
        Me.CheckBox256.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox256.Name = "CheckBox256"
        Me.CheckBox256.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox256.TabIndex = 281
        Me.CheckBox256.UseVisualStyleBackColor = True
        '
        'CheckBox301
        '
        Me.CheckBox301.AutoSize = True
        Me.CheckBox301.Location = New System.Drawing.Point(329, 33)
        Me.CheckBox301.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox301.Name = "CheckBox301"
        Me.CheckBox301.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox301.TabIndex = 19
        Me.CheckBox301.UseVisualStyleBackColor = True
        '
        'Bq27z561_SOC_d_Set_Label
        '
        Me.Bq27z561_SOC_d_Set_Label.AutoSize = True
        Me.Bq27z561_SOC_d_Set_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_SOC_d_Set_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_SOC_d_Set_Label.Location = New System.Drawing.Point(5, 639)
        Me.Bq27z561_SOC_d_Set_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_SOC_d_Set_Label.Name = "Bq27z561_SOC_d_Set_Label"
        Me.Bq27z561_SOC_d_Set_Label.Size = New System.Drawing.Size(99, 17)
        Me.Bq27z561_SOC_d_Set_Label.TabIndex = 212
        Me.Bq27z561_SOC_d_Set_Label.Text = "SOC Delta Set"
        '
        'Bq27z561_Flt_FCE_Value
        '
        Me.Bq27z561_Flt_FCE_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Flt_FCE_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Flt_FCE_Value.Location = New System.Drawing.Point(591, 199)
        Me.Bq27z561_Flt_FCE_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Flt_FCE_Value.Name = "Bq27z561_Flt_FCE_Value"
        Me.Bq27z561_Flt_FCE_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Flt_FCE_Value.TabIndex = 132
        Me.Bq27z561_Flt_FCE_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox355
        '
        Me.CheckBox355.AutoSize = True
        Me.CheckBox355.Location = New System.Drawing.Point(745, 528)
        Me.CheckBox355.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox355.Name = "CheckBox355"
        Me.CheckBox355.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox355.TabIndex = 280
        Me.CheckBox355.UseVisualStyleBackColor = True
        '
        'Bq27z561_At_Rate_Label1
        '
        Me.Bq27z561_At_Rate_Label1.AutoSize = True
        Me.Bq27z561_At_Rate_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_At_Rate_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_At_Rate_Label1.Location = New System.Drawing.Point(232, 33)
        Me.Bq27z561_At_Rate_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_At_Rate_Label1.Name = "Bq27z561_At_Rate_Label1"
        Me.Bq27z561_At_Rate_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_At_Rate_Label1.TabIndex = 18
        Me.Bq27z561_At_Rate_Label1.Text = "mA"
        '
        'Bq27z561_SOC_d_Set_Value
        '
        Me.Bq27z561_SOC_d_Set_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_SOC_d_Set_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_SOC_d_Set_Value.Location = New System.Drawing.Point(175, 639)
        Me.Bq27z561_SOC_d_Set_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_SOC_d_Set_Value.Name = "Bq27z561_SOC_d_Set_Value"
        Me.Bq27z561_SOC_d_Set_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_SOC_d_Set_Value.TabIndex = 213
        Me.Bq27z561_SOC_d_Set_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Flt_FCE_Label1
        '
        Me.Bq27z561_Flt_FCE_Label1.AutoSize = True
        Me.Bq27z561_Flt_FCE_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Flt_FCE_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Flt_FCE_Label1.Location = New System.Drawing.Point(648, 199)
        Me.Bq27z561_Flt_FCE_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Flt_FCE_Label1.Name = "Bq27z561_Flt_FCE_Label1"
        Me.Bq27z561_Flt_FCE_Label1.Size = New System.Drawing.Size(38, 17)
        Me.Bq27z561_Flt_FCE_Label1.TabIndex = 133
        Me.Bq27z561_Flt_FCE_Label1.Text = "cWH"
        '
        'Bq27z561_Cell1Gr_Label1
        '
        Me.Bq27z561_Cell1Gr_Label1.AutoSize = True
        Me.Bq27z561_Cell1Gr_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1Gr_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1Gr_Label1.Location = New System.Drawing.Point(648, 528)
        Me.Bq27z561_Cell1Gr_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1Gr_Label1.Name = "Bq27z561_Cell1Gr_Label1"
        Me.Bq27z561_Cell1Gr_Label1.Size = New System.Drawing.Size(13, 17)
        Me.Bq27z561_Cell1Gr_Label1.TabIndex = 279
        Me.Bq27z561_Cell1Gr_Label1.Text = "-"
        '
        'Bq27z561_At_Rate_Value
        '
        Me.Bq27z561_At_Rate_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))

    End Sub
End Class
