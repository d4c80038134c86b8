Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Me.CheckBox252.Name = "CheckBox252"
        Me.CheckBox252.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox252.TabIndex = 175
        Me.CheckBox252.UseVisualStyleBackColor = True
        '
        'Bq27z561_Max_Cur_Value
        '
        Me.Bq27z561_Max_Cur_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Max_Cur_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Max_Cur_Value.Location = New System.Drawing.Point(175, 775)
        Me.Bq27z561_Max_Cur_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Max_Cur_Value.Name = "Bq27z561_Max_Cur_Value"
        Me.Bq27z561_Max_Cur_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Max_Cur_Value.TabIndex = 238
        Me.Bq27z561_Max_Cur_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Cell1_RaScal_Label
        '
        Me.Bq27z561_Cell1_RaScal_Label.AutoSize = True
        Me.Bq27z561_Cell1_RaScal_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_RaScal_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_RaScal_Label.Location = New System.Drawing.Point(421, 447)
        Me.Bq27z561_Cell1_RaScal_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_RaScal_Label.Name = "Bq27z561_Cell1_RaScal_Label"
        Me.Bq27z561_Cell1_RaScal_Label.Size = New System.Drawing.Size(100, 17)
        Me.Bq27z561_Cell1_RaScal_Label.TabIndex = 176
        Me.Bq27z561_Cell1_RaScal_Label.Text = "Cell 1 RaScale"
        '
        'Bq27z561_Cell1_Volt_Label1
        '
        Me.Bq27z561_Cell1_Volt_Label1.AutoSize = True
        Me.Bq27z561_Cell1_Volt_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_Volt_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_Volt_Label1.Location = New System.Drawing.Point(232, 859)
        Me.Bq27z561_Cell1_Volt_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_Volt_Label1.Name = "Bq27z561_Cell1_Volt_Label1"
        Me.Bq27z561_Cell1_Volt_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Cell1_Volt_Label1.TabIndex = 254
        Me.Bq27z561_Cell1_Volt_Label1.Text = "mV"
        '
        'Bq27z561_Cell1_RaScal_Value
        '
        Me.Bq27z561_Cell1_RaScal_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Cell1_RaScal_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_RaScal_Value.Location = New System.Drawing.Point(591, 447)
        Me.Bq27z561_Cell1_RaScal_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_RaScal_Value.Name = "Bq27z561_Cell1_RaScal_Value"
        Me.Bq27z561_Cell1_RaScal_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Cell1_RaScal_Value.TabIndex = 177
        Me.Bq27z561_Cell1_RaScal_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Max_Cur_Label1
        '
        Me.Bq27z561_Max_Cur_Label1.AutoSize = True
        Me.Bq27z561_Max_Cur_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Max_Cur_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Max_Cur_Label1.Location = New System.Drawing.Point(232, 775)
        Me.Bq27z561_Max_Cur_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Max_Cur_Label1.Name = "Bq27z561_Max_Cur_Label1"
        Me.Bq27z561_Max_Cur_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Max_Cur_Label1.TabIndex = 239
        Me.Bq27z561_Max_Cur_Label1.Text = "mA"
        '
        'Bq27z561_Cell1_RaScal_Label1
        '
        Me.Bq27z561_Cell1_RaScal_Label1.AutoSize = True
        Me.Bq27z561_Cell1_RaScal_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_RaScal_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_RaScal_Label1.Location = New System.Drawing.Point(648, 447)
        Me.Bq27z561_Cell1_RaScal_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_RaScal_Label1.Name = "Bq27z561_Cell1_RaScal_Label1"
        Me.Bq27z561_Cell1_RaScal_Label1.Size = New System.Drawing.Size(13, 17)
        Me.Bq27z561_Cell1_RaScal_Label1.TabIndex = 178
        Me.Bq27z561_Cell1_RaScal_Label1.Text = "-"
        '
        'Bq27z561_Cell1_Volt_Value
        '
        Me.Bq27z561_Cell1_Volt_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Cell1_Volt_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_Volt_Value.Location = New System.Drawing.Point(175, 859)
        Me.Bq27z561_Cell1_Volt_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_Volt_Value.Name = "Bq27z561_Cell1_Volt_Value"
        Me.Bq27z561_Cell1_Volt_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Cell1_Volt_Value.TabIndex = 253
        Me.Bq27z561_Cell1_Volt_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox352
        '
        Me.CheckBox352.AutoSize = True
        Me.CheckBox352.Location = New System.Drawing.Point(745, 447)
        Me.CheckBox352.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox352.Name = "CheckBox352"
        Me.CheckBox352.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox352.TabIndex = 179
        Me.CheckBox352.UseVisualStyleBackColor = True
        '
        'CheckBox328
        '
        Me.CheckBox328.AutoSize = True
        Me.CheckBox328.Location = New System.Drawing.Point(329, 775)
        Me.CheckBox328.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox328.Name = "CheckBox328"
        Me.CheckBox328.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox328.TabIndex = 240
        Me.CheckBox328.UseVisualStyleBackColor = True
        '
        'CheckBox230
        '
        Me.CheckBox230.AutoSize = True
        Me.CheckBox230.Location = New System.Drawing.Point(284, 831)
        Me.CheckBox230.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox230.Name = "CheckBox230"
        Me.CheckBox230.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox230.TabIndex = 246
        Me.CheckBox230.UseVisualStyleBackColor = True
        '
        'Bq27z561_Cell1_Volt_Label
        '
        Me.Bq27z561_Cell1_Volt_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_Volt_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_Volt_Label.Location = New System.Drawing.Point(5, 859)
        Me.Bq27z561_Cell1_Volt_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_Volt_Label.Name = "Bq27z561_Cell1_Volt_Label"
        Me.Bq27z561_Cell1_Volt_Label.Size = New System.Drawing.Size(167, 16)
        Me.Bq27z561_Cell1_Volt_Label.TabIndex = 252
        Me.Bq27z561_Cell1_Volt_Label.Text = "Cell 1 Voltage"
        '
        'Bq27z561_SoH_Label
        '
        Me.Bq27z561_SoH_Label.AutoSize = True
        Me.Bq27z561_SoH_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_SoH_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_SoH_Label.Location = New System.Drawing.Point(5, 831)
        Me.Bq27z561_SoH_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_SoH_Label.Name = "Bq27z561_SoH_Label"
        Me.Bq27z561_SoH_Label.Size = New System.Drawing.Size(102, 17)
        Me.Bq27z561_SoH_Label.TabIndex = 247
        Me.Bq27z561_SoH_Label.Text = "State of Health"
        '
        'CheckBox229
        '
        Me.CheckBox229.AutoSize = True
        Me.CheckBox229.Location = New System.Drawing.Point(284, 804)
        Me.CheckBox229.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox229.Name = "CheckBox229"
        Me.CheckBox229.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox229.TabIndex = 241
        Me.CheckBox229.UseVisualStyleBackColor = True
        '
        'CheckBox329
        '
        Me.CheckBox329.AutoSize = True
        Me.CheckBox329.Location = New System.Drawing.Point(329, 804)
        Me.CheckBox329.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox329.Name = "CheckBox329"
        Me.CheckBox329.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox329.TabIndex = 245
        Me.CheckBox329.UseVisualStyleBackColor = True
        '
        'CheckBox231
        '
        Me.CheckBox231.AutoSize = True
        Me.CheckBox231.Location = New System.Drawing.Point(284, 859)
        Me.CheckBox231.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox231.Name = "CheckBox231"
        Me.CheckBox231.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox231.TabIndex = 251
        Me.CheckBox231.UseVisualStyleBackColor = True
        '
        'Bq27z561_SoH_Value
        '
        Me.Bq27z561_SoH_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_SoH_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_SoH_Value.Location = New System.Drawing.Point(175, 831)
        Me.Bq27z561_SoH_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_SoH_Value.Name = "Bq27z561_SoH_Value"
        Me.Bq27z561_SoH_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_SoH_Value.TabIndex = 248
        Me.Bq27z561_SoH_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Cycle_Cnt_Label
        '
        Me.Bq27z561_Cycle_Cnt_Label.AutoSize = True
        Me.Bq27z561_Cycle_Cnt_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cycle_Cnt_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cycle_Cnt_Label.Location = New System.Drawing.Point(5, 804)
        Me.Bq27z561_Cycle_Cnt_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cycle_Cnt_Label.Name = "Bq27z561_Cycle_Cnt_Label"
        Me.Bq27z561_Cycle_Cnt_Label.Size = New System.Drawing.Size(83, 17)
        Me.Bq27z561_Cycle_Cnt_Label.TabIndex = 242
        Me.Bq27z561_Cycle_Cnt_Label.Text = "Cycle Count"
        '
        'Bq27z561_Cycle_Cnt_Label1
        '
        Me.Bq27z561_Cycle_Cnt_Label1.AutoSize = True
        Me.Bq27z561_Cycle_Cnt_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cycle_Cnt_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cycle_Cnt_Label1.Location = New System.Drawing.Point(232, 804)
        Me.Bq27z561_Cycle_Cnt_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cycle_Cnt_Label1.Name = "Bq27z561_Cycle_Cnt_Label1"
        Me.Bq27z561_Cycle_Cnt_Label1.Size = New System.Drawing.Size(13, 17)
        Me.Bq27z561_Cycle_Cnt_Label1.TabIndex = 244
        Me.Bq27z561_Cycle_Cnt_Label1.Text = "-"
        '
        'CheckBox330
        '
        Me.CheckBox330.AutoSize = True
        Me.CheckBox330.Location = New System.Drawing.Point(329, 831)
        Me.CheckBox330.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox330.Name = "CheckBox330"
        Me.CheckBox330.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox330.TabIndex = 250
        Me.CheckBox330.UseVisualStyleBackColor = True
        '
        'Bq27z561_SoH_Label1
        '
        Me.Bq27z561_SoH_Label1.AutoSize = True
        Me.Bq27z561_SoH_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_SoH_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_SoH_Label1.Location = New System.Drawing.Point(232, 831)
        Me.Bq27z561_SoH_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_SoH_Label1.Name = "Bq27z561_SoH_Label1"
        Me.Bq27z561_SoH_Label1.Size = New System.Drawing.Size(20, 17)
        Me.Bq27z561_SoH_Label1.TabIndex = 249
        Me.Bq27z561_SoH_Label1.Text = "%"
        '
        'Bq27z561_Cycle_Cnt_Value
        '
        Me.Bq27z561_Cycle_Cnt_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Cycle_Cnt_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cycle_Cnt_Value.Location = New System.Drawing.Point(175, 804)
        Me.Bq27z561_Cycle_Cnt_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cycle_Cnt_Value.Name = "Bq27z561_Cycle_Cnt_Value"
        Me.Bq27z561_Cycle_Cnt_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Cycle_Cnt_Value.TabIndex = 243
        Me.Bq27z561_Cycle_Cnt_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = true
        Me.ClientSize = New System.Drawing.Size(1188, 859)
        Me.Controls.Add(Me.CSV_Export_Progres_Label)
        Me.Controls.Add(Me.AutoCycleStatusLabel)
        Me.Controls.Add(Me.ProgBarLabel)
        Me.Controls.Add(Me.ConnectionStatusLabel)
        Me.Controls.Add(Me.I2CErrorLabel)
        Me.Controls.Add(Me.RelayBoardOnOff)
        Me.Controls.Add(Me.Clear)
        Me.Controls.Add(Me.StopDrawing)
        Me.Controls.Add(Me.RelaxTimeLeftLabel)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.lblClock)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.StartStopLoggingButton)
        Me.Controls.Add(Me.Main_Logo_PictureBox)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.PrintButton)
        Me.Controls.Add(Me.PrintGraphicsButton)
        Me.Controls.Add(Me.PrintStatusButton)
        Me.Controls.Add(Me.DataViewTabControl)
        Me.Controls.Add(Me.YAxisScaleGroupBox)
        Me.Controls.Add(Me.TSP_Instrument_GroupBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.Text = "Smart Battery Reader"
        Me.MenuStrip.ResumeLayout(false)
        Me.MenuStrip.PerformLayout
        Me.DataViewTabControl.ResumeLayout(false)
        Me.TableViewTabPage.ResumeLayout(false)
        Me.TableViewTabPage.PerformLayout
        Me.FuelGaugeTypeBox.ResumeLayout(false)
        CType(Me.PulsingPictureBox,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DischargingPictureBox,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ChargingPictureBox,System.ComponentModel.ISupportInitialize).EndInit
        Me.FuelGuageBox.ResumeLayout(false)
        Me.FuelGuageBox.PerformLayout
        CType(Me.ArrowPictureBox,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.FillPictureBox,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.BatteryPictureBox,System.ComponentModel.ISupportInitialize).EndInit
        Me.LiIonDataBox.ResumeLayout(false)
        Me.LiIonDataBox.PerformLayout
        Me.Bq27742G1_Panel.ResumeLayout(false)
        Me.Bq27742G1_Panel.PerformLayout
        Me.BattFuelgaugeInfoGroupBox.ResumeLayout(false)
        Me.BattFuelgaugeInfoGroupBox.PerformLayout
        Me.LiIonStaticDataBox.ResumeLayout(false)
        Me.LiIonStaticDataBox.PerformLayout
        Me.Bq27742G1StatusGroupBox.ResumeLayout(false)
        Me.Bq27742G1StatusGroupBox.PerformLayout
        Me.UnlockGroupBox.ResumeLayout(false)
        Me.UnlockGroupBox.PerformLayout
        CType(Me.FullAccessPictureBox,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SealStatusPictureBox,System.ComponentModel.ISupportInitialize).EndInit
        Me.CommandsGroupBox.ResumeLayout(false)
        Me.CommandsGroupBox.PerformLayout
        Me.GraphViewTabPage.ResumeLayout(false)
        CType(Me.TemperatureChart,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CurrentChart,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.VoltageChart,System.ComponentModel.ISupportInitialize).EndInit
        Me.StatusViewTabPage.ResumeLayout(false)
        Me.Bq27z561Status.ResumeLayout(false)
        Me.Bq27z561Status.PerformLayout
        Me.Bq40z50_Ext_Reg_Panel.ResumeLayout(false)
        Me.Bq40z50_Ext_Reg_Panel.PerformLayout
        Me.RegStatusPanel.ResumeLayout(false)
        Me.RegStatusPanel.PerformLayout
        Me.ProTabPage.ResumeLayout(false)
        Me.ProTabPage.PerformLayout
        Me.CRCCalc.ResumeLayout(false)
        Me.CRCCalc.PerformLayout
        Me.ProCalcGroupBox.ResumeLayout(false)
        Me.ProCalcGroupBox.PerformLayout
        Me.WriteSMBWordGroupBox.ResumeLayout(false)
        Me.WriteSMBWordGroupBox.PerformLayout
        Me.WriteSMBBlockGroupBox.ResumeLayout(false)
        Me.WriteSMBBlockGroupBox.PerformLayout
        Me.READSMBBlockGroupBox.ResumeLayout(false)
        Me.READSMBBlockGroupBox.PerformLayout
        Me.ReadSMBWordGroupBox.ResumeLayout(false)
        Me.ReadSMBWordGroupBox.PerformLayout
        Me.SendSMBCommandGroupBox.ResumeLayout(false)
        Me.SendSMBCommandGroupBox.PerformLayout
        CType(Me.PictureBoxPro,System.ComponentModel.ISupportInitialize).EndInit
        Me.StatusStrip.ResumeLayout(false)
        Me.StatusStrip.PerformLayout
        Me.YAxisScaleGroupBox.ResumeLayout(false)
        Me.YAxisScaleGroupBox.PerformLayout
        Me.TSP_Instrument_GroupBox.ResumeLayout(false)
        Me.TSP_Instrument_GroupBox.PerformLayout
        CType(Me.TSP_Stat_PictureBox,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Main_Logo_PictureBox,System.ComponentModel.ISupportInitialize).EndInit
        Me.Bq40z50_Panel.ResumeLayout(false)
        Me.Bq40z50_Panel.PerformLayout
        Me.Custom_GroupBox.ResumeLayout(false)
        Me.Custom_GroupBox.PerformLayout
        CType(Me.Set_Result_PictureBox,System.ComponentModel.ISupportInitialize).EndInit
        Me.DAStatus2_GroupBox.ResumeLayout(false)
        Me.DAStatus2_GroupBox.PerformLayout
        Me.DAStatus1_GroupBox.ResumeLayout(false)
        Me.DAStatus1_GroupBox.PerformLayout
        Me.LifetimeDataBlock4_GroupBox.ResumeLayout(false)
        Me.LifetimeDataBlock4_GroupBox.PerformLayout
        Me.LifetimeDataBlock3_GroupBox.ResumeLayout(false)
        Me.LifetimeDataBlock3_GroupBox.PerformLayout
        Me.LifetimeDataBlock5_GroupBox.ResumeLayout(false)
        Me.LifetimeDataBlock5_GroupBox.PerformLayout
        Me.LifetimeDataBlock1_GroupBox.ResumeLayout(false)
        Me.LifetimeDataBlock1_GroupBox.PerformLayout
        Me.LifetimeDataBlock2_GroupBox.ResumeLayout(false)
        Me.LifetimeDataBlock2_GroupBox.PerformLayout
        Me.Bq27z561R1_Panel.ResumeLayout(false)
        Me.Bq27z561R1_Panel.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
End Class
