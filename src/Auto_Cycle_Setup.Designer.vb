<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Auto_Cycle_Setup
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Stop_CH_DSCH_Conditions_TabControl = New System.Windows.Forms.TabControl()
        Me.CH_DSCH_Cond_TabPage = New System.Windows.Forms.TabPage()
        Me.CheckBox6_RTA = New System.Windows.Forms.CheckBox()
        Me.CheckBox5_RCA = New System.Windows.Forms.CheckBox()
        Me.CheckBox4_TDA = New System.Windows.Forms.CheckBox()
        Me.CheckBox3_FD = New System.Windows.Forms.CheckBox()
        Me.CheckBox2_Voltage = New System.Windows.Forms.CheckBox()
        Me.CheckBox1_RSOC_ASOC = New System.Windows.Forms.CheckBox()
        Me.PulsingConditionTabPage = New System.Windows.Forms.TabPage()
        Me.Stop_DSCH_GroupBox = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RSOC_ASOC_DSCH_TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Voltage_DSCH_TextBox = New System.Windows.Forms.TextBox()
        Me.AllDischargeRadioButton = New System.Windows.Forms.RadioButton()
        Me.AnyDischargeRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Relax_Time_Before_CH_TextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.StartStopLabel14 = New System.Windows.Forms.Label()
        Me.StartStopLabel13 = New System.Windows.Forms.Label()
        Me.PulsOFFTimeTextBox = New System.Windows.Forms.TextBox()
        Me.StartStopLabel11 = New System.Windows.Forms.Label()
        Me.StartPulsingALLRadioButton = New System.Windows.Forms.RadioButton()
        Me.PulsONTimeTextBox = New System.Windows.Forms.TextBox()
        Me.StartPulsingANYRadioButton = New System.Windows.Forms.RadioButton()
        Me.StartStopLabel4 = New System.Windows.Forms.Label()
        Me.Stop_Puls_Cond_GroupBox = New System.Windows.Forms.GroupBox()
        Me.StartStopLabel8 = New System.Windows.Forms.Label()
        Me.RemCapStopPulsingTextBox = New System.Windows.Forms.TextBox()
        Me.RemCapPulsingStopCheckBox = New System.Windows.Forms.CheckBox()
        Me.StartStopLabel7 = New System.Windows.Forms.Label()
        Me.VoltageStopPulsingTextBox = New System.Windows.Forms.TextBox()
        Me.VoltagePulsingStopCheckBox = New System.Windows.Forms.CheckBox()
        Me.SOC_PulsingStartLabel = New System.Windows.Forms.Label()
        Me.RSOC_ASOCStopPulsingTextBox = New System.Windows.Forms.TextBox()
        Me.RSOC_ASOCPulsingStopCheckBox = New System.Windows.Forms.CheckBox()
        Me.Start_Puls_Cond_GroupBox = New System.Windows.Forms.GroupBox()
        Me.StartStopLabel3 = New System.Windows.Forms.Label()
        Me.RemCapStartPulsingTextBox = New System.Windows.Forms.TextBox()
        Me.RemCapPulsingStartCheckBox = New System.Windows.Forms.CheckBox()
        Me.StartStopLabel2 = New System.Windows.Forms.Label()
        Me.VoltageStartPulsingTextBox = New System.Windows.Forms.TextBox()
        Me.VoltagePulsingStartCheckBox = New System.Windows.Forms.CheckBox()
        Me.StartStopLabel1 = New System.Windows.Forms.Label()
        Me.RSOC_ASOCStartPulsingTextBox = New System.Windows.Forms.TextBox()
        Me.RSOC_ASOCPulsingStartCheckBox = New System.Windows.Forms.CheckBox()
        Me.Stop_CH_GroupBox = New System.Windows.Forms.GroupBox()
        Me.CheckBox14_RSOC_ASOC = New System.Windows.Forms.CheckBox()
        Me.CheckBox15_Voltage = New System.Windows.Forms.CheckBox()
        Me.CheckBox16_FC = New System.Windows.Forms.CheckBox()
        Me.CheckBox17_OCA = New System.Windows.Forms.CheckBox()
        Me.CheckBox18_TCA = New System.Windows.Forms.CheckBox()
        Me.CheckBox19_OTA = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.RSOC_ASOC_CH_TextBox = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Voltage_CH_TextBox = New System.Windows.Forms.TextBox()
        Me.AllChargeRadioButton = New System.Windows.Forms.RadioButton()
        Me.AnyChargeRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Relax_Time_Before_DSCH_TextBox = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.OK = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.Auto_Cycle_Logo_PictureBox = New System.Windows.Forms.PictureBox()
        Me.PulsingIntervalsGroupBox = New System.Windows.Forms.GroupBox()
        Me.StopPulsingRelay3CheckBox = New System.Windows.Forms.CheckBox()
        Me.StopPulsingRelay2CheckBox = New System.Windows.Forms.CheckBox()
        Me.StopPulsingALLRadioButton = New System.Windows.Forms.RadioButton()
        Me.StartStopLabel9 = New System.Windows.Forms.Label()
        Me.StopPulsingANYRadioButton = New System.Windows.Forms.RadioButton()
        Me.StartPulsingRelay3CheckBox = New System.Windows.Forms.CheckBox()
        Me.StartPulsingRelay2CheckBox = New System.Windows.Forms.CheckBox()
        Me.StartStopLabel5 = New System.Windows.Forms.Label()
        Me.CheckBox7_Rem_Cap = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.RemCap_DSCH_TextBox = New System.Windows.Forms.TextBox()
        Me.CheckBox20_Rem_Cap = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.RemCap_CH_TextBox = New System.Windows.Forms.TextBox()
        Me.OneTimeTurn = New System.Windows.Forms.RadioButton()
        Me.EnablePulsing = New System.Windows.Forms.RadioButton()
        Me.StartStopLabel15 = New System.Windows.Forms.Label()
        Me.OFFAditionalPulse = New System.Windows.Forms.RadioButton()
        Me.Stop_Cycle_GroupBox = New System.Windows.Forms.GroupBox()
        Me.DischargesRadioButton = New System.Windows.Forms.RadioButton()
        Me.ChargesRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CycleCounterTextBox = New System.Windows.Forms.TextBox()
        Me.AutoCycleSetupToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NumPulsesInSeriesTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SeriesOffTimeTextBox = New System.Windows.Forms.TextBox()
        Me.PulsingPictureBox = New System.Windows.Forms.PictureBox()
        Me.Label_9 = New System.Windows.Forms.Label()
        Me.Label_10 = New System.Windows.Forms.Label()
        Me.Label_12 = New System.Windows.Forms.Label()
        Me.Label_11 = New System.Windows.Forms.Label()
        Me.Bq27742G1_Stop_CH_Panel = New System.Windows.Forms.Panel()
        Me.Stop_CH_RM_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Stop_CH_Voltage_Label = New System.Windows.Forms.Label()
        Me.Stop_CH_RM_TextBox = New System.Windows.Forms.TextBox()
        Me.Stop_CH_RM_Label = New System.Windows.Forms.Label()
        Me.Stop_CH_Voltage_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Flags_FC_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Stop_CH_Voltage_TextBox = New System.Windows.Forms.TextBox()
        Me.Stop_CH_SOC_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Stop_CH_SOC_TextBox = New System.Windows.Forms.TextBox()
        Me.Stop_CH_SOC_Label = New System.Windows.Forms.Label()
        Me.Stop_CH_RemCap_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Stop_CH_RemCap_TextBox = New System.Windows.Forms.TextBox()
        Me.Flags_SOCF_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Flags_SOC1_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Flags_CHG_INH_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Flags_BATHI_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Stop_CH_RemCap_Label = New System.Windows.Forms.Label()
        Me.Bq27742G1_Stop_DSCH_Panel = New System.Windows.Forms.Panel()
        Me.Flags_BATLOW_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Stop_DSCH_RM_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Stop_DSCH_Voltage_Label = New System.Windows.Forms.Label()
        Me.Stop_DSCH_RM_TextBox = New System.Windows.Forms.TextBox()
        Me.Stop_DSCH_Voltage_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Stop_DSCH_Voltage_TextBox = New System.Windows.Forms.TextBox()
        Me.Stop_DSCH_SOC_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Stop_DSCH_SOC_TextBox = New System.Windows.Forms.TextBox()
        Me.Stop_DSCH_SOC_Label = New System.Windows.Forms.Label()
        Me.Stop_DSCH_RemCap_TextBox = New System.Windows.Forms.TextBox()
        Me.Stop_DSCH_RemCap_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Stop_DSCH_RM_Label = New System.Windows.Forms.Label()
        Me.Stop_DSCH_RemCap_Label = New System.Windows.Forms.Label()
        Me.Bq27742G1_PulsingStartPanel = New System.Windows.Forms.Panel()
        Me.Voltage_PulsingStartCheckBox = New System.Windows.Forms.CheckBox()
        Me.SOC_PulsingStartCheckBox = New System.Windows.Forms.CheckBox()
        Me.RemCap_PulsingStartCheckBox = New System.Windows.Forms.CheckBox()
        Me.Voltage_PulsingStartTextBox = New System.Windows.Forms.TextBox()
        Me.SOC_PulsingStartTextBox = New System.Windows.Forms.TextBox()
        Me.SOC_PulsingStart_Label = New System.Windows.Forms.Label()
        Me.RemCap_PulsingStartTextBox = New System.Windows.Forms.TextBox()
        Me.Voltage_PulsingStartLabel = New System.Windows.Forms.Label()
        Me.RemCap_PulsingStartLabel = New System.Windows.Forms.Label()
        Me.Bq27742G1_PulsingStopPanel = New System.Windows.Forms.Panel()
        Me.Voltage_PulsingStopCheckBox = New System.Windows.Forms.CheckBox()
        Me.SOC_PulsingStopCheckBox = New System.Windows.Forms.CheckBox()
        Me.RemCap_PulsingStopCheckBox = New System.Windows.Forms.CheckBox()
        Me.Voltage_PulsingStopTextBox = New System.Windows.Forms.TextBox()
        Me.SOC_PulsingStopTextBox = New System.Windows.Forms.TextBox()
        Me.SOC_PulsingStop_Label = New System.Windows.Forms.Label()
        Me.RemCap_PulsingStopTextBox = New System.Windows.Forms.TextBox()
        Me.Voltage_PulsingStopLabel = New System.Windows.Forms.Label()
        Me.RemCap_PulsingStopLabel = New System.Windows.Forms.Label()
        Me.Bq40z50_etc_Stop_DSCH_Panel = New System.Windows.Forms.Panel()
        Me.Bq40z50_etc_Stop_CH_Panel = New System.Windows.Forms.Panel()
        Me.Bq40z50_etc_PulsingStartPanel = New System.Windows.Forms.Panel()
        Me.Bq40z50_etc_PulsingStopPanel = New System.Windows.Forms.Panel()
        Me.Pulsed_Charge_Conditions_TabPage = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.StartChargePulsingALLRadioButton = New System.Windows.Forms.RadioButton()
        Me.StartChargePulsingANYRadioButton = New System.Windows.Forms.RadioButton()
        Me.PulsedChargeStartStopLabel1 = New System.Windows.Forms.Label()
        Me.Bq40z50_etc_ChargePulsingStartPanel = New System.Windows.Forms.Panel()
        Me.PulsedChargeStartStopLabel16 = New System.Windows.Forms.Label()
        Me.RSOC_ASOC_ChargePulsingStart = New System.Windows.Forms.CheckBox()
        Me.RemCap_ChargePulsingStart_Value = New System.Windows.Forms.TextBox()
        Me.PulsedChargeStartStopLabel15 = New System.Windows.Forms.Label()
        Me.PulsedChargeStartStopLabel14 = New System.Windows.Forms.Label()
        Me.RSOC_ASOC_ChargePulsingStart_Value = New System.Windows.Forms.TextBox()
        Me.Voltage_ChargePulsingStart = New System.Windows.Forms.CheckBox()
        Me.Voltage_ChargePulsingStart_Value = New System.Windows.Forms.TextBox()
        Me.RemCap_ChargePulsingStart = New System.Windows.Forms.CheckBox()
        Me.Bq27742G1_ChargePulsingStartPanel = New System.Windows.Forms.Panel()
        Me.Start_Pulsed_Charge_Voltage = New System.Windows.Forms.CheckBox()
        Me.Start_Pulsed_Charge_SOC = New System.Windows.Forms.CheckBox()
        Me.Start_Pulsed_Charge_RemCap = New System.Windows.Forms.CheckBox()
        Me.Bq27742G1_StartChargePulsing_Voltage = New System.Windows.Forms.TextBox()
        Me.PulsedChargeStartStopLabel8 = New System.Windows.Forms.Label()
        Me.PulsedChargeStartStopLabel10 = New System.Windows.Forms.Label()
        Me.Bq27742G1_StartChargePulsing_RemCap = New System.Windows.Forms.TextBox()
        Me.PulsedChargeStartStopLabel9 = New System.Windows.Forms.Label()
        Me.Bq27742G1_StartChargePulsing_SOC = New System.Windows.Forms.TextBox()
        Me.PulsedChargeStartStopLabel20 = New System.Windows.Forms.Label()
        Me.PulsedChargeStartStopLabel21 = New System.Windows.Forms.Label()
        Me.PulsedChargeStartStopLabel23 = New System.Windows.Forms.Label()
        Me.PulsedChargeStartStopLabel22 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PulsedChargeStartStopLabel3 = New System.Windows.Forms.Label()
        Me.Charge_NumPulsesInSeriesTextBox = New System.Windows.Forms.TextBox()
        Me.PulsedChargeStartStopLabel6 = New System.Windows.Forms.Label()
        Me.Charge_SeriesOffTimeTextBox = New System.Windows.Forms.TextBox()
        Me.PulsedChargeStartStopLabel7 = New System.Windows.Forms.Label()
        Me.PulsedChargeStartStopLabel4 = New System.Windows.Forms.Label()
        Me.PulsedChargeStartStopLabel5 = New System.Windows.Forms.Label()
        Me.Charge_PulsONTimeTextBox = New System.Windows.Forms.TextBox()
        Me.Charge_PulsOFFTimeTextBox = New System.Windows.Forms.TextBox()
        Me.OFFAditionalChargePulse = New System.Windows.Forms.RadioButton()
        Me.ChargeOneTimeTurn = New System.Windows.Forms.RadioButton()
        Me.EnableChargePulsing = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.StopChargePulsingALLRadioButton = New System.Windows.Forms.RadioButton()
        Me.PulsedChargeStartStopLabel2 = New System.Windows.Forms.Label()
        Me.StopChargePulsingANYRadioButton = New System.Windows.Forms.RadioButton()
        Me.Bq40z50_etc_ChargePulsingStopPanel = New System.Windows.Forms.Panel()
        Me.PulsedChargeStartStopLabel19 = New System.Windows.Forms.Label()
        Me.RemCap_ChargePulsingStop_Value = New System.Windows.Forms.TextBox()
        Me.PulsedChargeStartStopLabel17 = New System.Windows.Forms.Label()
        Me.PulsedChargeStartStopLabel18 = New System.Windows.Forms.Label()
        Me.RSOC_ASOC_ChargePulsingStop_Value = New System.Windows.Forms.TextBox()
        Me.Voltage_ChargePulsingStop_Value = New System.Windows.Forms.TextBox()
        Me.RemCap_ChargePulsingStop = New System.Windows.Forms.CheckBox()
        Me.Voltage_ChargePulsingStop = New System.Windows.Forms.CheckBox()
        Me.RSOC_ASOC_ChargePulsingStop = New System.Windows.Forms.CheckBox()
        Me.Bq27742G1_ChargePulsingStopPanel = New System.Windows.Forms.Panel()
        Me.Stop_Pulsed_Charge_Voltage = New System.Windows.Forms.CheckBox()
        Me.Stop_Pulsed_Charge_SOC = New System.Windows.Forms.CheckBox()
        Me.Stop_Pulsed_Charge_RemCap = New System.Windows.Forms.CheckBox()
        Me.Bq27742G1_StopChargePulsing_Voltage = New System.Windows.Forms.TextBox()
        Me.Bq27742G1_StopChargePulsing_SOC = New System.Windows.Forms.TextBox()
        Me.PulsedChargeStartStopLabel11 = New System.Windows.Forms.Label()
        Me.Bq27742G1_StopChargePulsing_RemCap = New System.Windows.Forms.TextBox()
        Me.PulsedChargeStartStopLabel13 = New System.Windows.Forms.Label()
        Me.PulsedChargeStartStopLabel12 = New System.Windows.Forms.Label()
        Me.PulsingChargePictureBox = New System.Windows.Forms.PictureBox()
        Me.Start_Pulsing_Relays_In_Use_Panel = New System.Windows.Forms.Panel()
        Me.Stop_Pulsing_TSP_In_Use_Panel = New System.Windows.Forms.Panel()
        Me.Stop_Discharge_2_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Stop_Discharge_1_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Stop_Discharge_0_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Stop_Pulsing_Relays_In_Use_Panel = New System.Windows.Forms.Panel()
        Me.StartStopLabel10 = New System.Windows.Forms.Label()
        Me.Start_Pulsing_TSP_In_Use_Panel = New System.Windows.Forms.Panel()
        Me.Start_Discharge_1_2_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Start_Discharge_0_2_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Start_Discharge_0_1_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ExtraScanAutocycleItemsCheckBox = New System.Windows.Forms.CheckBox()
        Me.Stop_CH_DSCH_Conditions_TabControl.SuspendLayout()
        Me.CH_DSCH_Cond_TabPage.SuspendLayout()
        Me.PulsingConditionTabPage.SuspendLayout()
        Me.Stop_DSCH_GroupBox.SuspendLayout()
        Me.Stop_Puls_Cond_GroupBox.SuspendLayout()
        Me.Start_Puls_Cond_GroupBox.SuspendLayout()
        Me.Stop_CH_GroupBox.SuspendLayout()
        Me.PulsingIntervalsGroupBox.SuspendLayout()
        Me.Stop_Cycle_GroupBox.SuspendLayout()
        Me.Bq27742G1_Stop_CH_Panel.SuspendLayout()
        Me.Bq27742G1_Stop_DSCH_Panel.SuspendLayout()
        Me.Bq27742G1_PulsingStartPanel.SuspendLayout()
        Me.Bq27742G1_PulsingStopPanel.SuspendLayout()
        Me.Bq40z50_etc_Stop_DSCH_Panel.SuspendLayout()
        Me.Bq40z50_etc_Stop_CH_Panel.SuspendLayout()
        Me.Bq40z50_etc_PulsingStartPanel.SuspendLayout()
        Me.Bq40z50_etc_PulsingStopPanel.SuspendLayout()
        Me.Pulsed_Charge_Conditions_TabPage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Bq40z50_etc_ChargePulsingStartPanel.SuspendLayout()
        Me.Bq27742G1_ChargePulsingStartPanel.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Bq40z50_etc_ChargePulsingStopPanel.SuspendLayout()
        Me.Bq27742G1_ChargePulsingStopPanel.SuspendLayout()
        Me.Start_Pulsing_Relays_In_Use_Panel.SuspendLayout()
        Me.Stop_Pulsing_TSP_In_Use_Panel.SuspendLayout()
        Me.Stop_Pulsing_Relays_In_Use_Panel.SuspendLayout()
        Me.Start_Pulsing_TSP_In_Use_Panel.SuspendLayout()
        CType(Me.Auto_Cycle_Logo_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PulsingPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PulsingChargePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Stop_CH_DSCH_Conditions_TabControl
        '
        Me.Stop_CH_DSCH_Conditions_TabControl.Controls.Add(Me.CH_DSCH_Cond_TabPage)
        Me.Stop_CH_DSCH_Conditions_TabControl.Controls.Add(Me.PulsingConditionTabPage)
        Me.Stop_CH_DSCH_Conditions_TabControl.Controls.Add(Me.Pulsed_Charge_Conditions_TabPage)
        Me.Stop_CH_DSCH_Conditions_TabControl.Location = New System.Drawing.Point(8, 8)
        Me.Stop_CH_DSCH_Conditions_TabControl.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_CH_DSCH_Conditions_TabControl.Name = "Stop_CH_DSCH_Conditions_TabControl"
        Me.Stop_CH_DSCH_Conditions_TabControl.Size = New System.Drawing.Size(794, 520)
        Me.Stop_CH_DSCH_Conditions_TabControl.TabIndex = 0
        '
        'CH_DSCH_Cond_TabPage
        '
        Me.CH_DSCH_Cond_TabPage.Controls.Add(Me.Stop_CH_GroupBox)
        Me.CH_DSCH_Cond_TabPage.Controls.Add(Me.Stop_DSCH_GroupBox)
        Me.CH_DSCH_Cond_TabPage.Location = New System.Drawing.Point(4, 25)
        Me.CH_DSCH_Cond_TabPage.Margin = New System.Windows.Forms.Padding(4)
        Me.CH_DSCH_Cond_TabPage.Name = "CH_DSCH_Cond_TabPage"
        Me.CH_DSCH_Cond_TabPage.Size = New System.Drawing.Size(736, 491)
        Me.CH_DSCH_Cond_TabPage.TabIndex = 1
        Me.CH_DSCH_Cond_TabPage.Text = "Charge / Discharge Conditions"
        Me.CH_DSCH_Cond_TabPage.UseVisualStyleBackColor = True
        '
        'CheckBox6_RTA
        '
        Me.CheckBox6_RTA.AutoSize = True
        Me.CheckBox6_RTA.Location = New System.Drawing.Point(4, 186)
        Me.CheckBox6_RTA.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox6_RTA.Name = "CheckBox6_RTA"
        Me.CheckBox6_RTA.TabIndex = 2
        Me.CheckBox6_RTA.Text = "RTA (Remaining Time Alarm) is set"
        Me.CheckBox6_RTA.UseVisualStyleBackColor = True
        '
        'CheckBox5_RCA
        '
        Me.CheckBox5_RCA.AutoSize = True
        Me.CheckBox5_RCA.Location = New System.Drawing.Point(4, 156)
        Me.CheckBox5_RCA.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox5_RCA.Name = "CheckBox5_RCA"
        Me.CheckBox5_RCA.TabIndex = 3
        Me.CheckBox5_RCA.Text = "RCA (Remaining Capacity Alarm) is set"
        Me.CheckBox5_RCA.UseVisualStyleBackColor = True
        '
        'CheckBox4_TDA
        '
        Me.CheckBox4_TDA.AutoSize = True
        Me.CheckBox4_TDA.Location = New System.Drawing.Point(4, 126)
        Me.CheckBox4_TDA.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox4_TDA.Name = "CheckBox4_TDA"
        Me.CheckBox4_TDA.TabIndex = 4
        Me.CheckBox4_TDA.Text = "TDA (Terminate Discharge Alarm) is set"
        Me.CheckBox4_TDA.UseVisualStyleBackColor = True
        '
        'CheckBox3_FD
        '
        Me.CheckBox3_FD.AutoSize = True
        Me.CheckBox3_FD.Location = New System.Drawing.Point(4, 96)
        Me.CheckBox3_FD.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox3_FD.Name = "CheckBox3_FD"
        Me.CheckBox3_FD.TabIndex = 5
        Me.CheckBox3_FD.Text = "FD (Fully Discharged) is set"
        Me.CheckBox3_FD.UseVisualStyleBackColor = True
        '
        'CheckBox2_Voltage
        '
        Me.CheckBox2_Voltage.AutoSize = True
        Me.CheckBox2_Voltage.Location = New System.Drawing.Point(4, 36)
        Me.CheckBox2_Voltage.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox2_Voltage.Name = "CheckBox2_Voltage"
        Me.CheckBox2_Voltage.TabIndex = 6
        Me.CheckBox2_Voltage.Text = "Voltage drops below"
        Me.CheckBox2_Voltage.UseVisualStyleBackColor = True
        '
        'CheckBox1_RSOC_ASOC
        '
        Me.CheckBox1_RSOC_ASOC.AutoSize = True
        Me.CheckBox1_RSOC_ASOC.Location = New System.Drawing.Point(4, 6)
        Me.CheckBox1_RSOC_ASOC.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox1_RSOC_ASOC.Name = "CheckBox1_RSOC_ASOC"
        Me.CheckBox1_RSOC_ASOC.TabIndex = 7
        Me.CheckBox1_RSOC_ASOC.Text = "Relative State Of Charge drops below"
        Me.CheckBox1_RSOC_ASOC.UseVisualStyleBackColor = True
        '
        'PulsingConditionTabPage
        '
        Me.PulsingConditionTabPage.Controls.Add(Me.Label_12)
        Me.PulsingConditionTabPage.Controls.Add(Me.Label_11)
        Me.PulsingConditionTabPage.Controls.Add(Me.Label_10)
        Me.PulsingConditionTabPage.Controls.Add(Me.Label_9)
        Me.PulsingConditionTabPage.Controls.Add(Me.PulsingPictureBox)
        Me.PulsingConditionTabPage.Controls.Add(Me.PulsingIntervalsGroupBox)
        Me.PulsingConditionTabPage.Controls.Add(Me.Stop_Puls_Cond_GroupBox)
        Me.PulsingConditionTabPage.Controls.Add(Me.Start_Puls_Cond_GroupBox)
        Me.PulsingConditionTabPage.Controls.Add(Me.StartStopLabel15)
        Me.PulsingConditionTabPage.Controls.Add(Me.EnablePulsing)
        Me.PulsingConditionTabPage.Controls.Add(Me.OneTimeTurn)
        Me.PulsingConditionTabPage.Controls.Add(Me.OFFAditionalPulse)
        Me.PulsingConditionTabPage.Location = New System.Drawing.Point(4, 25)
        Me.PulsingConditionTabPage.Margin = New System.Windows.Forms.Padding(4)
        Me.PulsingConditionTabPage.Name = "PulsingConditionTabPage"
        Me.PulsingConditionTabPage.Size = New System.Drawing.Size(736, 491)
        Me.PulsingConditionTabPage.TabIndex = 8
        Me.PulsingConditionTabPage.Text = "Pulsing Conditions"
        Me.PulsingConditionTabPage.UseVisualStyleBackColor = True
        '
        'Stop_DSCH_GroupBox
        '
        Me.Stop_DSCH_GroupBox.Controls.Add(Me.Label5)
        Me.Stop_DSCH_GroupBox.Controls.Add(Me.Label4)
        Me.Stop_DSCH_GroupBox.Controls.Add(Me.Relax_Time_Before_CH_TextBox)
        Me.Stop_DSCH_GroupBox.Controls.Add(Me.Label3)
        Me.Stop_DSCH_GroupBox.Controls.Add(Me.AllDischargeRadioButton)
        Me.Stop_DSCH_GroupBox.Controls.Add(Me.AnyDischargeRadioButton)
        Me.Stop_DSCH_GroupBox.Controls.Add(Me.Bq27742G1_Stop_DSCH_Panel)
        Me.Stop_DSCH_GroupBox.Controls.Add(Me.Bq40z50_etc_Stop_DSCH_Panel)
        Me.Stop_DSCH_GroupBox.Location = New System.Drawing.Point(6, 6)
        Me.Stop_DSCH_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_DSCH_GroupBox.Name = "Stop_DSCH_GroupBox"
        Me.Stop_DSCH_GroupBox.Size = New System.Drawing.Size(382, 476)
        Me.Stop_DSCH_GroupBox.TabIndex = 9
        Me.Stop_DSCH_GroupBox.TabStop = False
        Me.Stop_DSCH_GroupBox.Text = "Conditions to Start Charging (Stop Discharging)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(330, 37)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "mV"
        '
        'RSOC_ASOC_DSCH_TextBox
        '
        Me.RSOC_ASOC_DSCH_TextBox.Location = New System.Drawing.Point(270, 4)
        Me.RSOC_ASOC_DSCH_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RSOC_ASOC_DSCH_TextBox.Name = "RSOC_ASOC_DSCH_TextBox"
        Me.RSOC_ASOC_DSCH_TextBox.Size = New System.Drawing.Size(56, 22)
        Me.RSOC_ASOC_DSCH_TextBox.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(330, 7)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "%"
        '
        'Voltage_DSCH_TextBox
        '
        Me.Voltage_DSCH_TextBox.Location = New System.Drawing.Point(270, 34)
        Me.Voltage_DSCH_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Voltage_DSCH_TextBox.Name = "Voltage_DSCH_TextBox"
        Me.Voltage_DSCH_TextBox.Size = New System.Drawing.Size(56, 22)
        Me.Voltage_DSCH_TextBox.TabIndex = 13
        '
        'AllDischargeRadioButton
        '
        Me.AllDischargeRadioButton.AutoSize = True
        Me.AllDischargeRadioButton.Location = New System.Drawing.Point(180, 322)
        Me.AllDischargeRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.AllDischargeRadioButton.Name = "AllDischargeRadioButton"
        Me.AllDischargeRadioButton.TabIndex = 14
        Me.AllDischargeRadioButton.Text = "All conditions"
        Me.AllDischargeRadioButton.UseVisualStyleBackColor = True
        '
        'AnyDischargeRadioButton
        '
        Me.AnyDischargeRadioButton.AutoSize = True
        Me.AnyDischargeRadioButton.Checked = True
        Me.AnyDischargeRadioButton.Location = New System.Drawing.Point(12, 322)
        Me.AnyDischargeRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.AnyDischargeRadioButton.Name = "AnyDischargeRadioButton"
        Me.AnyDischargeRadioButton.TabIndex = 15
        Me.AnyDischargeRadioButton.Text = "Any condition"
        Me.AnyDischargeRadioButton.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 392)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "From 0 to 14400 minutes"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(336, 362)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "min"
        '
        'Relax_Time_Before_CH_TextBox
        '
        Me.Relax_Time_Before_CH_TextBox.Location = New System.Drawing.Point(276, 359)
        Me.Relax_Time_Before_CH_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Relax_Time_Before_CH_TextBox.Name = "Relax_Time_Before_CH_TextBox"
        Me.Relax_Time_Before_CH_TextBox.Size = New System.Drawing.Size(56, 22)
        Me.Relax_Time_Before_CH_TextBox.TabIndex = 18
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 362)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Rest before charging"
        '
        'StartStopLabel14
        '
        Me.StartStopLabel14.AutoSize = True
        Me.StartStopLabel14.Location = New System.Drawing.Point(12, 146)
        Me.StartStopLabel14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StartStopLabel14.Name = "StartStopLabel14"
        Me.StartStopLabel14.TabIndex = 20
        Me.StartStopLabel14.Text = "ON/OFF 1-1800 s, 1-30 pulses, 0-1800 s between series"
        '
        'StartStopLabel13
        '
        Me.StartStopLabel13.AutoSize = True
        Me.StartStopLabel13.Location = New System.Drawing.Point(12, 56)
        Me.StartStopLabel13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StartStopLabel13.Name = "StartStopLabel13"
        Me.StartStopLabel13.TabIndex = 21
        Me.StartStopLabel13.Text = "Pulse OFF time [s]"
        '
        'PulsOFFTimeTextBox
        '
        Me.PulsOFFTimeTextBox.Location = New System.Drawing.Point(276, 53)
        Me.PulsOFFTimeTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PulsOFFTimeTextBox.Name = "PulsOFFTimeTextBox"
        Me.PulsOFFTimeTextBox.Size = New System.Drawing.Size(56, 22)
        Me.PulsOFFTimeTextBox.TabIndex = 22
        '
        'StartStopLabel11
        '
        Me.StartStopLabel11.AutoSize = True
        Me.StartStopLabel11.Location = New System.Drawing.Point(12, 26)
        Me.StartStopLabel11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StartStopLabel11.Name = "StartStopLabel11"
        Me.StartStopLabel11.TabIndex = 23
        Me.StartStopLabel11.Text = "Pulse ON time [s]"
        '
        'StartPulsingALLRadioButton
        '
        Me.StartPulsingALLRadioButton.AutoSize = True
        Me.StartPulsingALLRadioButton.Location = New System.Drawing.Point(240, 122)
        Me.StartPulsingALLRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.StartPulsingALLRadioButton.Name = "StartPulsingALLRadioButton"
        Me.StartPulsingALLRadioButton.TabIndex = 24
        Me.StartPulsingALLRadioButton.Text = "All conditions"
        Me.StartPulsingALLRadioButton.UseVisualStyleBackColor = True
        '
        'PulsONTimeTextBox
        '
        Me.PulsONTimeTextBox.Location = New System.Drawing.Point(276, 23)
        Me.PulsONTimeTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PulsONTimeTextBox.Name = "PulsONTimeTextBox"
        Me.PulsONTimeTextBox.Size = New System.Drawing.Size(56, 22)
        Me.PulsONTimeTextBox.TabIndex = 25
        '
        'StartPulsingANYRadioButton
        '
        Me.StartPulsingANYRadioButton.AutoSize = True
        Me.StartPulsingANYRadioButton.Checked = True
        Me.StartPulsingANYRadioButton.Location = New System.Drawing.Point(110, 122)
        Me.StartPulsingANYRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.StartPulsingANYRadioButton.Name = "StartPulsingANYRadioButton"
        Me.StartPulsingANYRadioButton.TabIndex = 26
        Me.StartPulsingANYRadioButton.Text = "Any condition"
        Me.StartPulsingANYRadioButton.UseVisualStyleBackColor = True
        '
        'StartStopLabel4
        '
        Me.StartStopLabel4.AutoSize = True
        Me.StartStopLabel4.Location = New System.Drawing.Point(12, 124)
        Me.StartStopLabel4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StartStopLabel4.Name = "StartStopLabel4"
        Me.StartStopLabel4.TabIndex = 27
        Me.StartStopLabel4.Text = "Start when:"
        '
        'Stop_Puls_Cond_GroupBox
        '
        Me.Stop_Puls_Cond_GroupBox.Controls.Add(Me.StopPulsingALLRadioButton)
        Me.Stop_Puls_Cond_GroupBox.Controls.Add(Me.StopPulsingANYRadioButton)
        Me.Stop_Puls_Cond_GroupBox.Controls.Add(Me.StartStopLabel9)
        Me.Stop_Puls_Cond_GroupBox.Controls.Add(Me.Stop_Pulsing_TSP_In_Use_Panel)
        Me.Stop_Puls_Cond_GroupBox.Controls.Add(Me.Stop_Pulsing_Relays_In_Use_Panel)
        Me.Stop_Puls_Cond_GroupBox.Controls.Add(Me.Bq27742G1_PulsingStopPanel)
        Me.Stop_Puls_Cond_GroupBox.Controls.Add(Me.Bq40z50_etc_PulsingStopPanel)
        Me.Stop_Puls_Cond_GroupBox.Location = New System.Drawing.Point(396, 58)
        Me.Stop_Puls_Cond_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_Puls_Cond_GroupBox.Name = "Stop_Puls_Cond_GroupBox"
        Me.Stop_Puls_Cond_GroupBox.Size = New System.Drawing.Size(382, 250)
        Me.Stop_Puls_Cond_GroupBox.TabIndex = 28
        Me.Stop_Puls_Cond_GroupBox.TabStop = False
        Me.Stop_Puls_Cond_GroupBox.Text = "Conditions to Stop Pulsing"
        '
        'StartStopLabel8
        '
        Me.StartStopLabel8.AutoSize = True
        Me.StartStopLabel8.Location = New System.Drawing.Point(330, 67)
        Me.StartStopLabel8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StartStopLabel8.Name = "StartStopLabel8"
        Me.StartStopLabel8.TabIndex = 29
        Me.StartStopLabel8.Text = "mAh"
        '
        'RemCapStopPulsingTextBox
        '
        Me.RemCapStopPulsingTextBox.Location = New System.Drawing.Point(270, 64)
        Me.RemCapStopPulsingTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RemCapStopPulsingTextBox.Name = "RemCapStopPulsingTextBox"
        Me.RemCapStopPulsingTextBox.Size = New System.Drawing.Size(56, 22)
        Me.RemCapStopPulsingTextBox.TabIndex = 30
        '
        'RemCapPulsingStopCheckBox
        '
        Me.RemCapPulsingStopCheckBox.AutoSize = True
        Me.RemCapPulsingStopCheckBox.Location = New System.Drawing.Point(4, 66)
        Me.RemCapPulsingStopCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RemCapPulsingStopCheckBox.Name = "RemCapPulsingStopCheckBox"
        Me.RemCapPulsingStopCheckBox.TabIndex = 31
        Me.RemCapPulsingStopCheckBox.Text = "Remaining Capacity drops below"
        Me.RemCapPulsingStopCheckBox.UseVisualStyleBackColor = True
        '
        'StartStopLabel7
        '
        Me.StartStopLabel7.AutoSize = True
        Me.StartStopLabel7.Location = New System.Drawing.Point(330, 37)
        Me.StartStopLabel7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StartStopLabel7.Name = "StartStopLabel7"
        Me.StartStopLabel7.TabIndex = 32
        Me.StartStopLabel7.Text = "mV"
        '
        'VoltageStopPulsingTextBox
        '
        Me.VoltageStopPulsingTextBox.Location = New System.Drawing.Point(270, 34)
        Me.VoltageStopPulsingTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.VoltageStopPulsingTextBox.Name = "VoltageStopPulsingTextBox"
        Me.VoltageStopPulsingTextBox.Size = New System.Drawing.Size(56, 22)
        Me.VoltageStopPulsingTextBox.TabIndex = 33
        '
        'VoltagePulsingStopCheckBox
        '
        Me.VoltagePulsingStopCheckBox.AutoSize = True
        Me.VoltagePulsingStopCheckBox.Location = New System.Drawing.Point(4, 36)
        Me.VoltagePulsingStopCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.VoltagePulsingStopCheckBox.Name = "VoltagePulsingStopCheckBox"
        Me.VoltagePulsingStopCheckBox.TabIndex = 34
        Me.VoltagePulsingStopCheckBox.Text = "Voltage drops below"
        Me.VoltagePulsingStopCheckBox.UseVisualStyleBackColor = True
        '
        'SOC_PulsingStartLabel
        '
        Me.SOC_PulsingStartLabel.AutoSize = True
        Me.SOC_PulsingStartLabel.Location = New System.Drawing.Point(330, 7)
        Me.SOC_PulsingStartLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SOC_PulsingStartLabel.Name = "SOC_PulsingStartLabel"
        Me.SOC_PulsingStartLabel.TabIndex = 35
        Me.SOC_PulsingStartLabel.Text = "%"
        '
        'RSOC_ASOCStopPulsingTextBox
        '
        Me.RSOC_ASOCStopPulsingTextBox.Location = New System.Drawing.Point(270, 4)
        Me.RSOC_ASOCStopPulsingTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RSOC_ASOCStopPulsingTextBox.Name = "RSOC_ASOCStopPulsingTextBox"
        Me.RSOC_ASOCStopPulsingTextBox.Size = New System.Drawing.Size(56, 22)
        Me.RSOC_ASOCStopPulsingTextBox.TabIndex = 36
        '
        'RSOC_ASOCPulsingStopCheckBox
        '
        Me.RSOC_ASOCPulsingStopCheckBox.AutoSize = True
        Me.RSOC_ASOCPulsingStopCheckBox.Location = New System.Drawing.Point(4, 6)
        Me.RSOC_ASOCPulsingStopCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RSOC_ASOCPulsingStopCheckBox.Name = "RSOC_ASOCPulsingStopCheckBox"
        Me.RSOC_ASOCPulsingStopCheckBox.TabIndex = 37
        Me.RSOC_ASOCPulsingStopCheckBox.Text = "Relative State Of Charge drops below"
        Me.RSOC_ASOCPulsingStopCheckBox.UseVisualStyleBackColor = True
        '
        'Start_Puls_Cond_GroupBox
        '
        Me.Start_Puls_Cond_GroupBox.Controls.Add(Me.StartPulsingALLRadioButton)
        Me.Start_Puls_Cond_GroupBox.Controls.Add(Me.StartPulsingANYRadioButton)
        Me.Start_Puls_Cond_GroupBox.Controls.Add(Me.StartStopLabel4)
        Me.Start_Puls_Cond_GroupBox.Controls.Add(Me.Start_Pulsing_TSP_In_Use_Panel)
        Me.Start_Puls_Cond_GroupBox.Controls.Add(Me.Start_Pulsing_Relays_In_Use_Panel)
        Me.Start_Puls_Cond_GroupBox.Controls.Add(Me.Bq27742G1_PulsingStartPanel)
        Me.Start_Puls_Cond_GroupBox.Controls.Add(Me.Bq40z50_etc_PulsingStartPanel)
        Me.Start_Puls_Cond_GroupBox.Location = New System.Drawing.Point(6, 58)
        Me.Start_Puls_Cond_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Start_Puls_Cond_GroupBox.Name = "Start_Puls_Cond_GroupBox"
        Me.Start_Puls_Cond_GroupBox.Size = New System.Drawing.Size(382, 250)
        Me.Start_Puls_Cond_GroupBox.TabIndex = 38
        Me.Start_Puls_Cond_GroupBox.TabStop = False
        Me.Start_Puls_Cond_GroupBox.Text = "Conditions to Start Pulsing"
        '
        'StartStopLabel3
        '
        Me.StartStopLabel3.AutoSize = True
        Me.StartStopLabel3.Location = New System.Drawing.Point(330, 67)
        Me.StartStopLabel3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StartStopLabel3.Name = "StartStopLabel3"
        Me.StartStopLabel3.TabIndex = 39
        Me.StartStopLabel3.Text = "mAh"
        '
        'RemCapStartPulsingTextBox
        '
        Me.RemCapStartPulsingTextBox.Location = New System.Drawing.Point(270, 64)
        Me.RemCapStartPulsingTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RemCapStartPulsingTextBox.Name = "RemCapStartPulsingTextBox"
        Me.RemCapStartPulsingTextBox.Size = New System.Drawing.Size(56, 22)
        Me.RemCapStartPulsingTextBox.TabIndex = 40
        '
        'RemCapPulsingStartCheckBox
        '
        Me.RemCapPulsingStartCheckBox.AutoSize = True
        Me.RemCapPulsingStartCheckBox.Location = New System.Drawing.Point(4, 66)
        Me.RemCapPulsingStartCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RemCapPulsingStartCheckBox.Name = "RemCapPulsingStartCheckBox"
        Me.RemCapPulsingStartCheckBox.TabIndex = 41
        Me.RemCapPulsingStartCheckBox.Text = "Remaining Capacity drops below"
        Me.RemCapPulsingStartCheckBox.UseVisualStyleBackColor = True
        '
        'StartStopLabel2
        '
        Me.StartStopLabel2.AutoSize = True
        Me.StartStopLabel2.Location = New System.Drawing.Point(330, 37)
        Me.StartStopLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StartStopLabel2.Name = "StartStopLabel2"
        Me.StartStopLabel2.TabIndex = 42
        Me.StartStopLabel2.Text = "mV"
        '
        'VoltageStartPulsingTextBox
        '
        Me.VoltageStartPulsingTextBox.Location = New System.Drawing.Point(270, 34)
        Me.VoltageStartPulsingTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.VoltageStartPulsingTextBox.Name = "VoltageStartPulsingTextBox"
        Me.VoltageStartPulsingTextBox.Size = New System.Drawing.Size(56, 22)
        Me.VoltageStartPulsingTextBox.TabIndex = 43
        '
        'VoltagePulsingStartCheckBox
        '
        Me.VoltagePulsingStartCheckBox.AutoSize = True
        Me.VoltagePulsingStartCheckBox.Location = New System.Drawing.Point(4, 36)
        Me.VoltagePulsingStartCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.VoltagePulsingStartCheckBox.Name = "VoltagePulsingStartCheckBox"
        Me.VoltagePulsingStartCheckBox.TabIndex = 44
        Me.VoltagePulsingStartCheckBox.Text = "Voltage drops below"
        Me.VoltagePulsingStartCheckBox.UseVisualStyleBackColor = True
        '
        'StartStopLabel1
        '
        Me.StartStopLabel1.AutoSize = True
        Me.StartStopLabel1.Location = New System.Drawing.Point(330, 7)
        Me.StartStopLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StartStopLabel1.Name = "StartStopLabel1"
        Me.StartStopLabel1.TabIndex = 45
        Me.StartStopLabel1.Text = "%"
        '
        'RSOC_ASOCStartPulsingTextBox
        '
        Me.RSOC_ASOCStartPulsingTextBox.Location = New System.Drawing.Point(270, 4)
        Me.RSOC_ASOCStartPulsingTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RSOC_ASOCStartPulsingTextBox.Name = "RSOC_ASOCStartPulsingTextBox"
        Me.RSOC_ASOCStartPulsingTextBox.Size = New System.Drawing.Size(56, 22)
        Me.RSOC_ASOCStartPulsingTextBox.TabIndex = 46
        '
        'RSOC_ASOCPulsingStartCheckBox
        '
        Me.RSOC_ASOCPulsingStartCheckBox.AutoSize = True
        Me.RSOC_ASOCPulsingStartCheckBox.Location = New System.Drawing.Point(4, 6)
        Me.RSOC_ASOCPulsingStartCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RSOC_ASOCPulsingStartCheckBox.Name = "RSOC_ASOCPulsingStartCheckBox"
        Me.RSOC_ASOCPulsingStartCheckBox.TabIndex = 47
        Me.RSOC_ASOCPulsingStartCheckBox.Text = "Relative State Of Charge drops below"
        Me.RSOC_ASOCPulsingStartCheckBox.UseVisualStyleBackColor = True
        '
        'Stop_CH_GroupBox
        '
        Me.Stop_CH_GroupBox.Controls.Add(Me.Label21)
        Me.Stop_CH_GroupBox.Controls.Add(Me.Label20)
        Me.Stop_CH_GroupBox.Controls.Add(Me.Relax_Time_Before_DSCH_TextBox)
        Me.Stop_CH_GroupBox.Controls.Add(Me.Label19)
        Me.Stop_CH_GroupBox.Controls.Add(Me.AllChargeRadioButton)
        Me.Stop_CH_GroupBox.Controls.Add(Me.AnyChargeRadioButton)
        Me.Stop_CH_GroupBox.Controls.Add(Me.Bq27742G1_Stop_CH_Panel)
        Me.Stop_CH_GroupBox.Controls.Add(Me.Bq40z50_etc_Stop_CH_Panel)
        Me.Stop_CH_GroupBox.Location = New System.Drawing.Point(396, 6)
        Me.Stop_CH_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_CH_GroupBox.Name = "Stop_CH_GroupBox"
        Me.Stop_CH_GroupBox.Size = New System.Drawing.Size(382, 476)
        Me.Stop_CH_GroupBox.TabIndex = 48
        Me.Stop_CH_GroupBox.TabStop = False
        Me.Stop_CH_GroupBox.Text = "Conditions to Start Discharging (Stop Charging)"
        '
        'CheckBox14_RSOC_ASOC
        '
        Me.CheckBox14_RSOC_ASOC.AutoSize = True
        Me.CheckBox14_RSOC_ASOC.Location = New System.Drawing.Point(4, 6)
        Me.CheckBox14_RSOC_ASOC.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox14_RSOC_ASOC.Name = "CheckBox14_RSOC_ASOC"
        Me.CheckBox14_RSOC_ASOC.TabIndex = 49
        Me.CheckBox14_RSOC_ASOC.Text = "Relative State Of Charge rises above"
        Me.CheckBox14_RSOC_ASOC.UseVisualStyleBackColor = True
        '
        'CheckBox15_Voltage
        '
        Me.CheckBox15_Voltage.AutoSize = True
        Me.CheckBox15_Voltage.Location = New System.Drawing.Point(4, 36)
        Me.CheckBox15_Voltage.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox15_Voltage.Name = "CheckBox15_Voltage"
        Me.CheckBox15_Voltage.TabIndex = 50
        Me.CheckBox15_Voltage.Text = "Voltage rises above"
        Me.CheckBox15_Voltage.UseVisualStyleBackColor = True
        '
        'CheckBox16_FC
        '
        Me.CheckBox16_FC.AutoSize = True
        Me.CheckBox16_FC.Location = New System.Drawing.Point(4, 96)
        Me.CheckBox16_FC.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox16_FC.Name = "CheckBox16_FC"
        Me.CheckBox16_FC.TabIndex = 51
        Me.CheckBox16_FC.Text = "FC (Fully Charged) is set"
        Me.CheckBox16_FC.UseVisualStyleBackColor = True
        '
        'CheckBox17_OCA
        '
        Me.CheckBox17_OCA.AutoSize = True
        Me.CheckBox17_OCA.Location = New System.Drawing.Point(4, 126)
        Me.CheckBox17_OCA.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox17_OCA.Name = "CheckBox17_OCA"
        Me.CheckBox17_OCA.TabIndex = 52
        Me.CheckBox17_OCA.Text = "OCA (Over Charged Alarm) is set"
        Me.CheckBox17_OCA.UseVisualStyleBackColor = True
        '
        'CheckBox18_TCA
        '
        Me.CheckBox18_TCA.AutoSize = True
        Me.CheckBox18_TCA.Location = New System.Drawing.Point(4, 156)
        Me.CheckBox18_TCA.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox18_TCA.Name = "CheckBox18_TCA"
        Me.CheckBox18_TCA.TabIndex = 53
        Me.CheckBox18_TCA.Text = "TCA (Terminate Charge Alarm) is set"
        Me.CheckBox18_TCA.UseVisualStyleBackColor = True
        '
        'CheckBox19_OTA
        '
        Me.CheckBox19_OTA.AutoSize = True
        Me.CheckBox19_OTA.Location = New System.Drawing.Point(4, 186)
        Me.CheckBox19_OTA.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox19_OTA.Name = "CheckBox19_OTA"
        Me.CheckBox19_OTA.TabIndex = 54
        Me.CheckBox19_OTA.Text = "OTA (Over Temperature Alarm) is set"
        Me.CheckBox19_OTA.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(330, 7)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 55
        Me.Label17.Text = "%"
        '
        'RSOC_ASOC_CH_TextBox
        '
        Me.RSOC_ASOC_CH_TextBox.Location = New System.Drawing.Point(270, 4)
        Me.RSOC_ASOC_CH_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RSOC_ASOC_CH_TextBox.Name = "RSOC_ASOC_CH_TextBox"
        Me.RSOC_ASOC_CH_TextBox.Size = New System.Drawing.Size(56, 22)
        Me.RSOC_ASOC_CH_TextBox.TabIndex = 56
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(330, 37)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 57
        Me.Label18.Text = "mV"
        '
        'Voltage_CH_TextBox
        '
        Me.Voltage_CH_TextBox.Location = New System.Drawing.Point(270, 34)
        Me.Voltage_CH_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Voltage_CH_TextBox.Name = "Voltage_CH_TextBox"
        Me.Voltage_CH_TextBox.Size = New System.Drawing.Size(56, 22)
        Me.Voltage_CH_TextBox.TabIndex = 58
        '
        'AllChargeRadioButton
        '
        Me.AllChargeRadioButton.AutoSize = True
        Me.AllChargeRadioButton.Location = New System.Drawing.Point(180, 322)
        Me.AllChargeRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.AllChargeRadioButton.Name = "AllChargeRadioButton"
        Me.AllChargeRadioButton.TabIndex = 59
        Me.AllChargeRadioButton.Text = "All conditions"
        Me.AllChargeRadioButton.UseVisualStyleBackColor = True
        '
        'AnyChargeRadioButton
        '
        Me.AnyChargeRadioButton.AutoSize = True
        Me.AnyChargeRadioButton.Checked = True
        Me.AnyChargeRadioButton.Location = New System.Drawing.Point(12, 322)
        Me.AnyChargeRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.AnyChargeRadioButton.Name = "AnyChargeRadioButton"
        Me.AnyChargeRadioButton.TabIndex = 60
        Me.AnyChargeRadioButton.Text = "Any condition"
        Me.AnyChargeRadioButton.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 362)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 61
        Me.Label19.Text = "Rest before discharging"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(336, 362)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 62
        Me.Label20.Text = "min"
        '
        'Relax_Time_Before_DSCH_TextBox
        '
        Me.Relax_Time_Before_DSCH_TextBox.Location = New System.Drawing.Point(276, 359)
        Me.Relax_Time_Before_DSCH_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Relax_Time_Before_DSCH_TextBox.Name = "Relax_Time_Before_DSCH_TextBox"
        Me.Relax_Time_Before_DSCH_TextBox.Size = New System.Drawing.Size(56, 22)
        Me.Relax_Time_Before_DSCH_TextBox.TabIndex = 63
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 392)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 64
        Me.Label21.Text = "From 0 to 14400 minutes"
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(590, 600)
        Me.OK.Margin = New System.Windows.Forms.Padding(4)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(100, 28)
        Me.OK.TabIndex = 65
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Cancel
        '
        Me.Cancel.Location = New System.Drawing.Point(698, 600)
        Me.Cancel.Margin = New System.Windows.Forms.Padding(4)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(100, 28)
        Me.Cancel.TabIndex = 66
        Me.Cancel.Text = "Cancel"
        Me.Cancel.UseVisualStyleBackColor = True
        '
        'Auto_Cycle_Logo_PictureBox
        '
        Me.Auto_Cycle_Logo_PictureBox.Location = New System.Drawing.Point(420, 572)
        Me.Auto_Cycle_Logo_PictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Auto_Cycle_Logo_PictureBox.Name = "Auto_Cycle_Logo_PictureBox"
        Me.Auto_Cycle_Logo_PictureBox.Size = New System.Drawing.Size(100, 58)
        Me.Auto_Cycle_Logo_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Auto_Cycle_Logo_PictureBox.TabIndex = 67
        Me.Auto_Cycle_Logo_PictureBox.TabStop = False
        '
        'PulsingIntervalsGroupBox
        '
        Me.PulsingIntervalsGroupBox.Controls.Add(Me.StartStopLabel14)
        Me.PulsingIntervalsGroupBox.Controls.Add(Me.SeriesOffTimeTextBox)
        Me.PulsingIntervalsGroupBox.Controls.Add(Me.Label7)
        Me.PulsingIntervalsGroupBox.Controls.Add(Me.NumPulsesInSeriesTextBox)
        Me.PulsingIntervalsGroupBox.Controls.Add(Me.Label9)
        Me.PulsingIntervalsGroupBox.Controls.Add(Me.PulsOFFTimeTextBox)
        Me.PulsingIntervalsGroupBox.Controls.Add(Me.StartStopLabel13)
        Me.PulsingIntervalsGroupBox.Controls.Add(Me.PulsONTimeTextBox)
        Me.PulsingIntervalsGroupBox.Controls.Add(Me.StartStopLabel11)
        Me.PulsingIntervalsGroupBox.Location = New System.Drawing.Point(6, 314)
        Me.PulsingIntervalsGroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PulsingIntervalsGroupBox.Name = "PulsingIntervalsGroupBox"
        Me.PulsingIntervalsGroupBox.Size = New System.Drawing.Size(382, 170)
        Me.PulsingIntervalsGroupBox.TabIndex = 68
        Me.PulsingIntervalsGroupBox.TabStop = False
        Me.PulsingIntervalsGroupBox.Text = "Pulses intervals set"
        '
        'StopPulsingRelay3CheckBox
        '
        Me.StopPulsingRelay3CheckBox.AutoSize = True
        Me.StopPulsingRelay3CheckBox.Location = New System.Drawing.Point(150, 32)
        Me.StopPulsingRelay3CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.StopPulsingRelay3CheckBox.Name = "StopPulsingRelay3CheckBox"
        Me.StopPulsingRelay3CheckBox.TabIndex = 69
        Me.StopPulsingRelay3CheckBox.Text = "Relay 3 (extra load)"
        Me.StopPulsingRelay3CheckBox.UseVisualStyleBackColor = True
        '
        'StopPulsingRelay2CheckBox
        '
        Me.StopPulsingRelay2CheckBox.AutoSize = True
        Me.StopPulsingRelay2CheckBox.Location = New System.Drawing.Point(150, 4)
        Me.StopPulsingRelay2CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.StopPulsingRelay2CheckBox.Name = "StopPulsingRelay2CheckBox"
        Me.StopPulsingRelay2CheckBox.TabIndex = 70
        Me.StopPulsingRelay2CheckBox.Text = "Relay 2 (main load)"
        Me.StopPulsingRelay2CheckBox.UseVisualStyleBackColor = True
        '
        'StopPulsingALLRadioButton
        '
        Me.StopPulsingALLRadioButton.AutoSize = True
        Me.StopPulsingALLRadioButton.Location = New System.Drawing.Point(240, 122)
        Me.StopPulsingALLRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.StopPulsingALLRadioButton.Name = "StopPulsingALLRadioButton"
        Me.StopPulsingALLRadioButton.TabIndex = 71
        Me.StopPulsingALLRadioButton.Text = "All conditions"
        Me.StopPulsingALLRadioButton.UseVisualStyleBackColor = True
        '
        'StartStopLabel9
        '
        Me.StartStopLabel9.AutoSize = True
        Me.StartStopLabel9.Location = New System.Drawing.Point(12, 124)
        Me.StartStopLabel9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StartStopLabel9.Name = "StartStopLabel9"
        Me.StartStopLabel9.TabIndex = 72
        Me.StartStopLabel9.Text = "Stop when:"
        '
        'StopPulsingANYRadioButton
        '
        Me.StopPulsingANYRadioButton.AutoSize = True
        Me.StopPulsingANYRadioButton.Checked = True
        Me.StopPulsingANYRadioButton.Location = New System.Drawing.Point(110, 122)
        Me.StopPulsingANYRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.StopPulsingANYRadioButton.Name = "StopPulsingANYRadioButton"
        Me.StopPulsingANYRadioButton.TabIndex = 73
        Me.StopPulsingANYRadioButton.Text = "Any condition"
        Me.StopPulsingANYRadioButton.UseVisualStyleBackColor = True
        '
        'StartPulsingRelay3CheckBox
        '
        Me.StartPulsingRelay3CheckBox.AutoSize = True
        Me.StartPulsingRelay3CheckBox.Location = New System.Drawing.Point(150, 32)
        Me.StartPulsingRelay3CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.StartPulsingRelay3CheckBox.Name = "StartPulsingRelay3CheckBox"
        Me.StartPulsingRelay3CheckBox.TabIndex = 74
        Me.StartPulsingRelay3CheckBox.Text = "Relay 3 (extra load)"
        Me.StartPulsingRelay3CheckBox.UseVisualStyleBackColor = True
        '
        'StartPulsingRelay2CheckBox
        '
        Me.StartPulsingRelay2CheckBox.AutoSize = True
        Me.StartPulsingRelay2CheckBox.Location = New System.Drawing.Point(150, 4)
        Me.StartPulsingRelay2CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.StartPulsingRelay2CheckBox.Name = "StartPulsingRelay2CheckBox"
        Me.StartPulsingRelay2CheckBox.TabIndex = 75
        Me.StartPulsingRelay2CheckBox.Text = "Relay 2 (main load)"
        Me.StartPulsingRelay2CheckBox.UseVisualStyleBackColor = True
        '
        'StartStopLabel5
        '
        Me.StartStopLabel5.AutoSize = True
        Me.StartStopLabel5.Location = New System.Drawing.Point(4, 6)
        Me.StartStopLabel5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StartStopLabel5.Name = "StartStopLabel5"
        Me.StartStopLabel5.TabIndex = 76
        Me.StartStopLabel5.Text = "Pulse the load of:"
        '
        'CheckBox7_Rem_Cap
        '
        Me.CheckBox7_Rem_Cap.AutoSize = True
        Me.CheckBox7_Rem_Cap.Location = New System.Drawing.Point(4, 66)
        Me.CheckBox7_Rem_Cap.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox7_Rem_Cap.Name = "CheckBox7_Rem_Cap"
        Me.CheckBox7_Rem_Cap.TabIndex = 77
        Me.CheckBox7_Rem_Cap.Text = "Remaining Capacity drops below"
        Me.CheckBox7_Rem_Cap.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(330, 67)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 78
        Me.Label25.Text = "mAh"
        '
        'RemCap_DSCH_TextBox
        '
        Me.RemCap_DSCH_TextBox.Location = New System.Drawing.Point(270, 64)
        Me.RemCap_DSCH_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RemCap_DSCH_TextBox.Name = "RemCap_DSCH_TextBox"
        Me.RemCap_DSCH_TextBox.Size = New System.Drawing.Size(56, 22)
        Me.RemCap_DSCH_TextBox.TabIndex = 79
        '
        'CheckBox20_Rem_Cap
        '
        Me.CheckBox20_Rem_Cap.AutoSize = True
        Me.CheckBox20_Rem_Cap.Location = New System.Drawing.Point(4, 66)
        Me.CheckBox20_Rem_Cap.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox20_Rem_Cap.Name = "CheckBox20_Rem_Cap"
        Me.CheckBox20_Rem_Cap.TabIndex = 80
        Me.CheckBox20_Rem_Cap.Text = "Remaining Capacity rises above"
        Me.CheckBox20_Rem_Cap.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(330, 67)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 81
        Me.Label26.Text = "mAh"
        '
        'RemCap_CH_TextBox
        '
        Me.RemCap_CH_TextBox.Location = New System.Drawing.Point(270, 64)
        Me.RemCap_CH_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RemCap_CH_TextBox.Name = "RemCap_CH_TextBox"
        Me.RemCap_CH_TextBox.Size = New System.Drawing.Size(56, 22)
        Me.RemCap_CH_TextBox.TabIndex = 82
        '
        'OneTimeTurn
        '
        Me.OneTimeTurn.AutoSize = True
        Me.OneTimeTurn.Location = New System.Drawing.Point(180, 8)
        Me.OneTimeTurn.Margin = New System.Windows.Forms.Padding(4)
        Me.OneTimeTurn.Name = "OneTimeTurn"
        Me.OneTimeTurn.TabIndex = 83
        Me.OneTimeTurn.Text = "One time turn"
        Me.OneTimeTurn.UseVisualStyleBackColor = True
        '
        'EnablePulsing
        '
        Me.EnablePulsing.AutoSize = True
        Me.EnablePulsing.Location = New System.Drawing.Point(360, 8)
        Me.EnablePulsing.Margin = New System.Windows.Forms.Padding(4)
        Me.EnablePulsing.Name = "EnablePulsing"
        Me.EnablePulsing.TabIndex = 84
        Me.EnablePulsing.Text = "Pulsing"
        Me.EnablePulsing.UseVisualStyleBackColor = True
        '
        'StartStopLabel15
        '
        Me.StartStopLabel15.AutoSize = True
        Me.StartStopLabel15.Location = New System.Drawing.Point(12, 34)
        Me.StartStopLabel15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StartStopLabel15.Name = "StartStopLabel15"
        Me.StartStopLabel15.TabIndex = 85
        Me.StartStopLabel15.Text = "One time turn: the pulse load switches on at the start condition and off at the stop condition."
        Me.StartStopLabel15.Visible = False
        '
        'OFFAditionalPulse
        '
        Me.OFFAditionalPulse.AutoSize = True
        Me.OFFAditionalPulse.Checked = True
        Me.OFFAditionalPulse.Location = New System.Drawing.Point(12, 8)
        Me.OFFAditionalPulse.Margin = New System.Windows.Forms.Padding(4)
        Me.OFFAditionalPulse.Name = "OFFAditionalPulse"
        Me.OFFAditionalPulse.TabIndex = 86
        Me.OFFAditionalPulse.Text = "No pulses"
        Me.OFFAditionalPulse.UseVisualStyleBackColor = True
        '
        'Stop_Cycle_GroupBox
        '
        Me.Stop_Cycle_GroupBox.Controls.Add(Me.DischargesRadioButton)
        Me.Stop_Cycle_GroupBox.Controls.Add(Me.ChargesRadioButton)
        Me.Stop_Cycle_GroupBox.Controls.Add(Me.Label11)
        Me.Stop_Cycle_GroupBox.Controls.Add(Me.CycleCounterTextBox)
        Me.Stop_Cycle_GroupBox.Controls.Add(Me.Label6)
        Me.Stop_Cycle_GroupBox.Location = New System.Drawing.Point(8, 534)
        Me.Stop_Cycle_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_Cycle_GroupBox.Name = "Stop_Cycle_GroupBox"
        Me.Stop_Cycle_GroupBox.Size = New System.Drawing.Size(400, 96)
        Me.Stop_Cycle_GroupBox.TabIndex = 87
        Me.Stop_Cycle_GroupBox.TabStop = False
        Me.Stop_Cycle_GroupBox.Text = "Auto Cycle Count"
        '
        'DischargesRadioButton
        '
        Me.DischargesRadioButton.AutoSize = True
        Me.DischargesRadioButton.Checked = True
        Me.DischargesRadioButton.Location = New System.Drawing.Point(270, 60)
        Me.DischargesRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.DischargesRadioButton.Name = "DischargesRadioButton"
        Me.DischargesRadioButton.TabIndex = 88
        Me.DischargesRadioButton.Text = "Discharges"
        Me.DischargesRadioButton.UseVisualStyleBackColor = True
        '
        'ChargesRadioButton
        '
        Me.ChargesRadioButton.AutoSize = True
        Me.ChargesRadioButton.Location = New System.Drawing.Point(170, 60)
        Me.ChargesRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ChargesRadioButton.Name = "ChargesRadioButton"
        Me.ChargesRadioButton.TabIndex = 89
        Me.ChargesRadioButton.Text = "Charges"
        Me.ChargesRadioButton.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 28)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "Number of cycles"
        '
        'CycleCounterTextBox
        '
        Me.CycleCounterTextBox.Location = New System.Drawing.Point(170, 25)
        Me.CycleCounterTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CycleCounterTextBox.Name = "CycleCounterTextBox"
        Me.CycleCounterTextBox.Size = New System.Drawing.Size(56, 22)
        Me.CycleCounterTextBox.TabIndex = 91
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 86)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 92
        Me.Label9.Text = "Pulses in series"
        '
        'NumPulsesInSeriesTextBox
        '
        Me.NumPulsesInSeriesTextBox.Location = New System.Drawing.Point(276, 83)
        Me.NumPulsesInSeriesTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.NumPulsesInSeriesTextBox.Name = "NumPulsesInSeriesTextBox"
        Me.NumPulsesInSeriesTextBox.Size = New System.Drawing.Size(56, 22)
        Me.NumPulsesInSeriesTextBox.TabIndex = 93
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 116)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 94
        Me.Label7.Text = "Time between series [s]"
        '
        'SeriesOffTimeTextBox
        '
        Me.SeriesOffTimeTextBox.Location = New System.Drawing.Point(276, 113)
        Me.SeriesOffTimeTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SeriesOffTimeTextBox.Name = "SeriesOffTimeTextBox"
        Me.SeriesOffTimeTextBox.Size = New System.Drawing.Size(56, 22)
        Me.SeriesOffTimeTextBox.TabIndex = 95
        '
        'PulsingPictureBox
        '
        Me.PulsingPictureBox.Location = New System.Drawing.Point(404, 322)
        Me.PulsingPictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PulsingPictureBox.Name = "PulsingPictureBox"
        Me.PulsingPictureBox.Size = New System.Drawing.Size(340, 100)
        Me.PulsingPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PulsingPictureBox.TabIndex = 96
        Me.PulsingPictureBox.TabStop = False
        '
        'Label_9
        '
        Me.Label_9.AutoSize = True
        Me.Label_9.Location = New System.Drawing.Point(404, 430)
        Me.Label_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_9.Name = "Label_9"
        Me.Label_9.TabIndex = 97
        Me.Label_9.Text = "ON"
        '
        'Label_10
        '
        Me.Label_10.AutoSize = True
        Me.Label_10.Location = New System.Drawing.Point(574, 430)
        Me.Label_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_10.Name = "Label_10"
        Me.Label_10.TabIndex = 98
        Me.Label_10.Text = "OFF"
        '
        'Label_12
        '
        Me.Label_12.AutoSize = True
        Me.Label_12.Location = New System.Drawing.Point(574, 454)
        Me.Label_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_12.Name = "Label_12"
        Me.Label_12.TabIndex = 99
        Me.Label_12.Text = "Time between series"
        '
        'Label_11
        '
        Me.Label_11.AutoSize = True
        Me.Label_11.Location = New System.Drawing.Point(404, 454)
        Me.Label_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_11.Name = "Label_11"
        Me.Label_11.TabIndex = 100
        Me.Label_11.Text = "Pulses in series"
        '
        'Bq27742G1_Stop_CH_Panel
        '
        Me.Bq27742G1_Stop_CH_Panel.Controls.Add(Me.Flags_FC_CheckBox)
        Me.Bq27742G1_Stop_CH_Panel.Controls.Add(Me.Flags_SOCF_CheckBox)
        Me.Bq27742G1_Stop_CH_Panel.Controls.Add(Me.Flags_CHG_INH_CheckBox)
        Me.Bq27742G1_Stop_CH_Panel.Controls.Add(Me.Flags_SOC1_CheckBox)
        Me.Bq27742G1_Stop_CH_Panel.Controls.Add(Me.Flags_BATHI_CheckBox)
        Me.Bq27742G1_Stop_CH_Panel.Controls.Add(Me.Stop_CH_RM_Label)
        Me.Bq27742G1_Stop_CH_Panel.Controls.Add(Me.Stop_CH_RM_TextBox)
        Me.Bq27742G1_Stop_CH_Panel.Controls.Add(Me.Stop_CH_RM_CheckBox)
        Me.Bq27742G1_Stop_CH_Panel.Controls.Add(Me.Stop_CH_RemCap_Label)
        Me.Bq27742G1_Stop_CH_Panel.Controls.Add(Me.Stop_CH_RemCap_TextBox)
        Me.Bq27742G1_Stop_CH_Panel.Controls.Add(Me.Stop_CH_RemCap_CheckBox)
        Me.Bq27742G1_Stop_CH_Panel.Controls.Add(Me.Stop_CH_Voltage_Label)
        Me.Bq27742G1_Stop_CH_Panel.Controls.Add(Me.Stop_CH_Voltage_TextBox)
        Me.Bq27742G1_Stop_CH_Panel.Controls.Add(Me.Stop_CH_Voltage_CheckBox)
        Me.Bq27742G1_Stop_CH_Panel.Controls.Add(Me.Stop_CH_SOC_Label)
        Me.Bq27742G1_Stop_CH_Panel.Controls.Add(Me.Stop_CH_SOC_TextBox)
        Me.Bq27742G1_Stop_CH_Panel.Controls.Add(Me.Stop_CH_SOC_CheckBox)
        Me.Bq27742G1_Stop_CH_Panel.Location = New System.Drawing.Point(6, 22)
        Me.Bq27742G1_Stop_CH_Panel.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq27742G1_Stop_CH_Panel.Name = "Bq27742G1_Stop_CH_Panel"
        Me.Bq27742G1_Stop_CH_Panel.Size = New System.Drawing.Size(370, 290)
        Me.Bq27742G1_Stop_CH_Panel.TabIndex = 101
        Me.Bq27742G1_Stop_CH_Panel.Visible = False
        '
        'Stop_CH_RM_CheckBox
        '
        Me.Stop_CH_RM_CheckBox.AutoSize = True
        Me.Stop_CH_RM_CheckBox.Location = New System.Drawing.Point(4, 96)
        Me.Stop_CH_RM_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_CH_RM_CheckBox.Name = "Stop_CH_RM_CheckBox"
        Me.Stop_CH_RM_CheckBox.TabIndex = 102
        Me.Stop_CH_RM_CheckBox.Text = "Filtered RM rises above"
        Me.Stop_CH_RM_CheckBox.UseVisualStyleBackColor = True
        '
        'Stop_CH_Voltage_Label
        '
        Me.Stop_CH_Voltage_Label.AutoSize = True
        Me.Stop_CH_Voltage_Label.Location = New System.Drawing.Point(330, 37)
        Me.Stop_CH_Voltage_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Stop_CH_Voltage_Label.Name = "Stop_CH_Voltage_Label"
        Me.Stop_CH_Voltage_Label.TabIndex = 103
        Me.Stop_CH_Voltage_Label.Text = "mV"
        '
        'Stop_CH_RM_TextBox
        '
        Me.Stop_CH_RM_TextBox.Location = New System.Drawing.Point(270, 94)
        Me.Stop_CH_RM_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_CH_RM_TextBox.Name = "Stop_CH_RM_TextBox"
        Me.Stop_CH_RM_TextBox.Size = New System.Drawing.Size(56, 22)
        Me.Stop_CH_RM_TextBox.TabIndex = 104
        '
        'Stop_CH_RM_Label
        '
        Me.Stop_CH_RM_Label.AutoSize = True
        Me.Stop_CH_RM_Label.Location = New System.Drawing.Point(330, 97)
        Me.Stop_CH_RM_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Stop_CH_RM_Label.Name = "Stop_CH_RM_Label"
        Me.Stop_CH_RM_Label.TabIndex = 105
        Me.Stop_CH_RM_Label.Text = "mAh"
        '
        'Stop_CH_Voltage_CheckBox
        '
        Me.Stop_CH_Voltage_CheckBox.AutoSize = True
        Me.Stop_CH_Voltage_CheckBox.Location = New System.Drawing.Point(4, 36)
        Me.Stop_CH_Voltage_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_CH_Voltage_CheckBox.Name = "Stop_CH_Voltage_CheckBox"
        Me.Stop_CH_Voltage_CheckBox.TabIndex = 106
        Me.Stop_CH_Voltage_CheckBox.Text = "Voltage rises above"
        Me.Stop_CH_Voltage_CheckBox.UseVisualStyleBackColor = True
        '
        'Flags_FC_CheckBox
        '
        Me.Flags_FC_CheckBox.AutoSize = True
        Me.Flags_FC_CheckBox.Location = New System.Drawing.Point(4, 246)
        Me.Flags_FC_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Flags_FC_CheckBox.Name = "Flags_FC_CheckBox"
        Me.Flags_FC_CheckBox.TabIndex = 107
        Me.Flags_FC_CheckBox.Text = "FC (Fully Charged) is set"
        Me.Flags_FC_CheckBox.UseVisualStyleBackColor = True
        '
        'Stop_CH_Voltage_TextBox
        '
        Me.Stop_CH_Voltage_TextBox.Location = New System.Drawing.Point(270, 34)
        Me.Stop_CH_Voltage_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_CH_Voltage_TextBox.Name = "Stop_CH_Voltage_TextBox"
        Me.Stop_CH_Voltage_TextBox.Size = New System.Drawing.Size(56, 22)
        Me.Stop_CH_Voltage_TextBox.TabIndex = 108
        '
        'Stop_CH_SOC_CheckBox
        '
        Me.Stop_CH_SOC_CheckBox.AutoSize = True
        Me.Stop_CH_SOC_CheckBox.Location = New System.Drawing.Point(4, 6)
        Me.Stop_CH_SOC_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_CH_SOC_CheckBox.Name = "Stop_CH_SOC_CheckBox"
        Me.Stop_CH_SOC_CheckBox.TabIndex = 109
        Me.Stop_CH_SOC_CheckBox.Text = "State Of Charge rises above"
        Me.Stop_CH_SOC_CheckBox.UseVisualStyleBackColor = True
        '
        'Stop_CH_SOC_TextBox
        '
        Me.Stop_CH_SOC_TextBox.Location = New System.Drawing.Point(270, 4)
        Me.Stop_CH_SOC_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_CH_SOC_TextBox.Name = "Stop_CH_SOC_TextBox"
        Me.Stop_CH_SOC_TextBox.Size = New System.Drawing.Size(56, 22)
        Me.Stop_CH_SOC_TextBox.TabIndex = 110
        '
        'Stop_CH_SOC_Label
        '
        Me.Stop_CH_SOC_Label.AutoSize = True
        Me.Stop_CH_SOC_Label.Location = New System.Drawing.Point(330, 7)
        Me.Stop_CH_SOC_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Stop_CH_SOC_Label.Name = "Stop_CH_SOC_Label"
        Me.Stop_CH_SOC_Label.TabIndex = 111
        Me.Stop_CH_SOC_Label.Text = "%"
        '
        'Stop_CH_RemCap_CheckBox
        '
        Me.Stop_CH_RemCap_CheckBox.AutoSize = True
        Me.Stop_CH_RemCap_CheckBox.Location = New System.Drawing.Point(4, 66)
        Me.Stop_CH_RemCap_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_CH_RemCap_CheckBox.Name = "Stop_CH_RemCap_CheckBox"
        Me.Stop_CH_RemCap_CheckBox.TabIndex = 112
        Me.Stop_CH_RemCap_CheckBox.Text = "Remaining Capacity rises above"
        Me.Stop_CH_RemCap_CheckBox.UseVisualStyleBackColor = True
        '
        'Stop_CH_RemCap_TextBox
        '
        Me.Stop_CH_RemCap_TextBox.Location = New System.Drawing.Point(270, 64)
        Me.Stop_CH_RemCap_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_CH_RemCap_TextBox.Name = "Stop_CH_RemCap_TextBox"
        Me.Stop_CH_RemCap_TextBox.Size = New System.Drawing.Size(56, 22)
        Me.Stop_CH_RemCap_TextBox.TabIndex = 113
        '
        'Flags_SOCF_CheckBox
        '
        Me.Flags_SOCF_CheckBox.AutoSize = True
        Me.Flags_SOCF_CheckBox.Location = New System.Drawing.Point(4, 216)
        Me.Flags_SOCF_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Flags_SOCF_CheckBox.Name = "Flags_SOCF_CheckBox"
        Me.Flags_SOCF_CheckBox.TabIndex = 114
        Me.Flags_SOCF_CheckBox.Text = "SOCF (State Of Charge Final) is set"
        Me.Flags_SOCF_CheckBox.UseVisualStyleBackColor = True
        '
        'Flags_SOC1_CheckBox
        '
        Me.Flags_SOC1_CheckBox.AutoSize = True
        Me.Flags_SOC1_CheckBox.Location = New System.Drawing.Point(4, 156)
        Me.Flags_SOC1_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Flags_SOC1_CheckBox.Name = "Flags_SOC1_CheckBox"
        Me.Flags_SOC1_CheckBox.TabIndex = 115
        Me.Flags_SOC1_CheckBox.Text = "SOC1 (State Of Charge Initial) is set"
        Me.Flags_SOC1_CheckBox.UseVisualStyleBackColor = True
        '
        'Flags_CHG_INH_CheckBox
        '
        Me.Flags_CHG_INH_CheckBox.AutoSize = True
        Me.Flags_CHG_INH_CheckBox.Location = New System.Drawing.Point(4, 186)
        Me.Flags_CHG_INH_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Flags_CHG_INH_CheckBox.Name = "Flags_CHG_INH_CheckBox"
        Me.Flags_CHG_INH_CheckBox.TabIndex = 116
        Me.Flags_CHG_INH_CheckBox.Text = "CHG_INH (Charge Inhibit) is set"
        Me.Flags_CHG_INH_CheckBox.UseVisualStyleBackColor = True
        '
        'Flags_BATHI_CheckBox
        '
        Me.Flags_BATHI_CheckBox.AutoSize = True
        Me.Flags_BATHI_CheckBox.Location = New System.Drawing.Point(4, 126)
        Me.Flags_BATHI_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Flags_BATHI_CheckBox.Name = "Flags_BATHI_CheckBox"
        Me.Flags_BATHI_CheckBox.TabIndex = 117
        Me.Flags_BATHI_CheckBox.Text = "BATHI (Battery High) is set"
        Me.Flags_BATHI_CheckBox.UseVisualStyleBackColor = True
        '
        'Stop_CH_RemCap_Label
        '
        Me.Stop_CH_RemCap_Label.AutoSize = True
        Me.Stop_CH_RemCap_Label.Location = New System.Drawing.Point(330, 67)
        Me.Stop_CH_RemCap_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Stop_CH_RemCap_Label.Name = "Stop_CH_RemCap_Label"
        Me.Stop_CH_RemCap_Label.TabIndex = 118
        Me.Stop_CH_RemCap_Label.Text = "mAh"
        '
        'Bq27742G1_Stop_DSCH_Panel
        '
        Me.Bq27742G1_Stop_DSCH_Panel.Controls.Add(Me.Flags_BATLOW_CheckBox)
        Me.Bq27742G1_Stop_DSCH_Panel.Controls.Add(Me.Stop_DSCH_RM_Label)
        Me.Bq27742G1_Stop_DSCH_Panel.Controls.Add(Me.Stop_DSCH_RM_TextBox)
        Me.Bq27742G1_Stop_DSCH_Panel.Controls.Add(Me.Stop_DSCH_RM_CheckBox)
        Me.Bq27742G1_Stop_DSCH_Panel.Controls.Add(Me.Stop_DSCH_RemCap_Label)
        Me.Bq27742G1_Stop_DSCH_Panel.Controls.Add(Me.Stop_DSCH_RemCap_TextBox)
        Me.Bq27742G1_Stop_DSCH_Panel.Controls.Add(Me.Stop_DSCH_RemCap_CheckBox)
        Me.Bq27742G1_Stop_DSCH_Panel.Controls.Add(Me.Stop_DSCH_Voltage_Label)
        Me.Bq27742G1_Stop_DSCH_Panel.Controls.Add(Me.Stop_DSCH_Voltage_TextBox)
        Me.Bq27742G1_Stop_DSCH_Panel.Controls.Add(Me.Stop_DSCH_Voltage_CheckBox)
        Me.Bq27742G1_Stop_DSCH_Panel.Controls.Add(Me.Stop_DSCH_SOC_Label)
        Me.Bq27742G1_Stop_DSCH_Panel.Controls.Add(Me.Stop_DSCH_SOC_TextBox)
        Me.Bq27742G1_Stop_DSCH_Panel.Controls.Add(Me.Stop_DSCH_SOC_CheckBox)
        Me.Bq27742G1_Stop_DSCH_Panel.Location = New System.Drawing.Point(6, 22)
        Me.Bq27742G1_Stop_DSCH_Panel.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq27742G1_Stop_DSCH_Panel.Name = "Bq27742G1_Stop_DSCH_Panel"
        Me.Bq27742G1_Stop_DSCH_Panel.Size = New System.Drawing.Size(370, 290)
        Me.Bq27742G1_Stop_DSCH_Panel.TabIndex = 119
        Me.Bq27742G1_Stop_DSCH_Panel.Visible = False
        '
        'Flags_BATLOW_CheckBox
        '
        Me.Flags_BATLOW_CheckBox.AutoSize = True
        Me.Flags_BATLOW_CheckBox.Location = New System.Drawing.Point(4, 126)
        Me.Flags_BATLOW_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Flags_BATLOW_CheckBox.Name = "Flags_BATLOW_CheckBox"
        Me.Flags_BATLOW_CheckBox.TabIndex = 120
        Me.Flags_BATLOW_CheckBox.Text = "BATLOW (Battery Low) is set"
        Me.Flags_BATLOW_CheckBox.UseVisualStyleBackColor = True
        '
        'Stop_DSCH_RM_CheckBox
        '
        Me.Stop_DSCH_RM_CheckBox.AutoSize = True
        Me.Stop_DSCH_RM_CheckBox.Location = New System.Drawing.Point(4, 96)
        Me.Stop_DSCH_RM_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_DSCH_RM_CheckBox.Name = "Stop_DSCH_RM_CheckBox"
        Me.Stop_DSCH_RM_CheckBox.TabIndex = 121
        Me.Stop_DSCH_RM_CheckBox.Text = "Filtered RM drops below"
        Me.Stop_DSCH_RM_CheckBox.UseVisualStyleBackColor = True
        '
        'Stop_DSCH_Voltage_Label
        '
        Me.Stop_DSCH_Voltage_Label.AutoSize = True
        Me.Stop_DSCH_Voltage_Label.Location = New System.Drawing.Point(330, 37)
        Me.Stop_DSCH_Voltage_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Stop_DSCH_Voltage_Label.Name = "Stop_DSCH_Voltage_Label"
        Me.Stop_DSCH_Voltage_Label.TabIndex = 122
        Me.Stop_DSCH_Voltage_Label.Text = "mV"
        '
        'Stop_DSCH_RM_TextBox
        '
        Me.Stop_DSCH_RM_TextBox.Location = New System.Drawing.Point(270, 94)
        Me.Stop_DSCH_RM_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_DSCH_RM_TextBox.Name = "Stop_DSCH_RM_TextBox"
        Me.Stop_DSCH_RM_TextBox.Size = New System.Drawing.Size(56, 22)
        Me.Stop_DSCH_RM_TextBox.TabIndex = 123
        '
        'Stop_DSCH_Voltage_CheckBox
        '
        Me.Stop_DSCH_Voltage_CheckBox.AutoSize = True
        Me.Stop_DSCH_Voltage_CheckBox.Location = New System.Drawing.Point(4, 36)
        Me.Stop_DSCH_Voltage_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_DSCH_Voltage_CheckBox.Name = "Stop_DSCH_Voltage_CheckBox"
        Me.Stop_DSCH_Voltage_CheckBox.TabIndex = 124
        Me.Stop_DSCH_Voltage_CheckBox.Text = "Voltage drops below"
        Me.Stop_DSCH_Voltage_CheckBox.UseVisualStyleBackColor = True
        '
        'Stop_DSCH_Voltage_TextBox
        '
        Me.Stop_DSCH_Voltage_TextBox.Location = New System.Drawing.Point(270, 34)
        Me.Stop_DSCH_Voltage_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_DSCH_Voltage_TextBox.Name = "Stop_DSCH_Voltage_TextBox"
        Me.Stop_DSCH_Voltage_TextBox.Size = New System.Drawing.Size(56, 22)
        Me.Stop_DSCH_Voltage_TextBox.TabIndex = 125
        '
        'Stop_DSCH_SOC_CheckBox
        '
        Me.Stop_DSCH_SOC_CheckBox.AutoSize = True
        Me.Stop_DSCH_SOC_CheckBox.Location = New System.Drawing.Point(4, 6)
        Me.Stop_DSCH_SOC_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_DSCH_SOC_CheckBox.Name = "Stop_DSCH_SOC_CheckBox"
        Me.Stop_DSCH_SOC_CheckBox.TabIndex = 126
        Me.Stop_DSCH_SOC_CheckBox.Text = "State Of Charge drops below"
        Me.Stop_DSCH_SOC_CheckBox.UseVisualStyleBackColor = True
        '
        'Stop_DSCH_SOC_TextBox
        '
        Me.Stop_DSCH_SOC_TextBox.Location = New System.Drawing.Point(270, 4)
        Me.Stop_DSCH_SOC_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_DSCH_SOC_TextBox.Name = "Stop_DSCH_SOC_TextBox"
        Me.Stop_DSCH_SOC_TextBox.Size = New System.Drawing.Size(56, 22)
        Me.Stop_DSCH_SOC_TextBox.TabIndex = 127
        '
        'Stop_DSCH_SOC_Label
        '
        Me.Stop_DSCH_SOC_Label.AutoSize = True
        Me.Stop_DSCH_SOC_Label.Location = New System.Drawing.Point(330, 7)
        Me.Stop_DSCH_SOC_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Stop_DSCH_SOC_Label.Name = "Stop_DSCH_SOC_Label"
        Me.Stop_DSCH_SOC_Label.TabIndex = 128
        Me.Stop_DSCH_SOC_Label.Text = "%"
        '
        'Stop_DSCH_RemCap_TextBox
        '
        Me.Stop_DSCH_RemCap_TextBox.Location = New System.Drawing.Point(270, 64)
        Me.Stop_DSCH_RemCap_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_DSCH_RemCap_TextBox.Name = "Stop_DSCH_RemCap_TextBox"
        Me.Stop_DSCH_RemCap_TextBox.Size = New System.Drawing.Size(56, 22)
        Me.Stop_DSCH_RemCap_TextBox.TabIndex = 129
        '
        'Stop_DSCH_RemCap_CheckBox
        '
        Me.Stop_DSCH_RemCap_CheckBox.AutoSize = True
        Me.Stop_DSCH_RemCap_CheckBox.Location = New System.Drawing.Point(4, 66)
        Me.Stop_DSCH_RemCap_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_DSCH_RemCap_CheckBox.Name = "Stop_DSCH_RemCap_CheckBox"
        Me.Stop_DSCH_RemCap_CheckBox.TabIndex = 130
        Me.Stop_DSCH_RemCap_CheckBox.Text = "Remaining Capacity drops below"
        Me.Stop_DSCH_RemCap_CheckBox.UseVisualStyleBackColor = True
        '
        'Stop_DSCH_RM_Label
        '
        Me.Stop_DSCH_RM_Label.AutoSize = True
        Me.Stop_DSCH_RM_Label.Location = New System.Drawing.Point(330, 97)
        Me.Stop_DSCH_RM_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Stop_DSCH_RM_Label.Name = "Stop_DSCH_RM_Label"
        Me.Stop_DSCH_RM_Label.TabIndex = 131
        Me.Stop_DSCH_RM_Label.Text = "mAh"
        '
        'Stop_DSCH_RemCap_Label
        '
        Me.Stop_DSCH_RemCap_Label.AutoSize = True
        Me.Stop_DSCH_RemCap_Label.Location = New System.Drawing.Point(330, 67)
        Me.Stop_DSCH_RemCap_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Stop_DSCH_RemCap_Label.Name = "Stop_DSCH_RemCap_Label"
        Me.Stop_DSCH_RemCap_Label.TabIndex = 132
        Me.Stop_DSCH_RemCap_Label.Text = "mAh"
        '
        'Bq27742G1_PulsingStartPanel
        '
        Me.Bq27742G1_PulsingStartPanel.Controls.Add(Me.RemCap_PulsingStartLabel)
        Me.Bq27742G1_PulsingStartPanel.Controls.Add(Me.RemCap_PulsingStartTextBox)
        Me.Bq27742G1_PulsingStartPanel.Controls.Add(Me.RemCap_PulsingStartCheckBox)
        Me.Bq27742G1_PulsingStartPanel.Controls.Add(Me.Voltage_PulsingStartLabel)
        Me.Bq27742G1_PulsingStartPanel.Controls.Add(Me.Voltage_PulsingStartTextBox)
        Me.Bq27742G1_PulsingStartPanel.Controls.Add(Me.Voltage_PulsingStartCheckBox)
        Me.Bq27742G1_PulsingStartPanel.Controls.Add(Me.SOC_PulsingStart_Label)
        Me.Bq27742G1_PulsingStartPanel.Controls.Add(Me.SOC_PulsingStartTextBox)
        Me.Bq27742G1_PulsingStartPanel.Controls.Add(Me.SOC_PulsingStartCheckBox)
        Me.Bq27742G1_PulsingStartPanel.Location = New System.Drawing.Point(6, 22)
        Me.Bq27742G1_PulsingStartPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq27742G1_PulsingStartPanel.Name = "Bq27742G1_PulsingStartPanel"
        Me.Bq27742G1_PulsingStartPanel.Size = New System.Drawing.Size(370, 96)
        Me.Bq27742G1_PulsingStartPanel.TabIndex = 133
        Me.Bq27742G1_PulsingStartPanel.Visible = False
        '
        'Voltage_PulsingStartCheckBox
        '
        Me.Voltage_PulsingStartCheckBox.AutoSize = True
        Me.Voltage_PulsingStartCheckBox.Location = New System.Drawing.Point(4, 36)
        Me.Voltage_PulsingStartCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Voltage_PulsingStartCheckBox.Name = "Voltage_PulsingStartCheckBox"
        Me.Voltage_PulsingStartCheckBox.TabIndex = 134
        Me.Voltage_PulsingStartCheckBox.Text = "Voltage drops below"
        Me.Voltage_PulsingStartCheckBox.UseVisualStyleBackColor = True
        '
        'SOC_PulsingStartCheckBox
        '
        Me.SOC_PulsingStartCheckBox.AutoSize = True
        Me.SOC_PulsingStartCheckBox.Location = New System.Drawing.Point(4, 6)
        Me.SOC_PulsingStartCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SOC_PulsingStartCheckBox.Name = "SOC_PulsingStartCheckBox"
        Me.SOC_PulsingStartCheckBox.TabIndex = 135
        Me.SOC_PulsingStartCheckBox.Text = "State Of Charge drops below"
        Me.SOC_PulsingStartCheckBox.UseVisualStyleBackColor = True
        '
        'RemCap_PulsingStartCheckBox
        '
        Me.RemCap_PulsingStartCheckBox.AutoSize = True
        Me.RemCap_PulsingStartCheckBox.Location = New System.Drawing.Point(4, 66)
        Me.RemCap_PulsingStartCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RemCap_PulsingStartCheckBox.Name = "RemCap_PulsingStartCheckBox"
        Me.RemCap_PulsingStartCheckBox.TabIndex = 136
        Me.RemCap_PulsingStartCheckBox.Text = "Remaining Capacity drops below"
        Me.RemCap_PulsingStartCheckBox.UseVisualStyleBackColor = True
        '
        'Voltage_PulsingStartTextBox
        '
        Me.Voltage_PulsingStartTextBox.Location = New System.Drawing.Point(270, 34)
        Me.Voltage_PulsingStartTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Voltage_PulsingStartTextBox.Name = "Voltage_PulsingStartTextBox"
        Me.Voltage_PulsingStartTextBox.Size = New System.Drawing.Size(56, 22)
        Me.Voltage_PulsingStartTextBox.TabIndex = 137
        '
        'SOC_PulsingStartTextBox
        '
        Me.SOC_PulsingStartTextBox.Location = New System.Drawing.Point(270, 4)
        Me.SOC_PulsingStartTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SOC_PulsingStartTextBox.Name = "SOC_PulsingStartTextBox"
        Me.SOC_PulsingStartTextBox.Size = New System.Drawing.Size(56, 22)
        Me.SOC_PulsingStartTextBox.TabIndex = 138
        '
        'SOC_PulsingStart_Label
        '
        Me.SOC_PulsingStart_Label.AutoSize = True
        Me.SOC_PulsingStart_Label.Location = New System.Drawing.Point(330, 7)
        Me.SOC_PulsingStart_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SOC_PulsingStart_Label.Name = "SOC_PulsingStart_Label"
        Me.SOC_PulsingStart_Label.TabIndex = 139
        Me.SOC_PulsingStart_Label.Text = "%"
        '
        'RemCap_PulsingStartTextBox
        '
        Me.RemCap_PulsingStartTextBox.Location = New System.Drawing.Point(270, 64)
        Me.RemCap_PulsingStartTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RemCap_PulsingStartTextBox.Name = "RemCap_PulsingStartTextBox"
        Me.RemCap_PulsingStartTextBox.Size = New System.Drawing.Size(56, 22)
        Me.RemCap_PulsingStartTextBox.TabIndex = 140
        '
        'Voltage_PulsingStartLabel
        '
        Me.Voltage_PulsingStartLabel.AutoSize = True
        Me.Voltage_PulsingStartLabel.Location = New System.Drawing.Point(330, 37)
        Me.Voltage_PulsingStartLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Voltage_PulsingStartLabel.Name = "Voltage_PulsingStartLabel"
        Me.Voltage_PulsingStartLabel.TabIndex = 141
        Me.Voltage_PulsingStartLabel.Text = "mV"
        '
        'RemCap_PulsingStartLabel
        '
        Me.RemCap_PulsingStartLabel.AutoSize = True
        Me.RemCap_PulsingStartLabel.Location = New System.Drawing.Point(330, 67)
        Me.RemCap_PulsingStartLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RemCap_PulsingStartLabel.Name = "RemCap_PulsingStartLabel"
        Me.RemCap_PulsingStartLabel.TabIndex = 142
        Me.RemCap_PulsingStartLabel.Text = "mAh"
        '
        'Bq27742G1_PulsingStopPanel
        '
        Me.Bq27742G1_PulsingStopPanel.Controls.Add(Me.RemCap_PulsingStopLabel)
        Me.Bq27742G1_PulsingStopPanel.Controls.Add(Me.RemCap_PulsingStopTextBox)
        Me.Bq27742G1_PulsingStopPanel.Controls.Add(Me.RemCap_PulsingStopCheckBox)
        Me.Bq27742G1_PulsingStopPanel.Controls.Add(Me.Voltage_PulsingStopLabel)
        Me.Bq27742G1_PulsingStopPanel.Controls.Add(Me.Voltage_PulsingStopTextBox)
        Me.Bq27742G1_PulsingStopPanel.Controls.Add(Me.Voltage_PulsingStopCheckBox)
        Me.Bq27742G1_PulsingStopPanel.Controls.Add(Me.SOC_PulsingStop_Label)
        Me.Bq27742G1_PulsingStopPanel.Controls.Add(Me.SOC_PulsingStopTextBox)
        Me.Bq27742G1_PulsingStopPanel.Controls.Add(Me.SOC_PulsingStopCheckBox)
        Me.Bq27742G1_PulsingStopPanel.Location = New System.Drawing.Point(6, 22)
        Me.Bq27742G1_PulsingStopPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq27742G1_PulsingStopPanel.Name = "Bq27742G1_PulsingStopPanel"
        Me.Bq27742G1_PulsingStopPanel.Size = New System.Drawing.Size(370, 96)
        Me.Bq27742G1_PulsingStopPanel.TabIndex = 143
        Me.Bq27742G1_PulsingStopPanel.Visible = False
        '
        'Voltage_PulsingStopCheckBox
        '
        Me.Voltage_PulsingStopCheckBox.AutoSize = True
        Me.Voltage_PulsingStopCheckBox.Location = New System.Drawing.Point(4, 36)
        Me.Voltage_PulsingStopCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Voltage_PulsingStopCheckBox.Name = "Voltage_PulsingStopCheckBox"
        Me.Voltage_PulsingStopCheckBox.TabIndex = 144
        Me.Voltage_PulsingStopCheckBox.Text = "Voltage drops below"
        Me.Voltage_PulsingStopCheckBox.UseVisualStyleBackColor = True
        '
        'SOC_PulsingStopCheckBox
        '
        Me.SOC_PulsingStopCheckBox.AutoSize = True
        Me.SOC_PulsingStopCheckBox.Location = New System.Drawing.Point(4, 6)
        Me.SOC_PulsingStopCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SOC_PulsingStopCheckBox.Name = "SOC_PulsingStopCheckBox"
        Me.SOC_PulsingStopCheckBox.TabIndex = 145
        Me.SOC_PulsingStopCheckBox.Text = "State Of Charge drops below"
        Me.SOC_PulsingStopCheckBox.UseVisualStyleBackColor = True
        '
        'RemCap_PulsingStopCheckBox
        '
        Me.RemCap_PulsingStopCheckBox.AutoSize = True
        Me.RemCap_PulsingStopCheckBox.Location = New System.Drawing.Point(4, 66)
        Me.RemCap_PulsingStopCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RemCap_PulsingStopCheckBox.Name = "RemCap_PulsingStopCheckBox"
        Me.RemCap_PulsingStopCheckBox.TabIndex = 146
        Me.RemCap_PulsingStopCheckBox.Text = "Remaining Capacity drops below"
        Me.RemCap_PulsingStopCheckBox.UseVisualStyleBackColor = True
        '
        'Voltage_PulsingStopTextBox
        '
        Me.Voltage_PulsingStopTextBox.Location = New System.Drawing.Point(270, 34)
        Me.Voltage_PulsingStopTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Voltage_PulsingStopTextBox.Name = "Voltage_PulsingStopTextBox"
        Me.Voltage_PulsingStopTextBox.Size = New System.Drawing.Size(56, 22)
        Me.Voltage_PulsingStopTextBox.TabIndex = 147
        '
        'SOC_PulsingStopTextBox
        '
        Me.SOC_PulsingStopTextBox.Location = New System.Drawing.Point(270, 4)
        Me.SOC_PulsingStopTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SOC_PulsingStopTextBox.Name = "SOC_PulsingStopTextBox"
        Me.SOC_PulsingStopTextBox.Size = New System.Drawing.Size(56, 22)
        Me.SOC_PulsingStopTextBox.TabIndex = 148
        '
        'SOC_PulsingStop_Label
        '
        Me.SOC_PulsingStop_Label.AutoSize = True
        Me.SOC_PulsingStop_Label.Location = New System.Drawing.Point(330, 7)
        Me.SOC_PulsingStop_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SOC_PulsingStop_Label.Name = "SOC_PulsingStop_Label"
        Me.SOC_PulsingStop_Label.TabIndex = 149
        Me.SOC_PulsingStop_Label.Text = "%"
        '
        'RemCap_PulsingStopTextBox
        '
        Me.RemCap_PulsingStopTextBox.Location = New System.Drawing.Point(270, 64)
        Me.RemCap_PulsingStopTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RemCap_PulsingStopTextBox.Name = "RemCap_PulsingStopTextBox"
        Me.RemCap_PulsingStopTextBox.Size = New System.Drawing.Size(56, 22)
        Me.RemCap_PulsingStopTextBox.TabIndex = 150
        '
        'Voltage_PulsingStopLabel
        '
        Me.Voltage_PulsingStopLabel.AutoSize = True
        Me.Voltage_PulsingStopLabel.Location = New System.Drawing.Point(330, 37)
        Me.Voltage_PulsingStopLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Voltage_PulsingStopLabel.Name = "Voltage_PulsingStopLabel"
        Me.Voltage_PulsingStopLabel.TabIndex = 151
        Me.Voltage_PulsingStopLabel.Text = "mV"
        '
        'RemCap_PulsingStopLabel
        '
        Me.RemCap_PulsingStopLabel.AutoSize = True
        Me.RemCap_PulsingStopLabel.Location = New System.Drawing.Point(330, 67)
        Me.RemCap_PulsingStopLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RemCap_PulsingStopLabel.Name = "RemCap_PulsingStopLabel"
        Me.RemCap_PulsingStopLabel.TabIndex = 152
        Me.RemCap_PulsingStopLabel.Text = "mAh"
        '
        'Bq40z50_etc_Stop_DSCH_Panel
        '
        Me.Bq40z50_etc_Stop_DSCH_Panel.Controls.Add(Me.CheckBox6_RTA)
        Me.Bq40z50_etc_Stop_DSCH_Panel.Controls.Add(Me.CheckBox5_RCA)
        Me.Bq40z50_etc_Stop_DSCH_Panel.Controls.Add(Me.CheckBox4_TDA)
        Me.Bq40z50_etc_Stop_DSCH_Panel.Controls.Add(Me.CheckBox3_FD)
        Me.Bq40z50_etc_Stop_DSCH_Panel.Controls.Add(Me.Label25)
        Me.Bq40z50_etc_Stop_DSCH_Panel.Controls.Add(Me.RemCap_DSCH_TextBox)
        Me.Bq40z50_etc_Stop_DSCH_Panel.Controls.Add(Me.CheckBox7_Rem_Cap)
        Me.Bq40z50_etc_Stop_DSCH_Panel.Controls.Add(Me.Label2)
        Me.Bq40z50_etc_Stop_DSCH_Panel.Controls.Add(Me.Voltage_DSCH_TextBox)
        Me.Bq40z50_etc_Stop_DSCH_Panel.Controls.Add(Me.CheckBox2_Voltage)
        Me.Bq40z50_etc_Stop_DSCH_Panel.Controls.Add(Me.Label1)
        Me.Bq40z50_etc_Stop_DSCH_Panel.Controls.Add(Me.RSOC_ASOC_DSCH_TextBox)
        Me.Bq40z50_etc_Stop_DSCH_Panel.Controls.Add(Me.CheckBox1_RSOC_ASOC)
        Me.Bq40z50_etc_Stop_DSCH_Panel.Location = New System.Drawing.Point(6, 22)
        Me.Bq40z50_etc_Stop_DSCH_Panel.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq40z50_etc_Stop_DSCH_Panel.Name = "Bq40z50_etc_Stop_DSCH_Panel"
        Me.Bq40z50_etc_Stop_DSCH_Panel.Size = New System.Drawing.Size(370, 290)
        Me.Bq40z50_etc_Stop_DSCH_Panel.TabIndex = 153
        '
        'Bq40z50_etc_Stop_CH_Panel
        '
        Me.Bq40z50_etc_Stop_CH_Panel.Controls.Add(Me.CheckBox19_OTA)
        Me.Bq40z50_etc_Stop_CH_Panel.Controls.Add(Me.CheckBox18_TCA)
        Me.Bq40z50_etc_Stop_CH_Panel.Controls.Add(Me.CheckBox17_OCA)
        Me.Bq40z50_etc_Stop_CH_Panel.Controls.Add(Me.CheckBox16_FC)
        Me.Bq40z50_etc_Stop_CH_Panel.Controls.Add(Me.Label26)
        Me.Bq40z50_etc_Stop_CH_Panel.Controls.Add(Me.RemCap_CH_TextBox)
        Me.Bq40z50_etc_Stop_CH_Panel.Controls.Add(Me.CheckBox20_Rem_Cap)
        Me.Bq40z50_etc_Stop_CH_Panel.Controls.Add(Me.Label18)
        Me.Bq40z50_etc_Stop_CH_Panel.Controls.Add(Me.Voltage_CH_TextBox)
        Me.Bq40z50_etc_Stop_CH_Panel.Controls.Add(Me.CheckBox15_Voltage)
        Me.Bq40z50_etc_Stop_CH_Panel.Controls.Add(Me.Label17)
        Me.Bq40z50_etc_Stop_CH_Panel.Controls.Add(Me.RSOC_ASOC_CH_TextBox)
        Me.Bq40z50_etc_Stop_CH_Panel.Controls.Add(Me.CheckBox14_RSOC_ASOC)
        Me.Bq40z50_etc_Stop_CH_Panel.Location = New System.Drawing.Point(6, 22)
        Me.Bq40z50_etc_Stop_CH_Panel.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq40z50_etc_Stop_CH_Panel.Name = "Bq40z50_etc_Stop_CH_Panel"
        Me.Bq40z50_etc_Stop_CH_Panel.Size = New System.Drawing.Size(370, 290)
        Me.Bq40z50_etc_Stop_CH_Panel.TabIndex = 154
        '
        'Bq40z50_etc_PulsingStartPanel
        '
        Me.Bq40z50_etc_PulsingStartPanel.Controls.Add(Me.StartStopLabel3)
        Me.Bq40z50_etc_PulsingStartPanel.Controls.Add(Me.RemCapStartPulsingTextBox)
        Me.Bq40z50_etc_PulsingStartPanel.Controls.Add(Me.RemCapPulsingStartCheckBox)
        Me.Bq40z50_etc_PulsingStartPanel.Controls.Add(Me.StartStopLabel2)
        Me.Bq40z50_etc_PulsingStartPanel.Controls.Add(Me.VoltageStartPulsingTextBox)
        Me.Bq40z50_etc_PulsingStartPanel.Controls.Add(Me.VoltagePulsingStartCheckBox)
        Me.Bq40z50_etc_PulsingStartPanel.Controls.Add(Me.StartStopLabel1)
        Me.Bq40z50_etc_PulsingStartPanel.Controls.Add(Me.RSOC_ASOCStartPulsingTextBox)
        Me.Bq40z50_etc_PulsingStartPanel.Controls.Add(Me.RSOC_ASOCPulsingStartCheckBox)
        Me.Bq40z50_etc_PulsingStartPanel.Location = New System.Drawing.Point(6, 22)
        Me.Bq40z50_etc_PulsingStartPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq40z50_etc_PulsingStartPanel.Name = "Bq40z50_etc_PulsingStartPanel"
        Me.Bq40z50_etc_PulsingStartPanel.Size = New System.Drawing.Size(370, 96)
        Me.Bq40z50_etc_PulsingStartPanel.TabIndex = 155
        '
        'Bq40z50_etc_PulsingStopPanel
        '
        Me.Bq40z50_etc_PulsingStopPanel.Controls.Add(Me.StartStopLabel8)
        Me.Bq40z50_etc_PulsingStopPanel.Controls.Add(Me.RemCapStopPulsingTextBox)
        Me.Bq40z50_etc_PulsingStopPanel.Controls.Add(Me.RemCapPulsingStopCheckBox)
        Me.Bq40z50_etc_PulsingStopPanel.Controls.Add(Me.StartStopLabel7)
        Me.Bq40z50_etc_PulsingStopPanel.Controls.Add(Me.VoltageStopPulsingTextBox)
        Me.Bq40z50_etc_PulsingStopPanel.Controls.Add(Me.VoltagePulsingStopCheckBox)
        Me.Bq40z50_etc_PulsingStopPanel.Controls.Add(Me.SOC_PulsingStartLabel)
        Me.Bq40z50_etc_PulsingStopPanel.Controls.Add(Me.RSOC_ASOCStopPulsingTextBox)
        Me.Bq40z50_etc_PulsingStopPanel.Controls.Add(Me.RSOC_ASOCPulsingStopCheckBox)
        Me.Bq40z50_etc_PulsingStopPanel.Location = New System.Drawing.Point(6, 22)
        Me.Bq40z50_etc_PulsingStopPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq40z50_etc_PulsingStopPanel.Name = "Bq40z50_etc_PulsingStopPanel"
        Me.Bq40z50_etc_PulsingStopPanel.Size = New System.Drawing.Size(370, 96)
        Me.Bq40z50_etc_PulsingStopPanel.TabIndex = 156
        '
        'Pulsed_Charge_Conditions_TabPage
        '
        Me.Pulsed_Charge_Conditions_TabPage.Controls.Add(Me.PulsedChargeStartStopLabel23)
        Me.Pulsed_Charge_Conditions_TabPage.Controls.Add(Me.PulsedChargeStartStopLabel22)
        Me.Pulsed_Charge_Conditions_TabPage.Controls.Add(Me.PulsedChargeStartStopLabel21)
        Me.Pulsed_Charge_Conditions_TabPage.Controls.Add(Me.PulsedChargeStartStopLabel20)
        Me.Pulsed_Charge_Conditions_TabPage.Controls.Add(Me.PulsingChargePictureBox)
        Me.Pulsed_Charge_Conditions_TabPage.Controls.Add(Me.GroupBox2)
        Me.Pulsed_Charge_Conditions_TabPage.Controls.Add(Me.GroupBox3)
        Me.Pulsed_Charge_Conditions_TabPage.Controls.Add(Me.GroupBox1)
        Me.Pulsed_Charge_Conditions_TabPage.Controls.Add(Me.EnableChargePulsing)
        Me.Pulsed_Charge_Conditions_TabPage.Controls.Add(Me.ChargeOneTimeTurn)
        Me.Pulsed_Charge_Conditions_TabPage.Controls.Add(Me.OFFAditionalChargePulse)
        Me.Pulsed_Charge_Conditions_TabPage.Location = New System.Drawing.Point(4, 25)
        Me.Pulsed_Charge_Conditions_TabPage.Margin = New System.Windows.Forms.Padding(4)
        Me.Pulsed_Charge_Conditions_TabPage.Name = "Pulsed_Charge_Conditions_TabPage"
        Me.Pulsed_Charge_Conditions_TabPage.Size = New System.Drawing.Size(736, 491)
        Me.Pulsed_Charge_Conditions_TabPage.TabIndex = 157
        Me.Pulsed_Charge_Conditions_TabPage.Text = "Pulsed Charge Conditions"
        Me.Pulsed_Charge_Conditions_TabPage.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.StartChargePulsingALLRadioButton)
        Me.GroupBox1.Controls.Add(Me.StartChargePulsingANYRadioButton)
        Me.GroupBox1.Controls.Add(Me.PulsedChargeStartStopLabel1)
        Me.GroupBox1.Controls.Add(Me.Bq27742G1_ChargePulsingStartPanel)
        Me.GroupBox1.Controls.Add(Me.Bq40z50_etc_ChargePulsingStartPanel)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 36)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(382, 160)
        Me.GroupBox1.TabIndex = 158
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Conditions to Start Charge Pulsing"
        '
        'StartChargePulsingALLRadioButton
        '
        Me.StartChargePulsingALLRadioButton.AutoSize = True
        Me.StartChargePulsingALLRadioButton.Location = New System.Drawing.Point(240, 124)
        Me.StartChargePulsingALLRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.StartChargePulsingALLRadioButton.Name = "StartChargePulsingALLRadioButton"
        Me.StartChargePulsingALLRadioButton.TabIndex = 159
        Me.StartChargePulsingALLRadioButton.Text = "All conditions"
        Me.StartChargePulsingALLRadioButton.UseVisualStyleBackColor = True
        '
        'StartChargePulsingANYRadioButton
        '
        Me.StartChargePulsingANYRadioButton.AutoSize = True
        Me.StartChargePulsingANYRadioButton.Checked = True
        Me.StartChargePulsingANYRadioButton.Location = New System.Drawing.Point(110, 124)
        Me.StartChargePulsingANYRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.StartChargePulsingANYRadioButton.Name = "StartChargePulsingANYRadioButton"
        Me.StartChargePulsingANYRadioButton.TabIndex = 160
        Me.StartChargePulsingANYRadioButton.Text = "Any condition"
        Me.StartChargePulsingANYRadioButton.UseVisualStyleBackColor = True
        '
        'PulsedChargeStartStopLabel1
        '
        Me.PulsedChargeStartStopLabel1.AutoSize = True
        Me.PulsedChargeStartStopLabel1.Location = New System.Drawing.Point(12, 126)
        Me.PulsedChargeStartStopLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel1.Name = "PulsedChargeStartStopLabel1"
        Me.PulsedChargeStartStopLabel1.TabIndex = 161
        Me.PulsedChargeStartStopLabel1.Text = "Start when:"
        '
        'Bq40z50_etc_ChargePulsingStartPanel
        '
        Me.Bq40z50_etc_ChargePulsingStartPanel.Controls.Add(Me.PulsedChargeStartStopLabel16)
        Me.Bq40z50_etc_ChargePulsingStartPanel.Controls.Add(Me.RemCap_ChargePulsingStart_Value)
        Me.Bq40z50_etc_ChargePulsingStartPanel.Controls.Add(Me.RemCap_ChargePulsingStart)
        Me.Bq40z50_etc_ChargePulsingStartPanel.Controls.Add(Me.PulsedChargeStartStopLabel15)
        Me.Bq40z50_etc_ChargePulsingStartPanel.Controls.Add(Me.Voltage_ChargePulsingStart_Value)
        Me.Bq40z50_etc_ChargePulsingStartPanel.Controls.Add(Me.Voltage_ChargePulsingStart)
        Me.Bq40z50_etc_ChargePulsingStartPanel.Controls.Add(Me.PulsedChargeStartStopLabel14)
        Me.Bq40z50_etc_ChargePulsingStartPanel.Controls.Add(Me.RSOC_ASOC_ChargePulsingStart_Value)
        Me.Bq40z50_etc_ChargePulsingStartPanel.Controls.Add(Me.RSOC_ASOC_ChargePulsingStart)
        Me.Bq40z50_etc_ChargePulsingStartPanel.Location = New System.Drawing.Point(6, 22)
        Me.Bq40z50_etc_ChargePulsingStartPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq40z50_etc_ChargePulsingStartPanel.Name = "Bq40z50_etc_ChargePulsingStartPanel"
        Me.Bq40z50_etc_ChargePulsingStartPanel.Size = New System.Drawing.Size(370, 96)
        Me.Bq40z50_etc_ChargePulsingStartPanel.TabIndex = 162
        '
        'PulsedChargeStartStopLabel16
        '
        Me.PulsedChargeStartStopLabel16.AutoSize = True
        Me.PulsedChargeStartStopLabel16.Location = New System.Drawing.Point(330, 67)
        Me.PulsedChargeStartStopLabel16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel16.Name = "PulsedChargeStartStopLabel16"
        Me.PulsedChargeStartStopLabel16.TabIndex = 163
        Me.PulsedChargeStartStopLabel16.Text = "mAh"
        '
        'RSOC_ASOC_ChargePulsingStart
        '
        Me.RSOC_ASOC_ChargePulsingStart.AutoSize = True
        Me.RSOC_ASOC_ChargePulsingStart.Location = New System.Drawing.Point(4, 6)
        Me.RSOC_ASOC_ChargePulsingStart.Margin = New System.Windows.Forms.Padding(4)
        Me.RSOC_ASOC_ChargePulsingStart.Name = "RSOC_ASOC_ChargePulsingStart"
        Me.RSOC_ASOC_ChargePulsingStart.TabIndex = 164
        Me.RSOC_ASOC_ChargePulsingStart.Text = "Relative State Of Charge rises above"
        Me.RSOC_ASOC_ChargePulsingStart.UseVisualStyleBackColor = True
        '
        'RemCap_ChargePulsingStart_Value
        '
        Me.RemCap_ChargePulsingStart_Value.Location = New System.Drawing.Point(270, 64)
        Me.RemCap_ChargePulsingStart_Value.Margin = New System.Windows.Forms.Padding(4)
        Me.RemCap_ChargePulsingStart_Value.Name = "RemCap_ChargePulsingStart_Value"
        Me.RemCap_ChargePulsingStart_Value.Size = New System.Drawing.Size(56, 22)
        Me.RemCap_ChargePulsingStart_Value.TabIndex = 165
        '
        'PulsedChargeStartStopLabel15
        '
        Me.PulsedChargeStartStopLabel15.AutoSize = True
        Me.PulsedChargeStartStopLabel15.Location = New System.Drawing.Point(330, 37)
        Me.PulsedChargeStartStopLabel15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel15.Name = "PulsedChargeStartStopLabel15"
        Me.PulsedChargeStartStopLabel15.TabIndex = 166
        Me.PulsedChargeStartStopLabel15.Text = "mV"
        '
        'PulsedChargeStartStopLabel14
        '
        Me.PulsedChargeStartStopLabel14.AutoSize = True
        Me.PulsedChargeStartStopLabel14.Location = New System.Drawing.Point(330, 7)
        Me.PulsedChargeStartStopLabel14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel14.Name = "PulsedChargeStartStopLabel14"
        Me.PulsedChargeStartStopLabel14.TabIndex = 167
        Me.PulsedChargeStartStopLabel14.Text = "%"
        '
        'RSOC_ASOC_ChargePulsingStart_Value
        '
        Me.RSOC_ASOC_ChargePulsingStart_Value.Location = New System.Drawing.Point(270, 4)
        Me.RSOC_ASOC_ChargePulsingStart_Value.Margin = New System.Windows.Forms.Padding(4)
        Me.RSOC_ASOC_ChargePulsingStart_Value.Name = "RSOC_ASOC_ChargePulsingStart_Value"
        Me.RSOC_ASOC_ChargePulsingStart_Value.Size = New System.Drawing.Size(56, 22)
        Me.RSOC_ASOC_ChargePulsingStart_Value.TabIndex = 168
        '
        'Voltage_ChargePulsingStart
        '
        Me.Voltage_ChargePulsingStart.AutoSize = True
        Me.Voltage_ChargePulsingStart.Location = New System.Drawing.Point(4, 36)
        Me.Voltage_ChargePulsingStart.Margin = New System.Windows.Forms.Padding(4)
        Me.Voltage_ChargePulsingStart.Name = "Voltage_ChargePulsingStart"
        Me.Voltage_ChargePulsingStart.TabIndex = 169
        Me.Voltage_ChargePulsingStart.Text = "Voltage rises above"
        Me.Voltage_ChargePulsingStart.UseVisualStyleBackColor = True
        '
        'Voltage_ChargePulsingStart_Value
        '
        Me.Voltage_ChargePulsingStart_Value.Location = New System.Drawing.Point(270, 34)
        Me.Voltage_ChargePulsingStart_Value.Margin = New System.Windows.Forms.Padding(4)
        Me.Voltage_ChargePulsingStart_Value.Name = "Voltage_ChargePulsingStart_Value"
        Me.Voltage_ChargePulsingStart_Value.Size = New System.Drawing.Size(56, 22)
        Me.Voltage_ChargePulsingStart_Value.TabIndex = 170
        '
        'RemCap_ChargePulsingStart
        '
        Me.RemCap_ChargePulsingStart.AutoSize = True
        Me.RemCap_ChargePulsingStart.Location = New System.Drawing.Point(4, 66)
        Me.RemCap_ChargePulsingStart.Margin = New System.Windows.Forms.Padding(4)
        Me.RemCap_ChargePulsingStart.Name = "RemCap_ChargePulsingStart"
        Me.RemCap_ChargePulsingStart.TabIndex = 171
        Me.RemCap_ChargePulsingStart.Text = "Remaining Capacity rises above"
        Me.RemCap_ChargePulsingStart.UseVisualStyleBackColor = True
        '
        'Bq27742G1_ChargePulsingStartPanel
        '
        Me.Bq27742G1_ChargePulsingStartPanel.Controls.Add(Me.PulsedChargeStartStopLabel10)
        Me.Bq27742G1_ChargePulsingStartPanel.Controls.Add(Me.Bq27742G1_StartChargePulsing_RemCap)
        Me.Bq27742G1_ChargePulsingStartPanel.Controls.Add(Me.Start_Pulsed_Charge_RemCap)
        Me.Bq27742G1_ChargePulsingStartPanel.Controls.Add(Me.PulsedChargeStartStopLabel9)
        Me.Bq27742G1_ChargePulsingStartPanel.Controls.Add(Me.Bq27742G1_StartChargePulsing_Voltage)
        Me.Bq27742G1_ChargePulsingStartPanel.Controls.Add(Me.Start_Pulsed_Charge_Voltage)
        Me.Bq27742G1_ChargePulsingStartPanel.Controls.Add(Me.PulsedChargeStartStopLabel8)
        Me.Bq27742G1_ChargePulsingStartPanel.Controls.Add(Me.Bq27742G1_StartChargePulsing_SOC)
        Me.Bq27742G1_ChargePulsingStartPanel.Controls.Add(Me.Start_Pulsed_Charge_SOC)
        Me.Bq27742G1_ChargePulsingStartPanel.Location = New System.Drawing.Point(6, 22)
        Me.Bq27742G1_ChargePulsingStartPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq27742G1_ChargePulsingStartPanel.Name = "Bq27742G1_ChargePulsingStartPanel"
        Me.Bq27742G1_ChargePulsingStartPanel.Size = New System.Drawing.Size(370, 96)
        Me.Bq27742G1_ChargePulsingStartPanel.TabIndex = 172
        Me.Bq27742G1_ChargePulsingStartPanel.Visible = False
        '
        'Start_Pulsed_Charge_Voltage
        '
        Me.Start_Pulsed_Charge_Voltage.AutoSize = True
        Me.Start_Pulsed_Charge_Voltage.Location = New System.Drawing.Point(4, 36)
        Me.Start_Pulsed_Charge_Voltage.Margin = New System.Windows.Forms.Padding(4)
        Me.Start_Pulsed_Charge_Voltage.Name = "Start_Pulsed_Charge_Voltage"
        Me.Start_Pulsed_Charge_Voltage.TabIndex = 173
        Me.Start_Pulsed_Charge_Voltage.Text = "Voltage rises above"
        Me.Start_Pulsed_Charge_Voltage.UseVisualStyleBackColor = True
        '
        'Start_Pulsed_Charge_SOC
        '
        Me.Start_Pulsed_Charge_SOC.AutoSize = True
        Me.Start_Pulsed_Charge_SOC.Location = New System.Drawing.Point(4, 6)
        Me.Start_Pulsed_Charge_SOC.Margin = New System.Windows.Forms.Padding(4)
        Me.Start_Pulsed_Charge_SOC.Name = "Start_Pulsed_Charge_SOC"
        Me.Start_Pulsed_Charge_SOC.TabIndex = 174
        Me.Start_Pulsed_Charge_SOC.Text = "State Of Charge rises above"
        Me.Start_Pulsed_Charge_SOC.UseVisualStyleBackColor = True
        '
        'Start_Pulsed_Charge_RemCap
        '
        Me.Start_Pulsed_Charge_RemCap.AutoSize = True
        Me.Start_Pulsed_Charge_RemCap.Location = New System.Drawing.Point(4, 66)
        Me.Start_Pulsed_Charge_RemCap.Margin = New System.Windows.Forms.Padding(4)
        Me.Start_Pulsed_Charge_RemCap.Name = "Start_Pulsed_Charge_RemCap"
        Me.Start_Pulsed_Charge_RemCap.TabIndex = 175
        Me.Start_Pulsed_Charge_RemCap.Text = "Remaining Capacity rises above"
        Me.Start_Pulsed_Charge_RemCap.UseVisualStyleBackColor = True
        '
        'Bq27742G1_StartChargePulsing_Voltage
        '
        Me.Bq27742G1_StartChargePulsing_Voltage.Location = New System.Drawing.Point(270, 34)
        Me.Bq27742G1_StartChargePulsing_Voltage.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq27742G1_StartChargePulsing_Voltage.Name = "Bq27742G1_StartChargePulsing_Voltage"
        Me.Bq27742G1_StartChargePulsing_Voltage.Size = New System.Drawing.Size(56, 22)
        Me.Bq27742G1_StartChargePulsing_Voltage.TabIndex = 176
        '
        'PulsedChargeStartStopLabel8
        '
        Me.PulsedChargeStartStopLabel8.AutoSize = True
        Me.PulsedChargeStartStopLabel8.Location = New System.Drawing.Point(330, 7)
        Me.PulsedChargeStartStopLabel8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel8.Name = "PulsedChargeStartStopLabel8"
        Me.PulsedChargeStartStopLabel8.TabIndex = 177
        Me.PulsedChargeStartStopLabel8.Text = "%"
        '
        'PulsedChargeStartStopLabel10
        '
        Me.PulsedChargeStartStopLabel10.AutoSize = True
        Me.PulsedChargeStartStopLabel10.Location = New System.Drawing.Point(330, 67)
        Me.PulsedChargeStartStopLabel10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel10.Name = "PulsedChargeStartStopLabel10"
        Me.PulsedChargeStartStopLabel10.TabIndex = 178
        Me.PulsedChargeStartStopLabel10.Text = "mAh"
        '
        'Bq27742G1_StartChargePulsing_RemCap
        '
        Me.Bq27742G1_StartChargePulsing_RemCap.Location = New System.Drawing.Point(270, 64)
        Me.Bq27742G1_StartChargePulsing_RemCap.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq27742G1_StartChargePulsing_RemCap.Name = "Bq27742G1_StartChargePulsing_RemCap"
        Me.Bq27742G1_StartChargePulsing_RemCap.Size = New System.Drawing.Size(56, 22)
        Me.Bq27742G1_StartChargePulsing_RemCap.TabIndex = 179
        '
        'PulsedChargeStartStopLabel9
        '
        Me.PulsedChargeStartStopLabel9.AutoSize = True
        Me.PulsedChargeStartStopLabel9.Location = New System.Drawing.Point(330, 37)
        Me.PulsedChargeStartStopLabel9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel9.Name = "PulsedChargeStartStopLabel9"
        Me.PulsedChargeStartStopLabel9.TabIndex = 180
        Me.PulsedChargeStartStopLabel9.Text = "mV"
        '
        'Bq27742G1_StartChargePulsing_SOC
        '
        Me.Bq27742G1_StartChargePulsing_SOC.Location = New System.Drawing.Point(270, 4)
        Me.Bq27742G1_StartChargePulsing_SOC.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq27742G1_StartChargePulsing_SOC.Name = "Bq27742G1_StartChargePulsing_SOC"
        Me.Bq27742G1_StartChargePulsing_SOC.Size = New System.Drawing.Size(56, 22)
        Me.Bq27742G1_StartChargePulsing_SOC.TabIndex = 181
        '
        'PulsedChargeStartStopLabel20
        '
        Me.PulsedChargeStartStopLabel20.AutoSize = True
        Me.PulsedChargeStartStopLabel20.Location = New System.Drawing.Point(404, 318)
        Me.PulsedChargeStartStopLabel20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel20.Name = "PulsedChargeStartStopLabel20"
        Me.PulsedChargeStartStopLabel20.TabIndex = 182
        Me.PulsedChargeStartStopLabel20.Text = "ON"
        '
        'PulsedChargeStartStopLabel21
        '
        Me.PulsedChargeStartStopLabel21.AutoSize = True
        Me.PulsedChargeStartStopLabel21.Location = New System.Drawing.Point(574, 318)
        Me.PulsedChargeStartStopLabel21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel21.Name = "PulsedChargeStartStopLabel21"
        Me.PulsedChargeStartStopLabel21.TabIndex = 183
        Me.PulsedChargeStartStopLabel21.Text = "OFF"
        '
        'PulsedChargeStartStopLabel23
        '
        Me.PulsedChargeStartStopLabel23.AutoSize = True
        Me.PulsedChargeStartStopLabel23.Location = New System.Drawing.Point(574, 342)
        Me.PulsedChargeStartStopLabel23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel23.Name = "PulsedChargeStartStopLabel23"
        Me.PulsedChargeStartStopLabel23.TabIndex = 184
        Me.PulsedChargeStartStopLabel23.Text = "Time between series"
        '
        'PulsedChargeStartStopLabel22
        '
        Me.PulsedChargeStartStopLabel22.AutoSize = True
        Me.PulsedChargeStartStopLabel22.Location = New System.Drawing.Point(404, 342)
        Me.PulsedChargeStartStopLabel22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel22.Name = "PulsedChargeStartStopLabel22"
        Me.PulsedChargeStartStopLabel22.TabIndex = 185
        Me.PulsedChargeStartStopLabel22.Text = "Pulses in series"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PulsedChargeStartStopLabel7)
        Me.GroupBox2.Controls.Add(Me.Charge_SeriesOffTimeTextBox)
        Me.GroupBox2.Controls.Add(Me.PulsedChargeStartStopLabel6)
        Me.GroupBox2.Controls.Add(Me.Charge_NumPulsesInSeriesTextBox)
        Me.GroupBox2.Controls.Add(Me.PulsedChargeStartStopLabel3)
        Me.GroupBox2.Controls.Add(Me.Charge_PulsOFFTimeTextBox)
        Me.GroupBox2.Controls.Add(Me.PulsedChargeStartStopLabel5)
        Me.GroupBox2.Controls.Add(Me.Charge_PulsONTimeTextBox)
        Me.GroupBox2.Controls.Add(Me.PulsedChargeStartStopLabel4)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 202)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(382, 170)
        Me.GroupBox2.TabIndex = 186
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Charge pulses intervals set"
        '
        'PulsedChargeStartStopLabel3
        '
        Me.PulsedChargeStartStopLabel3.AutoSize = True
        Me.PulsedChargeStartStopLabel3.Location = New System.Drawing.Point(12, 86)
        Me.PulsedChargeStartStopLabel3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel3.Name = "PulsedChargeStartStopLabel3"
        Me.PulsedChargeStartStopLabel3.TabIndex = 187
        Me.PulsedChargeStartStopLabel3.Text = "Pulses in series"
        '
        'Charge_NumPulsesInSeriesTextBox
        '
        Me.Charge_NumPulsesInSeriesTextBox.Location = New System.Drawing.Point(276, 83)
        Me.Charge_NumPulsesInSeriesTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Charge_NumPulsesInSeriesTextBox.Name = "Charge_NumPulsesInSeriesTextBox"
        Me.Charge_NumPulsesInSeriesTextBox.Size = New System.Drawing.Size(56, 22)
        Me.Charge_NumPulsesInSeriesTextBox.TabIndex = 188
        '
        'PulsedChargeStartStopLabel6
        '
        Me.PulsedChargeStartStopLabel6.AutoSize = True
        Me.PulsedChargeStartStopLabel6.Location = New System.Drawing.Point(12, 116)
        Me.PulsedChargeStartStopLabel6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel6.Name = "PulsedChargeStartStopLabel6"
        Me.PulsedChargeStartStopLabel6.TabIndex = 189
        Me.PulsedChargeStartStopLabel6.Text = "Time between series [s]"
        '
        'Charge_SeriesOffTimeTextBox
        '
        Me.Charge_SeriesOffTimeTextBox.Location = New System.Drawing.Point(276, 113)
        Me.Charge_SeriesOffTimeTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Charge_SeriesOffTimeTextBox.Name = "Charge_SeriesOffTimeTextBox"
        Me.Charge_SeriesOffTimeTextBox.Size = New System.Drawing.Size(56, 22)
        Me.Charge_SeriesOffTimeTextBox.TabIndex = 190
        '
        'PulsedChargeStartStopLabel7
        '
        Me.PulsedChargeStartStopLabel7.AutoSize = True
        Me.PulsedChargeStartStopLabel7.Location = New System.Drawing.Point(12, 146)
        Me.PulsedChargeStartStopLabel7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel7.Name = "PulsedChargeStartStopLabel7"
        Me.PulsedChargeStartStopLabel7.TabIndex = 191
        Me.PulsedChargeStartStopLabel7.Text = "ON/OFF 1-1800 s, 1-30 pulses, 0-1800 s between series"
        '
        'PulsedChargeStartStopLabel4
        '
        Me.PulsedChargeStartStopLabel4.AutoSize = True
        Me.PulsedChargeStartStopLabel4.Location = New System.Drawing.Point(12, 26)
        Me.PulsedChargeStartStopLabel4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel4.Name = "PulsedChargeStartStopLabel4"
        Me.PulsedChargeStartStopLabel4.TabIndex = 192
        Me.PulsedChargeStartStopLabel4.Text = "Pulse ON time [s]"
        '
        'PulsedChargeStartStopLabel5
        '
        Me.PulsedChargeStartStopLabel5.AutoSize = True
        Me.PulsedChargeStartStopLabel5.Location = New System.Drawing.Point(12, 56)
        Me.PulsedChargeStartStopLabel5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel5.Name = "PulsedChargeStartStopLabel5"
        Me.PulsedChargeStartStopLabel5.TabIndex = 193
        Me.PulsedChargeStartStopLabel5.Text = "Pulse OFF time [s]"
        '
        'Charge_PulsONTimeTextBox
        '
        Me.Charge_PulsONTimeTextBox.Location = New System.Drawing.Point(276, 23)
        Me.Charge_PulsONTimeTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Charge_PulsONTimeTextBox.Name = "Charge_PulsONTimeTextBox"
        Me.Charge_PulsONTimeTextBox.Size = New System.Drawing.Size(56, 22)
        Me.Charge_PulsONTimeTextBox.TabIndex = 194
        '
        'Charge_PulsOFFTimeTextBox
        '
        Me.Charge_PulsOFFTimeTextBox.Location = New System.Drawing.Point(276, 53)
        Me.Charge_PulsOFFTimeTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Charge_PulsOFFTimeTextBox.Name = "Charge_PulsOFFTimeTextBox"
        Me.Charge_PulsOFFTimeTextBox.Size = New System.Drawing.Size(56, 22)
        Me.Charge_PulsOFFTimeTextBox.TabIndex = 195
        '
        'OFFAditionalChargePulse
        '
        Me.OFFAditionalChargePulse.AutoSize = True
        Me.OFFAditionalChargePulse.Checked = True
        Me.OFFAditionalChargePulse.Location = New System.Drawing.Point(12, 8)
        Me.OFFAditionalChargePulse.Margin = New System.Windows.Forms.Padding(4)
        Me.OFFAditionalChargePulse.Name = "OFFAditionalChargePulse"
        Me.OFFAditionalChargePulse.TabIndex = 196
        Me.OFFAditionalChargePulse.Text = "No pulses"
        Me.OFFAditionalChargePulse.UseVisualStyleBackColor = True
        '
        'ChargeOneTimeTurn
        '
        Me.ChargeOneTimeTurn.AutoSize = True
        Me.ChargeOneTimeTurn.Location = New System.Drawing.Point(180, 8)
        Me.ChargeOneTimeTurn.Margin = New System.Windows.Forms.Padding(4)
        Me.ChargeOneTimeTurn.Name = "ChargeOneTimeTurn"
        Me.ChargeOneTimeTurn.TabIndex = 197
        Me.ChargeOneTimeTurn.Text = "One time turn"
        Me.ChargeOneTimeTurn.UseVisualStyleBackColor = True
        '
        'EnableChargePulsing
        '
        Me.EnableChargePulsing.AutoSize = True
        Me.EnableChargePulsing.Location = New System.Drawing.Point(360, 8)
        Me.EnableChargePulsing.Margin = New System.Windows.Forms.Padding(4)
        Me.EnableChargePulsing.Name = "EnableChargePulsing"
        Me.EnableChargePulsing.TabIndex = 198
        Me.EnableChargePulsing.Text = "Pulsing"
        Me.EnableChargePulsing.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.StopChargePulsingALLRadioButton)
        Me.GroupBox3.Controls.Add(Me.StopChargePulsingANYRadioButton)
        Me.GroupBox3.Controls.Add(Me.PulsedChargeStartStopLabel2)
        Me.GroupBox3.Controls.Add(Me.Bq27742G1_ChargePulsingStopPanel)
        Me.GroupBox3.Controls.Add(Me.Bq40z50_etc_ChargePulsingStopPanel)
        Me.GroupBox3.Location = New System.Drawing.Point(396, 36)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(382, 160)
        Me.GroupBox3.TabIndex = 199
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Conditions to Stop Charge Pulsing"
        '
        'StopChargePulsingALLRadioButton
        '
        Me.StopChargePulsingALLRadioButton.AutoSize = True
        Me.StopChargePulsingALLRadioButton.Location = New System.Drawing.Point(240, 124)
        Me.StopChargePulsingALLRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.StopChargePulsingALLRadioButton.Name = "StopChargePulsingALLRadioButton"
        Me.StopChargePulsingALLRadioButton.TabIndex = 200
        Me.StopChargePulsingALLRadioButton.Text = "All conditions"
        Me.StopChargePulsingALLRadioButton.UseVisualStyleBackColor = True
        '
        'PulsedChargeStartStopLabel2
        '
        Me.PulsedChargeStartStopLabel2.AutoSize = True
        Me.PulsedChargeStartStopLabel2.Location = New System.Drawing.Point(12, 126)
        Me.PulsedChargeStartStopLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel2.Name = "PulsedChargeStartStopLabel2"
        Me.PulsedChargeStartStopLabel2.TabIndex = 201
        Me.PulsedChargeStartStopLabel2.Text = "Stop when:"
        '
        'StopChargePulsingANYRadioButton
        '
        Me.StopChargePulsingANYRadioButton.AutoSize = True
        Me.StopChargePulsingANYRadioButton.Checked = True
        Me.StopChargePulsingANYRadioButton.Location = New System.Drawing.Point(110, 124)
        Me.StopChargePulsingANYRadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.StopChargePulsingANYRadioButton.Name = "StopChargePulsingANYRadioButton"
        Me.StopChargePulsingANYRadioButton.TabIndex = 202
        Me.StopChargePulsingANYRadioButton.Text = "Any condition"
        Me.StopChargePulsingANYRadioButton.UseVisualStyleBackColor = True
        '
        'Bq40z50_etc_ChargePulsingStopPanel
        '
        Me.Bq40z50_etc_ChargePulsingStopPanel.Controls.Add(Me.PulsedChargeStartStopLabel19)
        Me.Bq40z50_etc_ChargePulsingStopPanel.Controls.Add(Me.RemCap_ChargePulsingStop_Value)
        Me.Bq40z50_etc_ChargePulsingStopPanel.Controls.Add(Me.RemCap_ChargePulsingStop)
        Me.Bq40z50_etc_ChargePulsingStopPanel.Controls.Add(Me.PulsedChargeStartStopLabel18)
        Me.Bq40z50_etc_ChargePulsingStopPanel.Controls.Add(Me.Voltage_ChargePulsingStop_Value)
        Me.Bq40z50_etc_ChargePulsingStopPanel.Controls.Add(Me.Voltage_ChargePulsingStop)
        Me.Bq40z50_etc_ChargePulsingStopPanel.Controls.Add(Me.PulsedChargeStartStopLabel17)
        Me.Bq40z50_etc_ChargePulsingStopPanel.Controls.Add(Me.RSOC_ASOC_ChargePulsingStop_Value)
        Me.Bq40z50_etc_ChargePulsingStopPanel.Controls.Add(Me.RSOC_ASOC_ChargePulsingStop)
        Me.Bq40z50_etc_ChargePulsingStopPanel.Location = New System.Drawing.Point(6, 22)
        Me.Bq40z50_etc_ChargePulsingStopPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq40z50_etc_ChargePulsingStopPanel.Name = "Bq40z50_etc_ChargePulsingStopPanel"
        Me.Bq40z50_etc_ChargePulsingStopPanel.Size = New System.Drawing.Size(370, 96)
        Me.Bq40z50_etc_ChargePulsingStopPanel.TabIndex = 203
        '
        'PulsedChargeStartStopLabel19
        '
        Me.PulsedChargeStartStopLabel19.AutoSize = True
        Me.PulsedChargeStartStopLabel19.Location = New System.Drawing.Point(330, 67)
        Me.PulsedChargeStartStopLabel19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel19.Name = "PulsedChargeStartStopLabel19"
        Me.PulsedChargeStartStopLabel19.TabIndex = 204
        Me.PulsedChargeStartStopLabel19.Text = "mAh"
        '
        'RemCap_ChargePulsingStop_Value
        '
        Me.RemCap_ChargePulsingStop_Value.Location = New System.Drawing.Point(270, 64)
        Me.RemCap_ChargePulsingStop_Value.Margin = New System.Windows.Forms.Padding(4)
        Me.RemCap_ChargePulsingStop_Value.Name = "RemCap_ChargePulsingStop_Value"
        Me.RemCap_ChargePulsingStop_Value.Size = New System.Drawing.Size(56, 22)
        Me.RemCap_ChargePulsingStop_Value.TabIndex = 205
        '
        'PulsedChargeStartStopLabel17
        '
        Me.PulsedChargeStartStopLabel17.AutoSize = True
        Me.PulsedChargeStartStopLabel17.Location = New System.Drawing.Point(330, 7)
        Me.PulsedChargeStartStopLabel17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel17.Name = "PulsedChargeStartStopLabel17"
        Me.PulsedChargeStartStopLabel17.TabIndex = 206
        Me.PulsedChargeStartStopLabel17.Text = "%"
        '
        'PulsedChargeStartStopLabel18
        '
        Me.PulsedChargeStartStopLabel18.AutoSize = True
        Me.PulsedChargeStartStopLabel18.Location = New System.Drawing.Point(330, 37)
        Me.PulsedChargeStartStopLabel18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel18.Name = "PulsedChargeStartStopLabel18"
        Me.PulsedChargeStartStopLabel18.TabIndex = 207
        Me.PulsedChargeStartStopLabel18.Text = "mV"
        '
        'RSOC_ASOC_ChargePulsingStop_Value
        '
        Me.RSOC_ASOC_ChargePulsingStop_Value.Location = New System.Drawing.Point(270, 4)
        Me.RSOC_ASOC_ChargePulsingStop_Value.Margin = New System.Windows.Forms.Padding(4)
        Me.RSOC_ASOC_ChargePulsingStop_Value.Name = "RSOC_ASOC_ChargePulsingStop_Value"
        Me.RSOC_ASOC_ChargePulsingStop_Value.Size = New System.Drawing.Size(56, 22)
        Me.RSOC_ASOC_ChargePulsingStop_Value.TabIndex = 208
        '
        'Voltage_ChargePulsingStop_Value
        '
        Me.Voltage_ChargePulsingStop_Value.Location = New System.Drawing.Point(270, 34)
        Me.Voltage_ChargePulsingStop_Value.Margin = New System.Windows.Forms.Padding(4)
        Me.Voltage_ChargePulsingStop_Value.Name = "Voltage_ChargePulsingStop_Value"
        Me.Voltage_ChargePulsingStop_Value.Size = New System.Drawing.Size(56, 22)
        Me.Voltage_ChargePulsingStop_Value.TabIndex = 209
        '
        'RemCap_ChargePulsingStop
        '
        Me.RemCap_ChargePulsingStop.AutoSize = True
        Me.RemCap_ChargePulsingStop.Location = New System.Drawing.Point(4, 66)
        Me.RemCap_ChargePulsingStop.Margin = New System.Windows.Forms.Padding(4)
        Me.RemCap_ChargePulsingStop.Name = "RemCap_ChargePulsingStop"
        Me.RemCap_ChargePulsingStop.TabIndex = 210
        Me.RemCap_ChargePulsingStop.Text = "Remaining Capacity rises above"
        Me.RemCap_ChargePulsingStop.UseVisualStyleBackColor = True
        '
        'Voltage_ChargePulsingStop
        '
        Me.Voltage_ChargePulsingStop.AutoSize = True
        Me.Voltage_ChargePulsingStop.Location = New System.Drawing.Point(4, 36)
        Me.Voltage_ChargePulsingStop.Margin = New System.Windows.Forms.Padding(4)
        Me.Voltage_ChargePulsingStop.Name = "Voltage_ChargePulsingStop"
        Me.Voltage_ChargePulsingStop.TabIndex = 211
        Me.Voltage_ChargePulsingStop.Text = "Voltage rises above"
        Me.Voltage_ChargePulsingStop.UseVisualStyleBackColor = True
        '
        'RSOC_ASOC_ChargePulsingStop
        '
        Me.RSOC_ASOC_ChargePulsingStop.AutoSize = True
        Me.RSOC_ASOC_ChargePulsingStop.Location = New System.Drawing.Point(4, 6)
        Me.RSOC_ASOC_ChargePulsingStop.Margin = New System.Windows.Forms.Padding(4)
        Me.RSOC_ASOC_ChargePulsingStop.Name = "RSOC_ASOC_ChargePulsingStop"
        Me.RSOC_ASOC_ChargePulsingStop.TabIndex = 212
        Me.RSOC_ASOC_ChargePulsingStop.Text = "Relative State Of Charge rises above"
        Me.RSOC_ASOC_ChargePulsingStop.UseVisualStyleBackColor = True
        '
        'Bq27742G1_ChargePulsingStopPanel
        '
        Me.Bq27742G1_ChargePulsingStopPanel.Controls.Add(Me.PulsedChargeStartStopLabel13)
        Me.Bq27742G1_ChargePulsingStopPanel.Controls.Add(Me.Bq27742G1_StopChargePulsing_RemCap)
        Me.Bq27742G1_ChargePulsingStopPanel.Controls.Add(Me.Stop_Pulsed_Charge_RemCap)
        Me.Bq27742G1_ChargePulsingStopPanel.Controls.Add(Me.PulsedChargeStartStopLabel12)
        Me.Bq27742G1_ChargePulsingStopPanel.Controls.Add(Me.Bq27742G1_StopChargePulsing_Voltage)
        Me.Bq27742G1_ChargePulsingStopPanel.Controls.Add(Me.Stop_Pulsed_Charge_Voltage)
        Me.Bq27742G1_ChargePulsingStopPanel.Controls.Add(Me.PulsedChargeStartStopLabel11)
        Me.Bq27742G1_ChargePulsingStopPanel.Controls.Add(Me.Bq27742G1_StopChargePulsing_SOC)
        Me.Bq27742G1_ChargePulsingStopPanel.Controls.Add(Me.Stop_Pulsed_Charge_SOC)
        Me.Bq27742G1_ChargePulsingStopPanel.Location = New System.Drawing.Point(6, 22)
        Me.Bq27742G1_ChargePulsingStopPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq27742G1_ChargePulsingStopPanel.Name = "Bq27742G1_ChargePulsingStopPanel"
        Me.Bq27742G1_ChargePulsingStopPanel.Size = New System.Drawing.Size(370, 96)
        Me.Bq27742G1_ChargePulsingStopPanel.TabIndex = 213
        Me.Bq27742G1_ChargePulsingStopPanel.Visible = False
        '
        'Stop_Pulsed_Charge_Voltage
        '
        Me.Stop_Pulsed_Charge_Voltage.AutoSize = True
        Me.Stop_Pulsed_Charge_Voltage.Location = New System.Drawing.Point(4, 36)
        Me.Stop_Pulsed_Charge_Voltage.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_Pulsed_Charge_Voltage.Name = "Stop_Pulsed_Charge_Voltage"
        Me.Stop_Pulsed_Charge_Voltage.TabIndex = 214
        Me.Stop_Pulsed_Charge_Voltage.Text = "Voltage rises above"
        Me.Stop_Pulsed_Charge_Voltage.UseVisualStyleBackColor = True
        '
        'Stop_Pulsed_Charge_SOC
        '
        Me.Stop_Pulsed_Charge_SOC.AutoSize = True
        Me.Stop_Pulsed_Charge_SOC.Location = New System.Drawing.Point(4, 6)
        Me.Stop_Pulsed_Charge_SOC.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_Pulsed_Charge_SOC.Name = "Stop_Pulsed_Charge_SOC"
        Me.Stop_Pulsed_Charge_SOC.TabIndex = 215
        Me.Stop_Pulsed_Charge_SOC.Text = "State Of Charge rises above"
        Me.Stop_Pulsed_Charge_SOC.UseVisualStyleBackColor = True
        '
        'Stop_Pulsed_Charge_RemCap
        '
        Me.Stop_Pulsed_Charge_RemCap.AutoSize = True
        Me.Stop_Pulsed_Charge_RemCap.Location = New System.Drawing.Point(4, 66)
        Me.Stop_Pulsed_Charge_RemCap.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_Pulsed_Charge_RemCap.Name = "Stop_Pulsed_Charge_RemCap"
        Me.Stop_Pulsed_Charge_RemCap.TabIndex = 216
        Me.Stop_Pulsed_Charge_RemCap.Text = "Remaining Capacity rises above"
        Me.Stop_Pulsed_Charge_RemCap.UseVisualStyleBackColor = True
        '
        'Bq27742G1_StopChargePulsing_Voltage
        '
        Me.Bq27742G1_StopChargePulsing_Voltage.Location = New System.Drawing.Point(270, 34)
        Me.Bq27742G1_StopChargePulsing_Voltage.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq27742G1_StopChargePulsing_Voltage.Name = "Bq27742G1_StopChargePulsing_Voltage"
        Me.Bq27742G1_StopChargePulsing_Voltage.Size = New System.Drawing.Size(56, 22)
        Me.Bq27742G1_StopChargePulsing_Voltage.TabIndex = 217
        '
        'Bq27742G1_StopChargePulsing_SOC
        '
        Me.Bq27742G1_StopChargePulsing_SOC.Location = New System.Drawing.Point(270, 4)
        Me.Bq27742G1_StopChargePulsing_SOC.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq27742G1_StopChargePulsing_SOC.Name = "Bq27742G1_StopChargePulsing_SOC"
        Me.Bq27742G1_StopChargePulsing_SOC.Size = New System.Drawing.Size(56, 22)
        Me.Bq27742G1_StopChargePulsing_SOC.TabIndex = 218
        '
        'PulsedChargeStartStopLabel11
        '
        Me.PulsedChargeStartStopLabel11.AutoSize = True
        Me.PulsedChargeStartStopLabel11.Location = New System.Drawing.Point(330, 7)
        Me.PulsedChargeStartStopLabel11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel11.Name = "PulsedChargeStartStopLabel11"
        Me.PulsedChargeStartStopLabel11.TabIndex = 219
        Me.PulsedChargeStartStopLabel11.Text = "%"
        '
        'Bq27742G1_StopChargePulsing_RemCap
        '
        Me.Bq27742G1_StopChargePulsing_RemCap.Location = New System.Drawing.Point(270, 64)
        Me.Bq27742G1_StopChargePulsing_RemCap.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq27742G1_StopChargePulsing_RemCap.Name = "Bq27742G1_StopChargePulsing_RemCap"
        Me.Bq27742G1_StopChargePulsing_RemCap.Size = New System.Drawing.Size(56, 22)
        Me.Bq27742G1_StopChargePulsing_RemCap.TabIndex = 220
        '
        'PulsedChargeStartStopLabel13
        '
        Me.PulsedChargeStartStopLabel13.AutoSize = True
        Me.PulsedChargeStartStopLabel13.Location = New System.Drawing.Point(330, 67)
        Me.PulsedChargeStartStopLabel13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel13.Name = "PulsedChargeStartStopLabel13"
        Me.PulsedChargeStartStopLabel13.TabIndex = 221
        Me.PulsedChargeStartStopLabel13.Text = "mAh"
        '
        'PulsedChargeStartStopLabel12
        '
        Me.PulsedChargeStartStopLabel12.AutoSize = True
        Me.PulsedChargeStartStopLabel12.Location = New System.Drawing.Point(330, 37)
        Me.PulsedChargeStartStopLabel12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PulsedChargeStartStopLabel12.Name = "PulsedChargeStartStopLabel12"
        Me.PulsedChargeStartStopLabel12.TabIndex = 222
        Me.PulsedChargeStartStopLabel12.Text = "mV"
        '
        'PulsingChargePictureBox
        '
        Me.PulsingChargePictureBox.Location = New System.Drawing.Point(404, 210)
        Me.PulsingChargePictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PulsingChargePictureBox.Name = "PulsingChargePictureBox"
        Me.PulsingChargePictureBox.Size = New System.Drawing.Size(340, 100)
        Me.PulsingChargePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PulsingChargePictureBox.TabIndex = 223
        Me.PulsingChargePictureBox.TabStop = False
        '
        'Start_Pulsing_Relays_In_Use_Panel
        '
        Me.Start_Pulsing_Relays_In_Use_Panel.Controls.Add(Me.StartPulsingRelay3CheckBox)
        Me.Start_Pulsing_Relays_In_Use_Panel.Controls.Add(Me.StartPulsingRelay2CheckBox)
        Me.Start_Pulsing_Relays_In_Use_Panel.Controls.Add(Me.StartStopLabel5)
        Me.Start_Pulsing_Relays_In_Use_Panel.Location = New System.Drawing.Point(6, 152)
        Me.Start_Pulsing_Relays_In_Use_Panel.Margin = New System.Windows.Forms.Padding(4)
        Me.Start_Pulsing_Relays_In_Use_Panel.Name = "Start_Pulsing_Relays_In_Use_Panel"
        Me.Start_Pulsing_Relays_In_Use_Panel.Size = New System.Drawing.Size(370, 90)
        Me.Start_Pulsing_Relays_In_Use_Panel.TabIndex = 224
        '
        'Stop_Pulsing_TSP_In_Use_Panel
        '
        Me.Stop_Pulsing_TSP_In_Use_Panel.Controls.Add(Me.Stop_Discharge_2_RadioButton)
        Me.Stop_Pulsing_TSP_In_Use_Panel.Controls.Add(Me.Stop_Discharge_1_RadioButton)
        Me.Stop_Pulsing_TSP_In_Use_Panel.Controls.Add(Me.Stop_Discharge_0_RadioButton)
        Me.Stop_Pulsing_TSP_In_Use_Panel.Controls.Add(Me.Label8)
        Me.Stop_Pulsing_TSP_In_Use_Panel.Location = New System.Drawing.Point(6, 152)
        Me.Stop_Pulsing_TSP_In_Use_Panel.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_Pulsing_TSP_In_Use_Panel.Name = "Stop_Pulsing_TSP_In_Use_Panel"
        Me.Stop_Pulsing_TSP_In_Use_Panel.Size = New System.Drawing.Size(370, 90)
        Me.Stop_Pulsing_TSP_In_Use_Panel.TabIndex = 225
        Me.Stop_Pulsing_TSP_In_Use_Panel.Visible = False
        '
        'Stop_Discharge_2_RadioButton
        '
        Me.Stop_Discharge_2_RadioButton.AutoSize = True
        Me.Stop_Discharge_2_RadioButton.Location = New System.Drawing.Point(12, 68)
        Me.Stop_Discharge_2_RadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_Discharge_2_RadioButton.Name = "Stop_Discharge_2_RadioButton"
        Me.Stop_Discharge_2_RadioButton.TabIndex = 226
        Me.Stop_Discharge_2_RadioButton.Text = "Level 2 current"
        Me.Stop_Discharge_2_RadioButton.UseVisualStyleBackColor = True
        '
        'Stop_Discharge_1_RadioButton
        '
        Me.Stop_Discharge_1_RadioButton.AutoSize = True
        Me.Stop_Discharge_1_RadioButton.Location = New System.Drawing.Point(12, 46)
        Me.Stop_Discharge_1_RadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_Discharge_1_RadioButton.Name = "Stop_Discharge_1_RadioButton"
        Me.Stop_Discharge_1_RadioButton.TabIndex = 227
        Me.Stop_Discharge_1_RadioButton.Text = "Level 1 current"
        Me.Stop_Discharge_1_RadioButton.UseVisualStyleBackColor = True
        '
        'Stop_Discharge_0_RadioButton
        '
        Me.Stop_Discharge_0_RadioButton.AutoSize = True
        Me.Stop_Discharge_0_RadioButton.Location = New System.Drawing.Point(12, 24)
        Me.Stop_Discharge_0_RadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_Discharge_0_RadioButton.Name = "Stop_Discharge_0_RadioButton"
        Me.Stop_Discharge_0_RadioButton.TabIndex = 228
        Me.Stop_Discharge_0_RadioButton.Text = "Output off"
        Me.Stop_Discharge_0_RadioButton.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(4, 4)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 229
        Me.Label8.Text = "When pulsing stops, keep:"
        '
        'Stop_Pulsing_Relays_In_Use_Panel
        '
        Me.Stop_Pulsing_Relays_In_Use_Panel.Controls.Add(Me.StopPulsingRelay3CheckBox)
        Me.Stop_Pulsing_Relays_In_Use_Panel.Controls.Add(Me.StopPulsingRelay2CheckBox)
        Me.Stop_Pulsing_Relays_In_Use_Panel.Controls.Add(Me.StartStopLabel10)
        Me.Stop_Pulsing_Relays_In_Use_Panel.Location = New System.Drawing.Point(6, 152)
        Me.Stop_Pulsing_Relays_In_Use_Panel.Margin = New System.Windows.Forms.Padding(4)
        Me.Stop_Pulsing_Relays_In_Use_Panel.Name = "Stop_Pulsing_Relays_In_Use_Panel"
        Me.Stop_Pulsing_Relays_In_Use_Panel.Size = New System.Drawing.Size(370, 90)
        Me.Stop_Pulsing_Relays_In_Use_Panel.TabIndex = 230
        '
        'StartStopLabel10
        '
        Me.StartStopLabel10.AutoSize = True
        Me.StartStopLabel10.Location = New System.Drawing.Point(4, 6)
        Me.StartStopLabel10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StartStopLabel10.Name = "StartStopLabel10"
        Me.StartStopLabel10.TabIndex = 231
        Me.StartStopLabel10.Text = "Turn off the load of:"
        '
        'Start_Pulsing_TSP_In_Use_Panel
        '
        Me.Start_Pulsing_TSP_In_Use_Panel.Controls.Add(Me.Start_Discharge_1_2_RadioButton)
        Me.Start_Pulsing_TSP_In_Use_Panel.Controls.Add(Me.Start_Discharge_0_2_RadioButton)
        Me.Start_Pulsing_TSP_In_Use_Panel.Controls.Add(Me.Start_Discharge_0_1_RadioButton)
        Me.Start_Pulsing_TSP_In_Use_Panel.Controls.Add(Me.Label10)
        Me.Start_Pulsing_TSP_In_Use_Panel.Location = New System.Drawing.Point(6, 152)
        Me.Start_Pulsing_TSP_In_Use_Panel.Margin = New System.Windows.Forms.Padding(4)
        Me.Start_Pulsing_TSP_In_Use_Panel.Name = "Start_Pulsing_TSP_In_Use_Panel"
        Me.Start_Pulsing_TSP_In_Use_Panel.Size = New System.Drawing.Size(370, 90)
        Me.Start_Pulsing_TSP_In_Use_Panel.TabIndex = 232
        Me.Start_Pulsing_TSP_In_Use_Panel.Visible = False
        '
        'Start_Discharge_1_2_RadioButton
        '
        Me.Start_Discharge_1_2_RadioButton.AutoSize = True
        Me.Start_Discharge_1_2_RadioButton.Location = New System.Drawing.Point(12, 68)
        Me.Start_Discharge_1_2_RadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.Start_Discharge_1_2_RadioButton.Name = "Start_Discharge_1_2_RadioButton"
        Me.Start_Discharge_1_2_RadioButton.TabIndex = 233
        Me.Start_Discharge_1_2_RadioButton.Text = "Level 1 and level 2 current"
        Me.Start_Discharge_1_2_RadioButton.UseVisualStyleBackColor = True
        '
        'Start_Discharge_0_2_RadioButton
        '
        Me.Start_Discharge_0_2_RadioButton.AutoSize = True
        Me.Start_Discharge_0_2_RadioButton.Location = New System.Drawing.Point(12, 46)
        Me.Start_Discharge_0_2_RadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.Start_Discharge_0_2_RadioButton.Name = "Start_Discharge_0_2_RadioButton"
        Me.Start_Discharge_0_2_RadioButton.TabIndex = 234
        Me.Start_Discharge_0_2_RadioButton.Text = "Output off and level 2 current"
        Me.Start_Discharge_0_2_RadioButton.UseVisualStyleBackColor = True
        '
        'Start_Discharge_0_1_RadioButton
        '
        Me.Start_Discharge_0_1_RadioButton.AutoSize = True
        Me.Start_Discharge_0_1_RadioButton.Location = New System.Drawing.Point(12, 24)
        Me.Start_Discharge_0_1_RadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.Start_Discharge_0_1_RadioButton.Name = "Start_Discharge_0_1_RadioButton"
        Me.Start_Discharge_0_1_RadioButton.TabIndex = 235
        Me.Start_Discharge_0_1_RadioButton.Text = "Output off and level 1 current"
        Me.Start_Discharge_0_1_RadioButton.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(4, 4)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 236
        Me.Label10.Text = "Pulse the TSP output between:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 62)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 237
        Me.Label11.Text = "Count the cycles by"
        '
        'ExtraScanAutocycleItemsCheckBox
        '
        Me.ExtraScanAutocycleItemsCheckBox.AutoSize = True
        Me.ExtraScanAutocycleItemsCheckBox.Location = New System.Drawing.Point(420, 540)
        Me.ExtraScanAutocycleItemsCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ExtraScanAutocycleItemsCheckBox.Name = "ExtraScanAutocycleItemsCheckBox"
        Me.ExtraScanAutocycleItemsCheckBox.TabIndex = 238
        Me.ExtraScanAutocycleItemsCheckBox.Text = "Read the auto cycle items again before each check"
        Me.ExtraScanAutocycleItemsCheckBox.UseVisualStyleBackColor = True
        '
        'Auto_Cycle_Setup
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(810, 640)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Auto_Cycle_Logo_PictureBox)
        Me.Controls.Add(Me.ExtraScanAutocycleItemsCheckBox)
        Me.Controls.Add(Me.Stop_Cycle_GroupBox)
        Me.Controls.Add(Me.Stop_CH_DSCH_Conditions_TabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Auto_Cycle_Setup"
        Me.Text = "Auto Cycle Options"
        CType(Me.Auto_Cycle_Logo_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PulsingPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PulsingChargePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Start_Pulsing_TSP_In_Use_Panel.ResumeLayout(False)
        Me.Start_Pulsing_TSP_In_Use_Panel.PerformLayout()
        Me.Stop_Pulsing_Relays_In_Use_Panel.ResumeLayout(False)
        Me.Stop_Pulsing_Relays_In_Use_Panel.PerformLayout()
        Me.Stop_Pulsing_TSP_In_Use_Panel.ResumeLayout(False)
        Me.Stop_Pulsing_TSP_In_Use_Panel.PerformLayout()
        Me.Start_Pulsing_Relays_In_Use_Panel.ResumeLayout(False)
        Me.Start_Pulsing_Relays_In_Use_Panel.PerformLayout()
        Me.Bq27742G1_ChargePulsingStopPanel.ResumeLayout(False)
        Me.Bq27742G1_ChargePulsingStopPanel.PerformLayout()
        Me.Bq40z50_etc_ChargePulsingStopPanel.ResumeLayout(False)
        Me.Bq40z50_etc_ChargePulsingStopPanel.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Bq27742G1_ChargePulsingStartPanel.ResumeLayout(False)
        Me.Bq27742G1_ChargePulsingStartPanel.PerformLayout()
        Me.Bq40z50_etc_ChargePulsingStartPanel.ResumeLayout(False)
        Me.Bq40z50_etc_ChargePulsingStartPanel.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Pulsed_Charge_Conditions_TabPage.ResumeLayout(False)
        Me.Pulsed_Charge_Conditions_TabPage.PerformLayout()
        Me.Bq40z50_etc_PulsingStopPanel.ResumeLayout(False)
        Me.Bq40z50_etc_PulsingStopPanel.PerformLayout()
        Me.Bq40z50_etc_PulsingStartPanel.ResumeLayout(False)
        Me.Bq40z50_etc_PulsingStartPanel.PerformLayout()
        Me.Bq40z50_etc_Stop_CH_Panel.ResumeLayout(False)
        Me.Bq40z50_etc_Stop_CH_Panel.PerformLayout()
        Me.Bq40z50_etc_Stop_DSCH_Panel.ResumeLayout(False)
        Me.Bq40z50_etc_Stop_DSCH_Panel.PerformLayout()
        Me.Bq27742G1_PulsingStopPanel.ResumeLayout(False)
        Me.Bq27742G1_PulsingStopPanel.PerformLayout()
        Me.Bq27742G1_PulsingStartPanel.ResumeLayout(False)
        Me.Bq27742G1_PulsingStartPanel.PerformLayout()
        Me.Bq27742G1_Stop_DSCH_Panel.ResumeLayout(False)
        Me.Bq27742G1_Stop_DSCH_Panel.PerformLayout()
        Me.Bq27742G1_Stop_CH_Panel.ResumeLayout(False)
        Me.Bq27742G1_Stop_CH_Panel.PerformLayout()
        Me.Stop_Cycle_GroupBox.ResumeLayout(False)
        Me.Stop_Cycle_GroupBox.PerformLayout()
        Me.PulsingIntervalsGroupBox.ResumeLayout(False)
        Me.PulsingIntervalsGroupBox.PerformLayout()
        Me.Stop_CH_GroupBox.ResumeLayout(False)
        Me.Stop_CH_GroupBox.PerformLayout()
        Me.Start_Puls_Cond_GroupBox.ResumeLayout(False)
        Me.Start_Puls_Cond_GroupBox.PerformLayout()
        Me.Stop_Puls_Cond_GroupBox.ResumeLayout(False)
        Me.Stop_Puls_Cond_GroupBox.PerformLayout()
        Me.Stop_DSCH_GroupBox.ResumeLayout(False)
        Me.Stop_DSCH_GroupBox.PerformLayout()
        Me.PulsingConditionTabPage.ResumeLayout(False)
        Me.PulsingConditionTabPage.PerformLayout()
        Me.CH_DSCH_Cond_TabPage.ResumeLayout(False)
        Me.CH_DSCH_Cond_TabPage.PerformLayout()
        Me.Stop_CH_DSCH_Conditions_TabControl.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Stop_CH_DSCH_Conditions_TabControl As System.Windows.Forms.TabControl
    Friend WithEvents CH_DSCH_Cond_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox6_RTA As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5_RCA As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4_TDA As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3_FD As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2_Voltage As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1_RSOC_ASOC As System.Windows.Forms.CheckBox
    Friend WithEvents PulsingConditionTabPage As System.Windows.Forms.TabPage
    Friend WithEvents Stop_DSCH_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RSOC_ASOC_DSCH_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Voltage_DSCH_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AllDischargeRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AnyDischargeRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Relax_Time_Before_CH_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StartStopLabel14 As System.Windows.Forms.Label
    Friend WithEvents StartStopLabel13 As System.Windows.Forms.Label
    Friend WithEvents PulsOFFTimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StartStopLabel11 As System.Windows.Forms.Label
    Friend WithEvents StartPulsingALLRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PulsONTimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StartPulsingANYRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents StartStopLabel4 As System.Windows.Forms.Label
    Friend WithEvents Stop_Puls_Cond_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents StartStopLabel8 As System.Windows.Forms.Label
    Friend WithEvents RemCapStopPulsingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RemCapPulsingStopCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StartStopLabel7 As System.Windows.Forms.Label
    Friend WithEvents VoltageStopPulsingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VoltagePulsingStopCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SOC_PulsingStartLabel As System.Windows.Forms.Label
    Friend WithEvents RSOC_ASOCStopPulsingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RSOC_ASOCPulsingStopCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Start_Puls_Cond_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents StartStopLabel3 As System.Windows.Forms.Label
    Friend WithEvents RemCapStartPulsingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RemCapPulsingStartCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StartStopLabel2 As System.Windows.Forms.Label
    Friend WithEvents VoltageStartPulsingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VoltagePulsingStartCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StartStopLabel1 As System.Windows.Forms.Label
    Friend WithEvents RSOC_ASOCStartPulsingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RSOC_ASOCPulsingStartCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Stop_CH_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox14_RSOC_ASOC As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15_Voltage As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16_FC As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17_OCA As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18_TCA As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19_OTA As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents RSOC_ASOC_CH_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Voltage_CH_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AllChargeRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AnyChargeRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Relax_Time_Before_DSCH_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button

    Public Min_V_Val As Integer
    Public Max_V_Val As Integer
    Private WrongValues As Boolean
    Friend WithEvents Auto_Cycle_Logo_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PulsingIntervalsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents StopPulsingRelay3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StopPulsingRelay2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StopPulsingALLRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents StartStopLabel9 As System.Windows.Forms.Label
    Friend WithEvents StopPulsingANYRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents StartPulsingRelay3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StartPulsingRelay2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StartStopLabel5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7_Rem_Cap As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents RemCap_DSCH_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox20_Rem_Cap As System.Windows.Forms.CheckBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents RemCap_CH_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents OneTimeTurn As System.Windows.Forms.RadioButton
    Friend WithEvents EnablePulsing As System.Windows.Forms.RadioButton
    Friend WithEvents StartStopLabel15 As System.Windows.Forms.Label
    Friend WithEvents OFFAditionalPulse As System.Windows.Forms.RadioButton
    Friend WithEvents Stop_Cycle_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DischargesRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ChargesRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CycleCounterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AutoCycleSetupToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NumPulsesInSeriesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SeriesOffTimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PulsingPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label_9 As System.Windows.Forms.Label
    Friend WithEvents Label_10 As System.Windows.Forms.Label
    Friend WithEvents Label_12 As System.Windows.Forms.Label
    Friend WithEvents Label_11 As System.Windows.Forms.Label
    Friend WithEvents Bq27742G1_Stop_CH_Panel As System.Windows.Forms.Panel
    Friend WithEvents Stop_CH_RM_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Stop_CH_Voltage_Label As System.Windows.Forms.Label
    Friend WithEvents Stop_CH_RM_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Stop_CH_RM_Label As System.Windows.Forms.Label
    Friend WithEvents Stop_CH_Voltage_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Flags_FC_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Stop_CH_Voltage_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Stop_CH_SOC_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Stop_CH_SOC_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Stop_CH_SOC_Label As System.Windows.Forms.Label
    Friend WithEvents Stop_CH_RemCap_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Stop_CH_RemCap_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Flags_SOCF_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Flags_SOC1_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Flags_CHG_INH_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Flags_BATHI_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Stop_CH_RemCap_Label As System.Windows.Forms.Label
    Friend WithEvents Bq27742G1_Stop_DSCH_Panel As System.Windows.Forms.Panel
    Friend WithEvents Flags_BATLOW_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Stop_DSCH_RM_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Stop_DSCH_Voltage_Label As System.Windows.Forms.Label
    Friend WithEvents Stop_DSCH_RM_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Stop_DSCH_Voltage_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Stop_DSCH_Voltage_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Stop_DSCH_SOC_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Stop_DSCH_SOC_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Stop_DSCH_SOC_Label As System.Windows.Forms.Label
    Friend WithEvents Stop_DSCH_RemCap_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Stop_DSCH_RemCap_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Stop_DSCH_RM_Label As System.Windows.Forms.Label
    Friend WithEvents Stop_DSCH_RemCap_Label As System.Windows.Forms.Label
    Friend WithEvents Bq27742G1_PulsingStartPanel As System.Windows.Forms.Panel
    Friend WithEvents Voltage_PulsingStartCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SOC_PulsingStartCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RemCap_PulsingStartCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Voltage_PulsingStartTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SOC_PulsingStartTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SOC_PulsingStart_Label As System.Windows.Forms.Label
    Friend WithEvents RemCap_PulsingStartTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Voltage_PulsingStartLabel As System.Windows.Forms.Label
    Friend WithEvents RemCap_PulsingStartLabel As System.Windows.Forms.Label
    Friend WithEvents Bq27742G1_PulsingStopPanel As System.Windows.Forms.Panel
    Friend WithEvents Voltage_PulsingStopCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SOC_PulsingStopCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RemCap_PulsingStopCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Voltage_PulsingStopTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SOC_PulsingStopTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SOC_PulsingStop_Label As System.Windows.Forms.Label
    Friend WithEvents RemCap_PulsingStopTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Voltage_PulsingStopLabel As System.Windows.Forms.Label
    Friend WithEvents RemCap_PulsingStopLabel As System.Windows.Forms.Label
    Friend WithEvents Bq40z50_etc_Stop_DSCH_Panel As System.Windows.Forms.Panel
    Friend WithEvents Bq40z50_etc_Stop_CH_Panel As System.Windows.Forms.Panel
    Friend WithEvents Bq40z50_etc_PulsingStartPanel As System.Windows.Forms.Panel
    Friend WithEvents Bq40z50_etc_PulsingStopPanel As System.Windows.Forms.Panel
    Friend WithEvents Pulsed_Charge_Conditions_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents StartChargePulsingALLRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents StartChargePulsingANYRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PulsedChargeStartStopLabel1 As System.Windows.Forms.Label
    Friend WithEvents Bq40z50_etc_ChargePulsingStartPanel As System.Windows.Forms.Panel
    Friend WithEvents PulsedChargeStartStopLabel16 As System.Windows.Forms.Label
    Friend WithEvents RSOC_ASOC_ChargePulsingStart As System.Windows.Forms.CheckBox
    Friend WithEvents RemCap_ChargePulsingStart_Value As System.Windows.Forms.TextBox
    Friend WithEvents PulsedChargeStartStopLabel15 As System.Windows.Forms.Label
    Friend WithEvents PulsedChargeStartStopLabel14 As System.Windows.Forms.Label
    Friend WithEvents RSOC_ASOC_ChargePulsingStart_Value As System.Windows.Forms.TextBox
    Friend WithEvents Voltage_ChargePulsingStart As System.Windows.Forms.CheckBox
    Friend WithEvents Voltage_ChargePulsingStart_Value As System.Windows.Forms.TextBox
    Friend WithEvents RemCap_ChargePulsingStart As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27742G1_ChargePulsingStartPanel As System.Windows.Forms.Panel
    Friend WithEvents Start_Pulsed_Charge_Voltage As System.Windows.Forms.CheckBox
    Friend WithEvents Start_Pulsed_Charge_SOC As System.Windows.Forms.CheckBox
    Friend WithEvents Start_Pulsed_Charge_RemCap As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27742G1_StartChargePulsing_Voltage As System.Windows.Forms.TextBox
    Friend WithEvents PulsedChargeStartStopLabel8 As System.Windows.Forms.Label
    Friend WithEvents PulsedChargeStartStopLabel10 As System.Windows.Forms.Label
    Friend WithEvents Bq27742G1_StartChargePulsing_RemCap As System.Windows.Forms.TextBox
    Friend WithEvents PulsedChargeStartStopLabel9 As System.Windows.Forms.Label
    Friend WithEvents Bq27742G1_StartChargePulsing_SOC As System.Windows.Forms.TextBox
    Friend WithEvents PulsedChargeStartStopLabel20 As System.Windows.Forms.Label
    Friend WithEvents PulsedChargeStartStopLabel21 As System.Windows.Forms.Label
    Friend WithEvents PulsedChargeStartStopLabel23 As System.Windows.Forms.Label
    Friend WithEvents PulsedChargeStartStopLabel22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PulsedChargeStartStopLabel3 As System.Windows.Forms.Label
    Friend WithEvents Charge_NumPulsesInSeriesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PulsedChargeStartStopLabel6 As System.Windows.Forms.Label
    Friend WithEvents Charge_SeriesOffTimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PulsedChargeStartStopLabel7 As System.Windows.Forms.Label
    Friend WithEvents PulsedChargeStartStopLabel4 As System.Windows.Forms.Label
    Friend WithEvents PulsedChargeStartStopLabel5 As System.Windows.Forms.Label
    Friend WithEvents Charge_PulsONTimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Charge_PulsOFFTimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OFFAditionalChargePulse As System.Windows.Forms.RadioButton
    Friend WithEvents ChargeOneTimeTurn As System.Windows.Forms.RadioButton
    Friend WithEvents EnableChargePulsing As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents StopChargePulsingALLRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PulsedChargeStartStopLabel2 As System.Windows.Forms.Label
    Friend WithEvents StopChargePulsingANYRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Bq40z50_etc_ChargePulsingStopPanel As System.Windows.Forms.Panel
    Friend WithEvents PulsedChargeStartStopLabel19 As System.Windows.Forms.Label
    Friend WithEvents RemCap_ChargePulsingStop_Value As System.Windows.Forms.TextBox
    Friend WithEvents PulsedChargeStartStopLabel17 As System.Windows.Forms.Label
    Friend WithEvents PulsedChargeStartStopLabel18 As System.Windows.Forms.Label
    Friend WithEvents RSOC_ASOC_ChargePulsingStop_Value As System.Windows.Forms.TextBox
    Friend WithEvents Voltage_ChargePulsingStop_Value As System.Windows.Forms.TextBox
    Friend WithEvents RemCap_ChargePulsingStop As System.Windows.Forms.CheckBox
    Friend WithEvents Voltage_ChargePulsingStop As System.Windows.Forms.CheckBox
    Friend WithEvents RSOC_ASOC_ChargePulsingStop As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27742G1_ChargePulsingStopPanel As System.Windows.Forms.Panel
    Friend WithEvents Stop_Pulsed_Charge_Voltage As System.Windows.Forms.CheckBox
    Friend WithEvents Stop_Pulsed_Charge_SOC As System.Windows.Forms.CheckBox
    Friend WithEvents Stop_Pulsed_Charge_RemCap As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27742G1_StopChargePulsing_Voltage As System.Windows.Forms.TextBox
    Friend WithEvents Bq27742G1_StopChargePulsing_SOC As System.Windows.Forms.TextBox
    Friend WithEvents PulsedChargeStartStopLabel11 As System.Windows.Forms.Label
    Friend WithEvents Bq27742G1_StopChargePulsing_RemCap As System.Windows.Forms.TextBox
    Friend WithEvents PulsedChargeStartStopLabel13 As System.Windows.Forms.Label
    Friend WithEvents PulsedChargeStartStopLabel12 As System.Windows.Forms.Label
    Friend WithEvents PulsingChargePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Start_Pulsing_Relays_In_Use_Panel As System.Windows.Forms.Panel
    Friend WithEvents Stop_Pulsing_TSP_In_Use_Panel As System.Windows.Forms.Panel
    Friend WithEvents Stop_Discharge_2_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Stop_Discharge_1_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Stop_Discharge_0_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Stop_Pulsing_Relays_In_Use_Panel As System.Windows.Forms.Panel
    Friend WithEvents StartStopLabel10 As System.Windows.Forms.Label
    Friend WithEvents Start_Pulsing_TSP_In_Use_Panel As System.Windows.Forms.Panel
    Friend WithEvents Start_Discharge_1_2_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Start_Discharge_0_2_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Start_Discharge_0_1_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ExtraScanAutocycleItemsCheckBox As System.Windows.Forms.CheckBox
End Class
