Imports System
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.IO.Ports

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.Bq40z50_PFStat8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat8.Location = New System.Drawing.Point(357, 252)
        Me.Bq40z50_PFStat8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat8.Name = "Bq40z50_PFStat8"
        Me.Bq40z50_PFStat8.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFStat8.TabIndex = 248
        Me.Bq40z50_PFStat8.Text = "CB"
        Me.Bq40z50_PFStat8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat8, "Cell Balancing Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat7
        '
        Me.Bq40z50_PFStat7.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat7.Location = New System.Drawing.Point(408, 252)
        Me.Bq40z50_PFStat7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat7.Name = "Bq40z50_PFStat7"
        Me.Bq40z50_PFStat7.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFStat7.TabIndex = 249
        Me.Bq40z50_PFStat7.Text = "QIM"
        Me.Bq40z50_PFStat7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat7, "QMax Imbalance Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat6
        '
        Me.Bq40z50_PFStat6.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat6.Location = New System.Drawing.Point(459, 252)
        Me.Bq40z50_PFStat6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat6.Name = "Bq40z50_PFStat6"
        Me.Bq40z50_PFStat6.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat6.TabIndex = 250
        Me.Bq40z50_PFStat6.Text = "SOTF"
        Me.Bq40z50_PFStat6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat6, "Safety Overtemperature FET Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat5
        '
        Me.Bq40z50_PFStat5.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat5.Location = New System.Drawing.Point(508, 252)
        Me.Bq40z50_PFStat5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat5.Name = "Bq40z50_PFStat5"
        Me.Bq40z50_PFStat5.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat5.TabIndex = 251
        Me.Bq40z50_PFStat5.Text = "RSVD"
        Me.Bq40z50_PFStat5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat5, "Reserved. Do not use.")
        '
        'Bq40z50_PFStat4
        '
        Me.Bq40z50_PFStat4.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat4.Location = New System.Drawing.Point(557, 252)
        Me.Bq40z50_PFStat4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat4.Name = "Bq40z50_PFStat4"
        Me.Bq40z50_PFStat4.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFStat4.TabIndex = 252
        Me.Bq40z50_PFStat4.Text = "SOT"
        Me.Bq40z50_PFStat4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat4, "Safety Overtemperature Cell Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat3
        '
        Me.Bq40z50_PFStat3.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat3.Location = New System.Drawing.Point(608, 252)
        Me.Bq40z50_PFStat3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat3.Name = "Bq40z50_PFStat3"
        Me.Bq40z50_PFStat3.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFStat3.TabIndex = 253
        Me.Bq40z50_PFStat3.Text = "SocD"
        Me.Bq40z50_PFStat3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat3, "Safety Overcurrent in Discharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat2
        '
        Me.Bq40z50_PFStat2.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat2.Location = New System.Drawing.Point(659, 252)
        Me.Bq40z50_PFStat2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat2.Name = "Bq40z50_PFStat2"
        Me.Bq40z50_PFStat2.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat2.TabIndex = 254
        Me.Bq40z50_PFStat2.Text = "SOCC"
        Me.Bq40z50_PFStat2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat2, "Safety Overcurrent in Charge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 Not Detected")
        '
        'Bq40z50_PFStat1
        '
        Me.Bq40z50_PFStat1.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat1.Location = New System.Drawing.Point(708, 252)
        Me.Bq40z50_PFStat1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat1.Name = "Bq40z50_PFStat1"
        Me.Bq40z50_PFStat1.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat1.TabIndex = 255
        Me.Bq40z50_PFStat1.Text = "SOV"
        Me.Bq40z50_PFStat1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat1, "Safety Cell Overvoltage Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(4, 214)
        Me.Label202.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(78, 17)
        Me.Label202.TabIndex = 238
        Me.Label202.Text = "PF Status"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.BackColor = System.Drawing.Color.Transparent
        Me.Label203.Location = New System.Drawing.Point(808, 252)
        Me.Label203.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(14, 16)
        Me.Label203.TabIndex = 240
        Me.Label203.Text = "L"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.Color.Transparent
        Me.Label204.Location = New System.Drawing.Point(808, 233)
        Me.Label204.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(17, 16)
        Me.Label204.TabIndex = 239
        Me.Label204.Text = "H"
        '
        'Bq40z50_PFStat16
        '
        Me.Bq40z50_PFStat16.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat16.Location = New System.Drawing.Point(757, 234)
        Me.Bq40z50_PFStat16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat16.Name = "Bq40z50_PFStat16"
        Me.Bq40z50_PFStat16.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat16.TabIndex = 221
        Me.Bq40z50_PFStat16.Text = "CfeTF"
        Me.Bq40z50_PFStat16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat16, "Charge FET Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat31
        '
        Me.Bq40z50_PFStat31.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat31.Location = New System.Drawing.Point(8, 234)
        Me.Bq40z50_PFStat31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat31.Name = "Bq40z50_PFStat31"
        Me.Bq40z50_PFStat31.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFStat31.TabIndex = 222
        Me.Bq40z50_PFStat31.Text = "TS4"
        Me.Bq40z50_PFStat31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat31, "Open Thermistor–TS4 Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat30
        '
        Me.Bq40z50_PFStat30.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat30.Location = New System.Drawing.Point(59, 234)
        Me.Bq40z50_PFStat30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat30.Name = "Bq40z50_PFStat30"
        Me.Bq40z50_PFStat30.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat30.TabIndex = 223
        Me.Bq40z50_PFStat30.Text = "TS3"
        Me.Bq40z50_PFStat30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat30, "Open Thermistor–TS3 Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat29
        '
        Me.Bq40z50_PFStat29.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat29.Location = New System.Drawing.Point(108, 234)
        Me.Bq40z50_PFStat29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat29.Name = "Bq40z50_PFStat29"
        Me.Bq40z50_PFStat29.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat29.TabIndex = 224
        Me.Bq40z50_PFStat29.Text = "TS2"
        Me.Bq40z50_PFStat29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat29, "Open Thermistor–TS2 Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat28
        '
        Me.Bq40z50_PFStat28.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat28.Location = New System.Drawing.Point(157, 234)
        Me.Bq40z50_PFStat28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat28.Name = "Bq40z50_PFStat28"
        Me.Bq40z50_PFStat28.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFStat28.TabIndex = 225
        Me.Bq40z50_PFStat28.Text = "TS1"
        Me.Bq40z50_PFStat28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat28, "Open Thermistor–TS1 Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat27
        '
        Me.Bq40z50_PFStat27.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat27.Location = New System.Drawing.Point(208, 234)
        Me.Bq40z50_PFStat27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat27.Name = "Bq40z50_PFStat27"
        Me.Bq40z50_PFStat27.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFStat27.TabIndex = 226
        Me.Bq40z50_PFStat27.Text = "RSVD"
        Me.Bq40z50_PFStat27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat27, "Reserved. Do not use.")
        '
        'Bq40z50_PFStat26
        '
        Me.Bq40z50_PFStat26.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat26.Location = New System.Drawing.Point(259, 234)
        Me.Bq40z50_PFStat26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat26.Name = "Bq40z50_PFStat26"
        Me.Bq40z50_PFStat26.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat26.TabIndex = 227
        Me.Bq40z50_PFStat26.Text = "DFW"
        Me.Bq40z50_PFStat26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat26, "Data Flash Wearout Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat25
        '
        Me.Bq40z50_PFStat25.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat25.Location = New System.Drawing.Point(308, 234)
        Me.Bq40z50_PFStat25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat25.Name = "Bq40z50_PFStat25"
        Me.Bq40z50_PFStat25.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat25.TabIndex = 228
        Me.Bq40z50_PFStat25.Text = "OpCell"
        Me.Bq40z50_PFStat25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat25, "Open Cell Tab Connection Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat24
        '
        Me.Bq40z50_PFStat24.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat24.Location = New System.Drawing.Point(357, 234)
        Me.Bq40z50_PFStat24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat24.Name = "Bq40z50_PFStat24"
        Me.Bq40z50_PFStat24.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFStat24.TabIndex = 229
        Me.Bq40z50_PFStat24.Text = "IFC"
        Me.Bq40z50_PFStat24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat24, "Instruction Flash Checksum Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat15
        '
        Me.Bq40z50_PFStat15.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat15.Location = New System.Drawing.Point(8, 252)
        Me.Bq40z50_PFStat15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat15.Name = "Bq40z50_PFStat15"
        Me.Bq40z50_PFStat15.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFStat15.TabIndex = 230
        Me.Bq40z50_PFStat15.Text = "RSVD"
        Me.Bq40z50_PFStat15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat15, "Reserved. Do not use.")
        '
        'Bq40z50_PFStat23
        '
        Me.Bq40z50_PFStat23.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat23.Location = New System.Drawing.Point(408, 234)
        Me.Bq40z50_PFStat23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat23.Name = "Bq40z50_PFStat23"
        Me.Bq40z50_PFStat23.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFStat23.TabIndex = 231
        Me.Bq40z50_PFStat23.Text = "PTC"
        Me.Bq40z50_PFStat23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat23, "PTC Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat22
        '
        Me.Bq40z50_PFStat22.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat22.Location = New System.Drawing.Point(459, 234)
        Me.Bq40z50_PFStat22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat22.Name = "Bq40z50_PFStat22"
        Me.Bq40z50_PFStat22.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat22.TabIndex = 232
        Me.Bq40z50_PFStat22.Text = "2LVL"
        Me.Bq40z50_PFStat22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat22, "Second Level Protector Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat21
        '
        Me.Bq40z50_PFStat21.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat21.Location = New System.Drawing.Point(508, 234)
        Me.Bq40z50_PFStat21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat21.Name = "Bq40z50_PFStat21"
        Me.Bq40z50_PFStat21.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat21.TabIndex = 233
        Me.Bq40z50_PFStat21.Text = "AFEC"
        Me.Bq40z50_PFStat21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat21, "AFE Communication Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat20
        '
        Me.Bq40z50_PFStat20.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat20.Location = New System.Drawing.Point(557, 234)
        Me.Bq40z50_PFStat20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat20.Name = "Bq40z50_PFStat20"
        Me.Bq40z50_PFStat20.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFStat20.TabIndex = 234
        Me.Bq40z50_PFStat20.Text = "AFER"
        Me.Bq40z50_PFStat20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat20, "AFE Register Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat19
        '
        Me.Bq40z50_PFStat19.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat19.Location = New System.Drawing.Point(608, 234)
        Me.Bq40z50_PFStat19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat19.Name = "Bq40z50_PFStat19"
        Me.Bq40z50_PFStat19.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_PFStat19.TabIndex = 235
        Me.Bq40z50_PFStat19.Text = "FUSE"
        Me.Bq40z50_PFStat19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat19, "Chemical Fuse Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_PFStat18
        '
        Me.Bq40z50_PFStat18.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat18.Location = New System.Drawing.Point(659, 234)
        Me.Bq40z50_PFStat18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat18.Name = "Bq40z50_PFStat18"
        Me.Bq40z50_PFStat18.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat18.TabIndex = 236
        Me.Bq40z50_PFStat18.Text = "RSVD"
        Me.Bq40z50_PFStat18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat18, "Reserved. Do not use.")
        '
        'Bq40z50_PFStat17
        '
        Me.Bq40z50_PFStat17.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_PFStat17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_PFStat17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_PFStat17.Location = New System.Drawing.Point(708, 234)
        Me.Bq40z50_PFStat17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_PFStat17.Name = "Bq40z50_PFStat17"
        Me.Bq40z50_PFStat17.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_PFStat17.TabIndex = 237
        Me.Bq40z50_PFStat17.Text = "DfeTF"
        Me.Bq40z50_PFStat17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_PFStat17, "Discharge FET Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Detected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Not Detected")
        '
        'Bq40z50_OPStat0
        '
        Me.Bq40z50_OPStat0.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat0.Location = New System.Drawing.Point(757, 175)
        Me.Bq40z50_OPStat0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat0.Name = "Bq40z50_OPStat0"
        Me.Bq40z50_OPStat0.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat0.TabIndex = 206
        Me.Bq40z50_OPStat0.Text = "PRES"
        Me.Bq40z50_OPStat0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat0, "System present low" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat14
        '
        Me.Bq40z50_OPStat14.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat14.Location = New System.Drawing.Point(59, 175)
        Me.Bq40z50_OPStat14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat14.Name = "Bq40z50_OPStat14"
        Me.Bq40z50_OPStat14.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat14.TabIndex = 207
        Me.Bq40z50_OPStat14.Text = "XCHG"
        Me.Bq40z50_OPStat14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat14, "Charging disabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat13
        '
        Me.Bq40z50_OPStat13.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat13.Location = New System.Drawing.Point(108, 175)
        Me.Bq40z50_OPStat13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat13.Name = "Bq40z50_OPStat13"
        Me.Bq40z50_OPStat13.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat13.TabIndex = 208
        Me.Bq40z50_OPStat13.Text = "XDSG"
        Me.Bq40z50_OPStat13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat13, "Discharging disabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat12
        '
        Me.Bq40z50_OPStat12.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat12.Location = New System.Drawing.Point(157, 175)
        Me.Bq40z50_OPStat12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat12.Name = "Bq40z50_OPStat12"
        Me.Bq40z50_OPStat12.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_OPStat12.TabIndex = 209
        Me.Bq40z50_OPStat12.Text = "PF"
        Me.Bq40z50_OPStat12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat12, "PERMANENT FAILURE mode status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat11
        '
        Me.Bq40z50_OPStat11.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat11.Location = New System.Drawing.Point(208, 175)
        Me.Bq40z50_OPStat11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat11.Name = "Bq40z50_OPStat11"
        Me.Bq40z50_OPStat11.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_OPStat11.TabIndex = 210
        Me.Bq40z50_OPStat11.Text = "SS"
        Me.Bq40z50_OPStat11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat11, "SAFETY status. This is the ORd value" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of all the Safety Status bits." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat10
        '
        Me.Bq40z50_OPStat10.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat10.Location = New System.Drawing.Point(259, 175)
        Me.Bq40z50_OPStat10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat10.Name = "Bq40z50_OPStat10"
        Me.Bq40z50_OPStat10.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat10.TabIndex = 211
        Me.Bq40z50_OPStat10.Text = "SDV"
        Me.Bq40z50_OPStat10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat10, "Shutdown triggered via low pack voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat9
        '
        Me.Bq40z50_OPStat9.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat9.Location = New System.Drawing.Point(308, 175)
        Me.Bq40z50_OPStat9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat9.Name = "Bq40z50_OPStat9"
        Me.Bq40z50_OPStat9.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat9.TabIndex = 212
        Me.Bq40z50_OPStat9.Text = "SEC1"
        Me.Bq40z50_OPStat9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat9, "SEC1, SEC0 (Bits 9–8): SECURITY mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0, 0 = Reserved" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0, 1 = Full Access" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1, 0 = Unsealed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1, 1 = Sealed")
        '
        'Bq40z50_OPStat8
        '
        Me.Bq40z50_OPStat8.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat8.Location = New System.Drawing.Point(357, 175)
        Me.Bq40z50_OPStat8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat8.Name = "Bq40z50_OPStat8"
        Me.Bq40z50_OPStat8.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_OPStat8.TabIndex = 213
        Me.Bq40z50_OPStat8.Text = "SEC0"
        Me.Bq40z50_OPStat8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat8, "SEC1, SEC0 (Bits 9–8): SECURITY mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0, 0 = Reserved" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0, 1 = Full Access" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1, 0 = Unsealed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1, 1 = Sealed")
        '
        'Bq40z50_OPStat7
        '
        Me.Bq40z50_OPStat7.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat7.Location = New System.Drawing.Point(408, 175)
        Me.Bq40z50_OPStat7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat7.Name = "Bq40z50_OPStat7"
        Me.Bq40z50_OPStat7.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_OPStat7.TabIndex = 214
        Me.Bq40z50_OPStat7.Text = "BTPin"
        Me.Bq40z50_OPStat7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat7, "BTP_INT: Battery Trip Point Interrupt." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting and clearing this bit depends on" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "various conditions." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "See Section 6.9 from Bq40z50-R1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "technical reference for details.")
        '
        'Bq40z50_OPStat6
        '
        Me.Bq40z50_OPStat6.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat6.Location = New System.Drawing.Point(459, 175)
        Me.Bq40z50_OPStat6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat6.Name = "Bq40z50_OPStat6"
        Me.Bq40z50_OPStat6.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat6.TabIndex = 215
        Me.Bq40z50_OPStat6.Text = "RSVD"
        Me.Bq40z50_OPStat6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat6, "Reserved. Do not use.")
        '
        'Bq40z50_OPStat5
        '
        Me.Bq40z50_OPStat5.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat5.Location = New System.Drawing.Point(508, 175)
        Me.Bq40z50_OPStat5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat5.Name = "Bq40z50_OPStat5"
        Me.Bq40z50_OPStat5.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat5.TabIndex = 216
        Me.Bq40z50_OPStat5.Text = "FUSE"
        Me.Bq40z50_OPStat5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat5, "Fuse status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat4
        '
        Me.Bq40z50_OPStat4.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat4.Location = New System.Drawing.Point(557, 175)
        Me.Bq40z50_OPStat4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat4.Name = "Bq40z50_OPStat4"
        Me.Bq40z50_OPStat4.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_OPStat4.TabIndex = 217
        Me.Bq40z50_OPStat4.Text = "RSVD"
        Me.Bq40z50_OPStat4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat4, "Zero-Volt (Pre-Charge) charge FET Control:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = turn OFF pre-charge FET" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = turn ON pre-charge FET")
        '
        'Bq40z50_OPStat3
        '
        Me.Bq40z50_OPStat3.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat3.Location = New System.Drawing.Point(608, 175)
        Me.Bq40z50_OPStat3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat3.Name = "Bq40z50_OPStat3"
        Me.Bq40z50_OPStat3.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_OPStat3.TabIndex = 218
        Me.Bq40z50_OPStat3.Text = "PchG"
        Me.Bq40z50_OPStat3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat3, "Precharge FET status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat2
        '
        Me.Bq40z50_OPStat2.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat2.Location = New System.Drawing.Point(659, 175)
        Me.Bq40z50_OPStat2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat2.Name = "Bq40z50_OPStat2"
        Me.Bq40z50_OPStat2.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat2.TabIndex = 219
        Me.Bq40z50_OPStat2.Text = "CHG"
        Me.Bq40z50_OPStat2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat2, "CHG FET status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat1
        '
        Me.Bq40z50_OPStat1.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat1.Location = New System.Drawing.Point(708, 175)
        Me.Bq40z50_OPStat1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat1.Name = "Bq40z50_OPStat1"
        Me.Bq40z50_OPStat1.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat1.TabIndex = 220
        Me.Bq40z50_OPStat1.Text = "DSG"
        Me.Bq40z50_OPStat1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat1, "DSG FET status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(4, 137)
        Me.Label151.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(131, 17)
        Me.Label151.TabIndex = 203
        Me.Label151.Text = "Operation Status"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Location = New System.Drawing.Point(808, 176)
        Me.Label152.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(14, 16)
        Me.Label152.TabIndex = 205
        Me.Label152.Text = "L"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Location = New System.Drawing.Point(808, 156)
        Me.Label154.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(17, 16)
        Me.Label154.TabIndex = 204
        Me.Label154.Text = "H"
        '
        'Bq40z50_OPStat16
        '
        Me.Bq40z50_OPStat16.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat16.Location = New System.Drawing.Point(757, 156)
        Me.Bq40z50_OPStat16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat16.Name = "Bq40z50_OPStat16"
        Me.Bq40z50_OPStat16.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat16.TabIndex = 186
        Me.Bq40z50_OPStat16.Text = "SDM"
        Me.Bq40z50_OPStat16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat16, "Shutdown triggered via command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat31
        '
        Me.Bq40z50_OPStat31.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat31.Location = New System.Drawing.Point(8, 156)
        Me.Bq40z50_OPStat31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat31.Name = "Bq40z50_OPStat31"
        Me.Bq40z50_OPStat31.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_OPStat31.TabIndex = 187
        Me.Bq40z50_OPStat31.Text = "RSVD"
        Me.Bq40z50_OPStat31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat31, "Reserved. Do not use.")
        '
        'Bq40z50_OPStat30
        '
        Me.Bq40z50_OPStat30.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat30.Location = New System.Drawing.Point(59, 156)
        Me.Bq40z50_OPStat30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat30.Name = "Bq40z50_OPStat30"
        Me.Bq40z50_OPStat30.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat30.TabIndex = 188
        Me.Bq40z50_OPStat30.Text = "RSVD"
        Me.Bq40z50_OPStat30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat30, "Reserved. Do not use.")
        '
        'Bq40z50_OPStat29
        '
        Me.Bq40z50_OPStat29.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat29.Location = New System.Drawing.Point(108, 156)
        Me.Bq40z50_OPStat29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat29.Name = "Bq40z50_OPStat29"
        Me.Bq40z50_OPStat29.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat29.TabIndex = 189
        Me.Bq40z50_OPStat29.Text = "EmSH"
        Me.Bq40z50_OPStat29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat29, "EMSHUT: Emergency FET Shutdown" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat28
        '
        Me.Bq40z50_OPStat28.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat28.Location = New System.Drawing.Point(157, 156)
        Me.Bq40z50_OPStat28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat28.Name = "Bq40z50_OPStat28"
        Me.Bq40z50_OPStat28.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_OPStat28.TabIndex = 190
        Me.Bq40z50_OPStat28.Text = "CB"
        Me.Bq40z50_OPStat28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat28, "Cell balancing status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat27
        '
        Me.Bq40z50_OPStat27.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat27.Location = New System.Drawing.Point(208, 156)
        Me.Bq40z50_OPStat27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat27.Name = "Bq40z50_OPStat27"
        Me.Bq40z50_OPStat27.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_OPStat27.TabIndex = 191
        Me.Bq40z50_OPStat27.Text = "SlpCC"
        Me.Bq40z50_OPStat27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat27, "SLPCC: CC Measurement in SLEEP mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat26
        '
        Me.Bq40z50_OPStat26.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat26.Location = New System.Drawing.Point(259, 156)
        Me.Bq40z50_OPStat26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat26.Name = "Bq40z50_OPStat26"
        Me.Bq40z50_OPStat26.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat26.TabIndex = 192
        Me.Bq40z50_OPStat26.Text = "SlpAD"
        Me.Bq40z50_OPStat26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat26, "SLPAD: ADC Measurement in SLEEP mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat25
        '
        Me.Bq40z50_OPStat25.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat25.Location = New System.Drawing.Point(308, 156)
        Me.Bq40z50_OPStat25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat25.Name = "Bq40z50_OPStat25"
        Me.Bq40z50_OPStat25.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat25.TabIndex = 193
        Me.Bq40z50_OPStat25.Text = "SMBL"
        Me.Bq40z50_OPStat25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat25, resources.GetString("Bq40z50_OPStat25.ToolTip"))
        '
        'Bq40z50_OPStat24
        '
        Me.Bq40z50_OPStat24.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat24.Location = New System.Drawing.Point(357, 156)
        Me.Bq40z50_OPStat24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat24.Name = "Bq40z50_OPStat24"
        Me.Bq40z50_OPStat24.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_OPStat24.TabIndex = 194
        Me.Bq40z50_OPStat24.Text = "INIT"
        Me.Bq40z50_OPStat24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat24, "Initialization after full reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat15
        '
        Me.Bq40z50_OPStat15.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat15.Location = New System.Drawing.Point(8, 175)
        Me.Bq40z50_OPStat15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat15.Name = "Bq40z50_OPStat15"
        Me.Bq40z50_OPStat15.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_OPStat15.TabIndex = 195
        Me.Bq40z50_OPStat15.Text = "Sleep"
        Me.Bq40z50_OPStat15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat15, "SLEEP mode conditions met" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat23
        '
        Me.Bq40z50_OPStat23.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat23.Location = New System.Drawing.Point(408, 156)
        Me.Bq40z50_OPStat23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat23.Name = "Bq40z50_OPStat23"
        Me.Bq40z50_OPStat23.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_OPStat23.TabIndex = 196
        Me.Bq40z50_OPStat23.Text = "SlpM"
        Me.Bq40z50_OPStat23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat23, "SLEEP mode triggered via command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat22
        '
        Me.Bq40z50_OPStat22.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat22.Location = New System.Drawing.Point(459, 156)
        Me.Bq40z50_OPStat22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat22.Name = "Bq40z50_OPStat22"
        Me.Bq40z50_OPStat22.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat22.TabIndex = 197
        Me.Bq40z50_OPStat22.Text = "XL"
        Me.Bq40z50_OPStat22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat22, "400-kHz SMBus mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat21
        '
        Me.Bq40z50_OPStat21.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat21.Location = New System.Drawing.Point(508, 156)
        Me.Bq40z50_OPStat21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat21.Name = "Bq40z50_OPStat21"
        Me.Bq40z50_OPStat21.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat21.TabIndex = 198
        Me.Bq40z50_OPStat21.Text = "CalOf"
        Me.Bq40z50_OPStat21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat21, resources.GetString("Bq40z50_OPStat21.ToolTip"))
        '
        'Bq40z50_OPStat20
        '
        Me.Bq40z50_OPStat20.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat20.Location = New System.Drawing.Point(557, 156)
        Me.Bq40z50_OPStat20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat20.Name = "Bq40z50_OPStat20"
        Me.Bq40z50_OPStat20.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_OPStat20.TabIndex = 199
        Me.Bq40z50_OPStat20.Text = "CAL"
        Me.Bq40z50_OPStat20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat20, resources.GetString("Bq40z50_OPStat20.ToolTip"))
        '
        'Bq40z50_OPStat19
        '
        Me.Bq40z50_OPStat19.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat19.Location = New System.Drawing.Point(608, 156)
        Me.Bq40z50_OPStat19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat19.Name = "Bq40z50_OPStat19"
        Me.Bq40z50_OPStat19.Size = New System.Drawing.Size(51, 19)
        Me.Bq40z50_OPStat19.TabIndex = 200
        Me.Bq40z50_OPStat19.Text = "ACalm"
        Me.Bq40z50_OPStat19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat19, "AUTOCALM: Auto CC Offset Calibration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "by MAC AutoCCOffset()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = The gauge receives the MAC AutoCCOffset()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and starts the auto CC offset calibration." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Clear when the calibration is completed.")
        '
        'Bq40z50_OPStat18
        '
        Me.Bq40z50_OPStat18.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat18.Location = New System.Drawing.Point(659, 156)
        Me.Bq40z50_OPStat18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat18.Name = "Bq40z50_OPStat18"
        Me.Bq40z50_OPStat18.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat18.TabIndex = 201
        Me.Bq40z50_OPStat18.Text = "AUTH"
        Me.Bq40z50_OPStat18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat18, "Authentication in progress" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_OPStat17
        '
        Me.Bq40z50_OPStat17.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_OPStat17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_OPStat17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_OPStat17.Location = New System.Drawing.Point(708, 156)
        Me.Bq40z50_OPStat17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_OPStat17.Name = "Bq40z50_OPStat17"
        Me.Bq40z50_OPStat17.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_OPStat17.TabIndex = 202
        Me.Bq40z50_OPStat17.Text = "LED"
        Me.Bq40z50_OPStat17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_OPStat17, "LED Display" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = LED display is on." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = LED display is off.")
        '
        'Bq40z50_ChStat0
        '
        Me.Bq40z50_ChStat0.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat0.Location = New System.Drawing.Point(757, 101)
        Me.Bq40z50_ChStat0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat0.Name = "Bq40z50_ChStat0"
        Me.Bq40z50_ChStat0.Size = New System.Drawing.Size(50, 19)
        Me.Bq40z50_ChStat0.TabIndex = 171
        Me.Bq40z50_ChStat0.Text = "UT"
        Me.Bq40z50_ChStat0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Bq40z50_ChStat0, "Undertemperature Region" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Inactive")
        '
        'Bq40z50_ChStat14
        '
        Me.Bq40z50_ChStat14.BackColor = System.Drawing.Color.LightGray
        Me.Bq40z50_ChStat14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bq40z50_ChStat14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Bq40z50_ChStat14.Location = New System.Drawing.Point(59, 101)
        Me.Bq40z50_ChStat14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq40z50_ChStat14.Name = "Bq40z50_ChStat14"
        Me.Bq40z50_ChStat14.Size = New System.Drawing.Size(50, 19)
    End Sub


End Class
