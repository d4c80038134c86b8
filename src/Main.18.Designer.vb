Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Me.Bq27z561_At_Rate_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_At_Rate_Value.Location = New System.Drawing.Point(175, 33)
        Me.Bq27z561_At_Rate_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_At_Rate_Value.Name = "Bq27z561_At_Rate_Value"
        Me.Bq27z561_At_Rate_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_At_Rate_Value.TabIndex = 17
        Me.Bq27z561_At_Rate_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_SOC_d_Set_Label1
        '
        Me.Bq27z561_SOC_d_Set_Label1.AutoSize = True
        Me.Bq27z561_SOC_d_Set_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_SOC_d_Set_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_SOC_d_Set_Label1.Location = New System.Drawing.Point(232, 639)
        Me.Bq27z561_SOC_d_Set_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_SOC_d_Set_Label1.Name = "Bq27z561_SOC_d_Set_Label1"
        Me.Bq27z561_SOC_d_Set_Label1.Size = New System.Drawing.Size(20, 17)
        Me.Bq27z561_SOC_d_Set_Label1.TabIndex = 214
        Me.Bq27z561_SOC_d_Set_Label1.Text = "%"
        '
        'CheckBox343
        '
        Me.CheckBox343.AutoSize = True
        Me.CheckBox343.Location = New System.Drawing.Point(745, 199)
        Me.CheckBox343.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox343.Name = "CheckBox343"
        Me.CheckBox343.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox343.TabIndex = 134
        Me.CheckBox343.UseVisualStyleBackColor = True
        '
        'Bq27z561_Cell1Gr_Value
        '
        Me.Bq27z561_Cell1Gr_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Cell1Gr_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1Gr_Value.Location = New System.Drawing.Point(591, 528)
        Me.Bq27z561_Cell1Gr_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1Gr_Value.Name = "Bq27z561_Cell1Gr_Value"
        Me.Bq27z561_Cell1Gr_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Cell1Gr_Value.TabIndex = 278
        Me.Bq27z561_Cell1Gr_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_At_Rate_Label
        '
        Me.Bq27z561_At_Rate_Label.AutoSize = True
        Me.Bq27z561_At_Rate_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_At_Rate_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_At_Rate_Label.Location = New System.Drawing.Point(5, 33)
        Me.Bq27z561_At_Rate_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_At_Rate_Label.Name = "Bq27z561_At_Rate_Label"
        Me.Bq27z561_At_Rate_Label.Size = New System.Drawing.Size(55, 17)
        Me.Bq27z561_At_Rate_Label.TabIndex = 16
        Me.Bq27z561_At_Rate_Label.Text = "At Rate"
        '
        'CheckBox323
        '
        Me.CheckBox323.AutoSize = True
        Me.CheckBox323.Location = New System.Drawing.Point(329, 639)
        Me.CheckBox323.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox323.Name = "CheckBox323"
        Me.CheckBox323.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox323.TabIndex = 215
        Me.CheckBox323.UseVisualStyleBackColor = True
        '
        'CheckBox244
        '
        Me.CheckBox244.AutoSize = True
        Me.CheckBox244.Location = New System.Drawing.Point(700, 226)
        Me.CheckBox244.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox244.Name = "CheckBox244"
        Me.CheckBox244.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox244.TabIndex = 135
        Me.CheckBox244.UseVisualStyleBackColor = True
        '
        'Bq27z561_Cell1Gr_Label
        '
        Me.Bq27z561_Cell1Gr_Label.AutoSize = True
        Me.Bq27z561_Cell1Gr_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1Gr_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1Gr_Label.Location = New System.Drawing.Point(421, 528)
        Me.Bq27z561_Cell1Gr_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1Gr_Label.Name = "Bq27z561_Cell1Gr_Label"
        Me.Bq27z561_Cell1Gr_Label.Size = New System.Drawing.Size(74, 17)
        Me.Bq27z561_Cell1Gr_Label.TabIndex = 277
        Me.Bq27z561_Cell1Gr_Label.Text = "Cell 1 Grid"
        '
        'CheckBox201
        '
        Me.CheckBox201.AutoSize = True
        Me.CheckBox201.Location = New System.Drawing.Point(284, 33)
        Me.CheckBox201.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox201.Name = "CheckBox201"
        Me.CheckBox201.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox201.TabIndex = 15
        Me.CheckBox201.UseVisualStyleBackColor = True
        '
        'CheckBox224
        '
        Me.CheckBox224.AutoSize = True
        Me.CheckBox224.Location = New System.Drawing.Point(284, 666)
        Me.CheckBox224.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox224.Name = "CheckBox224"
        Me.CheckBox224.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox224.TabIndex = 216
        Me.CheckBox224.UseVisualStyleBackColor = True
        '
        'Bq27z561_True_RQ_Label
        '
        Me.Bq27z561_True_RQ_Label.AutoSize = True
        Me.Bq27z561_True_RQ_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_True_RQ_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_True_RQ_Label.Location = New System.Drawing.Point(421, 226)
        Me.Bq27z561_True_RQ_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_True_RQ_Label.Name = "Bq27z561_True_RQ_Label"
        Me.Bq27z561_True_RQ_Label.Size = New System.Drawing.Size(86, 17)
        Me.Bq27z561_True_RQ_Label.TabIndex = 136
        Me.Bq27z561_True_RQ_Label.Text = "True Rem Q"
        '
        'CheckBox255
        '
        Me.CheckBox255.AutoSize = True
        Me.CheckBox255.Location = New System.Drawing.Point(700, 528)
        Me.CheckBox255.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox255.Name = "CheckBox255"
        Me.CheckBox255.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox255.TabIndex = 276
        Me.CheckBox255.UseVisualStyleBackColor = True
        '
        'CheckBox300
        '
        Me.CheckBox300.AutoSize = True
        Me.CheckBox300.Location = New System.Drawing.Point(329, 6)
        Me.CheckBox300.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox300.Name = "CheckBox300"
        Me.CheckBox300.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox300.TabIndex = 14
        Me.CheckBox300.UseVisualStyleBackColor = True
        '
        'Bq27z561_BTP_Dsg_Set_Label
        '
        Me.Bq27z561_BTP_Dsg_Set_Label.AutoSize = True
        Me.Bq27z561_BTP_Dsg_Set_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_BTP_Dsg_Set_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_BTP_Dsg_Set_Label.Location = New System.Drawing.Point(5, 666)
        Me.Bq27z561_BTP_Dsg_Set_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_BTP_Dsg_Set_Label.Name = "Bq27z561_BTP_Dsg_Set_Label"
        Me.Bq27z561_BTP_Dsg_Set_Label.Size = New System.Drawing.Size(89, 17)
        Me.Bq27z561_BTP_Dsg_Set_Label.TabIndex = 217
        Me.Bq27z561_BTP_Dsg_Set_Label.Text = "BTP Dsg Set"
        '
        'Bq27z561_True_RQ_Value
        '
        Me.Bq27z561_True_RQ_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_True_RQ_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_True_RQ_Value.Location = New System.Drawing.Point(591, 226)
        Me.Bq27z561_True_RQ_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_True_RQ_Value.Name = "Bq27z561_True_RQ_Value"
        Me.Bq27z561_True_RQ_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_True_RQ_Value.TabIndex = 137
        Me.Bq27z561_True_RQ_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox354
        '
        Me.CheckBox354.AutoSize = True
        Me.CheckBox354.Location = New System.Drawing.Point(745, 500)
        Me.CheckBox354.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox354.Name = "CheckBox354"
        Me.CheckBox354.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox354.TabIndex = 275
        Me.CheckBox354.UseVisualStyleBackColor = True
        '
        'Bq27z561_Man_Acc_Label1
        '
        Me.Bq27z561_Man_Acc_Label1.AutoSize = True
        Me.Bq27z561_Man_Acc_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Man_Acc_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Man_Acc_Label1.Location = New System.Drawing.Point(232, 6)
        Me.Bq27z561_Man_Acc_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Man_Acc_Label1.Name = "Bq27z561_Man_Acc_Label1"
        Me.Bq27z561_Man_Acc_Label1.Size = New System.Drawing.Size(32, 17)
        Me.Bq27z561_Man_Acc_Label1.TabIndex = 13
        Me.Bq27z561_Man_Acc_Label1.Text = "Hex"
        '
        'Bq27z561_BTP_Dsg_Set_Value
        '
        Me.Bq27z561_BTP_Dsg_Set_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_BTP_Dsg_Set_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_BTP_Dsg_Set_Value.Location = New System.Drawing.Point(175, 666)
        Me.Bq27z561_BTP_Dsg_Set_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_BTP_Dsg_Set_Value.Name = "Bq27z561_BTP_Dsg_Set_Value"
        Me.Bq27z561_BTP_Dsg_Set_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_BTP_Dsg_Set_Value.TabIndex = 218
        Me.Bq27z561_BTP_Dsg_Set_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_True_RQ_Label1
        '
        Me.Bq27z561_True_RQ_Label1.AutoSize = True
        Me.Bq27z561_True_RQ_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_True_RQ_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_True_RQ_Label1.Location = New System.Drawing.Point(648, 226)
        Me.Bq27z561_True_RQ_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_True_RQ_Label1.Name = "Bq27z561_True_RQ_Label1"
        Me.Bq27z561_True_RQ_Label1.Size = New System.Drawing.Size(36, 17)
        Me.Bq27z561_True_RQ_Label1.TabIndex = 138
        Me.Bq27z561_True_RQ_Label1.Text = "mAh"
        '
        'Bq27z561_PackGr_Label1
        '
        Me.Bq27z561_PackGr_Label1.AutoSize = True
        Me.Bq27z561_PackGr_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_PackGr_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_PackGr_Label1.Location = New System.Drawing.Point(648, 500)
        Me.Bq27z561_PackGr_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_PackGr_Label1.Name = "Bq27z561_PackGr_Label1"
        Me.Bq27z561_PackGr_Label1.Size = New System.Drawing.Size(13, 17)
        Me.Bq27z561_PackGr_Label1.TabIndex = 274
        Me.Bq27z561_PackGr_Label1.Text = "-"
        '
        'Bq27z561_Man_Acc_Value
        '
        Me.Bq27z561_Man_Acc_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Man_Acc_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Man_Acc_Value.Location = New System.Drawing.Point(175, 6)
        Me.Bq27z561_Man_Acc_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Man_Acc_Value.Name = "Bq27z561_Man_Acc_Value"
        Me.Bq27z561_Man_Acc_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Man_Acc_Value.TabIndex = 12
        Me.Bq27z561_Man_Acc_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.Bq27z561_Man_Acc_Value, " ")
        '
        'Bq27z561_BTP_Dsg_Set_Label1
        '
        Me.Bq27z561_BTP_Dsg_Set_Label1.AutoSize = True
        Me.Bq27z561_BTP_Dsg_Set_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_BTP_Dsg_Set_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_BTP_Dsg_Set_Label1.Location = New System.Drawing.Point(232, 666)
        Me.Bq27z561_BTP_Dsg_Set_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_BTP_Dsg_Set_Label1.Name = "Bq27z561_BTP_Dsg_Set_Label1"
        Me.Bq27z561_BTP_Dsg_Set_Label1.Size = New System.Drawing.Size(52, 17)
        Me.Bq27z561_BTP_Dsg_Set_Label1.TabIndex = 219
        Me.Bq27z561_BTP_Dsg_Set_Label1.Text = "mAh/%"
        '
        'CheckBox344
        '
        Me.CheckBox344.AutoSize = True
        Me.CheckBox344.Location = New System.Drawing.Point(745, 226)
        Me.CheckBox344.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox344.Name = "CheckBox344"
        Me.CheckBox344.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox344.TabIndex = 139
        Me.CheckBox344.UseVisualStyleBackColor = True
        '
        'Bq27z561_PackGr_Value
        '
        Me.Bq27z561_PackGr_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_PackGr_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_PackGr_Value.Location = New System.Drawing.Point(591, 500)
        Me.Bq27z561_PackGr_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_PackGr_Value.Name = "Bq27z561_PackGr_Value"
        Me.Bq27z561_PackGr_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_PackGr_Value.TabIndex = 273
        Me.Bq27z561_PackGr_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox200
        '
        Me.CheckBox200.AutoSize = True
        Me.CheckBox200.Location = New System.Drawing.Point(284, 6)
        Me.CheckBox200.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox200.Name = "CheckBox200"
        Me.CheckBox200.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox200.TabIndex = 0
        Me.CheckBox200.UseVisualStyleBackColor = True
        '
        'CheckBox324
        '
        Me.CheckBox324.AutoSize = True
        Me.CheckBox324.Location = New System.Drawing.Point(329, 666)
        Me.CheckBox324.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox324.Name = "CheckBox324"
        Me.CheckBox324.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox324.TabIndex = 220
        Me.CheckBox324.UseVisualStyleBackColor = True
        '
        'CheckBox245
        '
        Me.CheckBox245.AutoSize = True
        Me.CheckBox245.Location = New System.Drawing.Point(700, 254)
        Me.CheckBox245.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox245.Name = "CheckBox245"
        Me.CheckBox245.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox245.TabIndex = 140
        Me.CheckBox245.UseVisualStyleBackColor = True
        '
        'Bq27z561_PackGr_Label
        '
        Me.Bq27z561_PackGr_Label.AutoSize = True
        Me.Bq27z561_PackGr_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_PackGr_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_PackGr_Label.Location = New System.Drawing.Point(421, 500)
        Me.Bq27z561_PackGr_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_PackGr_Label.Name = "Bq27z561_PackGr_Label"
        Me.Bq27z561_PackGr_Label.Size = New System.Drawing.Size(66, 17)
        Me.Bq27z561_PackGr_Label.TabIndex = 272
        Me.Bq27z561_PackGr_Label.Text = "PackGrid"
        '
        'Bq27z561_True_RE_Label
        '
        Me.Bq27z561_True_RE_Label.AutoSize = True
        Me.Bq27z561_True_RE_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_True_RE_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_True_RE_Label.Location = New System.Drawing.Point(421, 254)
        Me.Bq27z561_True_RE_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_True_RE_Label.Name = "Bq27z561_True_RE_Label"
        Me.Bq27z561_True_RE_Label.Size = New System.Drawing.Size(84, 17)
        Me.Bq27z561_True_RE_Label.TabIndex = 141
        Me.Bq27z561_True_RE_Label.Text = "True Rem E"
        '
        'CheckBox225
        '
        Me.CheckBox225.AutoSize = True
        Me.CheckBox225.Location = New System.Drawing.Point(284, 693)
        Me.CheckBox225.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox225.Name = "CheckBox225"
        Me.CheckBox225.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox225.TabIndex = 221
        Me.CheckBox225.UseVisualStyleBackColor = True
        '
        'Bq27z561_True_RE_Value
        '
        Me.Bq27z561_True_RE_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_True_RE_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_True_RE_Value.Location = New System.Drawing.Point(591, 254)
        Me.Bq27z561_True_RE_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_True_RE_Value.Name = "Bq27z561_True_RE_Value"
        Me.Bq27z561_True_RE_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_True_RE_Value.TabIndex = 142
        Me.Bq27z561_True_RE_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox254
        '
        Me.CheckBox254.AutoSize = True
        Me.CheckBox254.Location = New System.Drawing.Point(700, 500)
        Me.CheckBox254.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox254.Name = "CheckBox254"
        Me.CheckBox254.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox254.TabIndex = 271
        Me.CheckBox254.UseVisualStyleBackColor = True
        '
        'Bq27z561_True_RE_Label1
        '
        Me.Bq27z561_True_RE_Label1.AutoSize = True
        Me.Bq27z561_True_RE_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_True_RE_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_True_RE_Label1.Location = New System.Drawing.Point(648, 254)
        Me.Bq27z561_True_RE_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_True_RE_Label1.Name = "Bq27z561_True_RE_Label1"
        Me.Bq27z561_True_RE_Label1.Size = New System.Drawing.Size(36, 17)
        Me.Bq27z561_True_RE_Label1.TabIndex = 143
        Me.Bq27z561_True_RE_Label1.Text = "cWh"
        '
        'Bq27z561_BTP_Chg_Set_Label
        '
        Me.Bq27z561_BTP_Chg_Set_Label.AutoSize = True
        Me.Bq27z561_BTP_Chg_Set_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_BTP_Chg_Set_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_BTP_Chg_Set_Label.Location = New System.Drawing.Point(5, 693)
        Me.Bq27z561_BTP_Chg_Set_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_BTP_Chg_Set_Label.Name = "Bq27z561_BTP_Chg_Set_Label"
        Me.Bq27z561_BTP_Chg_Set_Label.Size = New System.Drawing.Size(89, 17)
        Me.Bq27z561_BTP_Chg_Set_Label.TabIndex = 222
        Me.Bq27z561_BTP_Chg_Set_Label.Text = "BTP Chg Set"
        '
        'CheckBox345
        '
        Me.CheckBox345.AutoSize = True
        Me.CheckBox345.Location = New System.Drawing.Point(745, 254)
        Me.CheckBox345.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox345.Name = "CheckBox345"
        Me.CheckBox345.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox345.TabIndex = 144
        Me.CheckBox345.UseVisualStyleBackColor = True
        '
        'CheckBox353
        '
        Me.CheckBox353.AutoSize = True
        Me.CheckBox353.Location = New System.Drawing.Point(745, 473)
        Me.CheckBox353.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox353.Name = "CheckBox353"
        Me.CheckBox353.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox353.TabIndex = 270
        Me.CheckBox353.UseVisualStyleBackColor = True
        '
        'CheckBox246
        '
        Me.CheckBox246.AutoSize = True
        Me.CheckBox246.Location = New System.Drawing.Point(700, 283)
        Me.CheckBox246.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox246.Name = "CheckBox246"
        Me.CheckBox246.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox246.TabIndex = 145
        Me.CheckBox246.UseVisualStyleBackColor = True
        '
        'Bq27z561_BTP_Chg_Set_Value
        '
        Me.Bq27z561_BTP_Chg_Set_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_BTP_Chg_Set_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_BTP_Chg_Set_Value.Location = New System.Drawing.Point(175, 693)
        Me.Bq27z561_BTP_Chg_Set_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_BTP_Chg_Set_Value.Name = "Bq27z561_BTP_Chg_Set_Value"
        Me.Bq27z561_BTP_Chg_Set_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_BTP_Chg_Set_Value.TabIndex = 223
        Me.Bq27z561_BTP_Chg_Set_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_InitQ_Label
        '
        Me.Bq27z561_InitQ_Label.AutoSize = True
        Me.Bq27z561_InitQ_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_InitQ_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_InitQ_Label.Location = New System.Drawing.Point(421, 283)
        Me.Bq27z561_InitQ_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_InitQ_Label.Name = "Bq27z561_InitQ_Label"
        Me.Bq27z561_InitQ_Label.Size = New System.Drawing.Size(55, 17)
        Me.Bq27z561_InitQ_Label.TabIndex = 146
        Me.Bq27z561_InitQ_Label.Text = "Initial Q"
        '
        'Bq27z561_Cell1_CompRes_Label1
        '
        Me.Bq27z561_Cell1_CompRes_Label1.AutoSize = True
        Me.Bq27z561_Cell1_CompRes_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_CompRes_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_CompRes_Label1.Location = New System.Drawing.Point(648, 473)
        Me.Bq27z561_Cell1_CompRes_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_CompRes_Label1.Name = "Bq27z561_Cell1_CompRes_Label1"
        Me.Bq27z561_Cell1_CompRes_Label1.Size = New System.Drawing.Size(49, 17)
        Me.Bq27z561_Cell1_CompRes_Label1.TabIndex = 269
        Me.Bq27z561_Cell1_CompRes_Label1.Text = "mOhm"
        '
        'Bq27z561_InitQ_Value
        '
        Me.Bq27z561_InitQ_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_InitQ_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_InitQ_Value.Location = New System.Drawing.Point(591, 283)
        Me.Bq27z561_InitQ_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_InitQ_Value.Name = "Bq27z561_InitQ_Value"
        Me.Bq27z561_InitQ_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_InitQ_Value.TabIndex = 147
        Me.Bq27z561_InitQ_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_BTP_Chg_Set_Label1
        '
        Me.Bq27z561_BTP_Chg_Set_Label1.AutoSize = True
        Me.Bq27z561_BTP_Chg_Set_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_BTP_Chg_Set_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_BTP_Chg_Set_Label1.Location = New System.Drawing.Point(232, 693)
        Me.Bq27z561_BTP_Chg_Set_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_BTP_Chg_Set_Label1.Name = "Bq27z561_BTP_Chg_Set_Label1"
        Me.Bq27z561_BTP_Chg_Set_Label1.Size = New System.Drawing.Size(52, 17)
        Me.Bq27z561_BTP_Chg_Set_Label1.TabIndex = 224
        Me.Bq27z561_BTP_Chg_Set_Label1.Text = "mAh/%"
        '
        'Bq27z561_InitQ_Label1
        '
        Me.Bq27z561_InitQ_Label1.AutoSize = True
        Me.Bq27z561_InitQ_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_InitQ_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_InitQ_Label1.Location = New System.Drawing.Point(648, 283)
        Me.Bq27z561_InitQ_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_InitQ_Label1.Name = "Bq27z561_InitQ_Label1"
        Me.Bq27z561_InitQ_Label1.Size = New System.Drawing.Size(36, 17)
        Me.Bq27z561_InitQ_Label1.TabIndex = 148
        Me.Bq27z561_InitQ_Label1.Text = "mAh"
        '
        'Bq27z561_Cell1_CompRes_Value
        '
        Me.Bq27z561_Cell1_CompRes_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Cell1_CompRes_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_CompRes_Value.Location = New System.Drawing.Point(591, 473)
        Me.Bq27z561_Cell1_CompRes_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_CompRes_Value.Name = "Bq27z561_Cell1_CompRes_Value"
        Me.Bq27z561_Cell1_CompRes_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Cell1_CompRes_Value.TabIndex = 268
        Me.Bq27z561_Cell1_CompRes_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox346
        '
        Me.CheckBox346.AutoSize = True
        Me.CheckBox346.Location = New System.Drawing.Point(745, 283)
        Me.CheckBox346.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox346.Name = "CheckBox346"
        Me.CheckBox346.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox346.TabIndex = 149
        Me.CheckBox346.UseVisualStyleBackColor = True
        '
        'CheckBox325
        '
        Me.CheckBox325.AutoSize = True
        Me.CheckBox325.Location = New System.Drawing.Point(329, 693)
        Me.CheckBox325.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox325.Name = "CheckBox325"
        Me.CheckBox325.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox325.TabIndex = 225
        Me.CheckBox325.UseVisualStyleBackColor = True
        '
        'CheckBox247
        '
        Me.CheckBox247.AutoSize = True
        Me.CheckBox247.Location = New System.Drawing.Point(700, 310)
        Me.CheckBox247.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox247.Name = "CheckBox247"
        Me.CheckBox247.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox247.TabIndex = 150
        Me.CheckBox247.UseVisualStyleBackColor = True
        '
        'Bq27z561_Cell1_CompRes_Label
        '
        Me.Bq27z561_Cell1_CompRes_Label.AutoSize = True
        Me.Bq27z561_Cell1_CompRes_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_CompRes_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_CompRes_Label.Location = New System.Drawing.Point(421, 473)
        Me.Bq27z561_Cell1_CompRes_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_CompRes_Label.Name = "Bq27z561_Cell1_CompRes_Label"
        Me.Bq27z561_Cell1_CompRes_Label.Size = New System.Drawing.Size(108, 17)
        Me.Bq27z561_Cell1_CompRes_Label.TabIndex = 267
        Me.Bq27z561_Cell1_CompRes_Label.Text = "Cell 1 CompRes"
        '
        'Bq27z561_InitE_Label
        '
        Me.Bq27z561_InitE_Label.AutoSize = True
        Me.Bq27z561_InitE_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_InitE_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_InitE_Label.Location = New System.Drawing.Point(421, 310)
        Me.Bq27z561_InitE_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_InitE_Label.Name = "Bq27z561_InitE_Label"
        Me.Bq27z561_InitE_Label.Size = New System.Drawing.Size(53, 17)
        Me.Bq27z561_InitE_Label.TabIndex = 151
        Me.Bq27z561_InitE_Label.Text = "Initial E"
        '
        'CheckBox226
        '
        Me.CheckBox226.AutoSize = True
        Me.CheckBox226.Location = New System.Drawing.Point(284, 720)
        Me.CheckBox226.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox226.Name = "CheckBox226"
        Me.CheckBox226.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox226.TabIndex = 226
        Me.CheckBox226.UseVisualStyleBackColor = True
        '
        'Bq27z561_InitE_Value
        '
        Me.Bq27z561_InitE_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_InitE_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_InitE_Value.Location = New System.Drawing.Point(591, 310)
        Me.Bq27z561_InitE_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_InitE_Value.Name = "Bq27z561_InitE_Value"
        Me.Bq27z561_InitE_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_InitE_Value.TabIndex = 152
        Me.Bq27z561_InitE_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox253
        '
        Me.CheckBox253.AutoSize = True
        Me.CheckBox253.Location = New System.Drawing.Point(700, 473)
        Me.CheckBox253.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox253.Name = "CheckBox253"
        Me.CheckBox253.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox253.TabIndex = 266
        Me.CheckBox253.UseVisualStyleBackColor = True
        '
        'Bq27z561_InitE_Label1
        '
        Me.Bq27z561_InitE_Label1.AutoSize = True
        Me.Bq27z561_InitE_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_InitE_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_InitE_Label1.Location = New System.Drawing.Point(648, 310)
        Me.Bq27z561_InitE_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_InitE_Label1.Name = "Bq27z561_InitE_Label1"
        Me.Bq27z561_InitE_Label1.Size = New System.Drawing.Size(36, 17)
        Me.Bq27z561_InitE_Label1.TabIndex = 153
        Me.Bq27z561_InitE_Label1.Text = "cWh"
        '
        'Bq27z561_Chg_Cur_Label
        '
        Me.Bq27z561_Chg_Cur_Label.AutoSize = True
        Me.Bq27z561_Chg_Cur_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Chg_Cur_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Chg_Cur_Label.Location = New System.Drawing.Point(5, 720)
        Me.Bq27z561_Chg_Cur_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Chg_Cur_Label.Name = "Bq27z561_Chg_Cur_Label"
        Me.Bq27z561_Chg_Cur_Label.Size = New System.Drawing.Size(116, 17)
        Me.Bq27z561_Chg_Cur_Label.TabIndex = 227
        Me.Bq27z561_Chg_Cur_Label.Text = "Charging Current"
        '
        'CheckBox347
        '
        Me.CheckBox347.AutoSize = True
        Me.CheckBox347.Location = New System.Drawing.Point(745, 310)
        Me.CheckBox347.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox347.Name = "CheckBox347"
        Me.CheckBox347.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox347.TabIndex = 154
        Me.CheckBox347.UseVisualStyleBackColor = True
        '
        'CheckBox333
        '
        Me.CheckBox333.AutoSize = True
        Me.CheckBox333.Location = New System.Drawing.Point(329, 913)
        Me.CheckBox333.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox333.Name = "CheckBox333"
        Me.CheckBox333.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox333.TabIndex = 265
        Me.CheckBox333.UseVisualStyleBackColor = True
        '
        'CheckBox248
        '
        Me.CheckBox248.AutoSize = True
        Me.CheckBox248.Location = New System.Drawing.Point(700, 338)
        Me.CheckBox248.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox248.Name = "CheckBox248"
        Me.CheckBox248.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox248.TabIndex = 155
        Me.CheckBox248.UseVisualStyleBackColor = True
        '
        'Bq27z561_Chg_Cur_Value
        '
        Me.Bq27z561_Chg_Cur_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Chg_Cur_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Chg_Cur_Value.Location = New System.Drawing.Point(175, 720)
        Me.Bq27z561_Chg_Cur_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Chg_Cur_Value.Name = "Bq27z561_Chg_Cur_Value"
        Me.Bq27z561_Chg_Cur_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Chg_Cur_Value.TabIndex = 228
        Me.Bq27z561_Chg_Cur_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_True_FCQ_Label
        '
        Me.Bq27z561_True_FCQ_Label.AutoSize = True
        Me.Bq27z561_True_FCQ_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_True_FCQ_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_True_FCQ_Label.Location = New System.Drawing.Point(421, 338)
        Me.Bq27z561_True_FCQ_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_True_FCQ_Label.Name = "Bq27z561_True_FCQ_Label"
        Me.Bq27z561_True_FCQ_Label.Size = New System.Drawing.Size(108, 17)
        Me.Bq27z561_True_FCQ_Label.TabIndex = 156
        Me.Bq27z561_True_FCQ_Label.Text = "True Full Chg Q"
        '
        'Bq27z561_Cell1_Pow_Label1
        '
        Me.Bq27z561_Cell1_Pow_Label1.AutoSize = True
        Me.Bq27z561_Cell1_Pow_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_Pow_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_Pow_Label1.Location = New System.Drawing.Point(232, 913)
        Me.Bq27z561_Cell1_Pow_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_Pow_Label1.Name = "Bq27z561_Cell1_Pow_Label1"
        Me.Bq27z561_Cell1_Pow_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Cell1_Pow_Label1.TabIndex = 264
        Me.Bq27z561_Cell1_Pow_Label1.Text = "cW"
        '
        'Bq27z561_True_FCQ_Value
        '
        Me.Bq27z561_True_FCQ_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_True_FCQ_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_True_FCQ_Value.Location = New System.Drawing.Point(591, 338)
        Me.Bq27z561_True_FCQ_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_True_FCQ_Value.Name = "Bq27z561_True_FCQ_Value"
        Me.Bq27z561_True_FCQ_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_True_FCQ_Value.TabIndex = 157
        Me.Bq27z561_True_FCQ_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Chg_Cur_Label1
        '
        Me.Bq27z561_Chg_Cur_Label1.AutoSize = True
        Me.Bq27z561_Chg_Cur_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Chg_Cur_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Chg_Cur_Label1.Location = New System.Drawing.Point(232, 720)
        Me.Bq27z561_Chg_Cur_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Chg_Cur_Label1.Name = "Bq27z561_Chg_Cur_Label1"
        Me.Bq27z561_Chg_Cur_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Chg_Cur_Label1.TabIndex = 229
        Me.Bq27z561_Chg_Cur_Label1.Text = "mA"
        '
        'Bq27z561_True_FCQ_Label1
        '
        Me.Bq27z561_True_FCQ_Label1.AutoSize = True
        Me.Bq27z561_True_FCQ_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_True_FCQ_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_True_FCQ_Label1.Location = New System.Drawing.Point(648, 338)
        Me.Bq27z561_True_FCQ_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_True_FCQ_Label1.Name = "Bq27z561_True_FCQ_Label1"
        Me.Bq27z561_True_FCQ_Label1.Size = New System.Drawing.Size(36, 17)
        Me.Bq27z561_True_FCQ_Label1.TabIndex = 158
        Me.Bq27z561_True_FCQ_Label1.Text = "mAh"
        '
        'Bq27z561_Cell1_Pow_Value
        '
        Me.Bq27z561_Cell1_Pow_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Cell1_Pow_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_Pow_Value.Location = New System.Drawing.Point(175, 913)
        Me.Bq27z561_Cell1_Pow_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_Pow_Value.Name = "Bq27z561_Cell1_Pow_Value"
        Me.Bq27z561_Cell1_Pow_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Cell1_Pow_Value.TabIndex = 263
        Me.Bq27z561_Cell1_Pow_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox348
        '
        Me.CheckBox348.AutoSize = True
        Me.CheckBox348.Location = New System.Drawing.Point(745, 338)
        Me.CheckBox348.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox348.Name = "CheckBox348"
        Me.CheckBox348.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox348.TabIndex = 159
        Me.CheckBox348.UseVisualStyleBackColor = True
        '
        'CheckBox326
        '
        Me.CheckBox326.AutoSize = True
        Me.CheckBox326.Location = New System.Drawing.Point(329, 720)
        Me.CheckBox326.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox326.Name = "CheckBox326"
        Me.CheckBox326.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox326.TabIndex = 230
        Me.CheckBox326.UseVisualStyleBackColor = True
        '
        'CheckBox249
        '
        Me.CheckBox249.AutoSize = True
        Me.CheckBox249.Location = New System.Drawing.Point(700, 366)
        Me.CheckBox249.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox249.Name = "CheckBox249"
        Me.CheckBox249.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox249.TabIndex = 160
        Me.CheckBox249.UseVisualStyleBackColor = True
        '
        'Bq27z561_Cell1_Pow_Label
        '
        Me.Bq27z561_Cell1_Pow_Label.AutoSize = True
        Me.Bq27z561_Cell1_Pow_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_Pow_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_Pow_Label.Location = New System.Drawing.Point(5, 913)
        Me.Bq27z561_Cell1_Pow_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_Pow_Label.Name = "Bq27z561_Cell1_Pow_Label"
        Me.Bq27z561_Cell1_Pow_Label.Size = New System.Drawing.Size(86, 17)
        Me.Bq27z561_Cell1_Pow_Label.TabIndex = 262
        Me.Bq27z561_Cell1_Pow_Label.Text = "Cell 1 Power"
        '
        'Bq27z561_True_FCE_Label
        '
        Me.Bq27z561_True_FCE_Label.AutoSize = True
        Me.Bq27z561_True_FCE_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_True_FCE_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_True_FCE_Label.Location = New System.Drawing.Point(421, 366)
        Me.Bq27z561_True_FCE_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_True_FCE_Label.Name = "Bq27z561_True_FCE_Label"
        Me.Bq27z561_True_FCE_Label.Size = New System.Drawing.Size(106, 17)
        Me.Bq27z561_True_FCE_Label.TabIndex = 161
        Me.Bq27z561_True_FCE_Label.Text = "True Full Chg E"
        '
        'CheckBox227
        '
        Me.CheckBox227.AutoSize = True
        Me.CheckBox227.Location = New System.Drawing.Point(284, 748)
        Me.CheckBox227.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox227.Name = "CheckBox227"
        Me.CheckBox227.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox227.TabIndex = 231
        Me.CheckBox227.UseVisualStyleBackColor = True
        '
        'Bq27z561_True_FCE_Value
        '
        Me.Bq27z561_True_FCE_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_True_FCE_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_True_FCE_Value.Location = New System.Drawing.Point(591, 366)
        Me.Bq27z561_True_FCE_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_True_FCE_Value.Name = "Bq27z561_True_FCE_Value"
        Me.Bq27z561_True_FCE_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_True_FCE_Value.TabIndex = 162
        Me.Bq27z561_True_FCE_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox233
        '
        Me.CheckBox233.AutoSize = True
        Me.CheckBox233.Location = New System.Drawing.Point(284, 913)
        Me.CheckBox233.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox233.Name = "CheckBox233"
        Me.CheckBox233.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox233.TabIndex = 261
        Me.CheckBox233.UseVisualStyleBackColor = True
        '
        'Bq27z561_True_FCE_Label1
        '
        Me.Bq27z561_True_FCE_Label1.AutoSize = True
        Me.Bq27z561_True_FCE_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_True_FCE_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_True_FCE_Label1.Location = New System.Drawing.Point(648, 366)
        Me.Bq27z561_True_FCE_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_True_FCE_Label1.Name = "Bq27z561_True_FCE_Label1"
        Me.Bq27z561_True_FCE_Label1.Size = New System.Drawing.Size(36, 17)
        Me.Bq27z561_True_FCE_Label1.TabIndex = 163
        Me.Bq27z561_True_FCE_Label1.Text = "cWh"
        '
        'Bq27z561_Chg_Volt_Label
        '
        Me.Bq27z561_Chg_Volt_Label.AutoSize = True
        Me.Bq27z561_Chg_Volt_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Chg_Volt_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Chg_Volt_Label.Location = New System.Drawing.Point(5, 748)
        Me.Bq27z561_Chg_Volt_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Chg_Volt_Label.Name = "Bq27z561_Chg_Volt_Label"
        Me.Bq27z561_Chg_Volt_Label.Size = New System.Drawing.Size(117, 17)
        Me.Bq27z561_Chg_Volt_Label.TabIndex = 232
        Me.Bq27z561_Chg_Volt_Label.Text = "Charging Voltage"
        '
        'CheckBox349
        '
        Me.CheckBox349.AutoSize = True
        Me.CheckBox349.Location = New System.Drawing.Point(745, 366)
        Me.CheckBox349.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox349.Name = "CheckBox349"
        Me.CheckBox349.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox349.TabIndex = 164
        Me.CheckBox349.UseVisualStyleBackColor = True
        '
        'CheckBox332
        '
        Me.CheckBox332.AutoSize = True
        Me.CheckBox332.Location = New System.Drawing.Point(329, 886)
        Me.CheckBox332.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox332.Name = "CheckBox332"
        Me.CheckBox332.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox332.TabIndex = 260
        Me.CheckBox332.UseVisualStyleBackColor = True
        '
        'CheckBox250
        '
        Me.CheckBox250.AutoSize = True
        Me.CheckBox250.Location = New System.Drawing.Point(700, 391)
        Me.CheckBox250.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox250.Name = "CheckBox250"
        Me.CheckBox250.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox250.TabIndex = 165
        Me.CheckBox250.UseVisualStyleBackColor = True
        '
        'Bq27z561_Chg_Volt_Value
        '
        Me.Bq27z561_Chg_Volt_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Chg_Volt_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Chg_Volt_Value.Location = New System.Drawing.Point(175, 748)
        Me.Bq27z561_Chg_Volt_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Chg_Volt_Value.Name = "Bq27z561_Chg_Volt_Value"
        Me.Bq27z561_Chg_Volt_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Chg_Volt_Value.TabIndex = 233
        Me.Bq27z561_Chg_Volt_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_T_sim_Label
        '
        Me.Bq27z561_T_sim_Label.AutoSize = True
        Me.Bq27z561_T_sim_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_T_sim_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_T_sim_Label.Location = New System.Drawing.Point(421, 391)
        Me.Bq27z561_T_sim_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_T_sim_Label.Name = "Bq27z561_T_sim_Label"
        Me.Bq27z561_T_sim_Label.Size = New System.Drawing.Size(46, 17)
        Me.Bq27z561_T_sim_Label.TabIndex = 166
        Me.Bq27z561_T_sim_Label.Text = "T_sim"
        '
        'Bq27z561_Cell1_Cur_Label1
        '
        Me.Bq27z561_Cell1_Cur_Label1.AutoSize = True
        Me.Bq27z561_Cell1_Cur_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_Cur_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_Cur_Label1.Location = New System.Drawing.Point(232, 886)
        Me.Bq27z561_Cell1_Cur_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_Cur_Label1.Name = "Bq27z561_Cell1_Cur_Label1"
        Me.Bq27z561_Cell1_Cur_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Cell1_Cur_Label1.TabIndex = 259
        Me.Bq27z561_Cell1_Cur_Label1.Text = "mA"
        '
        'Bq27z561_T_sim_Value
        '
        Me.Bq27z561_T_sim_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_T_sim_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_T_sim_Value.Location = New System.Drawing.Point(591, 391)
        Me.Bq27z561_T_sim_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_T_sim_Value.Name = "Bq27z561_T_sim_Value"
        Me.Bq27z561_T_sim_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_T_sim_Value.TabIndex = 167
        Me.Bq27z561_T_sim_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Chg_Volt_Label1
        '
        Me.Bq27z561_Chg_Volt_Label1.AutoSize = True
        Me.Bq27z561_Chg_Volt_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Chg_Volt_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Chg_Volt_Label1.Location = New System.Drawing.Point(232, 748)
        Me.Bq27z561_Chg_Volt_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Chg_Volt_Label1.Name = "Bq27z561_Chg_Volt_Label1"
        Me.Bq27z561_Chg_Volt_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Chg_Volt_Label1.TabIndex = 234
        Me.Bq27z561_Chg_Volt_Label1.Text = "mV"
        '
        'Bq27z561_T_sim_Label1
        '
        Me.Bq27z561_T_sim_Label1.AutoSize = True
        Me.Bq27z561_T_sim_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_T_sim_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_T_sim_Label1.Location = New System.Drawing.Point(648, 391)
        Me.Bq27z561_T_sim_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_T_sim_Label1.Name = "Bq27z561_T_sim_Label1"
        Me.Bq27z561_T_sim_Label1.Size = New System.Drawing.Size(23, 17)
        Me.Bq27z561_T_sim_Label1.TabIndex = 168
        Me.Bq27z561_T_sim_Label1.Text = "°C"
        '
        'Bq27z561_Cell1_Cur_Value
        '
        Me.Bq27z561_Cell1_Cur_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Cell1_Cur_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_Cur_Value.Location = New System.Drawing.Point(175, 886)
        Me.Bq27z561_Cell1_Cur_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_Cur_Value.Name = "Bq27z561_Cell1_Cur_Value"
        Me.Bq27z561_Cell1_Cur_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Cell1_Cur_Value.TabIndex = 258
        Me.Bq27z561_Cell1_Cur_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox350
        '
        Me.CheckBox350.AutoSize = True
        Me.CheckBox350.Location = New System.Drawing.Point(745, 391)
        Me.CheckBox350.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox350.Name = "CheckBox350"
        Me.CheckBox350.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox350.TabIndex = 169
        Me.CheckBox350.UseVisualStyleBackColor = True
        '
        'CheckBox327
        '
        Me.CheckBox327.AutoSize = True
        Me.CheckBox327.Location = New System.Drawing.Point(329, 748)
        Me.CheckBox327.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox327.Name = "CheckBox327"
        Me.CheckBox327.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox327.TabIndex = 235
        Me.CheckBox327.UseVisualStyleBackColor = True
        '
        'CheckBox251
        '
        Me.CheckBox251.AutoSize = True
        Me.CheckBox251.Location = New System.Drawing.Point(700, 420)
        Me.CheckBox251.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox251.Name = "CheckBox251"
        Me.CheckBox251.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox251.TabIndex = 170
        Me.CheckBox251.UseVisualStyleBackColor = True
        '
        'Bq27z561_Cell1_Cur_Label
        '
        Me.Bq27z561_Cell1_Cur_Label.AutoSize = True
        Me.Bq27z561_Cell1_Cur_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_Cur_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_Cur_Label.Location = New System.Drawing.Point(5, 886)
        Me.Bq27z561_Cell1_Cur_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_Cur_Label.Name = "Bq27z561_Cell1_Cur_Label"
        Me.Bq27z561_Cell1_Cur_Label.Size = New System.Drawing.Size(94, 17)
        Me.Bq27z561_Cell1_Cur_Label.TabIndex = 257
        Me.Bq27z561_Cell1_Cur_Label.Text = "Cell 1 Current"
        '
        'Bq27z561_T_amb_Label
        '
        Me.Bq27z561_T_amb_Label.AutoSize = True
        Me.Bq27z561_T_amb_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_T_amb_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_T_amb_Label.Location = New System.Drawing.Point(421, 420)
        Me.Bq27z561_T_amb_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_T_amb_Label.Name = "Bq27z561_T_amb_Label"
        Me.Bq27z561_T_amb_Label.Size = New System.Drawing.Size(75, 17)
        Me.Bq27z561_T_amb_Label.TabIndex = 171
        Me.Bq27z561_T_amb_Label.Text = "T_ambient"
        '
        'CheckBox228
        '
        Me.CheckBox228.AutoSize = True
        Me.CheckBox228.Location = New System.Drawing.Point(284, 775)
        Me.CheckBox228.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox228.Name = "CheckBox228"
        Me.CheckBox228.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox228.TabIndex = 236
        Me.CheckBox228.UseVisualStyleBackColor = True
        '
        'Bq27z561_T_amb_Value
        '
        Me.Bq27z561_T_amb_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_T_amb_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_T_amb_Value.Location = New System.Drawing.Point(591, 420)
        Me.Bq27z561_T_amb_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_T_amb_Value.Name = "Bq27z561_T_amb_Value"
        Me.Bq27z561_T_amb_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_T_amb_Value.TabIndex = 172
        Me.Bq27z561_T_amb_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox232
        '
        Me.CheckBox232.AutoSize = True
        Me.CheckBox232.Location = New System.Drawing.Point(284, 886)
        Me.CheckBox232.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox232.Name = "CheckBox232"
        Me.CheckBox232.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox232.TabIndex = 256
        Me.CheckBox232.UseVisualStyleBackColor = True
        '
        'Bq27z561_T_amb_Label1
        '
        Me.Bq27z561_T_amb_Label1.AutoSize = True
        Me.Bq27z561_T_amb_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_T_amb_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_T_amb_Label1.Location = New System.Drawing.Point(648, 420)
        Me.Bq27z561_T_amb_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_T_amb_Label1.Name = "Bq27z561_T_amb_Label1"
        Me.Bq27z561_T_amb_Label1.Size = New System.Drawing.Size(23, 17)
        Me.Bq27z561_T_amb_Label1.TabIndex = 173
        Me.Bq27z561_T_amb_Label1.Text = "°C"
        '
        'Bq27z561_Max_Cur_Label
        '
        Me.Bq27z561_Max_Cur_Label.AutoSize = True
        Me.Bq27z561_Max_Cur_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Max_Cur_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Max_Cur_Label.Location = New System.Drawing.Point(5, 775)
        Me.Bq27z561_Max_Cur_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Max_Cur_Label.Name = "Bq27z561_Max_Cur_Label"
        Me.Bq27z561_Max_Cur_Label.Size = New System.Drawing.Size(84, 17)
        Me.Bq27z561_Max_Cur_Label.TabIndex = 237
        Me.Bq27z561_Max_Cur_Label.Text = "Max Current"
        '
        'CheckBox351
        '
        Me.CheckBox351.AutoSize = True
        Me.CheckBox351.Location = New System.Drawing.Point(745, 420)
        Me.CheckBox351.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox351.Name = "CheckBox351"
        Me.CheckBox351.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox351.TabIndex = 174
        Me.CheckBox351.UseVisualStyleBackColor = True
        '
        'CheckBox331
        '
        Me.CheckBox331.AutoSize = True
        Me.CheckBox331.Location = New System.Drawing.Point(329, 859)
        Me.CheckBox331.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox331.Name = "CheckBox331"
        Me.CheckBox331.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox331.TabIndex = 255
        Me.CheckBox331.UseVisualStyleBackColor = True
        '
        'CheckBox252
        '
        Me.CheckBox252.AutoSize = True
        Me.CheckBox252.Location = New System.Drawing.Point(700, 447)
        Me.CheckBox252.Margin = New System.Windows.Forms.Padding(4)
    End Sub
End Class
