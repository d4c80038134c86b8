Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.CheckBox253 = New System.Windows.Forms.CheckBox()
        Me.Bq27z561_InitE_Label1 = New System.Windows.Forms.Label()
        Me.Bq27z561_Chg_Cur_Label = New System.Windows.Forms.Label()
        Me.CheckBox347 = New System.Windows.Forms.CheckBox()
        Me.CheckBox333 = New System.Windows.Forms.CheckBox()
        Me.CheckBox248 = New System.Windows.Forms.CheckBox()
        Me.Bq27z561_Chg_Cur_Value = New System.Windows.Forms.Label()
        Me.Bq27z561_True_FCQ_Label = New System.Windows.Forms.Label()
        Me.Bq27z561_Cell1_Pow_Label1 = New System.Windows.Forms.Label()
        Me.Bq27z561_True_FCQ_Value = New System.Windows.Forms.Label()
        Me.Bq27z561_Chg_Cur_Label1 = New System.Windows.Forms.Label()
        Me.Bq27z561_True_FCQ_Label1 = New System.Windows.Forms.Label()
        Me.Bq27z561_Cell1_Pow_Value = New System.Windows.Forms.Label()
        Me.CheckBox348 = New System.Windows.Forms.CheckBox()
        Me.CheckBox326 = New System.Windows.Forms.CheckBox()
        Me.CheckBox249 = New System.Windows.Forms.CheckBox()
        Me.Bq27z561_Cell1_Pow_Label = New System.Windows.Forms.Label()
        Me.Bq27z561_True_FCE_Label = New System.Windows.Forms.Label()
        Me.CheckBox227 = New System.Windows.Forms.CheckBox()
        Me.Bq27z561_True_FCE_Value = New System.Windows.Forms.Label()
        Me.CheckBox233 = New System.Windows.Forms.CheckBox()
        Me.Bq27z561_True_FCE_Label1 = New System.Windows.Forms.Label()
        Me.Bq27z561_Chg_Volt_Label = New System.Windows.Forms.Label()
        Me.CheckBox349 = New System.Windows.Forms.CheckBox()
        Me.CheckBox332 = New System.Windows.Forms.CheckBox()
        Me.CheckBox250 = New System.Windows.Forms.CheckBox()
        Me.Bq27z561_Chg_Volt_Value = New System.Windows.Forms.Label()
        Me.Bq27z561_T_sim_Label = New System.Windows.Forms.Label()
        Me.Bq27z561_Cell1_Cur_Label1 = New System.Windows.Forms.Label()
        Me.Bq27z561_T_sim_Value = New System.Windows.Forms.Label()
        Me.Bq27z561_Chg_Volt_Label1 = New System.Windows.Forms.Label()
        Me.Bq27z561_T_sim_Label1 = New System.Windows.Forms.Label()
        Me.Bq27z561_Cell1_Cur_Value = New System.Windows.Forms.Label()
        Me.CheckBox350 = New System.Windows.Forms.CheckBox()
        Me.CheckBox327 = New System.Windows.Forms.CheckBox()
        Me.CheckBox251 = New System.Windows.Forms.CheckBox()
        Me.Bq27z561_Cell1_Cur_Label = New System.Windows.Forms.Label()
        Me.Bq27z561_T_amb_Label = New System.Windows.Forms.Label()
        Me.CheckBox228 = New System.Windows.Forms.CheckBox()
        Me.Bq27z561_T_amb_Value = New System.Windows.Forms.Label()
        Me.CheckBox232 = New System.Windows.Forms.CheckBox()
        Me.Bq27z561_T_amb_Label1 = New System.Windows.Forms.Label()
        Me.Bq27z561_Max_Cur_Label = New System.Windows.Forms.Label()
        Me.CheckBox351 = New System.Windows.Forms.CheckBox()
        Me.CheckBox331 = New System.Windows.Forms.CheckBox()
        Me.CheckBox252 = New System.Windows.Forms.CheckBox()
        Me.Bq27z561_Max_Cur_Value = New System.Windows.Forms.Label()
        Me.Bq27z561_Cell1_RaScal_Label = New System.Windows.Forms.Label()
        Me.Bq27z561_Cell1_Volt_Label1 = New System.Windows.Forms.Label()
        Me.Bq27z561_Cell1_RaScal_Value = New System.Windows.Forms.Label()
        Me.Bq27z561_Max_Cur_Label1 = New System.Windows.Forms.Label()
        Me.Bq27z561_Cell1_RaScal_Label1 = New System.Windows.Forms.Label()
        Me.Bq27z561_Cell1_Volt_Value = New System.Windows.Forms.Label()
        Me.CheckBox352 = New System.Windows.Forms.CheckBox()
        Me.CheckBox328 = New System.Windows.Forms.CheckBox()
        Me.CheckBox230 = New System.Windows.Forms.CheckBox()
        Me.Bq27z561_Cell1_Volt_Label = New System.Windows.Forms.Label()
        Me.Bq27z561_SoH_Label = New System.Windows.Forms.Label()
        Me.CheckBox229 = New System.Windows.Forms.CheckBox()
        Me.CheckBox329 = New System.Windows.Forms.CheckBox()
        Me.CheckBox231 = New System.Windows.Forms.CheckBox()
        Me.Bq27z561_SoH_Value = New System.Windows.Forms.Label()
        Me.Bq27z561_Cycle_Cnt_Label = New System.Windows.Forms.Label()
        Me.Bq27z561_Cycle_Cnt_Label1 = New System.Windows.Forms.Label()
        Me.CheckBox330 = New System.Windows.Forms.CheckBox()
        Me.Bq27z561_SoH_Label1 = New System.Windows.Forms.Label()
        Me.Bq27z561_Cycle_Cnt_Value = New System.Windows.Forms.Label()
        Me.MenuStrip.SuspendLayout()
        Me.DataViewTabControl.SuspendLayout()
        Me.TableViewTabPage.SuspendLayout()
        Me.FuelGaugeTypeBox.SuspendLayout()
        CType(Me.PulsingPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DischargingPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChargingPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FuelGuageBox.SuspendLayout()
        CType(Me.ArrowPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FillPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatteryPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LiIonDataBox.SuspendLayout()
        Me.Bq27742G1_Panel.SuspendLayout()
        Me.BattFuelgaugeInfoGroupBox.SuspendLayout()
        Me.LiIonStaticDataBox.SuspendLayout()
        Me.Bq27742G1StatusGroupBox.SuspendLayout()
        Me.UnlockGroupBox.SuspendLayout()
        CType(Me.FullAccessPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SealStatusPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CommandsGroupBox.SuspendLayout()
        Me.GraphViewTabPage.SuspendLayout()
        CType(Me.TemperatureChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoltageChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusViewTabPage.SuspendLayout()
        Me.Bq27z561Status.SuspendLayout()
        Me.Bq40z50_Ext_Reg_Panel.SuspendLayout()
        Me.RegStatusPanel.SuspendLayout()
        Me.ProTabPage.SuspendLayout()
        Me.CRCCalc.SuspendLayout()
        Me.ProCalcGroupBox.SuspendLayout()
        Me.WriteSMBWordGroupBox.SuspendLayout()
        Me.WriteSMBBlockGroupBox.SuspendLayout()
        Me.READSMBBlockGroupBox.SuspendLayout()
        Me.ReadSMBWordGroupBox.SuspendLayout()
        Me.SendSMBCommandGroupBox.SuspendLayout()
        CType(Me.PictureBoxPro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip.SuspendLayout()
        Me.YAxisScaleGroupBox.SuspendLayout()
        Me.TSP_Instrument_GroupBox.SuspendLayout()
        CType(Me.TSP_Stat_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Main_Logo_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bq40z50_Panel.SuspendLayout()
        Me.Custom_GroupBox.SuspendLayout()
        CType(Me.Set_Result_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DAStatus2_GroupBox.SuspendLayout()
        Me.DAStatus1_GroupBox.SuspendLayout()
        Me.LifetimeDataBlock4_GroupBox.SuspendLayout()
        Me.LifetimeDataBlock3_GroupBox.SuspendLayout()
        Me.LifetimeDataBlock5_GroupBox.SuspendLayout()
        Me.LifetimeDataBlock1_GroupBox.SuspendLayout()
        Me.LifetimeDataBlock2_GroupBox.SuspendLayout()
        Me.Bq27z561R1_Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.SystemColors.MenuBar
        Me.MenuStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.AutoCycleToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Padding = New System.Windows.Forms.Padding(5, 2, 0, 2)
        Me.MenuStrip.Size = New System.Drawing.Size(1188, 30)
        Me.MenuStrip.TabIndex = 0
        Me.MenuStrip.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnectToAardvarkToolStripMenuItem, Me.FuelGaugeTypeToolStripMenuItem, Me.RelayBoardToolStripMenuItem, Me.ToolStripPrintOption, Me.ToolStripPrintStatus, Me.ToolStripPrintGraph, Me.StartLoggingToolStripMenuItem, Me.ToolStripSeparator4, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(46, 26)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ConnectToAardvarkToolStripMenuItem
        '
        Me.ConnectToAardvarkToolStripMenuItem.Name = "ConnectToAardvarkToolStripMenuItem"
        Me.ConnectToAardvarkToolStripMenuItem.Size = New System.Drawing.Size(254, 26)
        Me.ConnectToAardvarkToolStripMenuItem.Text = "Conn./Disconn. Aardvark"
        '
        'FuelGaugeTypeToolStripMenuItem
        '
        Me.FuelGaugeTypeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Bq40z50ToolStripMenuItem, Me.Bq27742G1ToolStripMenuItem, Me.Bq27z561R1ToolStripMenuItem})
        Me.FuelGaugeTypeToolStripMenuItem.Name = "FuelGaugeTypeToolStripMenuItem"
        Me.FuelGaugeTypeToolStripMenuItem.Size = New System.Drawing.Size(254, 26)
        Me.FuelGaugeTypeToolStripMenuItem.Text = "Fuel Gauge Type"
        '
        'Bq40z50ToolStripMenuItem
        '
        Me.Bq40z50ToolStripMenuItem.Name = "Bq40z50ToolStripMenuItem"
        Me.Bq40z50ToolStripMenuItem.Size = New System.Drawing.Size(200, 26)
        Me.Bq40z50ToolStripMenuItem.Text = "Bq40z50-R1/2/3"
        '
        'Bq27742G1ToolStripMenuItem
        '
        Me.Bq27742G1ToolStripMenuItem.Name = "Bq27742G1ToolStripMenuItem"
        Me.Bq27742G1ToolStripMenuItem.Size = New System.Drawing.Size(200, 26)
        Me.Bq27742G1ToolStripMenuItem.Text = "Bq27742-G1"
        '
        'Bq27z561R1ToolStripMenuItem
        '
        Me.Bq27z561R1ToolStripMenuItem.Name = "Bq27z561R1ToolStripMenuItem"
        Me.Bq27z561R1ToolStripMenuItem.Size = New System.Drawing.Size(200, 26)
        Me.Bq27z561R1ToolStripMenuItem.Text = "Bq27z561-R1"
        '
        'RelayBoardToolStripMenuItem
        '
        Me.RelayBoardToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PresentToolStripMenuItem, Me.AbsentToolStripMenuItem})
        Me.RelayBoardToolStripMenuItem.Name = "RelayBoardToolStripMenuItem"
        Me.RelayBoardToolStripMenuItem.Size = New System.Drawing.Size(254, 26)
        Me.RelayBoardToolStripMenuItem.Text = "Relay Board"
        '
        'PresentToolStripMenuItem
        '
        Me.PresentToolStripMenuItem.Name = "PresentToolStripMenuItem"
        Me.PresentToolStripMenuItem.Size = New System.Drawing.Size(140, 26)
        Me.PresentToolStripMenuItem.Text = "Present"
        '
        'AbsentToolStripMenuItem
        '
        Me.AbsentToolStripMenuItem.Name = "AbsentToolStripMenuItem"
        Me.AbsentToolStripMenuItem.Size = New System.Drawing.Size(140, 26)
        Me.AbsentToolStripMenuItem.Text = "Absent"
        '
        'ToolStripPrintOption
        '
        Me.ToolStripPrintOption.Name = "ToolStripPrintOption"
        Me.ToolStripPrintOption.Size = New System.Drawing.Size(254, 26)
        Me.ToolStripPrintOption.Text = "Print Report"
        '
        'ToolStripPrintStatus
        '
        Me.ToolStripPrintStatus.Name = "ToolStripPrintStatus"
        Me.ToolStripPrintStatus.Size = New System.Drawing.Size(254, 26)
        Me.ToolStripPrintStatus.Text = "Print Status"
        Me.ToolStripPrintStatus.Visible = False
        '
        'ToolStripPrintGraph
        '
        Me.ToolStripPrintGraph.Name = "ToolStripPrintGraph"
        Me.ToolStripPrintGraph.Size = New System.Drawing.Size(254, 26)
        Me.ToolStripPrintGraph.Text = "Print Graphics"
        Me.ToolStripPrintGraph.Visible = False
        '
        'StartLoggingToolStripMenuItem
        '
        Me.StartLoggingToolStripMenuItem.Name = "StartLoggingToolStripMenuItem"
        Me.StartLoggingToolStripMenuItem.Size = New System.Drawing.Size(254, 26)
        Me.StartLoggingToolStripMenuItem.Text = "Start Logging"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(251, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(254, 26)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetScanLoggingToolStripMenuItem, Me.ToolStripSeparator2, Me.SetScanAllToolStripMenuItem, Me.SetScanNoneToolStripMenuItem, Me.SetLogAllToolStripMenuItem, Me.SetLogNoneToolStripMenuItem, Me.ToolStripSeparator5, Me.AardvarkSpeedToolStripMenuItem, Me.TSP_Inst_Setup_ToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(75, 26)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'SetScanLoggingToolStripMenuItem
        '
        Me.SetScanLoggingToolStripMenuItem.Name = "SetScanLoggingToolStripMenuItem"
        Me.SetScanLoggingToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.SetScanLoggingToolStripMenuItem.Text = "Set Scan/Logging"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(229, 6)
        '
        'SetScanAllToolStripMenuItem
        '
        Me.SetScanAllToolStripMenuItem.Name = "SetScanAllToolStripMenuItem"
        Me.SetScanAllToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.SetScanAllToolStripMenuItem.Text = "Set Scan All"
        '
        'SetScanNoneToolStripMenuItem
        '
        Me.SetScanNoneToolStripMenuItem.Name = "SetScanNoneToolStripMenuItem"
        Me.SetScanNoneToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.SetScanNoneToolStripMenuItem.Text = "Set Scan None"
        '
        'SetLogAllToolStripMenuItem
        '
        Me.SetLogAllToolStripMenuItem.Name = "SetLogAllToolStripMenuItem"
        Me.SetLogAllToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.SetLogAllToolStripMenuItem.Text = "Set Log All"
        '
        'SetLogNoneToolStripMenuItem
        '
        Me.SetLogNoneToolStripMenuItem.Name = "SetLogNoneToolStripMenuItem"
        Me.SetLogNoneToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.SetLogNoneToolStripMenuItem.Text = "Set Log None"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(229, 6)
        '
        'AardvarkSpeedToolStripMenuItem
        '
        Me.AardvarkSpeedToolStripMenuItem.Name = "AardvarkSpeedToolStripMenuItem"
        Me.AardvarkSpeedToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.AardvarkSpeedToolStripMenuItem.Text = "Aardvark Setup"
        '
        'TSP_Inst_Setup_ToolStripMenuItem
        '
        Me.TSP_Inst_Setup_ToolStripMenuItem.Name = "TSP_Inst_Setup_ToolStripMenuItem"
        Me.TSP_Inst_Setup_ToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.TSP_Inst_Setup_ToolStripMenuItem.Text = "TSP Instrument Setup"
        '
        'AutoCycleToolStripMenuItem
        '
        Me.AutoCycleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartAutoCycleToolStripMenuItem, Me.StopAutoCycleToolStripMenuItem, Me.ToolStripSeparator1, Me.AutoCycleOptionsToolStripMenuItem, Me.ControlRelayBoardToolStripMenuItem})
        Me.AutoCycleToolStripMenuItem.Name = "AutoCycleToolStripMenuItem"
        Me.AutoCycleToolStripMenuItem.Size = New System.Drawing.Size(90, 26)
        Me.AutoCycleToolStripMenuItem.Text = "AutoCycle"
        '
        'StartAutoCycleToolStripMenuItem
        '
        Me.StartAutoCycleToolStripMenuItem.Name = "StartAutoCycleToolStripMenuItem"
        Me.StartAutoCycleToolStripMenuItem.Size = New System.Drawing.Size(225, 26)
        Me.StartAutoCycleToolStripMenuItem.Text = "Start Auto Cycle"
        '
        'StopAutoCycleToolStripMenuItem
        '
        Me.StopAutoCycleToolStripMenuItem.Enabled = False
        Me.StopAutoCycleToolStripMenuItem.Name = "StopAutoCycleToolStripMenuItem"
        Me.StopAutoCycleToolStripMenuItem.Size = New System.Drawing.Size(225, 26)
        Me.StopAutoCycleToolStripMenuItem.Text = "Stop Auto Cycle"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(222, 6)
        '
        'AutoCycleOptionsToolStripMenuItem
        '
        Me.AutoCycleOptionsToolStripMenuItem.Name = "AutoCycleOptionsToolStripMenuItem"
        Me.AutoCycleOptionsToolStripMenuItem.Size = New System.Drawing.Size(225, 26)
        Me.AutoCycleOptionsToolStripMenuItem.Text = "Auto Cycle Options"
        '
        'ControlRelayBoardToolStripMenuItem
        '
        Me.ControlRelayBoardToolStripMenuItem.Name = "ControlRelayBoardToolStripMenuItem"
        Me.ControlRelayBoardToolStripMenuItem.Size = New System.Drawing.Size(225, 26)
        Me.ControlRelayBoardToolStripMenuItem.Text = "Control Relay Board"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewGaugesDataFlashToolStripMenuItem, Me.SHAToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(58, 26)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'NewGaugesDataFlashToolStripMenuItem
        '
        Me.NewGaugesDataFlashToolStripMenuItem.Name = "NewGaugesDataFlashToolStripMenuItem"
        Me.NewGaugesDataFlashToolStripMenuItem.Size = New System.Drawing.Size(321, 26)
        Me.NewGaugesDataFlashToolStripMenuItem.Text = "Bq40z50/27742/27z561 Data Flash"
        '
        'SHAToolStripMenuItem
        '
        Me.SHAToolStripMenuItem.Name = "SHAToolStripMenuItem"
        Me.SHAToolStripMenuItem.Size = New System.Drawing.Size(321, 26)
        Me.SHAToolStripMenuItem.Text = "SHA-1/HMAC Authentication"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UserGuadeToolStripMenuItem, Me.UsedHardwareToolStripMenuItem, Me.ToolStripSeparator3, Me.AbautToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(55, 26)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'UserGuadeToolStripMenuItem
        '
        Me.UserGuadeToolStripMenuItem.Name = "UserGuadeToolStripMenuItem"
        Me.UserGuadeToolStripMenuItem.Size = New System.Drawing.Size(222, 26)
        Me.UserGuadeToolStripMenuItem.Text = "Keithley SMU Setup"
        '
        'UsedHardwareToolStripMenuItem
        '
        Me.UsedHardwareToolStripMenuItem.Name = "UsedHardwareToolStripMenuItem"
        Me.UsedHardwareToolStripMenuItem.Size = New System.Drawing.Size(222, 26)
        Me.UsedHardwareToolStripMenuItem.Text = "Used Hardware"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(219, 6)
        '
        'AbautToolStripMenuItem
        '
        Me.AbautToolStripMenuItem.Name = "AbautToolStripMenuItem"
        Me.AbautToolStripMenuItem.Size = New System.Drawing.Size(222, 26)
        Me.AbautToolStripMenuItem.Text = "About"
        '
        'DataViewTabControl
        '
        Me.DataViewTabControl.Controls.Add(Me.TableViewTabPage)
        Me.DataViewTabControl.Controls.Add(Me.GraphViewTabPage)
        Me.DataViewTabControl.Controls.Add(Me.StatusViewTabPage)
        Me.DataViewTabControl.Controls.Add(Me.ProTabPage)
        Me.DataViewTabControl.Location = New System.Drawing.Point(16, 33)
        Me.DataViewTabControl.Margin = New System.Windows.Forms.Padding(4)
        Me.DataViewTabControl.Name = "DataViewTabControl"
        Me.DataViewTabControl.SelectedIndex = 0
        Me.DataViewTabControl.Size = New System.Drawing.Size(1011, 788)
        Me.DataViewTabControl.TabIndex = 1
        '
        'TableViewTabPage
        '
        Me.TableViewTabPage.Controls.Add(Me.LabelPro3)
        Me.TableViewTabPage.Controls.Add(Me.TargetAddressTextBox)
        Me.TableViewTabPage.Controls.Add(Me.FuelGaugeTypeBox)
        Me.TableViewTabPage.Controls.Add(Me.PulsingIndicatorLabel)
        Me.TableViewTabPage.Controls.Add(Me.PulsingPictureBox)
        Me.TableViewTabPage.Controls.Add(Me.DischargingIndicatorLabel)
        Me.TableViewTabPage.Controls.Add(Me.DischargingPictureBox)
        Me.TableViewTabPage.Controls.Add(Me.ChargingIndicatorLabel)
        Me.TableViewTabPage.Controls.Add(Me.ChargingPictureBox)
        Me.TableViewTabPage.Controls.Add(Me.KeepScanning)
        Me.TableViewTabPage.Controls.Add(Me.FuelGuageBox)
        Me.TableViewTabPage.Controls.Add(Me.LiIonDataBox)
        Me.TableViewTabPage.Controls.Add(Me.BattFuelgaugeInfoGroupBox)
        Me.TableViewTabPage.Controls.Add(Me.LiIonStaticDataBox)
        Me.TableViewTabPage.Controls.Add(Me.Bq27742G1StatusGroupBox)
        Me.TableViewTabPage.Controls.Add(Me.UnlockGroupBox)
        Me.TableViewTabPage.Controls.Add(Me.CommandsGroupBox)
        Me.TableViewTabPage.Location = New System.Drawing.Point(4, 25)
        Me.TableViewTabPage.Margin = New System.Windows.Forms.Padding(4)
        Me.TableViewTabPage.Name = "TableViewTabPage"
        Me.TableViewTabPage.Padding = New System.Windows.Forms.Padding(4)
        Me.TableViewTabPage.Size = New System.Drawing.Size(1003, 759)
        Me.TableViewTabPage.TabIndex = 0
        Me.TableViewTabPage.Text = "Table View"
        Me.TableViewTabPage.UseVisualStyleBackColor = True
        '
        'LabelPro3
        '
        Me.LabelPro3.AutoSize = True
        Me.LabelPro3.BackColor = System.Drawing.Color.Transparent
        Me.LabelPro3.Location = New System.Drawing.Point(831, 16)
        Me.LabelPro3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPro3.Name = "LabelPro3"
        Me.LabelPro3.Size = New System.Drawing.Size(104, 16)
        Me.LabelPro3.TabIndex = 13
        Me.LabelPro3.Text = "Target Address:"
        '
        'TargetAddressTextBox
        '
        Me.TargetAddressTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TargetAddressTextBox.Location = New System.Drawing.Point(945, 12)
        Me.TargetAddressTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.TargetAddressTextBox.Name = "TargetAddressTextBox"
        Me.TargetAddressTextBox.Size = New System.Drawing.Size(32, 22)
        Me.TargetAddressTextBox.TabIndex = 15
        Me.ToolTip.SetToolTip(Me.TargetAddressTextBox, "Leave target address empty and click 'Refresh'" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to attempt to a" & _
        "utodetect target address.")
        '
        'FuelGaugeTypeBox
        '
        Me.FuelGaugeTypeBox.Controls.Add(Me.FuelGauge_ComboBox)
        Me.FuelGaugeTypeBox.Controls.Add(Me.RefreshButton)
        Me.FuelGaugeTypeBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuelGaugeTypeBox.Location = New System.Drawing.Point(823, 44)
        Me.FuelGaugeTypeBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FuelGaugeTypeBox.Name = "FuelGaugeTypeBox"
        Me.FuelGaugeTypeBox.Padding = New System.Windows.Forms.Padding(4)
        Me.FuelGaugeTypeBox.Size = New System.Drawing.Size(167, 161)
        Me.FuelGaugeTypeBox.TabIndex = 258
        Me.FuelGaugeTypeBox.TabStop = False
        Me.FuelGaugeTypeBox.Text = "Fuel Gauge Type"
        '
        'FuelGauge_ComboBox
        '
        Me.FuelGauge_ComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FuelGauge_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuelGauge_ComboBox.FormattingEnabled = True
        Me.FuelGauge_ComboBox.Items.AddRange(New Object() {"Bq40z50-R1/2/3", "Bq27742-G1", "Bq27z561-R1"})
        Me.FuelGauge_ComboBox.Location = New System.Drawing.Point(11, 37)
        Me.FuelGauge_ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FuelGauge_ComboBox.Name = "FuelGauge_ComboBox"
        Me.FuelGauge_ComboBox.Size = New System.Drawing.Size(145, 25)
        Me.FuelGauge_ComboBox.TabIndex = 185
        '
        'RefreshButton
        '
        Me.RefreshButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.RefreshButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RefreshButton.ImageKey = "(none)"
        Me.RefreshButton.Location = New System.Drawing.Point(11, 96)
        Me.RefreshButton.Margin = New System.Windows.Forms.Padding(4)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(135, 48)
        Me.RefreshButton.TabIndex = 4
        Me.RefreshButton.Text = "Refresh"
        Me.ToolTip.SetToolTip(Me.RefreshButton, "Click to refresh the data." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Alt + R)")
        Me.RefreshButton.UseVisualStyleBackColor = True
        '
        'PulsingIndicatorLabel
        '
        Me.PulsingIndicatorLabel.AutoSize = True
        Me.PulsingIndicatorLabel.BackColor = System.Drawing.Color.Transparent
        Me.PulsingIndicatorLabel.Location = New System.Drawing.Point(837, 645)
        Me.PulsingIndicatorLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsingIndicatorLabel.Name = "PulsingIndicatorLabel"
        Me.PulsingIndicatorLabel.Size = New System.Drawing.Size(51, 16)
        Me.PulsingIndicatorLabel.TabIndex = 255
        Me.PulsingIndicatorLabel.Text = "Pulsing"
        '
        'PulsingPictureBox
        '
        Me.PulsingPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.PulsingPictureBox.Image = My.Resources.Resources.Empty_Led
        Me.PulsingPictureBox.Location = New System.Drawing.Point(941, 641)
        Me.PulsingPictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PulsingPictureBox.Name = "PulsingPictureBox"
        Me.PulsingPictureBox.Size = New System.Drawing.Size(24, 28)
        Me.PulsingPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PulsingPictureBox.TabIndex = 256
        Me.PulsingPictureBox.TabStop = False
        '
        'DischargingIndicatorLabel
        '
        Me.DischargingIndicatorLabel.AutoSize = True
        Me.DischargingIndicatorLabel.BackColor = System.Drawing.Color.Transparent
        Me.DischargingIndicatorLabel.Location = New System.Drawing.Point(837, 619)
        Me.DischargingIndicatorLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DischargingIndicatorLabel.Name = "DischargingIndicatorLabel"
        Me.DischargingIndicatorLabel.Size = New System.Drawing.Size(79, 16)
        Me.DischargingIndicatorLabel.TabIndex = 253
        Me.DischargingIndicatorLabel.Text = "Discharging"
        '
        'DischargingPictureBox
        '
        Me.DischargingPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.DischargingPictureBox.Image = My.Resources.Resources.Empty_Led
        Me.DischargingPictureBox.Location = New System.Drawing.Point(941, 615)
        Me.DischargingPictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DischargingPictureBox.Name = "DischargingPictureBox"
        Me.DischargingPictureBox.Size = New System.Drawing.Size(24, 28)
        Me.DischargingPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DischargingPictureBox.TabIndex = 254
        Me.DischargingPictureBox.TabStop = False
        '
        'ChargingIndicatorLabel
        '
        Me.ChargingIndicatorLabel.AutoSize = True
        Me.ChargingIndicatorLabel.BackColor = System.Drawing.Color.Transparent
        Me.ChargingIndicatorLabel.Location = New System.Drawing.Point(837, 593)
        Me.ChargingIndicatorLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ChargingIndicatorLabel.Name = "ChargingIndicatorLabel"
        Me.ChargingIndicatorLabel.Size = New System.Drawing.Size(61, 16)
        Me.ChargingIndicatorLabel.TabIndex = 251
        Me.ChargingIndicatorLabel.Text = "Charging"
        '
        'ChargingPictureBox
        '
        Me.ChargingPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.ChargingPictureBox.Image = My.Resources.Resources.Empty_Led
        Me.ChargingPictureBox.Location = New System.Drawing.Point(941, 590)
        Me.ChargingPictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ChargingPictureBox.Name = "ChargingPictureBox"
        Me.ChargingPictureBox.Size = New System.Drawing.Size(24, 28)
        Me.ChargingPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ChargingPictureBox.TabIndex = 252
        Me.ChargingPictureBox.TabStop = False
        '
        'KeepScanning
        '
        Me.KeepScanning.AutoSize = True
        Me.KeepScanning.BackColor = System.Drawing.Color.Transparent
        Me.KeepScanning.Location = New System.Drawing.Point(841, 727)
        Me.KeepScanning.Margin = New System.Windows.Forms.Padding(4)
        Me.KeepScanning.Name = "KeepScanning"
        Me.KeepScanning.Size = New System.Drawing.Size(120, 20)
        Me.KeepScanning.TabIndex = 7
        Me.KeepScanning.Text = "Keep Scanning"
        Me.ToolTip.SetToolTip(Me.KeepScanning, "Scan at selected interval." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Alt + K)")
        Me.KeepScanning.UseVisualStyleBackColor = False
        '
        'FuelGuageBox
        '
        Me.FuelGuageBox.Controls.Add(Me.ArrowPictureBox)
        Me.FuelGuageBox.Controls.Add(Me.FuelGuageLabel)
        Me.FuelGuageBox.Controls.Add(Me.FillPictureBox)
        Me.FuelGuageBox.Controls.Add(Me.BatteryPictureBox)
        Me.FuelGuageBox.Location = New System.Drawing.Point(669, 551)
        Me.FuelGuageBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FuelGuageBox.Name = "FuelGuageBox"
        Me.FuelGuageBox.Padding = New System.Windows.Forms.Padding(4)
        Me.FuelGuageBox.Size = New System.Drawing.Size(141, 197)
        Me.FuelGuageBox.TabIndex = 6
        Me.FuelGuageBox.TabStop = False
        '
        'ArrowPictureBox
        '
        Me.ArrowPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.ArrowPictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ArrowPictureBox.Image = My.Resources.Resources.Arrow
        Me.ArrowPictureBox.Location = New System.Drawing.Point(20, 69)
        Me.ArrowPictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ArrowPictureBox.Name = "ArrowPictureBox"
        Me.ArrowPictureBox.Size = New System.Drawing.Size(73, 69)
        Me.ArrowPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ArrowPictureBox.TabIndex = 3
        Me.ArrowPictureBox.TabStop = False
        Me.ArrowPictureBox.Visible = False
        '
        'FuelGuageLabel
        '
        Me.FuelGuageLabel.AutoSize = True
        Me.FuelGuageLabel.BackColor = System.Drawing.Color.Transparent
        Me.FuelGuageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuelGuageLabel.Location = New System.Drawing.Point(5, 15)
        Me.FuelGuageLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FuelGuageLabel.Name = "FuelGuageLabel"
        Me.FuelGuageLabel.Size = New System.Drawing.Size(0, 17)
        Me.FuelGuageLabel.TabIndex = 2
        Me.FuelGuageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FillPictureBox
        '
        Me.FillPictureBox.Image = My.Resources.Resources.Battery_Fill
        Me.FillPictureBox.Location = New System.Drawing.Point(9, 180)
        Me.FillPictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FillPictureBox.Name = "FillPictureBox"
        Me.FillPictureBox.Size = New System.Drawing.Size(123, 0)
        Me.FillPictureBox.TabIndex = 1
        Me.FillPictureBox.TabStop = False
        '
        'BatteryPictureBox
        '
        Me.BatteryPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.BatteryPictureBox.Image = My.Resources.Resources.Battery
        Me.BatteryPictureBox.Location = New System.Drawing.Point(9, 38)
        Me.BatteryPictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.BatteryPictureBox.Name = "BatteryPictureBox"
        Me.BatteryPictureBox.Size = New System.Drawing.Size(123, 148)
        Me.BatteryPictureBox.TabIndex = 0
        Me.BatteryPictureBox.TabStop = False
        '
        'LiIonDataBox
        '
        Me.LiIonDataBox.Controls.Add(Me.ScanColumn2)
        Me.LiIonDataBox.Controls.Add(Me.LogColumn2)
        Me.LiIonDataBox.Controls.Add(Me.Label8)
        Me.LiIonDataBox.Controls.Add(Me.Label9)
        Me.LiIonDataBox.Controls.Add(Me.Label10)
        Me.LiIonDataBox.Controls.Add(Me.ScanColumn1)
        Me.LiIonDataBox.Controls.Add(Me.LogColumn1)
        Me.LiIonDataBox.Controls.Add(Me.Label3)
        Me.LiIonDataBox.Controls.Add(Me.Label2)
        Me.LiIonDataBox.Controls.Add(Me.Label1)
        Me.LiIonDataBox.Controls.Add(Me.Bq40z50_Panel)
        Me.LiIonDataBox.Controls.Add(Me.Bq27z561R1_Panel)
        Me.LiIonDataBox.Controls.Add(Me.Bq27742G1_Panel)
        Me.LiIonDataBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiIonDataBox.Location = New System.Drawing.Point(8, 7)
        Me.LiIonDataBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LiIonDataBox.Name = "LiIonDataBox"
        Me.LiIonDataBox.Padding = New System.Windows.Forms.Padding(4)
        Me.LiIonDataBox.Size = New System.Drawing.Size(803, 538)
        Me.LiIonDataBox.TabIndex = 0
        Me.LiIonDataBox.TabStop = False
        Me.LiIonDataBox.Text = "Standard Battery Data"
        '
        'ScanColumn2
        '
        Me.ScanColumn2.AutoSize = True
        Me.ScanColumn2.BackColor = System.Drawing.Color.Transparent
        Me.ScanColumn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanColumn2.Location = New System.Drawing.Point(744, 37)
        Me.ScanColumn2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ScanColumn2.Name = "ScanColumn2"
        Me.ScanColumn2.Size = New System.Drawing.Size(44, 17)
        Me.ScanColumn2.TabIndex = 10
        Me.ScanColumn2.Text = "Scan"
        Me.ScanColumn2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.ScanColumn2, "Click to check/uncheck all ""Scan"" boxes")
        '
        'LogColumn2
        '
        Me.LogColumn2.AutoSize = True
        Me.LogColumn2.BackColor = System.Drawing.Color.Transparent
        Me.LogColumn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogColumn2.Location = New System.Drawing.Point(699, 37)
        Me.LogColumn2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LogColumn2.Name = "LogColumn2"
        Me.LogColumn2.Size = New System.Drawing.Size(35, 17)
        Me.LogColumn2.TabIndex = 9
        Me.LogColumn2.Text = "Log"
        Me.LogColumn2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.LogColumn2, "Click to check/uncheck all ""Log"" boxes")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(651, 37)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 17)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Unit"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(593, 37)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 17)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Value"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(424, 37)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 17)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Name"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ScanColumn1
        '
        Me.ScanColumn1.AutoSize = True
        Me.ScanColumn1.BackColor = System.Drawing.Color.Transparent
        Me.ScanColumn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanColumn1.Location = New System.Drawing.Point(328, 37)
        Me.ScanColumn1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ScanColumn1.Name = "ScanColumn1"
        Me.ScanColumn1.Size = New System.Drawing.Size(44, 17)
        Me.ScanColumn1.TabIndex = 5
        Me.ScanColumn1.Text = "Scan"
        Me.ScanColumn1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.ScanColumn1, "Click to check/uncheck all ""Scan"" boxes")
        '
        'LogColumn1
        '
        Me.LogColumn1.AutoSize = True
        Me.LogColumn1.BackColor = System.Drawing.Color.Transparent
        Me.LogColumn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogColumn1.Location = New System.Drawing.Point(283, 37)
        Me.LogColumn1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LogColumn1.Name = "LogColumn1"
        Me.LogColumn1.Size = New System.Drawing.Size(35, 17)
        Me.LogColumn1.TabIndex = 4
        Me.LogColumn1.Text = "Log"
        Me.LogColumn1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.LogColumn1, "Click to check/uncheck all ""Log"" boxes")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(235, 37)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Unit"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(177, 37)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Value"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 37)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27742G1_Panel
        '
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox189)
        Me.Bq27742G1_Panel.Controls.Add(Me.FlagsLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.FlagsValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.FlagsLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox89)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox188)
        Me.Bq27742G1_Panel.Controls.Add(Me.ProtectorStateLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.ProtectorStateValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.ProtectorStateLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox88)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox187)
        Me.Bq27742G1_Panel.Controls.Add(Me.FETTestLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.FETTestValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.FETTestLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox87)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox186)
        Me.Bq27742G1_Panel.Controls.Add(Me.InternalStatusLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.InternalStatusValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.InternalStatusLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox86)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox185)
        Me.Bq27742G1_Panel.Controls.Add(Me.ProtectorStatusLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.ProtectorStatusValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.ProtectorStatusLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox85)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox184)
        Me.Bq27742G1_Panel.Controls.Add(Me.FastQmaxLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.FastQmaxValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.FastQmaxLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox84)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox183)
        Me.Bq27742G1_Panel.Controls.Add(Me.QstartLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.QstartValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.QstartLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox83)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox182)
        Me.Bq27742G1_Panel.Controls.Add(Me.ControlLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.DODatEOCLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.DODatEOCValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.DODatEOCLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox82)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox56)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox181)
        Me.Bq27742G1_Panel.Controls.Add(Me.ControlValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.SelfDischargeCurrentLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.ControlLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.SelfDischargeCurrentValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox156)
        Me.Bq27742G1_Panel.Controls.Add(Me.SelfDischargeCurrentLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox57)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox81)
        Me.Bq27742G1_Panel.Controls.Add(Me.UnfilteredSOCLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox180)
        Me.Bq27742G1_Panel.Controls.Add(Me.UnfilteredSOCValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.DOD0Label1)
        Me.Bq27742G1_Panel.Controls.Add(Me.UnfilteredSOCLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.DOD0Value)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox157)
        Me.Bq27742G1_Panel.Controls.Add(Me.DOD0Label)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox58)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox80)
        Me.Bq27742G1_Panel.Controls.Add(Me.Temperature1Label)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox179)
        Me.Bq27742G1_Panel.Controls.Add(Me.Temperature1Value)
        Me.Bq27742G1_Panel.Controls.Add(Me.PassedChargeLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.Temperature1Label1)
        Me.Bq27742G1_Panel.Controls.Add(Me.PassedChargeValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox158)
        Me.Bq27742G1_Panel.Controls.Add(Me.PassedChargeLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox59)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox79)
        Me.Bq27742G1_Panel.Controls.Add(Me.Voltage1Label)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox178)
        Me.Bq27742G1_Panel.Controls.Add(Me.Voltage1Value)
        Me.Bq27742G1_Panel.Controls.Add(Me.ChargingCurrent1Label1)
        Me.Bq27742G1_Panel.Controls.Add(Me.Voltage1Label1)
        Me.Bq27742G1_Panel.Controls.Add(Me.ChargingCurrent1Value)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox159)
        Me.Bq27742G1_Panel.Controls.Add(Me.ChargingCurrent1Label)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox60)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox78)
        Me.Bq27742G1_Panel.Controls.Add(Me.NomAvailableCapacityLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox177)
        Me.Bq27742G1_Panel.Controls.Add(Me.NomAvailableCapacityValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.ChargingVoltage1Label1)
        Me.Bq27742G1_Panel.Controls.Add(Me.NomAvailableCapacityLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.ChargingVoltage1Value)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox160)
        Me.Bq27742G1_Panel.Controls.Add(Me.ChargingVoltage1Label)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox61)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox77)
        Me.Bq27742G1_Panel.Controls.Add(Me.FullAvailableCapacityLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox176)
        Me.Bq27742G1_Panel.Controls.Add(Me.FullAvailableCapacityValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.StateOfHealthLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.FullAvailableCapacityLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.StateOfHealthValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox161)
        Me.Bq27742G1_Panel.Controls.Add(Me.StateOfHealthLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox62)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox76)
        Me.Bq27742G1_Panel.Controls.Add(Me.RemainingCapacity1Label)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox175)
        Me.Bq27742G1_Panel.Controls.Add(Me.RemainingCapacity1Value)
        Me.Bq27742G1_Panel.Controls.Add(Me.StateOfChargeLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.RemainingCapacity1Label1)
        Me.Bq27742G1_Panel.Controls.Add(Me.StateOfChargeValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox162)
        Me.Bq27742G1_Panel.Controls.Add(Me.StateOfChargeLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox63)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox75)
        Me.Bq27742G1_Panel.Controls.Add(Me.FullChargeCapacity1Label)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox174)
        Me.Bq27742G1_Panel.Controls.Add(Me.FullChargeCapacity1Value)
        Me.Bq27742G1_Panel.Controls.Add(Me.CycleCount1Label1)
        Me.Bq27742G1_Panel.Controls.Add(Me.FullChargeCapacity1Label1)
        Me.Bq27742G1_Panel.Controls.Add(Me.CycleCount1Value)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox163)
        Me.Bq27742G1_Panel.Controls.Add(Me.CycleCount1Label)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox64)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox74)
        Me.Bq27742G1_Panel.Controls.Add(Me.AverageCurrent1Label)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox173)
        Me.Bq27742G1_Panel.Controls.Add(Me.AverageCurrent1Value)
        Me.Bq27742G1_Panel.Controls.Add(Me.InternalTemperatureLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.AverageCurrent1Label1)
        Me.Bq27742G1_Panel.Controls.Add(Me.InternalTemperatureValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox164)
        Me.Bq27742G1_Panel.Controls.Add(Me.InternalTemperatureLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox65)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox73)
        Me.Bq27742G1_Panel.Controls.Add(Me.TimeToEmptyLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox172)
        Me.Bq27742G1_Panel.Controls.Add(Me.TimeToEmptyValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.BTPSOC1ClearLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.TimeToEmptyLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.BTPSOC1ClearValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox165)
        Me.Bq27742G1_Panel.Controls.Add(Me.BTPSOC1ClearLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox66)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox72)
        Me.Bq27742G1_Panel.Controls.Add(Me.FilteredFCCLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox171)
        Me.Bq27742G1_Panel.Controls.Add(Me.FilteredFCCValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.BTPSOC1SetLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.FilteredFCCLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.BTPSOC1SetValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox166)
        Me.Bq27742G1_Panel.Controls.Add(Me.BTPSOC1SetLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox67)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox71)
        Me.Bq27742G1_Panel.Controls.Add(Me.UnfilteredFCCLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox170)
        Me.Bq27742G1_Panel.Controls.Add(Me.UnfilteredFCCValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.FilteredRMLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.UnfilteredFCCLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.FilteredRMValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox167)
        Me.Bq27742G1_Panel.Controls.Add(Me.FilteredRMLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox68)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox70)
        Me.Bq27742G1_Panel.Controls.Add(Me.ImaxLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox169)
        Me.Bq27742G1_Panel.Controls.Add(Me.ImaxValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.UnfilteredRMLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.ImaxLabel1)
        Me.Bq27742G1_Panel.Controls.Add(Me.UnfilteredRMValue)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox168)
        Me.Bq27742G1_Panel.Controls.Add(Me.UnfilteredRMLabel)
        Me.Bq27742G1_Panel.Controls.Add(Me.CheckBox69)
        Me.Bq27742G1_Panel.Location = New System.Drawing.Point(4, 57)
        Me.Bq27742G1_Panel.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq27742G1_Panel.Name = "Bq27742G1_Panel"
        Me.Bq27742G1_Panel.Size = New System.Drawing.Size(799, 473)
        Me.Bq27742G1_Panel.TabIndex = 106
        Me.Bq27742G1_Panel.Visible = False
        '
        'CheckBox189
        '
        Me.CheckBox189.AutoSize = True
        Me.CheckBox189.Location = New System.Drawing.Point(745, 447)
        Me.CheckBox189.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox189.Name = "CheckBox189"
        Me.CheckBox189.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox189.TabIndex = 179
        Me.CheckBox189.UseVisualStyleBackColor = True
        '
        'FlagsLabel1
        '
        Me.FlagsLabel1.AutoSize = True
        Me.FlagsLabel1.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
