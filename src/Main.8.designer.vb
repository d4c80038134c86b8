Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice sorgente.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.ProTabPage.Controls.Add(Me.SendSMBCommandGroupBox)
        Me.ProTabPage.Controls.Add(Me.PictureBoxPro)
        Me.ProTabPage.Location = New System.Drawing.Point(4, 25)
        Me.ProTabPage.Margin = New System.Windows.Forms.Padding(4)
        Me.ProTabPage.Name = "ProTabPage"
        Me.ProTabPage.Padding = New System.Windows.Forms.Padding(4)
        Me.ProTabPage.Size = New System.Drawing.Size(1003, 759)
        Me.ProTabPage.TabIndex = 3
        Me.ProTabPage.Text = "Pro"
        Me.ProTabPage.UseVisualStyleBackColor = True
        '
        'CustomLengthCheckBox
        '
        Me.CustomLengthCheckBox.AutoSize = True
        Me.CustomLengthCheckBox.Location = New System.Drawing.Point(276, 393)
        Me.CustomLengthCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CustomLengthCheckBox.Name = "CustomLengthCheckBox"
        Me.CustomLengthCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CustomLengthCheckBox.Size = New System.Drawing.Size(314, 20)
        Me.CustomLengthCheckBox.TabIndex = 19
        Me.CustomLengthCheckBox.Text = ":SMB block Read/Write custom length (256 max)"
        Me.CustomLengthCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CustomLengthCheckBox.UseVisualStyleBackColor = True
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Location = New System.Drawing.Point(707, 15)
        Me.Label144.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(220, 16)
        Me.Label144.TabIndex = 157
        Me.Label144.Text = "Target Address used with this page:"
        '
        'CustomLengthTextBox
        '
        Me.CustomLengthTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CustomLengthTextBox.Location = New System.Drawing.Point(645, 390)
        Me.CustomLengthTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CustomLengthTextBox.Name = "CustomLengthTextBox"
        Me.CustomLengthTextBox.Size = New System.Drawing.Size(32, 22)
        Me.CustomLengthTextBox.TabIndex = 16
        Me.ToolTip.SetToolTip(Me.CustomLengthTextBox, "Decimal value (0-256).")
        '
        'TargetAddressTextBox1
        '
        Me.TargetAddressTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TargetAddressTextBox1.Location = New System.Drawing.Point(945, 12)
        Me.TargetAddressTextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TargetAddressTextBox1.Name = "TargetAddressTextBox1"
        Me.TargetAddressTextBox1.Size = New System.Drawing.Size(32, 22)
        Me.TargetAddressTextBox1.TabIndex = 158
        '
        'CRCCalc
        '
        Me.CRCCalc.Controls.Add(Me.CRC_ComboBox)
        Me.CRCCalc.Controls.Add(Me.Calc_CRC_Button)
        Me.CRCCalc.Controls.Add(Me.CRCRichTextBox)
        Me.CRCCalc.Controls.Add(Me.LabelPro20)
        Me.CRCCalc.Controls.Add(Me.LabelPro21)
        Me.CRCCalc.Controls.Add(Me.CRC_LabelPro)
        Me.CRCCalc.Location = New System.Drawing.Point(700, 44)
        Me.CRCCalc.Margin = New System.Windows.Forms.Padding(4)
        Me.CRCCalc.Name = "CRCCalc"
        Me.CRCCalc.Padding = New System.Windows.Forms.Padding(4)
        Me.CRCCalc.Size = New System.Drawing.Size(279, 332)
        Me.CRCCalc.TabIndex = 156
        Me.CRCCalc.TabStop = False
        Me.CRCCalc.Text = "CRC Calculator"
        '
        'CRC_ComboBox
        '
        Me.CRC_ComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CRC_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CRC_ComboBox.FormattingEnabled = True
        Me.CRC_ComboBox.Items.AddRange(New Object() {"CRC-8 (ATM, HEC)", "SREC CRC", "SUM"})
        Me.CRC_ComboBox.Location = New System.Drawing.Point(93, 31)
        Me.CRC_ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CRC_ComboBox.Name = "CRC_ComboBox"
        Me.CRC_ComboBox.Size = New System.Drawing.Size(169, 25)
        Me.CRC_ComboBox.TabIndex = 252
        '
        'Calc_CRC_Button
        '
        Me.Calc_CRC_Button.Location = New System.Drawing.Point(13, 287)
        Me.Calc_CRC_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.Calc_CRC_Button.Name = "Calc_CRC_Button"
        Me.Calc_CRC_Button.Size = New System.Drawing.Size(83, 28)
        Me.Calc_CRC_Button.TabIndex = 251
        Me.Calc_CRC_Button.Text = "Calc"
        Me.Calc_CRC_Button.UseVisualStyleBackColor = True
        '
        'CRCRichTextBox
        '
        Me.CRCRichTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CRCRichTextBox.Location = New System.Drawing.Point(13, 126)
        Me.CRCRichTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CRCRichTextBox.Name = "CRCRichTextBox"
        Me.CRCRichTextBox.Size = New System.Drawing.Size(249, 141)
        Me.CRCRichTextBox.TabIndex = 1
        Me.CRCRichTextBox.Text = ""
        '
        'LabelPro20
        '
        Me.LabelPro20.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro20.ForeColor = System.Drawing.Color.Blue
        Me.LabelPro20.Location = New System.Drawing.Point(13, 66)
        Me.LabelPro20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro20.Name = "LabelPro20"
        Me.LabelPro20.Size = New System.Drawing.Size(248, 50)
        Me.LabelPro20.TabIndex = 13
        Me.LabelPro20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPro21
        '
        Me.LabelPro21.AutoSize = True
        Me.LabelPro21.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPro21.Location = New System.Drawing.Point(140, 295)
        Me.LabelPro21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro21.Name = "LabelPro21"
        Me.LabelPro21.Size = New System.Drawing.Size(62, 17)
        Me.LabelPro21.TabIndex = 249
        Me.LabelPro21.Text = " CRC is: "
        '
        'CRC_LabelPro
        '
        Me.CRC_LabelPro.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CRC_LabelPro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CRC_LabelPro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CRC_LabelPro.Location = New System.Drawing.Point(211, 293)
        Me.CRC_LabelPro.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CRC_LabelPro.Name = "CRC_LabelPro"
        Me.CRC_LabelPro.Size = New System.Drawing.Size(52, 22)
        Me.CRC_LabelPro.TabIndex = 250
        Me.CRC_LabelPro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.CRC_LabelPro, "CRC in Hex")
        '
        'ProCalcGroupBox
        '
        Me.ProCalcGroupBox.Controls.Add(Me.CalcDecValue)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcHexValue)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcDecRadioButton)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcHexRadioButton)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelProCalc5)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcButtonF)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcButtonC)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelPro15)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcButtonE)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelPro16)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcButtonB)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelProCalc15)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcButtonClear)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcButton0)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelPro17)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcButtonD)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelPro19)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcButtonA)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelProCalc7)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcButton9)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelPro18)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcButton8)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelProCalc14)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcButton7)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelProCalc0)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcButton6)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelProCalc6)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcButton5)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelProCalc1)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcButton4)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelProCalc13)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcButton3)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelProCalc8)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcButton2)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelProCalc12)
        Me.ProCalcGroupBox.Controls.Add(Me.CalcButton1)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelProCalc2)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelProCalc9)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelProCalc11)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelProCalc3)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelProCalc4)
        Me.ProCalcGroupBox.Controls.Add(Me.LabelProCalc10)
        Me.ProCalcGroupBox.Location = New System.Drawing.Point(700, 418)
        Me.ProCalcGroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ProCalcGroupBox.Name = "ProCalcGroupBox"
        Me.ProCalcGroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.ProCalcGroupBox.Size = New System.Drawing.Size(279, 319)
        Me.ProCalcGroupBox.TabIndex = 155
        Me.ProCalcGroupBox.TabStop = False
        Me.ProCalcGroupBox.Text = "Hex/Dec/Bin Converter"
        '
        'CalcDecValue
        '
        Me.CalcDecValue.BackColor = System.Drawing.SystemColors.Control
        Me.CalcDecValue.Enabled = False
        Me.CalcDecValue.Location = New System.Drawing.Point(97, 190)
        Me.CalcDecValue.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcDecValue.Name = "CalcDecValue"
        Me.CalcDecValue.Size = New System.Drawing.Size(68, 22)
        Me.CalcDecValue.TabIndex = 155
        Me.ToolTip.SetToolTip(Me.CalcDecValue, "Decimal value")
        '
        'CalcHexValue
        '
        Me.CalcHexValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CalcHexValue.Location = New System.Drawing.Point(97, 148)
        Me.CalcHexValue.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcHexValue.Name = "CalcHexValue"
        Me.CalcHexValue.Size = New System.Drawing.Size(68, 22)
        Me.CalcHexValue.TabIndex = 17
        Me.ToolTip.SetToolTip(Me.CalcHexValue, "Heximal value")
        '
        'CalcDecRadioButton
        '
        Me.CalcDecRadioButton.AutoSize = True
        Me.CalcDecRadioButton.BackColor = System.Drawing.Color.Transparent
        Me.CalcDecRadioButton.Location = New System.Drawing.Point(183, 192)
        Me.CalcDecRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcDecRadioButton.Name = "CalcDecRadioButton"
        Me.CalcDecRadioButton.Size = New System.Drawing.Size(53, 20)
        Me.CalcDecRadioButton.TabIndex = 17
        Me.CalcDecRadioButton.Text = "Dec"
        Me.CalcDecRadioButton.UseVisualStyleBackColor = False
        '
        'CalcHexRadioButton
        '
        Me.CalcHexRadioButton.AutoSize = True
        Me.CalcHexRadioButton.BackColor = System.Drawing.Color.Transparent
        Me.CalcHexRadioButton.Checked = True
        Me.CalcHexRadioButton.Location = New System.Drawing.Point(183, 150)
        Me.CalcHexRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcHexRadioButton.Name = "CalcHexRadioButton"
        Me.CalcHexRadioButton.Size = New System.Drawing.Size(52, 20)
        Me.CalcHexRadioButton.TabIndex = 17
        Me.CalcHexRadioButton.TabStop = True
        Me.CalcHexRadioButton.Text = "Hex"
        Me.CalcHexRadioButton.UseVisualStyleBackColor = False
        '
        'LabelProCalc5
        '
        Me.LabelProCalc5.BackColor = System.Drawing.Color.Transparent
        Me.LabelProCalc5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProCalc5.Location = New System.Drawing.Point(132, 284)
        Me.LabelProCalc5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelProCalc5.Name = "LabelProCalc5"
        Me.LabelProCalc5.Size = New System.Drawing.Size(13, 16)
        Me.LabelProCalc5.TabIndex = 16
        Me.LabelProCalc5.Text = "0"
        Me.LabelProCalc5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.LabelProCalc5, "Click to change")
        '
        'CalcButtonF
        '
        Me.CalcButtonF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButtonF.Location = New System.Drawing.Point(227, 59)
        Me.CalcButtonF.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcButtonF.Name = "CalcButtonF"
        Me.CalcButtonF.Size = New System.Drawing.Size(31, 28)
        Me.CalcButtonF.TabIndex = 16
        Me.CalcButtonF.Text = "F"
        Me.CalcButtonF.UseVisualStyleBackColor = True
        '
        'CalcButtonC
        '
        Me.CalcButtonC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButtonC.Location = New System.Drawing.Point(227, 23)
        Me.CalcButtonC.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcButtonC.Name = "CalcButtonC"
        Me.CalcButtonC.Size = New System.Drawing.Size(31, 28)
        Me.CalcButtonC.TabIndex = 16
        Me.CalcButtonC.Text = "C"
        Me.CalcButtonC.UseVisualStyleBackColor = True
        '
        'LabelPro15
        '
        Me.LabelPro15.AutoSize = True
        Me.LabelPro15.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro15.Location = New System.Drawing.Point(12, 153)
        Me.LabelPro15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro15.Name = "LabelPro15"
        Me.LabelPro15.Size = New System.Drawing.Size(59, 16)
        Me.LabelPro15.TabIndex = 13
        Me.LabelPro15.Text = "Heximal:"
        '
        'CalcButtonE
        '
        Me.CalcButtonE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButtonE.Location = New System.Drawing.Point(188, 59)
        Me.CalcButtonE.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcButtonE.Name = "CalcButtonE"
        Me.CalcButtonE.Size = New System.Drawing.Size(31, 28)
        Me.CalcButtonE.TabIndex = 16
        Me.CalcButtonE.Text = "E"
        Me.CalcButtonE.UseVisualStyleBackColor = True
        '
        'LabelPro16
        '
        Me.LabelPro16.AutoSize = True
        Me.LabelPro16.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro16.Location = New System.Drawing.Point(12, 194)
        Me.LabelPro16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro16.Name = "LabelPro16"
        Me.LabelPro16.Size = New System.Drawing.Size(60, 16)
        Me.LabelPro16.TabIndex = 13
        Me.LabelPro16.Text = "Decimal:"
        '
        'CalcButtonB
        '
        Me.CalcButtonB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButtonB.Location = New System.Drawing.Point(188, 23)
        Me.CalcButtonB.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcButtonB.Name = "CalcButtonB"
        Me.CalcButtonB.Size = New System.Drawing.Size(31, 28)
        Me.CalcButtonB.TabIndex = 16
        Me.CalcButtonB.Text = "B"
        Me.CalcButtonB.UseVisualStyleBackColor = True
        '
        'LabelProCalc15
        '
        Me.LabelProCalc15.BackColor = System.Drawing.Color.Transparent
        Me.LabelProCalc15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProCalc15.Location = New System.Drawing.Point(93, 265)
        Me.LabelProCalc15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelProCalc15.Name = "LabelProCalc15"
        Me.LabelProCalc15.Size = New System.Drawing.Size(13, 16)
        Me.LabelProCalc15.TabIndex = 16
        Me.LabelProCalc15.Text = "0"
        Me.LabelProCalc15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.LabelProCalc15, "Click to change")
        '
        'CalcButtonClear
        '
        Me.CalcButtonClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButtonClear.Location = New System.Drawing.Point(188, 92)
        Me.CalcButtonClear.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcButtonClear.Name = "CalcButtonClear"
        Me.CalcButtonClear.Size = New System.Drawing.Size(69, 28)
        Me.CalcButtonClear.TabIndex = 16
        Me.CalcButtonClear.Text = "Clear"
        Me.CalcButtonClear.UseVisualStyleBackColor = True
        '
        'CalcButton0
        '
        Me.CalcButton0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButton0.Location = New System.Drawing.Point(149, 92)
        Me.CalcButton0.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcButton0.Name = "CalcButton0"
        Me.CalcButton0.Size = New System.Drawing.Size(31, 28)
        Me.CalcButton0.TabIndex = 16
        Me.CalcButton0.Text = "0"
        Me.CalcButton0.UseVisualStyleBackColor = True
        '
        'LabelPro17
        '
        Me.LabelPro17.AutoSize = True
        Me.LabelPro17.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro17.Location = New System.Drawing.Point(12, 236)
        Me.LabelPro17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro17.Name = "LabelPro17"
        Me.LabelPro17.Size = New System.Drawing.Size(48, 16)
        Me.LabelPro17.TabIndex = 154
        Me.LabelPro17.Text = "Binary:"
        Me.LabelPro17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalcButtonD
        '
        Me.CalcButtonD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButtonD.Location = New System.Drawing.Point(149, 59)
        Me.CalcButtonD.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcButtonD.Name = "CalcButtonD"
        Me.CalcButtonD.Size = New System.Drawing.Size(31, 28)
        Me.CalcButtonD.TabIndex = 16
        Me.CalcButtonD.Text = "D"
        Me.CalcButtonD.UseVisualStyleBackColor = True
        '
        'LabelPro19
        '
        Me.LabelPro19.AutoSize = True
        Me.LabelPro19.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro19.Location = New System.Drawing.Point(12, 284)
        Me.LabelPro19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro19.Name = "LabelPro19"
        Me.LabelPro19.Size = New System.Drawing.Size(61, 16)
        Me.LabelPro19.TabIndex = 154
        Me.LabelPro19.Text = "Low Byte"
        Me.LabelPro19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalcButtonA
        '
        Me.CalcButtonA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButtonA.Location = New System.Drawing.Point(149, 23)
        Me.CalcButtonA.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcButtonA.Name = "CalcButtonA"
        Me.CalcButtonA.Size = New System.Drawing.Size(31, 28)
        Me.CalcButtonA.TabIndex = 16
        Me.CalcButtonA.Text = "A"
        Me.CalcButtonA.UseVisualStyleBackColor = True
        '
        'LabelProCalc7
        '
        Me.LabelProCalc7.BackColor = System.Drawing.Color.Transparent
        Me.LabelProCalc7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProCalc7.Location = New System.Drawing.Point(93, 284)
        Me.LabelProCalc7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelProCalc7.Name = "LabelProCalc7"
        Me.LabelProCalc7.Size = New System.Drawing.Size(13, 16)
        Me.LabelProCalc7.TabIndex = 16
        Me.LabelProCalc7.Text = "0"
        Me.LabelProCalc7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.LabelProCalc7, "Click to change")
        '
        'CalcButton9
        '
        Me.CalcButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButton9.Location = New System.Drawing.Point(111, 92)
        Me.CalcButton9.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcButton9.Name = "CalcButton9"
        Me.CalcButton9.Size = New System.Drawing.Size(31, 28)
        Me.CalcButton9.TabIndex = 16
        Me.CalcButton9.Text = "9"
        Me.CalcButton9.UseVisualStyleBackColor = True
        '
        'LabelPro18
        '
        Me.LabelPro18.AutoSize = True
        Me.LabelPro18.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro18.Location = New System.Drawing.Point(12, 265)
        Me.LabelPro18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro18.Name = "LabelPro18"
        Me.LabelPro18.Size = New System.Drawing.Size(65, 16)
        Me.LabelPro18.TabIndex = 153
        Me.LabelPro18.Text = "High Byte"
        Me.LabelPro18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalcButton8
        '
        Me.CalcButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButton8.Location = New System.Drawing.Point(72, 92)
        Me.CalcButton8.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcButton8.Name = "CalcButton8"
        Me.CalcButton8.Size = New System.Drawing.Size(31, 28)
        Me.CalcButton8.TabIndex = 16
        Me.CalcButton8.Text = "8"
        Me.CalcButton8.UseVisualStyleBackColor = True
        '
        'LabelProCalc14
        '
        Me.LabelProCalc14.BackColor = System.Drawing.Color.Transparent
        Me.LabelProCalc14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProCalc14.Location = New System.Drawing.Point(115, 265)
        Me.LabelProCalc14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelProCalc14.Name = "LabelProCalc14"
        Me.LabelProCalc14.Size = New System.Drawing.Size(13, 16)
        Me.LabelProCalc14.TabIndex = 16
        Me.LabelProCalc14.Text = "0"
        Me.LabelProCalc14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.LabelProCalc14, "Click to change")
        '
        'CalcButton7
        '
        Me.CalcButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButton7.Location = New System.Drawing.Point(33, 92)
        Me.CalcButton7.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcButton7.Name = "CalcButton7"
        Me.CalcButton7.Size = New System.Drawing.Size(31, 28)
        Me.CalcButton7.TabIndex = 16
        Me.CalcButton7.Text = "7"
        Me.CalcButton7.UseVisualStyleBackColor = True
        '
        'LabelProCalc0
        '
        Me.LabelProCalc0.BackColor = System.Drawing.Color.Transparent
        Me.LabelProCalc0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProCalc0.Location = New System.Drawing.Point(253, 284)
        Me.LabelProCalc0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelProCalc0.Name = "LabelProCalc0"
        Me.LabelProCalc0.Size = New System.Drawing.Size(13, 16)
        Me.LabelProCalc0.TabIndex = 16
        Me.LabelProCalc0.Text = "0"
        Me.LabelProCalc0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.LabelProCalc0, "Click to change")
        '
        'CalcButton6
        '
        Me.CalcButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButton6.Location = New System.Drawing.Point(111, 59)
        Me.CalcButton6.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcButton6.Name = "CalcButton6"
        Me.CalcButton6.Size = New System.Drawing.Size(31, 28)
        Me.CalcButton6.TabIndex = 16
        Me.CalcButton6.Text = "6"
        Me.CalcButton6.UseVisualStyleBackColor = True
        '
        'LabelProCalc6
        '
        Me.LabelProCalc6.BackColor = System.Drawing.Color.Transparent
        Me.LabelProCalc6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProCalc6.Location = New System.Drawing.Point(115, 284)
        Me.LabelProCalc6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelProCalc6.Name = "LabelProCalc6"
        Me.LabelProCalc6.Size = New System.Drawing.Size(13, 16)
        Me.LabelProCalc6.TabIndex = 16
        Me.LabelProCalc6.Text = "0"
        Me.LabelProCalc6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.LabelProCalc6, "Click to change")
        '
        'CalcButton5
        '
        Me.CalcButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButton5.Location = New System.Drawing.Point(72, 59)
        Me.CalcButton5.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcButton5.Name = "CalcButton5"
        Me.CalcButton5.Size = New System.Drawing.Size(31, 28)
        Me.CalcButton5.TabIndex = 16
        Me.CalcButton5.Text = "5"
        Me.CalcButton5.UseVisualStyleBackColor = True
        '
        'LabelProCalc1
        '
        Me.LabelProCalc1.BackColor = System.Drawing.Color.Transparent
        Me.LabelProCalc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProCalc1.Location = New System.Drawing.Point(232, 284)
        Me.LabelProCalc1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelProCalc1.Name = "LabelProCalc1"
        Me.LabelProCalc1.Size = New System.Drawing.Size(13, 16)
        Me.LabelProCalc1.TabIndex = 16
        Me.LabelProCalc1.Text = "0"
        Me.LabelProCalc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.LabelProCalc1, "Click to change")
        '
        'CalcButton4
        '
        Me.CalcButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButton4.Location = New System.Drawing.Point(33, 59)
        Me.CalcButton4.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcButton4.Name = "CalcButton4"
        Me.CalcButton4.Size = New System.Drawing.Size(31, 28)
        Me.CalcButton4.TabIndex = 16
        Me.CalcButton4.Text = "4"
        Me.CalcButton4.UseVisualStyleBackColor = True
        '
        'LabelProCalc13
        '
        Me.LabelProCalc13.BackColor = System.Drawing.Color.Transparent
        Me.LabelProCalc13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProCalc13.Location = New System.Drawing.Point(132, 265)
        Me.LabelProCalc13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelProCalc13.Name = "LabelProCalc13"
        Me.LabelProCalc13.Size = New System.Drawing.Size(13, 16)
        Me.LabelProCalc13.TabIndex = 16
        Me.LabelProCalc13.Text = "0"
        Me.LabelProCalc13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.LabelProCalc13, "Click to change")
        '
        'CalcButton3
        '
        Me.CalcButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButton3.Location = New System.Drawing.Point(111, 23)
        Me.CalcButton3.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcButton3.Name = "CalcButton3"
        Me.CalcButton3.Size = New System.Drawing.Size(31, 28)
        Me.CalcButton3.TabIndex = 16
        Me.CalcButton3.Text = "3"
        Me.CalcButton3.UseVisualStyleBackColor = True
        '
        'LabelProCalc8
        '
        Me.LabelProCalc8.BackColor = System.Drawing.Color.Transparent
        Me.LabelProCalc8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProCalc8.Location = New System.Drawing.Point(253, 265)
        Me.LabelProCalc8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelProCalc8.Name = "LabelProCalc8"
        Me.LabelProCalc8.Size = New System.Drawing.Size(13, 16)
        Me.LabelProCalc8.TabIndex = 16
        Me.LabelProCalc8.Text = "0"
        Me.LabelProCalc8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.LabelProCalc8, "Click to change")
        '
        'CalcButton2
        '
        Me.CalcButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButton2.Location = New System.Drawing.Point(72, 23)
        Me.CalcButton2.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcButton2.Name = "CalcButton2"
        Me.CalcButton2.Size = New System.Drawing.Size(31, 28)
        Me.CalcButton2.TabIndex = 16
        Me.CalcButton2.Text = "2"
        Me.CalcButton2.UseVisualStyleBackColor = True
        '
        'LabelProCalc12
        '
        Me.LabelProCalc12.BackColor = System.Drawing.Color.Transparent
        Me.LabelProCalc12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProCalc12.Location = New System.Drawing.Point(153, 265)
        Me.LabelProCalc12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelProCalc12.Name = "LabelProCalc12"
        Me.LabelProCalc12.Size = New System.Drawing.Size(13, 16)
        Me.LabelProCalc12.TabIndex = 16
        Me.LabelProCalc12.Text = "0"
        Me.LabelProCalc12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.LabelProCalc12, "Click to change")
        '
        'CalcButton1
        '
        Me.CalcButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButton1.ImageKey = "(none)"
        Me.CalcButton1.Location = New System.Drawing.Point(33, 23)
        Me.CalcButton1.Margin = New System.Windows.Forms.Padding(4)
        Me.CalcButton1.Name = "CalcButton1"
        Me.CalcButton1.Size = New System.Drawing.Size(31, 28)
        Me.CalcButton1.TabIndex = 16
        Me.CalcButton1.Text = "1"
        Me.CalcButton1.UseVisualStyleBackColor = True
        '
        'LabelProCalc2
        '
        Me.LabelProCalc2.BackColor = System.Drawing.Color.Transparent
        Me.LabelProCalc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProCalc2.Location = New System.Drawing.Point(211, 284)
        Me.LabelProCalc2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelProCalc2.Name = "LabelProCalc2"
        Me.LabelProCalc2.Size = New System.Drawing.Size(13, 16)
        Me.LabelProCalc2.TabIndex = 16
        Me.LabelProCalc2.Text = "0"
        Me.LabelProCalc2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.LabelProCalc2, "Click to change")
        '
        'LabelProCalc9
        '
        Me.LabelProCalc9.BackColor = System.Drawing.Color.Transparent
        Me.LabelProCalc9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProCalc9.Location = New System.Drawing.Point(232, 265)
        Me.LabelProCalc9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelProCalc9.Name = "LabelProCalc9"
        Me.LabelProCalc9.Size = New System.Drawing.Size(13, 16)
        Me.LabelProCalc9.TabIndex = 16
        Me.LabelProCalc9.Text = "0"
        Me.LabelProCalc9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.LabelProCalc9, "Click to change")
        '
        'LabelProCalc11
        '
        Me.LabelProCalc11.BackColor = System.Drawing.Color.Transparent
        Me.LabelProCalc11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProCalc11.Location = New System.Drawing.Point(189, 265)
        Me.LabelProCalc11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelProCalc11.Name = "LabelProCalc11"
        Me.LabelProCalc11.Size = New System.Drawing.Size(13, 16)
        Me.LabelProCalc11.TabIndex = 16
        Me.LabelProCalc11.Text = "0"
        Me.LabelProCalc11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.LabelProCalc11, "Click to change")
        '
        'LabelProCalc3
        '
        Me.LabelProCalc3.BackColor = System.Drawing.Color.Transparent
        Me.LabelProCalc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProCalc3.Location = New System.Drawing.Point(189, 284)
        Me.LabelProCalc3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelProCalc3.Name = "LabelProCalc3"
        Me.LabelProCalc3.Size = New System.Drawing.Size(13, 16)
        Me.LabelProCalc3.TabIndex = 16
        Me.LabelProCalc3.Text = "0"
        Me.LabelProCalc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.LabelProCalc3, "Click to change")
        '
        'LabelProCalc4
        '
        Me.LabelProCalc4.BackColor = System.Drawing.Color.Transparent
        Me.LabelProCalc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProCalc4.Location = New System.Drawing.Point(153, 284)
        Me.LabelProCalc4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelProCalc4.Name = "LabelProCalc4"
        Me.LabelProCalc4.Size = New System.Drawing.Size(13, 16)
        Me.LabelProCalc4.TabIndex = 16
        Me.LabelProCalc4.Text = "0"
        Me.LabelProCalc4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.LabelProCalc4, "Click to change")
        '
        'LabelProCalc10
        '
        Me.LabelProCalc10.BackColor = System.Drawing.Color.Transparent
        Me.LabelProCalc10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProCalc10.Location = New System.Drawing.Point(211, 265)
        Me.LabelProCalc10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelProCalc10.Name = "LabelProCalc10"
        Me.LabelProCalc10.Size = New System.Drawing.Size(13, 16)
        Me.LabelProCalc10.TabIndex = 16
        Me.LabelProCalc10.Text = "0"
        Me.LabelProCalc10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.LabelProCalc10, "Click to change")
        '
        'WriteSMBWordGroupBox
        '
        Me.WriteSMBWordGroupBox.Controls.Add(Me.TwoWordRadioButton)
        Me.WriteSMBWordGroupBox.Controls.Add(Me.OneWordRadioButton)
        Me.WriteSMBWordGroupBox.Controls.Add(Me.WriteWordButton)
        Me.WriteSMBWordGroupBox.Controls.Add(Me.LabelPro9)
        Me.WriteSMBWordGroupBox.Controls.Add(Me.WriteWord2SMB)
        Me.WriteSMBWordGroupBox.Controls.Add(Me.WriteOneWordSMB)
        Me.WriteSMBWordGroupBox.Controls.Add(Me.LabelPro14)
        Me.WriteSMBWordGroupBox.Controls.Add(Me.LabelPro8)
        Me.WriteSMBWordGroupBox.Controls.Add(Me.WriteWord1SMB)
        Me.WriteSMBWordGroupBox.Controls.Add(Me.LabelPro7)
        Me.WriteSMBWordGroupBox.Controls.Add(Me.WriteWordSMBSendCommand)
        Me.WriteSMBWordGroupBox.Location = New System.Drawing.Point(20, 290)
        Me.WriteSMBWordGroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.WriteSMBWordGroupBox.Name = "WriteSMBWordGroupBox"
        Me.WriteSMBWordGroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.WriteSMBWordGroupBox.Size = New System.Drawing.Size(659, 86)
        Me.WriteSMBWordGroupBox.TabIndex = 0
        Me.WriteSMBWordGroupBox.TabStop = False
        Me.WriteSMBWordGroupBox.Text = "Write SMB Word/s"
        '
        'TwoWordRadioButton
        '
        Me.TwoWordRadioButton.AutoSize = True
        Me.TwoWordRadioButton.BackColor = System.Drawing.Color.Transparent
        Me.TwoWordRadioButton.Location = New System.Drawing.Point(529, 53)
        Me.TwoWordRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.TwoWordRadioButton.Name = "TwoWordRadioButton"
        Me.TwoWordRadioButton.Size = New System.Drawing.Size(97, 20)
        Me.TwoWordRadioButton.TabIndex = 17
        Me.TwoWordRadioButton.Text = "Two Words"
        Me.TwoWordRadioButton.UseVisualStyleBackColor = False
        '
        'OneWordRadioButton
        '
        Me.OneWordRadioButton.AutoSize = True
        Me.OneWordRadioButton.BackColor = System.Drawing.Color.Transparent
        Me.OneWordRadioButton.Checked = True
        Me.OneWordRadioButton.Location = New System.Drawing.Point(529, 20)
        Me.OneWordRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.OneWordRadioButton.Name = "OneWordRadioButton"
        Me.OneWordRadioButton.Size = New System.Drawing.Size(89, 20)
        Me.OneWordRadioButton.TabIndex = 17
        Me.OneWordRadioButton.TabStop = True
        Me.OneWordRadioButton.Text = "One Word"
        Me.OneWordRadioButton.UseVisualStyleBackColor = False
        '
        'WriteWordButton
        '
        Me.WriteWordButton.Location = New System.Drawing.Point(220, 33)
        Me.WriteWordButton.Margin = New System.Windows.Forms.Padding(4)
        Me.WriteWordButton.Name = "WriteWordButton"
        Me.WriteWordButton.Size = New System.Drawing.Size(83, 28)
        Me.WriteWordButton.TabIndex = 16
        Me.WriteWordButton.Text = "Write"
        Me.WriteWordButton.UseVisualStyleBackColor = True
        '
        'LabelPro9
        '
        Me.LabelPro9.AutoSize = True
        Me.LabelPro9.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro9.Location = New System.Drawing.Point(369, 53)
        Me.LabelPro9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro9.Name = "LabelPro9"
        Me.LabelPro9.Size = New System.Drawing.Size(85, 16)
        Me.LabelPro9.TabIndex = 13
        Me.LabelPro9.Text = "Word2 (Hex):"
        '
        'WriteWord2SMB
        '
        Me.WriteWord2SMB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WriteWord2SMB.Enabled = False
        Me.WriteWord2SMB.Location = New System.Drawing.Point(464, 49)
        Me.WriteWord2SMB.Margin = New System.Windows.Forms.Padding(4)
        Me.WriteWord2SMB.Name = "WriteWord2SMB"
        Me.WriteWord2SMB.Size = New System.Drawing.Size(49, 22)
        Me.WriteWord2SMB.TabIndex = 15
        '
        'WriteOneWordSMB
        '
        Me.WriteOneWordSMB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WriteOneWordSMB.Location = New System.Drawing.Point(464, 36)
        Me.WriteOneWordSMB.Margin = New System.Windows.Forms.Padding(4)
        Me.WriteOneWordSMB.Name = "WriteOneWordSMB"
        Me.WriteOneWordSMB.Size = New System.Drawing.Size(49, 22)
        Me.WriteOneWordSMB.TabIndex = 15
        '
        'LabelPro14
        '
        Me.LabelPro14.AutoSize = True
        Me.LabelPro14.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro14.Location = New System.Drawing.Point(369, 39)
        Me.LabelPro14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro14.Name = "LabelPro14"
        Me.LabelPro14.Size = New System.Drawing.Size(78, 16)
        Me.LabelPro14.TabIndex = 13
        Me.LabelPro14.Text = "Word (Hex):"
        '
        'LabelPro8
        '
        Me.LabelPro8.AutoSize = True
        Me.LabelPro8.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro8.Location = New System.Drawing.Point(369, 20)
        Me.LabelPro8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro8.Name = "LabelPro8"
        Me.LabelPro8.Size = New System.Drawing.Size(85, 16)
        Me.LabelPro8.TabIndex = 13
        Me.LabelPro8.Text = "Word1 (Hex):"
        '
        'WriteWord1SMB
        '
        Me.WriteWord1SMB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WriteWord1SMB.Location = New System.Drawing.Point(464, 16)
        Me.WriteWord1SMB.Margin = New System.Windows.Forms.Padding(4)
        Me.WriteWord1SMB.Name = "WriteWord1SMB"
        Me.WriteWord1SMB.Size = New System.Drawing.Size(49, 22)
        Me.WriteWord1SMB.TabIndex = 15
        '
        'LabelPro7
        '
        Me.LabelPro7.AutoSize = True
        Me.LabelPro7.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro7.Location = New System.Drawing.Point(15, 39)
        Me.LabelPro7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro7.Name = "LabelPro7"
        Me.LabelPro7.Size = New System.Drawing.Size(104, 16)
        Me.LabelPro7.TabIndex = 13
        Me.LabelPro7.Text = "SMB Command:"
        '
        'WriteWordSMBSendCommand
        '
        Me.WriteWordSMBSendCommand.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WriteWordSMBSendCommand.Location = New System.Drawing.Point(129, 36)
        Me.WriteWordSMBSendCommand.Margin = New System.Windows.Forms.Padding(4)
        Me.WriteWordSMBSendCommand.Name = "WriteWordSMBSendCommand"
        Me.WriteWordSMBSendCommand.Size = New System.Drawing.Size(32, 22)
        Me.WriteWordSMBSendCommand.TabIndex = 15
        '
        'LabelPro1
        '
        Me.LabelPro1.AutoSize = True
        Me.LabelPro1.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPro1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelPro1.Location = New System.Drawing.Point(16, 12)
        Me.LabelPro1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro1.Name = "LabelPro1"
        Me.LabelPro1.Size = New System.Drawing.Size(509, 85)
        Me.LabelPro1.TabIndex = 13
        Me.LabelPro1.Text = resources.GetString("LabelPro1.Text")
        '
        'WriteSMBBlockGroupBox
        '
        Me.WriteSMBBlockGroupBox.Controls.Add(Me.WriteBlockExtraBytesEnd)
        Me.WriteSMBBlockGroupBox.Controls.Add(Me.WriteBlockExtraBytesFront)
        Me.WriteSMBBlockGroupBox.Controls.Add(Me.WriteSMBBlockDataRichTextBox)
        Me.WriteSMBBlockGroupBox.Controls.Add(Me.WriteSMBBlockButton)
        Me.WriteSMBBlockGroupBox.Controls.Add(Me.LabelPro13)
        Me.WriteSMBBlockGroupBox.Controls.Add(Me.LabelPro12)
        Me.WriteSMBBlockGroupBox.Controls.Add(Me.WriteBlockSMBSendCommand)
        Me.WriteSMBBlockGroupBox.Location = New System.Drawing.Point(20, 608)
        Me.WriteSMBBlockGroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.WriteSMBBlockGroupBox.Name = "WriteSMBBlockGroupBox"
        Me.WriteSMBBlockGroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.WriteSMBBlockGroupBox.Size = New System.Drawing.Size(659, 129)
        Me.WriteSMBBlockGroupBox.TabIndex = 0
        Me.WriteSMBBlockGroupBox.TabStop = False
        Me.WriteSMBBlockGroupBox.Text = "Write SMB Block"
        '
        'WriteBlockExtraBytesEnd
        '
        Me.WriteBlockExtraBytesEnd.AutoSize = True
        Me.WriteBlockExtraBytesEnd.BackColor = System.Drawing.Color.Transparent
        Me.WriteBlockExtraBytesEnd.ForeColor = System.Drawing.Color.Red
        Me.WriteBlockExtraBytesEnd.Location = New System.Drawing.Point(480, 103)
        Me.WriteBlockExtraBytesEnd.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WriteBlockExtraBytesEnd.Name = "WriteBlockExtraBytesEnd"
        Me.WriteBlockExtraBytesEnd.Size = New System.Drawing.Size(0, 16)
        Me.WriteBlockExtraBytesEnd.TabIndex = 20
        Me.WriteBlockExtraBytesEnd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.WriteBlockExtraBytesEnd, "CRC byte: include 16 44 ... in the front for CRC calculation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 16 4" & _
        "4 is write address and command," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   followed by data length and data!")
        '
        'WriteBlockExtraBytesFront
        '
        Me.WriteBlockExtraBytesFront.AutoSize = True
        Me.WriteBlockExtraBytesFront.BackColor = System.Drawing.Color.Transparent
        Me.WriteBlockExtraBytesFront.ForeColor = System.Drawing.Color.Red
        Me.WriteBlockExtraBytesFront.Location = New System.Drawing.Point(220, 18)
        Me.WriteBlockExtraBytesFront.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WriteBlockExtraBytesFront.Name = "WriteBlockExtraBytesFront"
        Me.WriteBlockExtraBytesFront.Size = New System.Drawing.Size(0, 16)
        Me.WriteBlockExtraBytesFront.TabIndex = 19
        Me.WriteBlockExtraBytesFront.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.WriteBlockExtraBytesFront, "Sent Bytes:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "indicates how many bytes data wil" & _
        "l be sent.")
        '
        'WriteSMBBlockDataRichTextBox
        '
        Me.WriteSMBBlockDataRichTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WriteSMBBlockDataRichTextBox.Location = New System.Drawing.Point(256, 18)
        Me.WriteSMBBlockDataRichTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.WriteSMBBlockDataRichTextBox.Name = "WriteSMBBlockDataRichTextBox"
        Me.WriteSMBBlockDataRichTextBox.Size = New System.Drawing.Size(216, 101)
        Me.WriteSMBBlockDataRichTextBox.TabIndex = 1
        Me.WriteSMBBlockDataRichTextBox.Text = ""
        '
        'WriteSMBBlockButton
        '
        Me.WriteSMBBlockButton.Location = New System.Drawing.Point(549, 18)
        Me.WriteSMBBlockButton.Margin = New System.Windows.Forms.Padding(4)
        Me.WriteSMBBlockButton.Name = "WriteSMBBlockButton"
        Me.WriteSMBBlockButton.Size = New System.Drawing.Size(83, 28)
        Me.WriteSMBBlockButton.TabIndex = 16
        Me.WriteSMBBlockButton.Text = "Write"
        Me.WriteSMBBlockButton.UseVisualStyleBackColor = True
        '
        'LabelPro13
        '
        Me.LabelPro13.AutoSize = True
        Me.LabelPro13.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro13.Location = New System.Drawing.Point(172, 78)
        Me.LabelPro13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro13.Name = "LabelPro13"
        Me.LabelPro13.Size = New System.Drawing.Size(73, 32)
        Me.LabelPro13.TabIndex = 13
        Me.LabelPro13.Text = "Block Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hex):"
        '
        'LabelPro12
        '
        Me.LabelPro12.AutoSize = True
        Me.LabelPro12.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro12.Location = New System.Drawing.Point(15, 41)
        Me.LabelPro12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro12.Name = "LabelPro12"
        Me.LabelPro12.Size = New System.Drawing.Size(104, 16)
        Me.LabelPro12.TabIndex = 13
        Me.LabelPro12.Text = "SMB Command:"
        '
        'WriteBlockSMBSendCommand
        '
        Me.WriteBlockSMBSendCommand.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WriteBlockSMBSendCommand.Location = New System.Drawing.Point(129, 37)
        Me.WriteBlockSMBSendCommand.Margin = New System.Windows.Forms.Padding(4)
        Me.WriteBlockSMBSendCommand.Name = "WriteBlockSMBSendCommand"
        Me.WriteBlockSMBSendCommand.Size = New System.Drawing.Size(32, 22)
        Me.WriteBlockSMBSendCommand.TabIndex = 15
        '
        'READSMBBlockGroupBox
        '
        Me.READSMBBlockGroupBox.Controls.Add(Me.ReadBlockExtraBytesEnd)
        Me.READSMBBlockGroupBox.Controls.Add(Me.ReadBlockExtraBytesFront)
        Me.READSMBBlockGroupBox.Controls.Add(Me.ResultReadBlockRichTextBox)
        Me.READSMBBlockGroupBox.Controls.Add(Me.Label27)
        Me.READSMBBlockGroupBox.Controls.Add(Me.ReadSMBBlockASCIITextBox)
        Me.READSMBBlockGroupBox.Controls.Add(Me.ReadBlockButton)
        Me.READSMBBlockGroupBox.Controls.Add(Me.LabelPro11)
        Me.READSMBBlockGroupBox.Controls.Add(Me.LabelPro10)
        Me.READSMBBlockGroupBox.Controls.Add(Me.ReadBlockSMBSendCommand)
        Me.READSMBBlockGroupBox.Location = New System.Drawing.Point(20, 418)
        Me.READSMBBlockGroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.READSMBBlockGroupBox.Name = "READSMBBlockGroupBox"
        Me.READSMBBlockGroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.READSMBBlockGroupBox.Size = New System.Drawing.Size(659, 182)
        Me.READSMBBlockGroupBox.TabIndex = 0
        Me.READSMBBlockGroupBox.TabStop = False
        Me.READSMBBlockGroupBox.Text = "Read SMB Block"
        '
        'ReadBlockExtraBytesEnd
        '
        Me.ReadBlockExtraBytesEnd.AutoSize = True
        Me.ReadBlockExtraBytesEnd.BackColor = System.Drawing.Color.Transparent
        Me.ReadBlockExtraBytesEnd.ForeColor = System.Drawing.Color.Red
        Me.ReadBlockExtraBytesEnd.Location = New System.Drawing.Point(480, 107)
        Me.ReadBlockExtraBytesEnd.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ReadBlockExtraBytesEnd.Name = "ReadBlockExtraBytesEnd"
        Me.ReadBlockExtraBytesEnd.Size = New System.Drawing.Size(0, 16)
        Me.ReadBlockExtraBytesEnd.TabIndex = 18
        Me.ReadBlockExtraBytesEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.ReadBlockExtraBytesEnd, resources.GetString("ReadBlockExtraBytesEnd.ToolTip"))
        '
        'ReadBlockExtraBytesFront
        '
        Me.ReadBlockExtraBytesFront.AutoSize = True
        Me.ReadBlockExtraBytesFront.BackColor = System.Drawing.Color.Transparent
        Me.ReadBlockExtraBytesFront.ForeColor = System.Drawing.Color.Red
        Me.ReadBlockExtraBytesFront.Location = New System.Drawing.Point(220, 23)
        Me.ReadBlockExtraBytesFront.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ReadBlockExtraBytesFront.Name = "ReadBlockExtraBytesFront"
        Me.ReadBlockExtraBytesFront.Size = New System.Drawing.Size(0, 16)
        Me.ReadBlockExtraBytesFront.TabIndex = 17
        Me.ReadBlockExtraBytesFront.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.ReadBlockExtraBytesFront, "Received Bytes:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "indicates how many bytes data wil" & _
        "l be received.")
        '
        'ResultReadBlockRichTextBox
        '
        Me.ResultReadBlockRichTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ResultReadBlockRichTextBox.Location = New System.Drawing.Point(256, 23)
        Me.ResultReadBlockRichTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ResultReadBlockRichTextBox.Name = "ResultReadBlockRichTextBox"
        Me.ResultReadBlockRichTextBox.Size = New System.Drawing.Size(216, 101)
        Me.ResultReadBlockRichTextBox.TabIndex = 1
        Me.ResultReadBlockRichTextBox.Text = ""
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(15, 140)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(92, 16)
        Me.Label27.TabIndex = 13
        Me.Label27.Text = "Result (ASCII):"
        Me.ToolTip.SetToolTip(Me.Label27, "ToolTip shows control symbols with their meaning")
        '
        'ReadSMBBlockASCIITextBox
        '
        Me.ReadSMBBlockASCIITextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ReadSMBBlockASCIITextBox.Location = New System.Drawing.Point(129, 137)
        Me.ReadSMBBlockASCIITextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ReadSMBBlockASCIITextBox.Name = "ReadSMBBlockASCIITextBox"
        Me.ReadSMBBlockASCIITextBox.Size = New System.Drawing.Size(501, 22)
        Me.ReadSMBBlockASCIITextBox.TabIndex = 15
        '
        'ReadBlockButton
        '
        Me.ReadBlockButton.Location = New System.Drawing.Point(549, 23)
        Me.ReadBlockButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ReadBlockButton.Name = "ReadBlockButton"
        Me.ReadBlockButton.Size = New System.Drawing.Size(83, 28)
        Me.ReadBlockButton.TabIndex = 16
        Me.ReadBlockButton.Text = "Read"
        Me.ReadBlockButton.UseVisualStyleBackColor = True
        '
        'LabelPro11
        '
        Me.LabelPro11.AutoSize = True
        Me.LabelPro11.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro11.Location = New System.Drawing.Point(160, 98)
        Me.LabelPro11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro11.Name = "LabelPro11"
        Me.LabelPro11.Size = New System.Drawing.Size(83, 16)
        Me.LabelPro11.TabIndex = 13
        Me.LabelPro11.Text = "Result (Hex):"
        '
        'LabelPro10
        '
        Me.LabelPro10.AutoSize = True
        Me.LabelPro10.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro10.Location = New System.Drawing.Point(15, 41)
        Me.LabelPro10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro10.Name = "LabelPro10"
        Me.LabelPro10.Size = New System.Drawing.Size(104, 16)
        Me.LabelPro10.TabIndex = 13
        Me.LabelPro10.Text = "SMB Command:"
        '
        'ReadBlockSMBSendCommand
        '
        Me.ReadBlockSMBSendCommand.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ReadBlockSMBSendCommand.Location = New System.Drawing.Point(129, 37)
        Me.ReadBlockSMBSendCommand.Margin = New System.Windows.Forms.Padding(4)
        Me.ReadBlockSMBSendCommand.Name = "ReadBlockSMBSendCommand"
        Me.ReadBlockSMBSendCommand.Size = New System.Drawing.Size(32, 22)
        Me.ReadBlockSMBSendCommand.TabIndex = 15
        '
        'ReadSMBWordGroupBox
        '
        Me.ReadSMBWordGroupBox.Controls.Add(Me.ReadWordSMBSendCommandButton)
        Me.ReadSMBWordGroupBox.Controls.Add(Me.LabelPro6)
        Me.ReadSMBWordGroupBox.Controls.Add(Me.ResultReadWordSMB)
        Me.ReadSMBWordGroupBox.Controls.Add(Me.LabelPro5)
        Me.ReadSMBWordGroupBox.Controls.Add(Me.ReadWordSMBSendCommand)
        Me.ReadSMBWordGroupBox.Location = New System.Drawing.Point(20, 197)
        Me.ReadSMBWordGroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ReadSMBWordGroupBox.Name = "ReadSMBWordGroupBox"
        Me.ReadSMBWordGroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.ReadSMBWordGroupBox.Size = New System.Drawing.Size(659, 86)
        Me.ReadSMBWordGroupBox.TabIndex = 0
        Me.ReadSMBWordGroupBox.TabStop = False
    End Sub

End Class
