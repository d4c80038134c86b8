Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Me.CheckBox310.TabIndex = 64
        Me.CheckBox310.UseVisualStyleBackColor = True
        '
        'CheckBox367
        '
        Me.CheckBox367.AutoSize = True
        Me.CheckBox367.Location = New System.Drawing.Point(745, 858)
        Me.CheckBox367.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox367.Name = "CheckBox367"
        Me.CheckBox367.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox367.TabIndex = 340
        Me.CheckBox367.UseVisualStyleBackColor = True
        '
        'Bq27z561_Volt_Hi_Set_Value
        '
        Me.Bq27z561_Volt_Hi_Set_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Volt_Hi_Set_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Volt_Hi_Set_Value.Location = New System.Drawing.Point(175, 420)
        Me.Bq27z561_Volt_Hi_Set_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Volt_Hi_Set_Value.Name = "Bq27z561_Volt_Hi_Set_Value"
        Me.Bq27z561_Volt_Hi_Set_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Volt_Hi_Set_Value.TabIndex = 87
        Me.Bq27z561_Volt_Hi_Set_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Temp_a_Label1
        '
        Me.Bq27z561_Temp_a_Label1.AutoSize = True
        Me.Bq27z561_Temp_a_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Temp_a_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_a_Label1.Location = New System.Drawing.Point(648, 858)
        Me.Bq27z561_Temp_a_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_a_Label1.Name = "Bq27z561_Temp_a_Label1"
        Me.Bq27z561_Temp_a_Label1.Size = New System.Drawing.Size(13, 17)
        Me.Bq27z561_Temp_a_Label1.TabIndex = 339
        Me.Bq27z561_Temp_a_Label1.Text = "-"
        '
        'Bq27z561_FCC_Label1
        '
        Me.Bq27z561_FCC_Label1.AutoSize = True
        Me.Bq27z561_FCC_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_FCC_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_FCC_Label1.Location = New System.Drawing.Point(232, 282)
        Me.Bq27z561_FCC_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_FCC_Label1.Name = "Bq27z561_FCC_Label1"
        Me.Bq27z561_FCC_Label1.Size = New System.Drawing.Size(36, 17)
        Me.Bq27z561_FCC_Label1.TabIndex = 63
        Me.Bq27z561_FCC_Label1.Text = "mAh"
        '
        'Bq27z561_Temp_a_Value
        '
        Me.Bq27z561_Temp_a_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Temp_a_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_a_Value.Location = New System.Drawing.Point(591, 858)
        Me.Bq27z561_Temp_a_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_a_Value.Name = "Bq27z561_Temp_a_Value"
        Me.Bq27z561_Temp_a_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Temp_a_Value.TabIndex = 338
        Me.Bq27z561_Temp_a_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Volt_Hi_Set_Label1
        '
        Me.Bq27z561_Volt_Hi_Set_Label1.AutoSize = True
        Me.Bq27z561_Volt_Hi_Set_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Volt_Hi_Set_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Volt_Hi_Set_Label1.Location = New System.Drawing.Point(232, 420)
        Me.Bq27z561_Volt_Hi_Set_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Volt_Hi_Set_Label1.Name = "Bq27z561_Volt_Hi_Set_Label1"
        Me.Bq27z561_Volt_Hi_Set_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Volt_Hi_Set_Label1.TabIndex = 88
        Me.Bq27z561_Volt_Hi_Set_Label1.Text = "mV"
        '
        'Bq27z561_Temp_a_Label
        '
        Me.Bq27z561_Temp_a_Label.AutoSize = True
        Me.Bq27z561_Temp_a_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Temp_a_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_a_Label.Location = New System.Drawing.Point(421, 858)
        Me.Bq27z561_Temp_a_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_a_Label.Name = "Bq27z561_Temp_a_Label"
        Me.Bq27z561_Temp_a_Label.Size = New System.Drawing.Size(56, 17)
        Me.Bq27z561_Temp_a_Label.TabIndex = 337
        Me.Bq27z561_Temp_a_Label.Text = "Temp a"
        '
        'Bq27z561_FCC_Value
        '
        Me.Bq27z561_FCC_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_FCC_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_FCC_Value.Location = New System.Drawing.Point(175, 282)
        Me.Bq27z561_FCC_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_FCC_Value.Name = "Bq27z561_FCC_Value"
        Me.Bq27z561_FCC_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_FCC_Value.TabIndex = 62
        Me.Bq27z561_FCC_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox267
        '
        Me.CheckBox267.AutoSize = True
        Me.CheckBox267.Location = New System.Drawing.Point(700, 858)
        Me.CheckBox267.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox267.Name = "CheckBox267"
        Me.CheckBox267.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox267.TabIndex = 336
        Me.CheckBox267.UseVisualStyleBackColor = True
        '
        'CheckBox315
        '
        Me.CheckBox315.AutoSize = True
        Me.CheckBox315.Location = New System.Drawing.Point(329, 420)
        Me.CheckBox315.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox315.Name = "CheckBox315"
        Me.CheckBox315.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox315.TabIndex = 89
        Me.CheckBox315.UseVisualStyleBackColor = True
        '
        'CheckBox366
        '
        Me.CheckBox366.AutoSize = True
        Me.CheckBox366.Location = New System.Drawing.Point(745, 832)
        Me.CheckBox366.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox366.Name = "CheckBox366"
        Me.CheckBox366.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox366.TabIndex = 335
        Me.CheckBox366.UseVisualStyleBackColor = True
        '
        'Bq27z561_FCC_Label
        '
        Me.Bq27z561_FCC_Label.AutoSize = True
        Me.Bq27z561_FCC_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_FCC_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_FCC_Label.Location = New System.Drawing.Point(5, 282)
        Me.Bq27z561_FCC_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_FCC_Label.Name = "Bq27z561_FCC_Label"
        Me.Bq27z561_FCC_Label.Size = New System.Drawing.Size(138, 17)
        Me.Bq27z561_FCC_Label.TabIndex = 61
        Me.Bq27z561_FCC_Label.Text = "Full Charge Capacity"
        '
        'Bq27z561_Temp_k_Label1
        '
        Me.Bq27z561_Temp_k_Label1.AutoSize = True
        Me.Bq27z561_Temp_k_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Temp_k_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_k_Label1.Location = New System.Drawing.Point(648, 832)
        Me.Bq27z561_Temp_k_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_k_Label1.Name = "Bq27z561_Temp_k_Label1"
        Me.Bq27z561_Temp_k_Label1.Size = New System.Drawing.Size(13, 17)
        Me.Bq27z561_Temp_k_Label1.TabIndex = 334
        Me.Bq27z561_Temp_k_Label1.Text = "-"
        '
        'CheckBox216
        '
        Me.CheckBox216.AutoSize = True
        Me.CheckBox216.Location = New System.Drawing.Point(284, 447)
        Me.CheckBox216.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox216.Name = "CheckBox216"
        Me.CheckBox216.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox216.TabIndex = 90
        Me.CheckBox216.UseVisualStyleBackColor = True
        '
        'Bq27z561_Temp_k_Value
        '
        Me.Bq27z561_Temp_k_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Temp_k_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_k_Value.Location = New System.Drawing.Point(591, 832)
        Me.Bq27z561_Temp_k_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_k_Value.Name = "Bq27z561_Temp_k_Value"
        Me.Bq27z561_Temp_k_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Temp_k_Value.TabIndex = 333
        Me.Bq27z561_Temp_k_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox210
        '
        Me.CheckBox210.AutoSize = True
        Me.CheckBox210.Location = New System.Drawing.Point(284, 282)
        Me.CheckBox210.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox210.Name = "CheckBox210"
        Me.CheckBox210.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox210.TabIndex = 60
        Me.CheckBox210.UseVisualStyleBackColor = True
        '
        'Bq27z561_Temp_k_Label
        '
        Me.Bq27z561_Temp_k_Label.AutoSize = True
        Me.Bq27z561_Temp_k_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Temp_k_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Temp_k_Label.Location = New System.Drawing.Point(421, 832)
        Me.Bq27z561_Temp_k_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Temp_k_Label.Name = "Bq27z561_Temp_k_Label"
        Me.Bq27z561_Temp_k_Label.Size = New System.Drawing.Size(55, 17)
        Me.Bq27z561_Temp_k_Label.TabIndex = 332
        Me.Bq27z561_Temp_k_Label.Text = "Temp k"
        '
        'Bq27z561_Volt_Hi_Cl_Label
        '
        Me.Bq27z561_Volt_Hi_Cl_Label.AutoSize = True
        Me.Bq27z561_Volt_Hi_Cl_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Volt_Hi_Cl_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Volt_Hi_Cl_Label.Location = New System.Drawing.Point(5, 447)
        Me.Bq27z561_Volt_Hi_Cl_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Volt_Hi_Cl_Label.Name = "Bq27z561_Volt_Hi_Cl_Label"
        Me.Bq27z561_Volt_Hi_Cl_Label.Size = New System.Drawing.Size(110, 17)
        Me.Bq27z561_Volt_Hi_Cl_Label.TabIndex = 91
        Me.Bq27z561_Volt_Hi_Cl_Label.Text = "Voltage Hi Clear"
        '
        'CheckBox266
        '
        Me.CheckBox266.AutoSize = True
        Me.CheckBox266.Location = New System.Drawing.Point(700, 832)
        Me.CheckBox266.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox266.Name = "CheckBox266"
        Me.CheckBox266.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox266.TabIndex = 331
        Me.CheckBox266.UseVisualStyleBackColor = True
        '
        'CheckBox309
        '
        Me.CheckBox309.AutoSize = True
        Me.CheckBox309.Location = New System.Drawing.Point(329, 254)
        Me.CheckBox309.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox309.Name = "CheckBox309"
        Me.CheckBox309.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox309.TabIndex = 59
        Me.CheckBox309.UseVisualStyleBackColor = True
        '
        'CheckBox365
        '
        Me.CheckBox365.AutoSize = True
        Me.CheckBox365.Location = New System.Drawing.Point(745, 805)
        Me.CheckBox365.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox365.Name = "CheckBox365"
        Me.CheckBox365.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox365.TabIndex = 330
        Me.CheckBox365.UseVisualStyleBackColor = True
        '
        'Bq27z561_Volt_Hi_Cl_Value
        '
        Me.Bq27z561_Volt_Hi_Cl_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Volt_Hi_Cl_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Volt_Hi_Cl_Value.Location = New System.Drawing.Point(175, 447)
        Me.Bq27z561_Volt_Hi_Cl_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Volt_Hi_Cl_Value.Name = "Bq27z561_Volt_Hi_Cl_Value"
        Me.Bq27z561_Volt_Hi_Cl_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Volt_Hi_Cl_Value.TabIndex = 92
        Me.Bq27z561_Volt_Hi_Cl_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_QMax_Time_Label1
        '
        Me.Bq27z561_QMax_Time_Label1.AutoSize = True
        Me.Bq27z561_QMax_Time_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_QMax_Time_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_QMax_Time_Label1.Location = New System.Drawing.Point(648, 805)
        Me.Bq27z561_QMax_Time_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_QMax_Time_Label1.Name = "Bq27z561_QMax_Time_Label1"
        Me.Bq27z561_QMax_Time_Label1.Size = New System.Drawing.Size(36, 17)
        Me.Bq27z561_QMax_Time_Label1.TabIndex = 329
        Me.Bq27z561_QMax_Time_Label1.Text = "h/16"
        '
        'Bq27z561_RemCap_Label1
        '
        Me.Bq27z561_RemCap_Label1.AutoSize = True
        Me.Bq27z561_RemCap_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_RemCap_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_RemCap_Label1.Location = New System.Drawing.Point(232, 254)
        Me.Bq27z561_RemCap_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_RemCap_Label1.Name = "Bq27z561_RemCap_Label1"
        Me.Bq27z561_RemCap_Label1.Size = New System.Drawing.Size(36, 17)
        Me.Bq27z561_RemCap_Label1.TabIndex = 58
        Me.Bq27z561_RemCap_Label1.Text = "mAh"
        '
        'Bq27z561_QMax_Time_Value
        '
        Me.Bq27z561_QMax_Time_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_QMax_Time_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_QMax_Time_Value.Location = New System.Drawing.Point(591, 805)
        Me.Bq27z561_QMax_Time_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_QMax_Time_Value.Name = "Bq27z561_QMax_Time_Value"
        Me.Bq27z561_QMax_Time_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_QMax_Time_Value.TabIndex = 328
        Me.Bq27z561_QMax_Time_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Volt_Hi_Cl_Label1
        '
        Me.Bq27z561_Volt_Hi_Cl_Label1.AutoSize = True
        Me.Bq27z561_Volt_Hi_Cl_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Volt_Hi_Cl_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Volt_Hi_Cl_Label1.Location = New System.Drawing.Point(232, 447)
        Me.Bq27z561_Volt_Hi_Cl_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Volt_Hi_Cl_Label1.Name = "Bq27z561_Volt_Hi_Cl_Label1"
        Me.Bq27z561_Volt_Hi_Cl_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Volt_Hi_Cl_Label1.TabIndex = 93
        Me.Bq27z561_Volt_Hi_Cl_Label1.Text = "mV"
        '
        'Bq27z561_QMax_Time_Label
        '
        Me.Bq27z561_QMax_Time_Label.AutoSize = True
        Me.Bq27z561_QMax_Time_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_QMax_Time_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_QMax_Time_Label.Location = New System.Drawing.Point(421, 805)
        Me.Bq27z561_QMax_Time_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_QMax_Time_Label.Name = "Bq27z561_QMax_Time_Label"
        Me.Bq27z561_QMax_Time_Label.Size = New System.Drawing.Size(79, 17)
        Me.Bq27z561_QMax_Time_Label.TabIndex = 327
        Me.Bq27z561_QMax_Time_Label.Text = "QMax Time"
        '
        'Bq27z561_RemCap_Value
        '
        Me.Bq27z561_RemCap_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_RemCap_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_RemCap_Value.Location = New System.Drawing.Point(175, 254)
        Me.Bq27z561_RemCap_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_RemCap_Value.Name = "Bq27z561_RemCap_Value"
        Me.Bq27z561_RemCap_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_RemCap_Value.TabIndex = 57
        Me.Bq27z561_RemCap_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox265
        '
        Me.CheckBox265.AutoSize = True
        Me.CheckBox265.Location = New System.Drawing.Point(700, 805)
        Me.CheckBox265.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox265.Name = "CheckBox265"
        Me.CheckBox265.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox265.TabIndex = 326
        Me.CheckBox265.UseVisualStyleBackColor = True
        '
        'CheckBox316
        '
        Me.CheckBox316.AutoSize = True
        Me.CheckBox316.Location = New System.Drawing.Point(329, 447)
        Me.CheckBox316.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox316.Name = "CheckBox316"
        Me.CheckBox316.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox316.TabIndex = 94
        Me.CheckBox316.UseVisualStyleBackColor = True
        '
        'CheckBox364
        '
        Me.CheckBox364.AutoSize = True
        Me.CheckBox364.Location = New System.Drawing.Point(745, 777)
        Me.CheckBox364.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox364.Name = "CheckBox364"
        Me.CheckBox364.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox364.TabIndex = 325
        Me.CheckBox364.UseVisualStyleBackColor = True
        '
        'Bq27z561_RemCap_Label
        '
        Me.Bq27z561_RemCap_Label.AutoSize = True
        Me.Bq27z561_RemCap_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_RemCap_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_RemCap_Label.Location = New System.Drawing.Point(5, 254)
        Me.Bq27z561_RemCap_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_RemCap_Label.Name = "Bq27z561_RemCap_Label"
        Me.Bq27z561_RemCap_Label.Size = New System.Drawing.Size(133, 17)
        Me.Bq27z561_RemCap_Label.TabIndex = 56
        Me.Bq27z561_RemCap_Label.Text = "Remaining Capacity"
        '
        'Bq27z561_QMaxPQ_Label1
        '
        Me.Bq27z561_QMaxPQ_Label1.AutoSize = True
        Me.Bq27z561_QMaxPQ_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_QMaxPQ_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_QMaxPQ_Label1.Location = New System.Drawing.Point(648, 777)
        Me.Bq27z561_QMaxPQ_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_QMaxPQ_Label1.Name = "Bq27z561_QMaxPQ_Label1"
        Me.Bq27z561_QMaxPQ_Label1.Size = New System.Drawing.Size(38, 17)
        Me.Bq27z561_QMaxPQ_Label1.TabIndex = 324
        Me.Bq27z561_QMaxPQ_Label1.Text = "mAH"
        '
        'CheckBox236
        '
        Me.CheckBox236.AutoSize = True
        Me.CheckBox236.Location = New System.Drawing.Point(700, 6)
        Me.CheckBox236.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox236.Name = "CheckBox236"
        Me.CheckBox236.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox236.TabIndex = 95
        Me.CheckBox236.UseVisualStyleBackColor = True
        '
        'Bq27z561_QMaxPQ_Value
        '
        Me.Bq27z561_QMaxPQ_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_QMaxPQ_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_QMaxPQ_Value.Location = New System.Drawing.Point(591, 777)
        Me.Bq27z561_QMaxPQ_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_QMaxPQ_Value.Name = "Bq27z561_QMaxPQ_Value"
        Me.Bq27z561_QMaxPQ_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_QMaxPQ_Value.TabIndex = 323
        Me.Bq27z561_QMaxPQ_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox209
        '
        Me.CheckBox209.AutoSize = True
        Me.CheckBox209.Location = New System.Drawing.Point(284, 254)
        Me.CheckBox209.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox209.Name = "CheckBox209"
        Me.CheckBox209.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox209.TabIndex = 55
        Me.CheckBox209.UseVisualStyleBackColor = True
        '
        'Bq27z561_QMaxPQ_Label
        '
        Me.Bq27z561_QMaxPQ_Label.AutoSize = True
        Me.Bq27z561_QMaxPQ_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_QMaxPQ_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_QMaxPQ_Label.Location = New System.Drawing.Point(421, 777)
        Me.Bq27z561_QMaxPQ_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_QMaxPQ_Label.Name = "Bq27z561_QMaxPQ_Label"
        Me.Bq27z561_QMaxPQ_Label.Size = New System.Drawing.Size(110, 17)
        Me.Bq27z561_QMaxPQ_Label.TabIndex = 322
        Me.Bq27z561_QMaxPQ_Label.Text = "QMax Passed Q"
        '
        'Bq27z561_TS1_Temp_Label
        '
        Me.Bq27z561_TS1_Temp_Label.AutoSize = True
        Me.Bq27z561_TS1_Temp_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_TS1_Temp_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_TS1_Temp_Label.Location = New System.Drawing.Point(421, 6)
        Me.Bq27z561_TS1_Temp_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_TS1_Temp_Label.Name = "Bq27z561_TS1_Temp_Label"
        Me.Bq27z561_TS1_Temp_Label.Size = New System.Drawing.Size(120, 17)
        Me.Bq27z561_TS1_Temp_Label.TabIndex = 96
        Me.Bq27z561_TS1_Temp_Label.Text = "TS1 Temperature"
        '
        'CheckBox264
        '
        Me.CheckBox264.AutoSize = True
        Me.CheckBox264.Location = New System.Drawing.Point(700, 777)
        Me.CheckBox264.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox264.Name = "CheckBox264"
        Me.CheckBox264.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox264.TabIndex = 321
        Me.CheckBox264.UseVisualStyleBackColor = True
        '
        'CheckBox308
        '
        Me.CheckBox308.AutoSize = True
        Me.CheckBox308.Location = New System.Drawing.Point(329, 226)
        Me.CheckBox308.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox308.Name = "CheckBox308"
        Me.CheckBox308.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox308.TabIndex = 54
        Me.CheckBox308.UseVisualStyleBackColor = True
        '
        'CheckBox363
        '
        Me.CheckBox363.AutoSize = True
        Me.CheckBox363.Location = New System.Drawing.Point(745, 750)
        Me.CheckBox363.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox363.Name = "CheckBox363"
        Me.CheckBox363.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox363.TabIndex = 320
        Me.CheckBox363.UseVisualStyleBackColor = True
        '
        'Bq27z561_TS1_Temp_Value
        '
        Me.Bq27z561_TS1_Temp_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_TS1_Temp_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_TS1_Temp_Value.Location = New System.Drawing.Point(591, 6)
        Me.Bq27z561_TS1_Temp_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_TS1_Temp_Value.Name = "Bq27z561_TS1_Temp_Value"
        Me.Bq27z561_TS1_Temp_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_TS1_Temp_Value.TabIndex = 97
        Me.Bq27z561_TS1_Temp_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Cell1_QMaxDOD0_Label1
        '
        Me.Bq27z561_Cell1_QMaxDOD0_Label1.AutoSize = True
        Me.Bq27z561_Cell1_QMaxDOD0_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_QMaxDOD0_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_QMaxDOD0_Label1.Location = New System.Drawing.Point(648, 750)
        Me.Bq27z561_Cell1_QMaxDOD0_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_QMaxDOD0_Label1.Name = "Bq27z561_Cell1_QMaxDOD0_Label1"
        Me.Bq27z561_Cell1_QMaxDOD0_Label1.Size = New System.Drawing.Size(13, 17)
        Me.Bq27z561_Cell1_QMaxDOD0_Label1.TabIndex = 319
        Me.Bq27z561_Cell1_QMaxDOD0_Label1.Text = "-"
        '
        'Bq27z561_RSOC_Label1
        '
        Me.Bq27z561_RSOC_Label1.AutoSize = True
        Me.Bq27z561_RSOC_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_RSOC_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_RSOC_Label1.Location = New System.Drawing.Point(232, 226)
        Me.Bq27z561_RSOC_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_RSOC_Label1.Name = "Bq27z561_RSOC_Label1"
        Me.Bq27z561_RSOC_Label1.Size = New System.Drawing.Size(20, 17)
        Me.Bq27z561_RSOC_Label1.TabIndex = 53
        Me.Bq27z561_RSOC_Label1.Text = "%"
        '
        'Bq27z561_Cell1_QMaxDOD0_Value
        '
        Me.Bq27z561_Cell1_QMaxDOD0_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Cell1_QMaxDOD0_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_QMaxDOD0_Value.Location = New System.Drawing.Point(591, 750)
        Me.Bq27z561_Cell1_QMaxDOD0_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_QMaxDOD0_Value.Name = "Bq27z561_Cell1_QMaxDOD0_Value"
        Me.Bq27z561_Cell1_QMaxDOD0_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Cell1_QMaxDOD0_Value.TabIndex = 318
        Me.Bq27z561_Cell1_QMaxDOD0_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_TS1_Temp_Label1
        '
        Me.Bq27z561_TS1_Temp_Label1.AutoSize = True
        Me.Bq27z561_TS1_Temp_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_TS1_Temp_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_TS1_Temp_Label1.Location = New System.Drawing.Point(648, 6)
        Me.Bq27z561_TS1_Temp_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_TS1_Temp_Label1.Name = "Bq27z561_TS1_Temp_Label1"
        Me.Bq27z561_TS1_Temp_Label1.Size = New System.Drawing.Size(23, 17)
        Me.Bq27z561_TS1_Temp_Label1.TabIndex = 98
        Me.Bq27z561_TS1_Temp_Label1.Text = "°C"
        '
        'Bq27z561_Cell1_QMaxDOD0_Label
        '
        Me.Bq27z561_Cell1_QMaxDOD0_Label.AutoSize = True
        Me.Bq27z561_Cell1_QMaxDOD0_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_QMaxDOD0_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_QMaxDOD0_Label.Location = New System.Drawing.Point(421, 750)
        Me.Bq27z561_Cell1_QMaxDOD0_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_QMaxDOD0_Label.Name = "Bq27z561_Cell1_QMaxDOD0_Label"
        Me.Bq27z561_Cell1_QMaxDOD0_Label.Size = New System.Drawing.Size(126, 17)
        Me.Bq27z561_Cell1_QMaxDOD0_Label.TabIndex = 317
        Me.Bq27z561_Cell1_QMaxDOD0_Label.Text = "Cell 1 QMax DOD0"
        '
        'Bq27z561_RSOC_Value
        '
        Me.Bq27z561_RSOC_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_RSOC_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_RSOC_Value.Location = New System.Drawing.Point(175, 226)
        Me.Bq27z561_RSOC_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_RSOC_Value.Name = "Bq27z561_RSOC_Value"
        Me.Bq27z561_RSOC_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_RSOC_Value.TabIndex = 52
        Me.Bq27z561_RSOC_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox263
        '
        Me.CheckBox263.AutoSize = True
        Me.CheckBox263.Location = New System.Drawing.Point(700, 750)
        Me.CheckBox263.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox263.Name = "CheckBox263"
        Me.CheckBox263.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox263.TabIndex = 316
        Me.CheckBox263.UseVisualStyleBackColor = True
        '
        'CheckBox336
        '
        Me.CheckBox336.AutoSize = True
        Me.CheckBox336.Location = New System.Drawing.Point(745, 6)
        Me.CheckBox336.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox336.Name = "CheckBox336"
        Me.CheckBox336.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox336.TabIndex = 99
        Me.CheckBox336.UseVisualStyleBackColor = True
        '
        'CheckBox362
        '
        Me.CheckBox362.AutoSize = True
        Me.CheckBox362.Location = New System.Drawing.Point(745, 720)
        Me.CheckBox362.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox362.Name = "CheckBox362"
        Me.CheckBox362.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox362.TabIndex = 315
        Me.CheckBox362.UseVisualStyleBackColor = True
        '
        'Bq27z561_RSOC_Label
        '
        Me.Bq27z561_RSOC_Label.AutoSize = True
        Me.Bq27z561_RSOC_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_RSOC_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_RSOC_Label.Location = New System.Drawing.Point(5, 226)
        Me.Bq27z561_RSOC_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_RSOC_Label.Name = "Bq27z561_RSOC_Label"
        Me.Bq27z561_RSOC_Label.Size = New System.Drawing.Size(162, 17)
        Me.Bq27z561_RSOC_Label.TabIndex = 51
        Me.Bq27z561_RSOC_Label.Text = "Relative State of Charge"
        '
        'Bq27z561_Volt_Lo_Set_Label
        '
        Me.Bq27z561_Volt_Lo_Set_Label.AutoSize = True
        Me.Bq27z561_Volt_Lo_Set_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Volt_Lo_Set_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Volt_Lo_Set_Label.Location = New System.Drawing.Point(5, 473)
        Me.Bq27z561_Volt_Lo_Set_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Volt_Lo_Set_Label.Name = "Bq27z561_Volt_Lo_Set_Label"
        Me.Bq27z561_Volt_Lo_Set_Label.Size = New System.Drawing.Size(101, 17)
        Me.Bq27z561_Volt_Lo_Set_Label.TabIndex = 182
        Me.Bq27z561_Volt_Lo_Set_Label.Text = "Voltage Lo Set"
        '
        'CheckBox237
        '
        Me.CheckBox237.AutoSize = True
        Me.CheckBox237.Location = New System.Drawing.Point(700, 33)
        Me.CheckBox237.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox237.Name = "CheckBox237"
        Me.CheckBox237.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox237.TabIndex = 100
        Me.CheckBox237.UseVisualStyleBackColor = True
        '
        'Bq27z561_Cell1_QMax_Label1
        '
        Me.Bq27z561_Cell1_QMax_Label1.AutoSize = True
        Me.Bq27z561_Cell1_QMax_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_QMax_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_QMax_Label1.Location = New System.Drawing.Point(648, 720)
        Me.Bq27z561_Cell1_QMax_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_QMax_Label1.Name = "Bq27z561_Cell1_QMax_Label1"
        Me.Bq27z561_Cell1_QMax_Label1.Size = New System.Drawing.Size(36, 17)
        Me.Bq27z561_Cell1_QMax_Label1.TabIndex = 314
        Me.Bq27z561_Cell1_QMax_Label1.Text = "mAh"
        '
        'CheckBox208
        '
        Me.CheckBox208.AutoSize = True
        Me.CheckBox208.Location = New System.Drawing.Point(284, 226)
        Me.CheckBox208.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox208.Name = "CheckBox208"
        Me.CheckBox208.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox208.TabIndex = 50
        Me.CheckBox208.UseVisualStyleBackColor = True
        '
        'Bq27z561_Cell1_QMax_Value
        '
        Me.Bq27z561_Cell1_QMax_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Cell1_QMax_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_QMax_Value.Location = New System.Drawing.Point(591, 720)
        Me.Bq27z561_Cell1_QMax_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_QMax_Value.Name = "Bq27z561_Cell1_QMax_Value"
        Me.Bq27z561_Cell1_QMax_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Cell1_QMax_Value.TabIndex = 313
        Me.Bq27z561_Cell1_QMax_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Cell_Temp_Label
        '
        Me.Bq27z561_Cell_Temp_Label.AutoSize = True
        Me.Bq27z561_Cell_Temp_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell_Temp_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell_Temp_Label.Location = New System.Drawing.Point(421, 33)
        Me.Bq27z561_Cell_Temp_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell_Temp_Label.Name = "Bq27z561_Cell_Temp_Label"
        Me.Bq27z561_Cell_Temp_Label.Size = New System.Drawing.Size(117, 17)
        Me.Bq27z561_Cell_Temp_Label.TabIndex = 101
        Me.Bq27z561_Cell_Temp_Label.Text = "Cell Temperature"
        '
        'Bq27z561_Cell1_QMax_Label
        '
        Me.Bq27z561_Cell1_QMax_Label.AutoSize = True
        Me.Bq27z561_Cell1_QMax_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_QMax_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_QMax_Label.Location = New System.Drawing.Point(421, 720)
        Me.Bq27z561_Cell1_QMax_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_QMax_Label.Name = "Bq27z561_Cell1_QMax_Label"
        Me.Bq27z561_Cell1_QMax_Label.Size = New System.Drawing.Size(83, 17)
        Me.Bq27z561_Cell1_QMax_Label.TabIndex = 312
        Me.Bq27z561_Cell1_QMax_Label.Text = "Cell 1 QMax"
        '
        'CheckBox307
        '
        Me.CheckBox307.AutoSize = True
        Me.CheckBox307.Location = New System.Drawing.Point(329, 199)
        Me.CheckBox307.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox307.Name = "CheckBox307"
        Me.CheckBox307.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox307.TabIndex = 49
        Me.CheckBox307.UseVisualStyleBackColor = True
        '
        'CheckBox262
        '
        Me.CheckBox262.AutoSize = True
        Me.CheckBox262.Location = New System.Drawing.Point(700, 720)
        Me.CheckBox262.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox262.Name = "CheckBox262"
        Me.CheckBox262.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox262.TabIndex = 311
        Me.CheckBox262.UseVisualStyleBackColor = True
        '
        'Bq27z561_Cell_Temp_Value
        '
        Me.Bq27z561_Cell_Temp_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Cell_Temp_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell_Temp_Value.Location = New System.Drawing.Point(591, 33)
        Me.Bq27z561_Cell_Temp_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell_Temp_Value.Name = "Bq27z561_Cell_Temp_Value"
        Me.Bq27z561_Cell_Temp_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Cell_Temp_Value.TabIndex = 102
        Me.Bq27z561_Cell_Temp_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox217
        '
        Me.CheckBox217.AutoSize = True
        Me.CheckBox217.Location = New System.Drawing.Point(284, 473)
        Me.CheckBox217.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox217.Name = "CheckBox217"
        Me.CheckBox217.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox217.TabIndex = 181
        Me.CheckBox217.UseVisualStyleBackColor = True
        '
        'Bq27z561_Av_Pow_Label1
        '
        Me.Bq27z561_Av_Pow_Label1.AutoSize = True
        Me.Bq27z561_Av_Pow_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Av_Pow_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Av_Pow_Label1.Location = New System.Drawing.Point(232, 199)
        Me.Bq27z561_Av_Pow_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Av_Pow_Label1.Name = "Bq27z561_Av_Pow_Label1"
        Me.Bq27z561_Av_Pow_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Av_Pow_Label1.TabIndex = 48
        Me.Bq27z561_Av_Pow_Label1.Text = "cW"
        '
        'CheckBox361
        '
        Me.CheckBox361.AutoSize = True
        Me.CheckBox361.Location = New System.Drawing.Point(745, 693)
        Me.CheckBox361.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox361.Name = "CheckBox361"
        Me.CheckBox361.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox361.TabIndex = 310
        Me.CheckBox361.UseVisualStyleBackColor = True
        '
        'Bq27z561_Cell_Temp_Label1
        '
        Me.Bq27z561_Cell_Temp_Label1.AutoSize = True
        Me.Bq27z561_Cell_Temp_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell_Temp_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell_Temp_Label1.Location = New System.Drawing.Point(648, 33)
        Me.Bq27z561_Cell_Temp_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell_Temp_Label1.Name = "Bq27z561_Cell_Temp_Label1"
        Me.Bq27z561_Cell_Temp_Label1.Size = New System.Drawing.Size(23, 17)
        Me.Bq27z561_Cell_Temp_Label1.TabIndex = 103
        Me.Bq27z561_Cell_Temp_Label1.Text = "°C"
        '
        'Bq27z561_Volt_Lo_Set_Value
        '
        Me.Bq27z561_Volt_Lo_Set_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Volt_Lo_Set_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Volt_Lo_Set_Value.Location = New System.Drawing.Point(175, 473)
        Me.Bq27z561_Volt_Lo_Set_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Volt_Lo_Set_Value.Name = "Bq27z561_Volt_Lo_Set_Value"
        Me.Bq27z561_Volt_Lo_Set_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Volt_Lo_Set_Value.TabIndex = 183
        Me.Bq27z561_Volt_Lo_Set_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Av_Pow_Value
        '
        Me.Bq27z561_Av_Pow_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Av_Pow_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Av_Pow_Value.Location = New System.Drawing.Point(175, 199)
        Me.Bq27z561_Av_Pow_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Av_Pow_Value.Name = "Bq27z561_Av_Pow_Value"
        Me.Bq27z561_Av_Pow_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Av_Pow_Value.TabIndex = 47
        Me.Bq27z561_Av_Pow_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Cell1_DODEOC_Label1
        '
        Me.Bq27z561_Cell1_DODEOC_Label1.AutoSize = True
        Me.Bq27z561_Cell1_DODEOC_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_DODEOC_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_DODEOC_Label1.Location = New System.Drawing.Point(648, 693)
        Me.Bq27z561_Cell1_DODEOC_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_DODEOC_Label1.Name = "Bq27z561_Cell1_DODEOC_Label1"
        Me.Bq27z561_Cell1_DODEOC_Label1.Size = New System.Drawing.Size(13, 17)
        Me.Bq27z561_Cell1_DODEOC_Label1.TabIndex = 309
        Me.Bq27z561_Cell1_DODEOC_Label1.Text = "-"
        '
        'CheckBox337
        '
        Me.CheckBox337.AutoSize = True
        Me.CheckBox337.Location = New System.Drawing.Point(745, 33)
        Me.CheckBox337.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox337.Name = "CheckBox337"
        Me.CheckBox337.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox337.TabIndex = 104
        Me.CheckBox337.UseVisualStyleBackColor = True
        '
        'Bq27z561_Volt_Lo_Set_Label1
        '
        Me.Bq27z561_Volt_Lo_Set_Label1.AutoSize = True
        Me.Bq27z561_Volt_Lo_Set_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Volt_Lo_Set_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Volt_Lo_Set_Label1.Location = New System.Drawing.Point(232, 473)
        Me.Bq27z561_Volt_Lo_Set_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Volt_Lo_Set_Label1.Name = "Bq27z561_Volt_Lo_Set_Label1"
        Me.Bq27z561_Volt_Lo_Set_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Volt_Lo_Set_Label1.TabIndex = 184
        Me.Bq27z561_Volt_Lo_Set_Label1.Text = "mV"
        '
        'Bq27z561_Av_Pow_Label
        '
        Me.Bq27z561_Av_Pow_Label.AutoSize = True
        Me.Bq27z561_Av_Pow_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Av_Pow_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Av_Pow_Label.Location = New System.Drawing.Point(5, 199)
        Me.Bq27z561_Av_Pow_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Av_Pow_Label.Name = "Bq27z561_Av_Pow_Label"
        Me.Bq27z561_Av_Pow_Label.Size = New System.Drawing.Size(104, 17)
        Me.Bq27z561_Av_Pow_Label.TabIndex = 46
        Me.Bq27z561_Av_Pow_Label.Text = "Avarage Power"
        '
        'Bq27z561_Cell1_DODEOC_Value
        '
        Me.Bq27z561_Cell1_DODEOC_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Cell1_DODEOC_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_DODEOC_Value.Location = New System.Drawing.Point(591, 693)
        Me.Bq27z561_Cell1_DODEOC_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_DODEOC_Value.Name = "Bq27z561_Cell1_DODEOC_Value"
        Me.Bq27z561_Cell1_DODEOC_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Cell1_DODEOC_Value.TabIndex = 308
        Me.Bq27z561_Cell1_DODEOC_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox238
        '
        Me.CheckBox238.AutoSize = True
        Me.CheckBox238.Location = New System.Drawing.Point(700, 62)
        Me.CheckBox238.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox238.Name = "CheckBox238"
        Me.CheckBox238.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox238.TabIndex = 105
        Me.CheckBox238.UseVisualStyleBackColor = True
        '
        'CheckBox317
        '
        Me.CheckBox317.AutoSize = True
        Me.CheckBox317.Location = New System.Drawing.Point(329, 473)
        Me.CheckBox317.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox317.Name = "CheckBox317"
        Me.CheckBox317.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox317.TabIndex = 185
        Me.CheckBox317.UseVisualStyleBackColor = True
        '
        'CheckBox207
        '
        Me.CheckBox207.AutoSize = True
        Me.CheckBox207.Location = New System.Drawing.Point(284, 199)
        Me.CheckBox207.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox207.Name = "CheckBox207"
        Me.CheckBox207.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox207.TabIndex = 45
        Me.CheckBox207.UseVisualStyleBackColor = True
        '
        'Bq27z561_Cell1_DODEOC_Label
        '
        Me.Bq27z561_Cell1_DODEOC_Label.AutoSize = True
        Me.Bq27z561_Cell1_DODEOC_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_DODEOC_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_DODEOC_Label.Location = New System.Drawing.Point(421, 693)
        Me.Bq27z561_Cell1_DODEOC_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_DODEOC_Label.Name = "Bq27z561_Cell1_DODEOC_Label"
        Me.Bq27z561_Cell1_DODEOC_Label.Size = New System.Drawing.Size(107, 17)
        Me.Bq27z561_Cell1_DODEOC_Label.TabIndex = 307
        Me.Bq27z561_Cell1_DODEOC_Label.Text = "Cell 1 DODEOC"
        '
        'Bq27z561_Cell1_RawV_Label
        '
        Me.Bq27z561_Cell1_RawV_Label.AutoSize = True
        Me.Bq27z561_Cell1_RawV_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_RawV_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_RawV_Label.Location = New System.Drawing.Point(421, 62)
        Me.Bq27z561_Cell1_RawV_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_RawV_Label.Name = "Bq27z561_Cell1_RawV_Label"
        Me.Bq27z561_Cell1_RawV_Label.Size = New System.Drawing.Size(126, 17)
        Me.Bq27z561_Cell1_RawV_Label.TabIndex = 106
        Me.Bq27z561_Cell1_RawV_Label.Text = "Cell 1 Raw Voltage"
        '
        'CheckBox218
        '
        Me.CheckBox218.AutoSize = True
        Me.CheckBox218.Location = New System.Drawing.Point(284, 500)
        Me.CheckBox218.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox218.Name = "CheckBox218"
        Me.CheckBox218.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox218.TabIndex = 186
        Me.CheckBox218.UseVisualStyleBackColor = True
        '
        'CheckBox306
        '
        Me.CheckBox306.AutoSize = True
        Me.CheckBox306.Location = New System.Drawing.Point(329, 172)
        Me.CheckBox306.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox306.Name = "CheckBox306"
        Me.CheckBox306.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox306.TabIndex = 44
        Me.CheckBox306.UseVisualStyleBackColor = True
        '
        'CheckBox261
        '
        Me.CheckBox261.AutoSize = True
        Me.CheckBox261.Location = New System.Drawing.Point(700, 693)
        Me.CheckBox261.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox261.Name = "CheckBox261"
        Me.CheckBox261.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox261.TabIndex = 306
        Me.CheckBox261.UseVisualStyleBackColor = True
        '
        'Bq27z561_Cell1_RawV_Value
        '
        Me.Bq27z561_Cell1_RawV_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Cell1_RawV_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_RawV_Value.Location = New System.Drawing.Point(591, 62)
        Me.Bq27z561_Cell1_RawV_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_RawV_Value.Name = "Bq27z561_Cell1_RawV_Value"
        Me.Bq27z561_Cell1_RawV_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Cell1_RawV_Value.TabIndex = 107
        Me.Bq27z561_Cell1_RawV_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Volt_Lo_Cl_Label
        '
        Me.Bq27z561_Volt_Lo_Cl_Label.AutoSize = True
        Me.Bq27z561_Volt_Lo_Cl_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Volt_Lo_Cl_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Volt_Lo_Cl_Label.Location = New System.Drawing.Point(5, 500)
        Me.Bq27z561_Volt_Lo_Cl_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Volt_Lo_Cl_Label.Name = "Bq27z561_Volt_Lo_Cl_Label"
        Me.Bq27z561_Volt_Lo_Cl_Label.Size = New System.Drawing.Size(113, 17)
        Me.Bq27z561_Volt_Lo_Cl_Label.TabIndex = 187
        Me.Bq27z561_Volt_Lo_Cl_Label.Text = "Voltage Lo Clear"
        '
        'Bq27z561_Av_Curr_Label1
        '
        Me.Bq27z561_Av_Curr_Label1.AutoSize = True
        Me.Bq27z561_Av_Curr_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Av_Curr_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Av_Curr_Label1.Location = New System.Drawing.Point(232, 172)
        Me.Bq27z561_Av_Curr_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Av_Curr_Label1.Name = "Bq27z561_Av_Curr_Label1"
        Me.Bq27z561_Av_Curr_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Av_Curr_Label1.TabIndex = 43
        Me.Bq27z561_Av_Curr_Label1.Text = "mA"
        '
        'CheckBox360
        '
        Me.CheckBox360.AutoSize = True
        Me.CheckBox360.Location = New System.Drawing.Point(745, 666)
        Me.CheckBox360.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox360.Name = "CheckBox360"
        Me.CheckBox360.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox360.TabIndex = 305
        Me.CheckBox360.UseVisualStyleBackColor = True
        '
        'Bq27z561_Cell1_RawV_Label1
        '
        Me.Bq27z561_Cell1_RawV_Label1.AutoSize = True
        Me.Bq27z561_Cell1_RawV_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_RawV_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_RawV_Label1.Location = New System.Drawing.Point(648, 62)
        Me.Bq27z561_Cell1_RawV_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_RawV_Label1.Name = "Bq27z561_Cell1_RawV_Label1"
        Me.Bq27z561_Cell1_RawV_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Cell1_RawV_Label1.TabIndex = 108
        Me.Bq27z561_Cell1_RawV_Label1.Text = "mV"
        '
        'Bq27z561_Volt_Lo_Cl_Value
        '
        Me.Bq27z561_Volt_Lo_Cl_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Volt_Lo_Cl_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Volt_Lo_Cl_Value.Location = New System.Drawing.Point(175, 500)
        Me.Bq27z561_Volt_Lo_Cl_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Volt_Lo_Cl_Value.Name = "Bq27z561_Volt_Lo_Cl_Value"
        Me.Bq27z561_Volt_Lo_Cl_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Volt_Lo_Cl_Value.TabIndex = 188
        Me.Bq27z561_Volt_Lo_Cl_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Av_Curr_Value
        '
        Me.Bq27z561_Av_Curr_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Av_Curr_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Av_Curr_Value.Location = New System.Drawing.Point(175, 172)
        Me.Bq27z561_Av_Curr_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Av_Curr_Value.Name = "Bq27z561_Av_Curr_Value"
        Me.Bq27z561_Av_Curr_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Av_Curr_Value.TabIndex = 42
        Me.Bq27z561_Av_Curr_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_DOD0_Time_Label1
        '
        Me.Bq27z561_DOD0_Time_Label1.AutoSize = True
        Me.Bq27z561_DOD0_Time_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_DOD0_Time_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_DOD0_Time_Label1.Location = New System.Drawing.Point(648, 666)
        Me.Bq27z561_DOD0_Time_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_DOD0_Time_Label1.Name = "Bq27z561_DOD0_Time_Label1"
        Me.Bq27z561_DOD0_Time_Label1.Size = New System.Drawing.Size(36, 17)
        Me.Bq27z561_DOD0_Time_Label1.TabIndex = 304
        Me.Bq27z561_DOD0_Time_Label1.Text = "h/16"
        '
        'CheckBox338
        '
        Me.CheckBox338.AutoSize = True
        Me.CheckBox338.Location = New System.Drawing.Point(745, 62)
        Me.CheckBox338.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox338.Name = "CheckBox338"
        Me.CheckBox338.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox338.TabIndex = 109
        Me.CheckBox338.UseVisualStyleBackColor = True
        '
        'Bq27z561_Volt_Lo_Cl_Label1
        '
        Me.Bq27z561_Volt_Lo_Cl_Label1.AutoSize = True
        Me.Bq27z561_Volt_Lo_Cl_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Volt_Lo_Cl_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Volt_Lo_Cl_Label1.Location = New System.Drawing.Point(232, 500)
        Me.Bq27z561_Volt_Lo_Cl_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Volt_Lo_Cl_Label1.Name = "Bq27z561_Volt_Lo_Cl_Label1"
        Me.Bq27z561_Volt_Lo_Cl_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Volt_Lo_Cl_Label1.TabIndex = 189
        Me.Bq27z561_Volt_Lo_Cl_Label1.Text = "mV"
        '
        'Bq27z561_Av_Curr_Label
        '
        Me.Bq27z561_Av_Curr_Label.AutoSize = True
        Me.Bq27z561_Av_Curr_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Av_Curr_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Av_Curr_Label.Location = New System.Drawing.Point(5, 172)
        Me.Bq27z561_Av_Curr_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Av_Curr_Label.Name = "Bq27z561_Av_Curr_Label"
        Me.Bq27z561_Av_Curr_Label.Size = New System.Drawing.Size(117, 17)
        Me.Bq27z561_Av_Curr_Label.TabIndex = 41
        Me.Bq27z561_Av_Curr_Label.Text = "Avarage Currernt"
        '
        'Bq27z561_DOD0_Time_Value
        '
        Me.Bq27z561_DOD0_Time_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_DOD0_Time_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_DOD0_Time_Value.Location = New System.Drawing.Point(591, 666)
        Me.Bq27z561_DOD0_Time_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_DOD0_Time_Value.Name = "Bq27z561_DOD0_Time_Value"
        Me.Bq27z561_DOD0_Time_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_DOD0_Time_Value.TabIndex = 303
        Me.Bq27z561_DOD0_Time_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox239
        '
        Me.CheckBox239.AutoSize = True
        Me.CheckBox239.Location = New System.Drawing.Point(700, 89)
        Me.CheckBox239.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox239.Name = "CheckBox239"
    End Sub

End Class
