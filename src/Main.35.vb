Imports System.Management
Imports System.Media
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))

        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(504, 60)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(32, 17)
        Me.Label64.TabIndex = 188
        Me.Label64.Text = "Hex"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(201, 114)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(32, 17)
        Me.Label122.TabIndex = 188
        Me.Label122.Text = "Hex"
        '
        'SpecificationInfoValue
        '
        Me.SpecificationInfoValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SpecificationInfoValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecificationInfoValue.Location = New System.Drawing.Point(144, 114)
        Me.SpecificationInfoValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SpecificationInfoValue.Name = "SpecificationInfoValue"
        Me.SpecificationInfoValue.Size = New System.Drawing.Size(53, 16)
        Me.SpecificationInfoValue.TabIndex = 187
        Me.SpecificationInfoValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SpecificationInfoLabel
        '
        Me.SpecificationInfoLabel.AutoSize = True
        Me.SpecificationInfoLabel.BackColor = System.Drawing.Color.Transparent
        Me.SpecificationInfoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecificationInfoLabel.Location = New System.Drawing.Point(8, 114)
        Me.SpecificationInfoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SpecificationInfoLabel.Name = "SpecificationInfoLabel"
        Me.SpecificationInfoLabel.Size = New System.Drawing.Size(115, 17)
        Me.SpecificationInfoLabel.TabIndex = 186
        Me.SpecificationInfoLabel.Text = "Specification Info"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(201, 87)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(28, 17)
        Me.Label119.TabIndex = 185
        Me.Label119.Text = "mV"
        '
        'DesignVoltageValue
        '
        Me.DesignVoltageValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DesignVoltageValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignVoltageValue.Location = New System.Drawing.Point(144, 87)
        Me.DesignVoltageValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DesignVoltageValue.Name = "DesignVoltageValue"
        Me.DesignVoltageValue.Size = New System.Drawing.Size(53, 16)
        Me.DesignVoltageValue.TabIndex = 184
        Me.DesignVoltageValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DesignVoltageLabel
        '
        Me.DesignVoltageLabel.AutoSize = True
        Me.DesignVoltageLabel.BackColor = System.Drawing.Color.Transparent
        Me.DesignVoltageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignVoltageLabel.Location = New System.Drawing.Point(8, 87)
        Me.DesignVoltageLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DesignVoltageLabel.Name = "DesignVoltageLabel"
        Me.DesignVoltageLabel.Size = New System.Drawing.Size(104, 17)
        Me.DesignVoltageLabel.TabIndex = 183
        Me.DesignVoltageLabel.Text = "Design Voltage"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(201, 60)
        Me.Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(36, 17)
        Me.Label116.TabIndex = 182
        Me.Label116.Text = "mAh"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(201, 33)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(37, 17)
        Me.Label113.TabIndex = 182
        Me.Label113.Text = "Unit"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DesignCapacityValue
        '
        Me.DesignCapacityValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DesignCapacityValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignCapacityValue.Location = New System.Drawing.Point(144, 60)
        Me.DesignCapacityValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DesignCapacityValue.Name = "DesignCapacityValue"
        Me.DesignCapacityValue.Size = New System.Drawing.Size(53, 16)
        Me.DesignCapacityValue.TabIndex = 181
        Me.DesignCapacityValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(8, 33)
        Me.Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(49, 17)
        Me.Label115.TabIndex = 180
        Me.Label115.Text = "Name"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DesignCapacityLabel
        '
        Me.DesignCapacityLabel.AutoSize = True
        Me.DesignCapacityLabel.BackColor = System.Drawing.Color.Transparent
        Me.DesignCapacityLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignCapacityLabel.Location = New System.Drawing.Point(8, 60)
        Me.DesignCapacityLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DesignCapacityLabel.Name = "DesignCapacityLabel"
        Me.DesignCapacityLabel.Size = New System.Drawing.Size(110, 17)
        Me.DesignCapacityLabel.TabIndex = 180
        Me.DesignCapacityLabel.Text = "Design Capacity"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(144, 33)
        Me.Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(49, 17)
        Me.Label114.TabIndex = 181
        Me.Label114.Text = "Value"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27742G1StatusGroupBox
        '
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.StatusLabel7)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.StatusLabel5)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.StatusLabel3)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.StatusLabel1)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.StatusLabel8)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.StatusLabel6)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.StatusLabel4)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.StatusLabel2)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.PCon0)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.PCon6)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.PCon5)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.PCon4)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.PCon3)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.PCon2)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.PCon1)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.PCon8)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.PCon7)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.PCon14)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.PCon13)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.PCon12)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.PCon11)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.PCon10)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.PCon9)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.PCon15)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Safety0)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Safety6)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Safety5)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Safety4)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Safety3)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Safety2)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Safety1)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Safety8)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Safety7)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Safety14)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Safety13)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Safety12)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Safety11)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Safety10)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Safety9)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Safety15)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Flags0)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Flags6)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Flags5)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Flags4)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Flags3)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Flags2)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Flags1)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Flags8)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Flags7)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Flags14)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Flags13)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Flags12)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Flags11)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Flags10)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Flags9)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Flags15)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Control0)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Control6)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Control5)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Control4)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Control3)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Control2)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Control1)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Control8)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Control7)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Control14)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Control13)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Control12)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Control11)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Control10)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Control9)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.Control15)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.PackConfStatus)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.SafetyStatus)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.FlagsStatus)
        Me.Bq27742G1StatusGroupBox.Controls.Add(Me.ControlStatus)
        Me.Bq27742G1StatusGroupBox.Location = New System.Drawing.Point(8, 551)
        Me.Bq27742G1StatusGroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq27742G1StatusGroupBox.Name = "Bq27742G1StatusGroupBox"
        Me.Bq27742G1StatusGroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.Bq27742G1StatusGroupBox.Size = New System.Drawing.Size(645, 197)
        Me.Bq27742G1StatusGroupBox.TabIndex = 201
        Me.Bq27742G1StatusGroupBox.TabStop = False
        Me.Bq27742G1StatusGroupBox.Text = "Status Bit Registers"
        '
        'StatusLabel7
        '
        Me.StatusLabel7.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel7.Location = New System.Drawing.Point(51, 151)
        Me.StatusLabel7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatusLabel7.Name = "StatusLabel7"
        Me.StatusLabel7.Size = New System.Drawing.Size(16, 17)
        Me.StatusLabel7.TabIndex = 265
        Me.StatusLabel7.Text = "H"
        '
        'StatusLabel5
        '
        Me.StatusLabel5.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel5.Location = New System.Drawing.Point(51, 107)
        Me.StatusLabel5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatusLabel5.Name = "StatusLabel5"
        Me.StatusLabel5.Size = New System.Drawing.Size(16, 17)
        Me.StatusLabel5.TabIndex = 264
        Me.StatusLabel5.Text = "H"
        '
        'StatusLabel3
        '
        Me.StatusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel3.Location = New System.Drawing.Point(51, 63)
        Me.StatusLabel3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatusLabel3.Name = "StatusLabel3"
        Me.StatusLabel3.Size = New System.Drawing.Size(16, 17)
        Me.StatusLabel3.TabIndex = 263
        Me.StatusLabel3.Text = "H"
        '
        'StatusLabel1
        '
        Me.StatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel1.Location = New System.Drawing.Point(51, 18)
        Me.StatusLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatusLabel1.Name = "StatusLabel1"
        Me.StatusLabel1.Size = New System.Drawing.Size(16, 17)
        Me.StatusLabel1.TabIndex = 262
        Me.StatusLabel1.Text = "H"
        '
        'StatusLabel8
        '
        Me.StatusLabel8.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel8.Location = New System.Drawing.Point(51, 169)
        Me.StatusLabel8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatusLabel8.Name = "StatusLabel8"
        Me.StatusLabel8.Size = New System.Drawing.Size(16, 17)
        Me.StatusLabel8.TabIndex = 261
        Me.StatusLabel8.Text = "L"
        '
        'StatusLabel6
        '
        Me.StatusLabel6.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel6.Location = New System.Drawing.Point(51, 126)
        Me.StatusLabel6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatusLabel6.Name = "StatusLabel6"
        Me.StatusLabel6.Size = New System.Drawing.Size(16, 17)
        Me.StatusLabel6.TabIndex = 260
        Me.StatusLabel6.Text = "L"
        '
        'StatusLabel4
        '
        Me.StatusLabel4.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel4.Location = New System.Drawing.Point(51, 81)
        Me.StatusLabel4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatusLabel4.Name = "StatusLabel4"
        Me.StatusLabel4.Size = New System.Drawing.Size(16, 17)
        Me.StatusLabel4.TabIndex = 259
        Me.StatusLabel4.Text = "L"
        '
        'StatusLabel2
        '
        Me.StatusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel2.Location = New System.Drawing.Point(51, 37)
        Me.StatusLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatusLabel2.Name = "StatusLabel2"
        Me.StatusLabel2.Size = New System.Drawing.Size(16, 17)
        Me.StatusLabel2.TabIndex = 258
        Me.StatusLabel2.Text = "L"
        '
        'PCon0
        '
        Me.PCon0.BackColor = System.Drawing.Color.LightGray
        Me.PCon0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PCon0.Location = New System.Drawing.Point(559, 169)
        Me.PCon0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PCon0.Name = "PCon0"
        Me.PCon0.Size = New System.Drawing.Size(71, 19)
        Me.PCon0.TabIndex = 257
        Me.PCon0.Text = "TempS"
        Me.PCon0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.PCon0, "TEMPS - Selects external thermistor for Temperature() measurements." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'PCon6
        '
        Me.PCon6.BackColor = System.Drawing.Color.LightGray
        Me.PCon6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PCon6.Location = New System.Drawing.Point(139, 169)
        Me.PCon6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PCon6.Name = "PCon6"
        Me.PCon6.Size = New System.Drawing.Size(71, 19)
        Me.PCon6.TabIndex = 256
        Me.PCon6.Text = "RFacSt"
        Me.PCon6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.PCon6, "RFACTSTEP - Enables Ra step up/down to Max/Min" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Res Factor before disabling Ra upda" & _
                "tes.")
        '
        'PCon5
        '
        Me.PCon5.BackColor = System.Drawing.Color.LightGray
        Me.PCon5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PCon5.Location = New System.Drawing.Point(209, 169)
        Me.PCon5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PCon5.Name = "PCon5"
        Me.PCon5.Size = New System.Drawing.Size(71, 19)
        Me.PCon5.TabIndex = 255
        Me.PCon5.Text = "Sleep"
        Me.PCon5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.PCon5, "SLEEP - The fuel gauge can enter sleep, if operating conditions allow." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'PCon4
        '
        Me.PCon4.BackColor = System.Drawing.Color.LightGray
        Me.PCon4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PCon4.Location = New System.Drawing.Point(279, 169)
        Me.PCon4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PCon4.Name = "PCon4"
        Me.PCon4.Size = New System.Drawing.Size(71, 19)
        Me.PCon4.TabIndex = 254
        Me.PCon4.Text = "RMFCC"
        Me.PCon4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.PCon4, "RMFCC - RM is updated with the value from FCC, on valid charge termination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True whe" & _
                "n set.")
        '
        'PCon3
        '
        Me.PCon3.BackColor = System.Drawing.Color.LightGray
        Me.PCon3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PCon3.Location = New System.Drawing.Point(349, 169)
        Me.PCon3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PCon3.Name = "PCon3"
        Me.PCon3.Size = New System.Drawing.Size(71, 19)
        Me.PCon3.TabIndex = 253
        Me.PCon3.Text = "RSoCH1"
        Me.PCon3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCon2
        '
        Me.PCon2.BackColor = System.Drawing.Color.LightGray
        Me.PCon2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PCon2.Location = New System.Drawing.Point(419, 169)
        Me.PCon2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PCon2.Name = "PCon2"
        Me.PCon2.Size = New System.Drawing.Size(71, 19)
        Me.PCon2.TabIndex = 252
        Me.PCon2.Text = "RMH100"
        Me.PCon2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCon1
        '
        Me.PCon1.BackColor = System.Drawing.Color.LightGray
        Me.PCon1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PCon1.Location = New System.Drawing.Point(489, 169)
        Me.PCon1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PCon1.Name = "PCon1"
        Me.PCon1.Size = New System.Drawing.Size(71, 19)
        Me.PCon1.TabIndex = 251
        Me.PCon1.Text = "RMH0"
        Me.PCon1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCon8
        '
        Me.PCon8.BackColor = System.Drawing.Color.LightGray
        Me.PCon8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PCon8.Location = New System.Drawing.Point(559, 151)
        Me.PCon8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PCon8.Name = "PCon8"
        Me.PCon8.Size = New System.Drawing.Size(71, 19)
        Me.PCon8.TabIndex = 250
        Me.PCon8.Text = "RSNS0"
        Me.PCon8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.PCon8, "IWAKE, RSNS1, RSNS0 - These bits configure the current wake function")
        '
        'PCon7
        '
        Me.PCon7.BackColor = System.Drawing.Color.LightGray
        Me.PCon7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PCon7.Location = New System.Drawing.Point(69, 169)
        Me.PCon7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PCon7.Name = "PCon7"
        Me.PCon7.Size = New System.Drawing.Size(71, 19)
        Me.PCon7.TabIndex = 249
        Me.PCon7.Text = "GNDsel"
        Me.PCon7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.PCon7, "GNDSEL = The ADC ground select control. The VSS (pins C1 and C2)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is selected a" & _
                "s ground reference when the bit is clear. Pin A1 is selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the bit is " & _
                "set.")
        '
        'PCon14
        '
        Me.PCon14.BackColor = System.Drawing.Color.LightGray
        Me.PCon14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PCon14.Location = New System.Drawing.Point(139, 151)
        Me.PCon14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PCon14.Name = "PCon14"
        Me.PCon14.Size = New System.Drawing.Size(71, 19)
        Me.PCon14.TabIndex = 248
        Me.PCon14.Text = "HostIPU"
        Me.PCon14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.PCon14, "HOSTIPU = Internal 1.8 V pullup resistor (RC2 Pin)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = disabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = enabled")
        '
        'PCon13
        '
        Me.PCon13.BackColor = System.Drawing.Color.LightGray
        Me.PCon13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PCon13.Location = New System.Drawing.Point(209, 151)
        Me.PCon13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PCon13.Name = "PCon13"
        Me.PCon13.Size = New System.Drawing.Size(71, 19)
        Me.PCon13.TabIndex = 247
        Me.PCon13.Text = "HostIpol"
        Me.PCon13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.PCon13, "HOSTIPol - Polarity for Interrupt pin." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = active low" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = acti" & _
                "ve high")
        '
        'PCon12
        '
        Me.PCon12.BackColor = System.Drawing.Color.LightGray
        Me.PCon12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PCon12.Location = New System.Drawing.Point(279, 151)
        Me.PCon12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PCon12.Name = "PCon12"
        Me.PCon12.Size = New System.Drawing.Size(71, 19)
        Me.PCon12.TabIndex = 246
        Me.PCon12.Text = "HostIE"
        Me.PCon12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.PCon12, "HOSTIE = Enables RC2 pin interrupts.")
        '
        'PCon11
        '
        Me.PCon11.BackColor = System.Drawing.Color.LightGray
        Me.PCon11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PCon11.Location = New System.Drawing.Point(349, 151)
        Me.PCon11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PCon11.Name = "PCon11"
        Me.PCon11.Size = New System.Drawing.Size(71, 19)
        Me.PCon11.TabIndex = 245
        Me.PCon11.Text = "RSoCH99"
        Me.PCon11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.PCon11, "SOCHold99 - The fuel gauge will prevent StateofCharge()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from reporting 100% u" & _
                "ntil Flags()[FC] is set. Set to 1 to enable.")
        '
        'PCon10
        '
        Me.PCon10.BackColor = System.Drawing.Color.LightGray
        Me.PCon10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PCon10.Location = New System.Drawing.Point(419, 151)
        Me.PCon10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PCon10.Name = "PCon10"
        Me.PCon10.Size = New System.Drawing.Size(71, 19)
        Me.PCon10.TabIndex = 244
        Me.PCon10.Text = "IWAKE"
        Me.PCon10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.PCon10, "IWAKE, RSNS1, RSNS0 - These bits configure the current wake function")
        '
        'PCon9
        '
        Me.PCon9.BackColor = System.Drawing.Color.LightGray
        Me.PCon9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PCon9.Location = New System.Drawing.Point(489, 151)
        Me.PCon9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PCon9.Name = "PCon9"
        Me.PCon9.Size = New System.Drawing.Size(71, 19)
        Me.PCon9.TabIndex = 243
        Me.PCon9.Text = "RSNS1"
        Me.PCon9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.PCon9, "IWAKE, RSNS1, RSNS0 - These bits configure the current wake function")
        '
        'PCon15
        '
        Me.PCon15.BackColor = System.Drawing.Color.LightGray
        Me.PCon15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PCon15.Location = New System.Drawing.Point(69, 151)
        Me.PCon15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PCon15.Name = "PCon15"
        Me.PCon15.Size = New System.Drawing.Size(71, 19)
        Me.PCon15.TabIndex = 242
        Me.PCon15.Text = "RSVD"
        Me.PCon15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.PCon15, "RSVD = Bit 15 is reserved." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Must be 0.")
        '
        'Safety0
        '
        Me.Safety0.BackColor = System.Drawing.Color.LightGray
        Me.Safety0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Safety0.Location = New System.Drawing.Point(559, 126)
        Me.Safety0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Safety0.Name = "Safety0"
        Me.Safety0.Size = New System.Drawing.Size(71, 19)
        Me.Safety0.TabIndex = 241
        Me.Safety0.Text = "UVP"
        Me.Safety0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Safety0, "UVP = Undervoltage condition detected." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Safety6
        '
        Me.Safety6.BackColor = System.Drawing.Color.LightGray
        Me.Safety6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Safety6.Location = New System.Drawing.Point(139, 126)
        Me.Safety6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Safety6.Name = "Safety6"
        Me.Safety6.Size = New System.Drawing.Size(71, 19)
        Me.Safety6.TabIndex = 240
        Me.Safety6.Text = "RSVD"
        Me.Safety6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Safety6, "RSVD = Reserved")
        '
        'Safety5
        '
        Me.Safety5.BackColor = System.Drawing.Color.LightGray
        Me.Safety5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Safety5.Location = New System.Drawing.Point(209, 126)
        Me.Safety5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Safety5.Name = "Safety5"
        Me.Safety5.Size = New System.Drawing.Size(71, 19)
        Me.Safety5.TabIndex = 239
        Me.Safety5.Text = "ISD"
        Me.Safety5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Safety5, "ISD = Internal Short condition is detected." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Safety4
        '
        Me.Safety4.BackColor = System.Drawing.Color.LightGray
        Me.Safety4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Safety4.Location = New System.Drawing.Point(279, 126)
        Me.Safety4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Safety4.Name = "Safety4"
        Me.Safety4.Size = New System.Drawing.Size(71, 19)
        Me.Safety4.TabIndex = 238
        Me.Safety4.Text = "TDD"
        Me.Safety4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Safety4, "TDD = Tab Disconnect condition is detected." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Safety3
        '
        Me.Safety3.BackColor = System.Drawing.Color.LightGray
        Me.Safety3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Safety3.Location = New System.Drawing.Point(349, 126)
        Me.Safety3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Safety3.Name = "Safety3"
        Me.Safety3.Size = New System.Drawing.Size(71, 19)
        Me.Safety3.TabIndex = 237
        Me.Safety3.Text = "OTC"
        Me.Safety3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Safety3, "OTC = Overtemperature in charge condition detected." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Safety2
        '
        Me.Safety2.BackColor = System.Drawing.Color.LightGray
        Me.Safety2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Safety2.Location = New System.Drawing.Point(419, 126)
        Me.Safety2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Safety2.Name = "Safety2"
        Me.Safety2.Size = New System.Drawing.Size(71, 19)
        Me.Safety2.TabIndex = 236
        Me.Safety2.Text = "OTD"
        Me.Safety2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Safety2, "OTD = Overtemperature in discharge condition detected." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Safety1
        '
        Me.Safety1.BackColor = System.Drawing.Color.LightGray
        Me.Safety1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Safety1.Location = New System.Drawing.Point(489, 126)
        Me.Safety1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Safety1.Name = "Safety1"
        Me.Safety1.Size = New System.Drawing.Size(71, 19)
        Me.Safety1.TabIndex = 235
        Me.Safety1.Text = "OVP"
        Me.Safety1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Safety1, "OVP = Overvoltage condition detected." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Safety8
        '
        Me.Safety8.BackColor = System.Drawing.Color.LightGray
        Me.Safety8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Safety8.Location = New System.Drawing.Point(559, 107)
        Me.Safety8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Safety8.Name = "Safety8"
        Me.Safety8.Size = New System.Drawing.Size(71, 19)
        Me.Safety8.TabIndex = 234
        Me.Safety8.Text = "RSVD"
        Me.Safety8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Safety8, "RSVD = Reserved")
        '
        'Safety7
        '
        Me.Safety7.BackColor = System.Drawing.Color.LightGray
        Me.Safety7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Safety7.Location = New System.Drawing.Point(69, 126)
        Me.Safety7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Safety7.Name = "Safety7"
        Me.Safety7.Size = New System.Drawing.Size(71, 19)
        Me.Safety7.TabIndex = 233
        Me.Safety7.Text = "INVchk"
        Me.Safety7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Safety7, "INV_PROT_CHKSUM = Invalid protector checksum detected." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Safety14
        '
        Me.Safety14.BackColor = System.Drawing.Color.LightGray
        Me.Safety14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Safety14.Location = New System.Drawing.Point(139, 107)
        Me.Safety14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Safety14.Name = "Safety14"
        Me.Safety14.Size = New System.Drawing.Size(71, 19)
        Me.Safety14.TabIndex = 232
        Me.Safety14.Text = "RSVD"
        Me.Safety14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Safety14, "RSVD = Reserved")
        '
        'Safety13
        '
        Me.Safety13.BackColor = System.Drawing.Color.LightGray
        Me.Safety13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Safety13.Location = New System.Drawing.Point(209, 107)
        Me.Safety13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Safety13.Name = "Safety13"
        Me.Safety13.Size = New System.Drawing.Size(71, 19)
        Me.Safety13.TabIndex = 231
        Me.Safety13.Text = "RSVD"
        Me.Safety13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Safety13, "RSVD = Reserved")
        '
        'Safety12
        '
        Me.Safety12.BackColor = System.Drawing.Color.LightGray
        Me.Safety12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Safety12.Location = New System.Drawing.Point(279, 107)
        Me.Safety12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Safety12.Name = "Safety12"
        Me.Safety12.Size = New System.Drawing.Size(71, 19)
        Me.Safety12.TabIndex = 230
        Me.Safety12.Text = "RSVD"
        Me.Safety12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Safety12, "RSVD = Reserved")
        '
        'Safety11
        '
        Me.Safety11.BackColor = System.Drawing.Color.LightGray
        Me.Safety11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Safety11.Location = New System.Drawing.Point(349, 107)
        Me.Safety11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Safety11.Name = "Safety11"
        Me.Safety11.Size = New System.Drawing.Size(71, 19)
        Me.Safety11.TabIndex = 229
        Me.Safety11.Text = "RSVD"
        Me.Safety11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Safety11, "RSVD = Reserved")
        '
        'Safety10
        '
        Me.Safety10.BackColor = System.Drawing.Color.LightGray
        Me.Safety10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Safety10.Location = New System.Drawing.Point(419, 107)
        Me.Safety10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Safety10.Name = "Safety10"
        Me.Safety10.Size = New System.Drawing.Size(71, 19)
        Me.Safety10.TabIndex = 228
        Me.Safety10.Text = "RSVD"
        Me.Safety10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Safety10, "RSVD = Reserved")
        '
        'Safety9
        '
        Me.Safety9.BackColor = System.Drawing.Color.LightGray
        Me.Safety9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Safety9.Location = New System.Drawing.Point(489, 107)
        Me.Safety9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Safety9.Name = "Safety9"
        Me.Safety9.Size = New System.Drawing.Size(71, 19)
        Me.Safety9.TabIndex = 227
        Me.Safety9.Text = "RSVD"
        Me.Safety9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Safety9, "RSVD = Reserved")
        '
        'Safety15
        '
        Me.Safety15.BackColor = System.Drawing.Color.LightGray
        Me.Safety15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Safety15.Location = New System.Drawing.Point(69, 107)
        Me.Safety15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Safety15.Name = "Safety15"
        Me.Safety15.Size = New System.Drawing.Size(71, 19)
        Me.Safety15.TabIndex = 226
        Me.Safety15.Text = "RSVD"
        Me.Safety15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Safety15, "RSVD = Reserved")
        '
        'Flags0
        '
        Me.Flags0.BackColor = System.Drawing.Color.LightGray
        Me.Flags0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Flags0.Location = New System.Drawing.Point(559, 81)
        Me.Flags0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Flags0.Name = "Flags0"
        Me.Flags0.Size = New System.Drawing.Size(71, 19)
        Me.Flags0.TabIndex = 225
        Me.Flags0.Text = "DSG"
        Me.Flags0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Flags0, "DSG = Discharging detected." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Flags6
        '
        Me.Flags6.BackColor = System.Drawing.Color.LightGray
        Me.Flags6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Flags6.Location = New System.Drawing.Point(139, 81)
        Me.Flags6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Flags6.Name = "Flags6"
        Me.Flags6.Size = New System.Drawing.Size(71, 19)
        Me.Flags6.TabIndex = 224
        Me.Flags6.Text = "RSVD"
        Me.Flags6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Flags6, "RSVD = Reserved")
        '
        'Flags5
        '
        Me.Flags5.BackColor = System.Drawing.Color.LightGray
        Me.Flags5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Flags5.Location = New System.Drawing.Point(209, 81)
        Me.Flags5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Flags5.Name = "Flags5"
        Me.Flags5.Size = New System.Drawing.Size(71, 19)
        Me.Flags5.TabIndex = 223
        Me.Flags5.Text = "RSVD"
        Me.Flags5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Flags5, "RSVD = Reserved")
        '
        'Flags4
        '
        Me.Flags4.BackColor = System.Drawing.Color.LightGray
        Me.Flags4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Flags4.Location = New System.Drawing.Point(279, 81)
        Me.Flags4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Flags4.Name = "Flags4"
        Me.Flags4.Size = New System.Drawing.Size(71, 19)
        Me.Flags4.TabIndex = 222
        Me.Flags4.Text = "IMaxInt"
        Me.Flags4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Flags4, "IMAX = Indicates that the computed Imax() value has changed enough to signal an in" & _
                "terrupt." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Flags3
        '
        Me.Flags3.BackColor = System.Drawing.Color.LightGray
        Me.Flags3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Flags3.Location = New System.Drawing.Point(349, 81)
        Me.Flags3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Flags3.Name = "Flags3"
        Me.Flags3.Size = New System.Drawing.Size(71, 19)
        Me.Flags3.TabIndex = 221
        Me.Flags3.Text = "CHG"
        Me.Flags3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Flags3, "CHG = (Fast) charging allowed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Flags2
        '
        Me.Flags2.BackColor = System.Drawing.Color.LightGray
        Me.Flags2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Flags2.Location = New System.Drawing.Point(419, 81)
        Me.Flags2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Flags2.Name = "Flags2"
        Me.Flags2.Size = New System.Drawing.Size(71, 19)
        Me.Flags2.TabIndex = 220
        Me.Flags2.Text = "SOC1"
        Me.Flags2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Flags2, "SOC1 = State-of-Charge Threshold 1 (SOC1 Set) reached." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Flags1
        '
        Me.Flags1.BackColor = System.Drawing.Color.LightGray
        Me.Flags1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Flags1.Location = New System.Drawing.Point(489, 81)
        Me.Flags1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Flags1.Name = "Flags1"
        Me.Flags1.Size = New System.Drawing.Size(71, 19)
        Me.Flags1.TabIndex = 219
        Me.Flags1.Text = "SOCF"
        Me.Flags1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Flags1, "SOCF = State-of-Charge Threshold Final (SOCF Set %) reached." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Flags8
        '
        Me.Flags8.BackColor = System.Drawing.Color.LightGray
        Me.Flags8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Flags8.Location = New System.Drawing.Point(559, 63)
        Me.Flags8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Flags8.Name = "Flags8"
        Me.Flags8.Size = New System.Drawing.Size(71, 19)
        Me.Flags8.TabIndex = 218
        Me.Flags8.Text = "RSVD"
        Me.Flags8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Flags8, "RSVD = Reserved")
        '
        'Flags7
        '
        Me.Flags7.BackColor = System.Drawing.Color.LightGray
        Me.Flags7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Flags7.Location = New System.Drawing.Point(69, 81)
        Me.Flags7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Flags7.Name = "Flags7"
        Me.Flags7.Size = New System.Drawing.Size(71, 19)
        Me.Flags7.TabIndex = 217
        Me.Flags7.Text = "CHGSusp"
        Me.Flags7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Flags7, "CHG_SUS = Charge Suspend indicates that temperature is < T1 Temp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or > T5 " & _
                "Temp while charging is active." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Flags14
        '
        Me.Flags14.BackColor = System.Drawing.Color.LightGray
        Me.Flags14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Flags14.Location = New System.Drawing.Point(139, 63)
        Me.Flags14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Flags14.Name = "Flags14"
        Me.Flags14.Size = New System.Drawing.Size(71, 19)
        Me.Flags14.TabIndex = 216
        Me.Flags14.Text = "RSVD"
        Me.Flags14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Flags14, "RSVD = Reserved")
        '
        'Flags13
        '
        Me.Flags13.BackColor = System.Drawing.Color.LightGray
        Me.Flags13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Flags13.Location = New System.Drawing.Point(209, 63)
        Me.Flags13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Flags13.Name = "Flags13"
        Me.Flags13.Size = New System.Drawing.Size(71, 19)
        Me.Flags13.TabIndex = 215
        Me.Flags13.Text = "BatHI"
        Me.Flags13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Flags13, "BATHI = Battery High bit indicating a high battery voltage condition.")
        '
        'Flags12
        '
        Me.Flags12.BackColor = System.Drawing.Color.LightGray
        Me.Flags12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Flags12.Location = New System.Drawing.Point(279, 63)
        Me.Flags12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Flags12.Name = "Flags12"
        Me.Flags12.Size = New System.Drawing.Size(71, 19)
        Me.Flags12.TabIndex = 214
        Me.Flags12.Text = "BatLOW"
        Me.Flags12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Flags12, "BATLOW = Battery Low bit indicating a low battery voltage condition.")
        '
        'Flags11
        '
        Me.Flags11.BackColor = System.Drawing.Color.LightGray
        Me.Flags11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Flags11.Location = New System.Drawing.Point(349, 63)
        Me.Flags11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Flags11.Name = "Flags11"
        Me.Flags11.Size = New System.Drawing.Size(71, 19)
        Me.Flags11.TabIndex = 213
        Me.Flags11.Text = "CHGInh"
        Me.Flags11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Flags11, "CHG_INH = Charge Inhibit indicates that temperature is < T1 Temp or > T4 Temp whi" & _
                "le charging is not active." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Flags10
        '
        Me.Flags10.BackColor = System.Drawing.Color.LightGray
        Me.Flags10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Flags10.Location = New System.Drawing.Point(419, 63)
        Me.Flags10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Flags10.Name = "Flags10"
        Me.Flags10.Size = New System.Drawing.Size(71, 19)
        Me.Flags10.TabIndex = 212
        Me.Flags10.Text = "RSVD"
        Me.Flags10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Flags10, "RSVD = Reserved")
        '
        'Flags9
        '
        Me.Flags9.BackColor = System.Drawing.Color.LightGray
        Me.Flags9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Flags9.Location = New System.Drawing.Point(489, 63)
        Me.Flags9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Flags9.Name = "Flags9"
        Me.Flags9.Size = New System.Drawing.Size(71, 19)
        Me.Flags9.TabIndex = 211
        Me.Flags9.Text = "FC"
        Me.Flags9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Flags9, "FC = Full-charged state is detected. FC is set when charge termination" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is reached" & _
                " and FC Set % = –1 or State of Charge is larger than FC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set % and FC Set" & _
                " % is not –1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Flags15
        '
        Me.Flags15.BackColor = System.Drawing.Color.LightGray
        Me.Flags15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Flags15.Location = New System.Drawing.Point(69, 63)
        Me.Flags15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Flags15.Name = "Flags15"
        Me.Flags15.Size = New System.Drawing.Size(71, 19)
        Me.Flags15.TabIndex = 210
        Me.Flags15.Text = "RSVD"
        Me.Flags15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Flags15, "RSVD = Reserved")
        '
        'Control0
        '
        Me.Control0.BackColor = System.Drawing.Color.LightGray
        Me.Control0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Control0.Location = New System.Drawing.Point(559, 36)
        Me.Control0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Control0.Name = "Control0"
        Me.Control0.Size = New System.Drawing.Size(71, 19)
        Me.Control0.TabIndex = 209
        Me.Control0.Text = "QEN"
        Me.Control0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Control0, "QEN = Status bit indicating the Qmax updates are enabled." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Control6
        '
        Me.Control6.BackColor = System.Drawing.Color.LightGray
        Me.Control6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Control6.Location = New System.Drawing.Point(139, 36)
        Me.Control6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Control6.Name = "Control6"
        Me.Control6.Size = New System.Drawing.Size(71, 19)
        Me.Control6.TabIndex = 208
        Me.Control6.Text = "FETtest"
        Me.Control6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Control6, "FETTST = Status bit indicating the state of the FET test." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set. Default is 0.")
        '
        'Control5
        '
        Me.Control5.BackColor = System.Drawing.Color.LightGray
        Me.Control5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Control5.Location = New System.Drawing.Point(209, 36)
        Me.Control5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Control5.Name = "Control5"
        Me.Control5.Size = New System.Drawing.Size(71, 19)
        Me.Control5.TabIndex = 207
        Me.Control5.Text = "FullSleep"
        Me.Control5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Control5, resources.GetString("Control5.ToolTip"))
        '
        'Control4
        '
        Me.Control4.BackColor = System.Drawing.Color.LightGray
        Me.Control4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Control4.Location = New System.Drawing.Point(279, 36)
        Me.Control4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Control4.Name = "Control4"
        Me.Control4.Size = New System.Drawing.Size(71, 19)
        Me.Control4.TabIndex = 206
        Me.Control4.Text = "Sleep"
        Me.Control4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Control4, "SLEEP = Status bit indicating the fuel gauge is in SLEEP mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Control3
        '
        Me.Control3.BackColor = System.Drawing.Color.LightGray
        Me.Control3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Control3.Location = New System.Drawing.Point(349, 36)
        Me.Control3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Control3.Name = "Control3"
        Me.Control3.Size = New System.Drawing.Size(71, 19)
        Me.Control3.TabIndex = 205
        Me.Control3.Text = "LDMD"
        Me.Control3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Control3, "LDMD = Status bit indicating the Impedance Track algorithm is using constant-power" & _
                " model." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set. Default is 0 (constant-current model).")
        '
        'Control2
        '
        Me.Control2.BackColor = System.Drawing.Color.LightGray
        Me.Control2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Control2.Location = New System.Drawing.Point(419, 36)
        Me.Control2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Control2.Name = "Control2"
        Me.Control2.Size = New System.Drawing.Size(71, 19)
        Me.Control2.TabIndex = 204
        Me.Control2.Text = "RupDis"
        Me.Control2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Control2, "RUP_DIS = Status bit indicating the Ra table updates are disabled." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Control1
        '
        Me.Control1.BackColor = System.Drawing.Color.LightGray
        Me.Control1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Control1.Location = New System.Drawing.Point(489, 36)
        Me.Control1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Control1.Name = "Control1"
        Me.Control1.Size = New System.Drawing.Size(71, 19)
        Me.Control1.TabIndex = 203
        Me.Control1.Text = "VOC"
        Me.Control1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Control1, "VOK = Status bit indicating cell voltages are OK for Qmax updates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "True when set.")
        '
        'Control8
        '
        Me.Control8.BackColor = System.Drawing.Color.LightGray
        Me.Control8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Control8.Location = New System.Drawing.Point(559, 18)
        Me.Control8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Control8.Name = "Control8"
        Me.Control8.Size = New System.Drawing.Size(71, 19)
        Me.Control8.TabIndex = 202
        Me.Control8.Text = "RSVD"
        Me.Control8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Control8, "RSVD = Reserved")
    End Sub

End Class
