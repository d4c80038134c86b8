Partial Class TSP_Instrument_Setup
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TSP_Instrument_Setup))
        Me.Baud_Rate_Label = New System.Windows.Forms.Label()
        Me.Data_Bits_Label = New System.Windows.Forms.Label()
        Me.Flow_Control_Label = New System.Windows.Forms.Label()
        Me.Stop_Bits_Label = New System.Windows.Forms.Label()
        Me.Parity_Label = New System.Windows.Forms.Label()
        Me.COM_Port_Label = New System.Windows.Forms.Label()
        Me.COM_Port_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Flow_Control_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Stop_Bits_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Parity_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Data_Bits_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Baud_Rate_ComboBox = New System.Windows.Forms.ComboBox()
        Me.COMTestButton = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.COM_Test_Label = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TSP_Charge_Test_Button = New System.Windows.Forms.Button()
        Me.TSP_Discharge_Test_Button = New System.Windows.Forms.Button()
        Me.TSP_Discharge2_Test_Button = New System.Windows.Forms.Button()
        Me.TSP_Charge2_Test_Button = New System.Windows.Forms.Button()
        Me.TSP_Init_Test_Button = New System.Windows.Forms.Button()
        Me.TSP_Voltage_Test_Button = New System.Windows.Forms.Button()
        Me.TSP_Current_Test_Button = New System.Windows.Forms.Button()
        Me.TSP_Init_Delay_TextBox = New System.Windows.Forms.TextBox()
        Me.TSP_Charge2_Commands_Delay_TextBox = New System.Windows.Forms.TextBox()
        Me.TSP_Charge_Commands_Delay_TextBox = New System.Windows.Forms.TextBox()
        Me.TSP_Discharge_Commands_Delay_TextBox = New System.Windows.Forms.TextBox()
        Me.TSP_Discharge2_Commands_Delay_TextBox = New System.Windows.Forms.TextBox()
        Me.TSP_V_Commands_Delay_TextBox = New System.Windows.Forms.TextBox()
        Me.TSP_I_Commands_Delay_TextBox = New System.Windows.Forms.TextBox()
        Me.TSP_V_Responce_Delay_TextBox = New System.Windows.Forms.TextBox()
        Me.TSP_I_Responce_Delay_TextBox = New System.Windows.Forms.TextBox()
        Me.Test_En_Dis_Output_Button = New System.Windows.Forms.Button()
        Me.COM_Check_Command_TextBox = New System.Windows.Forms.TextBox()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Import_Button = New System.Windows.Forms.Button()
        Me.Export_Button = New System.Windows.Forms.Button()
        Me.COM_Stat_PictureBox = New System.Windows.Forms.PictureBox()
        Me.USB_Check_Command_TextBox = New System.Windows.Forms.TextBox()
        Me.USB_Stat_PictureBox = New System.Windows.Forms.PictureBox()
        Me.USBTestButton = New System.Windows.Forms.Button()
        Me.VISAResourceStringTextBox = New System.Windows.Forms.TextBox()
        Me.TSP_En_Dis_Delay_TextBox = New System.Windows.Forms.TextBox()
        Me.COM_Port_Label_1 = New System.Windows.Forms.Label()
        Me.Use_TSP_Instrument_Setup = New System.Windows.Forms.CheckBox()
        Me.TSP_TabControl = New System.Windows.Forms.TabControl()
        Me.TSP_Init_Commands_TabPage = New System.Windows.Forms.TabPage()
        Me.TSP_Legend_RtbNoZoom = New Battery_Reader.RTBNoZoom()
        Me.Enable_Disable_Output_GroupBox = New System.Windows.Forms.GroupBox()
        Me.TSP_En_Dis_Output_Label_3 = New System.Windows.Forms.Label()
        Me.TSP_Disable_Output_TextBox_2 = New System.Windows.Forms.TextBox()
        Me.TSP_Disable_Output_TextBox_1 = New System.Windows.Forms.TextBox()
        Me.TSP_En_Dis_Output_Label_2 = New System.Windows.Forms.Label()
        Me.TSP_Enable_Output_TextBox_2 = New System.Windows.Forms.TextBox()
        Me.TSP_En_Dis_Output_Label_1 = New System.Windows.Forms.Label()
        Me.TSP_Enable_Output_TextBox_1 = New System.Windows.Forms.TextBox()
        Me.TSP_Init_GroupBox = New System.Windows.Forms.GroupBox()
        Me.TSP_Init_Label_9 = New System.Windows.Forms.Label()
        Me.TSP_Init_Label_8 = New System.Windows.Forms.Label()
        Me.TSP_Init_TextBox_8 = New System.Windows.Forms.TextBox()
        Me.TSP_Init_Label_7 = New System.Windows.Forms.Label()
        Me.TSP_Init_TextBox_7 = New System.Windows.Forms.TextBox()
        Me.TSP_Init_Label_6 = New System.Windows.Forms.Label()
        Me.TSP_Init_TextBox_6 = New System.Windows.Forms.TextBox()
        Me.TSP_Init_Label_5 = New System.Windows.Forms.Label()
        Me.TSP_Init_TextBox_5 = New System.Windows.Forms.TextBox()
        Me.TSP_Init_Label_4 = New System.Windows.Forms.Label()
        Me.TSP_Init_TextBox_4 = New System.Windows.Forms.TextBox()
        Me.TSP_Init_Label_3 = New System.Windows.Forms.Label()
        Me.TSP_Init_TextBox_3 = New System.Windows.Forms.TextBox()
        Me.TSP_Init_Label_2 = New System.Windows.Forms.Label()
        Me.TSP_Init_TextBox_2 = New System.Windows.Forms.TextBox()
        Me.TSP_Init_Label_1 = New System.Windows.Forms.Label()
        Me.TSP_Init_TextBox_1 = New System.Windows.Forms.TextBox()
        Me.TSP_Charge_commands_TabPage = New System.Windows.Forms.TabPage()
        Me.Start_Charge2_GroupBox = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TSP_Charge2_TextBox_5 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TSP_Charge2_TextBox_4 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TSP_Charge2_TextBox_3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TSP_Charge2_TextBox_2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TSP_Charge2_TextBox_1 = New System.Windows.Forms.TextBox()
        Me.Start_Charge_GroupBox = New System.Windows.Forms.GroupBox()
        Me.TSP_Charge_Label_11 = New System.Windows.Forms.Label()
        Me.TSP_Charge_Label_10 = New System.Windows.Forms.Label()
        Me.TSP_Charge_TextBox_10 = New System.Windows.Forms.TextBox()
        Me.TSP_Charge_Label_9 = New System.Windows.Forms.Label()
        Me.TSP_Charge_TextBox_9 = New System.Windows.Forms.TextBox()
        Me.TSP_Charge_Label_8 = New System.Windows.Forms.Label()
        Me.TSP_Charge_TextBox_8 = New System.Windows.Forms.TextBox()
        Me.TSP_Charge_Label_7 = New System.Windows.Forms.Label()
        Me.TSP_Charge_TextBox_7 = New System.Windows.Forms.TextBox()
        Me.TSP_Charge_Label_6 = New System.Windows.Forms.Label()
        Me.TSP_Charge_TextBox_6 = New System.Windows.Forms.TextBox()
        Me.TSP_Charge_Label_5 = New System.Windows.Forms.Label()
        Me.TSP_Charge_TextBox_5 = New System.Windows.Forms.TextBox()
        Me.TSP_Charge_Label_4 = New System.Windows.Forms.Label()
        Me.TSP_Charge_TextBox_4 = New System.Windows.Forms.TextBox()
        Me.TSP_Charge_Label_3 = New System.Windows.Forms.Label()
        Me.TSP_Charge_TextBox_3 = New System.Windows.Forms.TextBox()
        Me.TSP_Charge_Label_2 = New System.Windows.Forms.Label()
        Me.TSP_Charge_TextBox_2 = New System.Windows.Forms.TextBox()
        Me.TSP_Charge_Label_1 = New System.Windows.Forms.Label()
        Me.TSP_Charge_TextBox_1 = New System.Windows.Forms.TextBox()
        Me.TSP_Discharge_TabPage = New System.Windows.Forms.TabPage()
        Me.Start_DisCharge2_GroupBox = New System.Windows.Forms.GroupBox()
        Me.TSP_Discharge2_Label_6 = New System.Windows.Forms.Label()
        Me.TSP_Discharge2_Label_5 = New System.Windows.Forms.Label()
        Me.TSP_Discharge2_TextBox_5 = New System.Windows.Forms.TextBox()
        Me.TSP_Discharge2_Label_4 = New System.Windows.Forms.Label()
        Me.TSP_Discharge2_TextBox_4 = New System.Windows.Forms.TextBox()
        Me.TSP_Discharge2_Label_3 = New System.Windows.Forms.Label()
        Me.TSP_Discharge2_TextBox_3 = New System.Windows.Forms.TextBox()
        Me.TSP_Discharge2_Label_2 = New System.Windows.Forms.Label()
        Me.TSP_Discharge2_TextBox_2 = New System.Windows.Forms.TextBox()
        Me.TSP_Discharge2_Label_1 = New System.Windows.Forms.Label()
        Me.TSP_Discharge2_TextBox_1 = New System.Windows.Forms.TextBox()
        Me.Start_DisCharge_GroupBox = New System.Windows.Forms.GroupBox()
        Me.TSP_Discharge_Label = New System.Windows.Forms.Label()
        Me.TSP_Discharge_Label_10 = New System.Windows.Forms.Label()
        Me.TSP_Discharge_TextBox_10 = New System.Windows.Forms.TextBox()
        Me.TSP_Discharge_Label_9 = New System.Windows.Forms.Label()
        Me.TSP_Discharge_TextBox_9 = New System.Windows.Forms.TextBox()
        Me.TSP_Discharge_Label_8 = New System.Windows.Forms.Label()
        Me.TSP_Discharge_TextBox_8 = New System.Windows.Forms.TextBox()
        Me.TSP_Discharge_Label_7 = New System.Windows.Forms.Label()
        Me.TSP_Discharge_TextBox_7 = New System.Windows.Forms.TextBox()
        Me.TSP_Discharge_Label_6 = New System.Windows.Forms.Label()
        Me.TSP_Discharge_TextBox_6 = New System.Windows.Forms.TextBox()
        Me.TSP_Discharge_Label_5 = New System.Windows.Forms.Label()
        Me.TSP_Discharge_TextBox_5 = New System.Windows.Forms.TextBox()
        Me.TSP_Discharge_Label_4 = New System.Windows.Forms.Label()
        Me.TSP_Discharge_TextBox_4 = New System.Windows.Forms.TextBox()
        Me.TSP_Discharge_Label_3 = New System.Windows.Forms.Label()
        Me.TSP_Discharge_TextBox_3 = New System.Windows.Forms.TextBox()
        Me.TSP_Discharge_Label_2 = New System.Windows.Forms.Label()
        Me.TSP_Discharge_TextBox_2 = New System.Windows.Forms.TextBox()
        Me.TSP_Discharge_Label_1 = New System.Windows.Forms.Label()
        Me.TSP_Discharge_TextBox_1 = New System.Windows.Forms.TextBox()
        Me.TSP_V_I_Read_TabPage = New System.Windows.Forms.TabPage()
        Me.TSP_I_Read_GroupBox = New System.Windows.Forms.GroupBox()
        Me.TSP_I_Label_7 = New System.Windows.Forms.Label()
        Me.TSP_I_Label_6 = New System.Windows.Forms.Label()
        Me.TSP_I_RtbNoZoom = New Battery_Reader.RTBNoZoom()
        Me.TSP_I_Label = New System.Windows.Forms.Label()
        Me.TSP_I_Label_5 = New System.Windows.Forms.Label()
        Me.TSP_I_TextBox_5 = New System.Windows.Forms.TextBox()
        Me.TSP_I_Label_4 = New System.Windows.Forms.Label()
        Me.TSP_I_TextBox_4 = New System.Windows.Forms.TextBox()
        Me.TSP_I_Label_3 = New System.Windows.Forms.Label()
        Me.TSP_I_TextBox_3 = New System.Windows.Forms.TextBox()
        Me.TSP_I_Label_2 = New System.Windows.Forms.Label()
        Me.TSP_I_TextBox_2 = New System.Windows.Forms.TextBox()
        Me.TSP_I_Label_1 = New System.Windows.Forms.Label()
        Me.TSP_I_TextBox_1 = New System.Windows.Forms.TextBox()
        Me.TSP_V_Read_GroupBox = New System.Windows.Forms.GroupBox()
        Me.TSP_V_Label_7 = New System.Windows.Forms.Label()
        Me.TSP_V_Label_6 = New System.Windows.Forms.Label()
        Me.TSP_V_RtbNoZoom = New Battery_Reader.RTBNoZoom()
        Me.TSP_V_Label = New System.Windows.Forms.Label()
        Me.TSP_V_Label_5 = New System.Windows.Forms.Label()
        Me.TSP_V_TextBox_5 = New System.Windows.Forms.TextBox()
        Me.TSP_V_Label_4 = New System.Windows.Forms.Label()
        Me.TSP_V_TextBox_4 = New System.Windows.Forms.TextBox()
        Me.TSP_V_Label_3 = New System.Windows.Forms.Label()
        Me.TSP_V_TextBox_3 = New System.Windows.Forms.TextBox()
        Me.TSP_V_Label_2 = New System.Windows.Forms.Label()
        Me.TSP_V_TextBox_2 = New System.Windows.Forms.TextBox()
        Me.TSP_V_Label_1 = New System.Windows.Forms.Label()
        Me.TSP_V_TextBox_1 = New System.Windows.Forms.TextBox()
        Me.TSP_Logo_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Display_TSP_Values = New System.Windows.Forms.CheckBox()
        Me.TSP_ExportTextFile = New System.Windows.Forms.SaveFileDialog()
        Me.TSP_odlgTextFile = New System.Windows.Forms.OpenFileDialog()
        Me.USBPortTabPage = New System.Windows.Forms.TabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.USB_Port_Label_1 = New System.Windows.Forms.Label()
        Me.USB_Test_Label = New System.Windows.Forms.Label()
        Me.COMPortTabPage = New System.Windows.Forms.TabPage()
        Me.CommunicationChannelTabControl = New System.Windows.Forms.TabControl()
        Me.COMPortRadioButton = New System.Windows.Forms.RadioButton()
        Me.USBPortRadioButton = New System.Windows.Forms.RadioButton()
        CType(Me.COM_Stat_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.USB_Stat_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TSP_TabControl.SuspendLayout()
        Me.TSP_Init_Commands_TabPage.SuspendLayout()
        Me.Enable_Disable_Output_GroupBox.SuspendLayout()
        Me.TSP_Init_GroupBox.SuspendLayout()
        Me.TSP_Charge_commands_TabPage.SuspendLayout()
        Me.Start_Charge2_GroupBox.SuspendLayout()
        Me.Start_Charge_GroupBox.SuspendLayout()
        Me.TSP_Discharge_TabPage.SuspendLayout()
        Me.Start_DisCharge2_GroupBox.SuspendLayout()
        Me.Start_DisCharge_GroupBox.SuspendLayout()
        Me.TSP_V_I_Read_TabPage.SuspendLayout()
        Me.TSP_I_Read_GroupBox.SuspendLayout()
        Me.TSP_V_Read_GroupBox.SuspendLayout()
        CType(Me.TSP_Logo_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.USBPortTabPage.SuspendLayout()
        Me.COMPortTabPage.SuspendLayout()
        Me.CommunicationChannelTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'Baud_Rate_Label
        '
        Me.Baud_Rate_Label.AutoSize = True
        Me.Baud_Rate_Label.Location = New System.Drawing.Point(13, 12)
        Me.Baud_Rate_Label.Name = "Baud_Rate_Label"
        Me.Baud_Rate_Label.Size = New System.Drawing.Size(56, 13)
        Me.Baud_Rate_Label.TabIndex = 5
        Me.Baud_Rate_Label.Text = "Baud rate:"
        '
        'Data_Bits_Label
        '
        Me.Data_Bits_Label.AutoSize = True
        Me.Data_Bits_Label.Location = New System.Drawing.Point(13, 39)
        Me.Data_Bits_Label.Name = "Data_Bits_Label"
        Me.Data_Bits_Label.Size = New System.Drawing.Size(52, 13)
        Me.Data_Bits_Label.TabIndex = 6
        Me.Data_Bits_Label.Text = "Data bits:"
        '
        'Flow_Control_Label
        '
        Me.Flow_Control_Label.AutoSize = True
        Me.Flow_Control_Label.Location = New System.Drawing.Point(13, 120)
        Me.Flow_Control_Label.Name = "Flow_Control_Label"
        Me.Flow_Control_Label.Size = New System.Drawing.Size(67, 13)
        Me.Flow_Control_Label.TabIndex = 7
        Me.Flow_Control_Label.Text = "Flow control:"
        '
        'Stop_Bits_Label
        '
        Me.Stop_Bits_Label.AutoSize = True
        Me.Stop_Bits_Label.Location = New System.Drawing.Point(13, 93)
        Me.Stop_Bits_Label.Name = "Stop_Bits_Label"
        Me.Stop_Bits_Label.Size = New System.Drawing.Size(51, 13)
        Me.Stop_Bits_Label.TabIndex = 8
        Me.Stop_Bits_Label.Text = "Stop bits:"
        '
        'Parity_Label
        '
        Me.Parity_Label.AutoSize = True
        Me.Parity_Label.Location = New System.Drawing.Point(13, 66)
        Me.Parity_Label.Name = "Parity_Label"
        Me.Parity_Label.Size = New System.Drawing.Size(36, 13)
        Me.Parity_Label.TabIndex = 9
        Me.Parity_Label.Text = "Parity:"
        '
        'COM_Port_Label
        '
        Me.COM_Port_Label.AutoSize = True
        Me.COM_Port_Label.Location = New System.Drawing.Point(189, 99)
        Me.COM_Port_Label.Name = "COM_Port_Label"
        Me.COM_Port_Label.Size = New System.Drawing.Size(88, 13)
        Me.COM_Port_Label.TabIndex = 10
        Me.COM_Port_Label.Text = "Select COM port:"
        '
        'COM_Port_ComboBox
        '
        Me.COM_Port_ComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.COM_Port_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COM_Port_ComboBox.FormattingEnabled = True
        Me.COM_Port_ComboBox.Location = New System.Drawing.Point(188, 116)
        Me.COM_Port_ComboBox.Name = "COM_Port_ComboBox"
        Me.COM_Port_ComboBox.Size = New System.Drawing.Size(86, 21)
        Me.COM_Port_ComboBox.TabIndex = 186
        '
        'Flow_Control_ComboBox
        '
        Me.Flow_Control_ComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Flow_Control_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flow_Control_ComboBox.FormattingEnabled = True
        Me.Flow_Control_ComboBox.Items.AddRange(New Object() {"None", "Xon/Xoff", "Hardware", "Custom"})
        Me.Flow_Control_ComboBox.Location = New System.Drawing.Point(88, 116)
        Me.Flow_Control_ComboBox.Name = "Flow_Control_ComboBox"
        Me.Flow_Control_ComboBox.Size = New System.Drawing.Size(81, 21)
        Me.Flow_Control_ComboBox.TabIndex = 187
        '
        'Stop_Bits_ComboBox
        '
        Me.Stop_Bits_ComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Stop_Bits_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stop_Bits_ComboBox.FormattingEnabled = True
        Me.Stop_Bits_ComboBox.Items.AddRange(New Object() {"None", "1", "2", "1.5"})
        Me.Stop_Bits_ComboBox.Location = New System.Drawing.Point(88, 90)
        Me.Stop_Bits_ComboBox.Name = "Stop_Bits_ComboBox"
        Me.Stop_Bits_ComboBox.Size = New System.Drawing.Size(81, 21)
        Me.Stop_Bits_ComboBox.TabIndex = 188
        '
        'Parity_ComboBox
        '
        Me.Parity_ComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Parity_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Parity_ComboBox.FormattingEnabled = True
        Me.Parity_ComboBox.Items.AddRange(New Object() {"None", "Odd", "Even", "Mark", "Space"})
        Me.Parity_ComboBox.Location = New System.Drawing.Point(88, 63)
        Me.Parity_ComboBox.Name = "Parity_ComboBox"
        Me.Parity_ComboBox.Size = New System.Drawing.Size(81, 21)
        Me.Parity_ComboBox.TabIndex = 189
        '
        'Data_Bits_ComboBox
        '
        Me.Data_Bits_ComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Data_Bits_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Data_Bits_ComboBox.FormattingEnabled = True
        Me.Data_Bits_ComboBox.Items.AddRange(New Object() {"5", "6", "7", "8"})
        Me.Data_Bits_ComboBox.Location = New System.Drawing.Point(88, 36)
        Me.Data_Bits_ComboBox.Name = "Data_Bits_ComboBox"
        Me.Data_Bits_ComboBox.Size = New System.Drawing.Size(81, 21)
        Me.Data_Bits_ComboBox.TabIndex = 190
        '
        'Baud_Rate_ComboBox
        '
        Me.Baud_Rate_ComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Baud_Rate_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Baud_Rate_ComboBox.FormattingEnabled = True
        Me.Baud_Rate_ComboBox.Items.AddRange(New Object() {"110", "300", "600", "1200", "2400", "4800", "9600", "14400", "19200", "38400", "56000", "57600", "76800", "115200", "128000", "230400", "256000"})
        Me.Baud_Rate_ComboBox.Location = New System.Drawing.Point(88, 9)
        Me.Baud_Rate_ComboBox.Name = "Baud_Rate_ComboBox"
        Me.Baud_Rate_ComboBox.Size = New System.Drawing.Size(81, 21)
        Me.Baud_Rate_ComboBox.TabIndex = 191
        '
        'COMTestButton
        '
        Me.COMTestButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.COMTestButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COMTestButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.COMTestButton.ImageKey = "(none)"
        Me.COMTestButton.Location = New System.Drawing.Point(188, 9)
        Me.COMTestButton.Name = "COMTestButton"
        Me.COMTestButton.Size = New System.Drawing.Size(86, 46)
        Me.COMTestButton.TabIndex = 192
        Me.COMTestButton.Text = "Check"
        Me.ToolTip.SetToolTip(Me.COMTestButton, "Check if Instrument is connected.")
        Me.COMTestButton.UseVisualStyleBackColor = True
        '
        'OK_Button
        '
        Me.OK_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OK_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OK_Button.ImageKey = "(none)"
        Me.OK_Button.Location = New System.Drawing.Point(743, 430)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(101, 39)
        Me.OK_Button.TabIndex = 193
        Me.OK_Button.Text = "OK"
        Me.ToolTip.SetToolTip(Me.OK_Button, "Exit and save all setings in INI file.")
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'COM_Test_Label
        '
        Me.COM_Test_Label.BackColor = System.Drawing.Color.AliceBlue
        Me.COM_Test_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.COM_Test_Label.Location = New System.Drawing.Point(15, 151)
        Me.COM_Test_Label.Name = "COM_Test_Label"
        Me.COM_Test_Label.Size = New System.Drawing.Size(260, 75)
        Me.COM_Test_Label.TabIndex = 194
        '
        'TSP_Charge_Test_Button
        '
        Me.TSP_Charge_Test_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TSP_Charge_Test_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSP_Charge_Test_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TSP_Charge_Test_Button.ImageKey = "(none)"
        Me.TSP_Charge_Test_Button.Location = New System.Drawing.Point(440, 21)
        Me.TSP_Charge_Test_Button.Name = "TSP_Charge_Test_Button"
        Me.TSP_Charge_Test_Button.Size = New System.Drawing.Size(56, 43)
        Me.TSP_Charge_Test_Button.TabIndex = 212
        Me.TSP_Charge_Test_Button.Text = "Test"
        Me.ToolTip.SetToolTip(Me.TSP_Charge_Test_Button, "Send Commands to Instrument.")
        Me.TSP_Charge_Test_Button.UseVisualStyleBackColor = True
        '
        'TSP_Discharge_Test_Button
        '
        Me.TSP_Discharge_Test_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TSP_Discharge_Test_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSP_Discharge_Test_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TSP_Discharge_Test_Button.ImageKey = "(none)"
        Me.TSP_Discharge_Test_Button.Location = New System.Drawing.Point(440, 21)
        Me.TSP_Discharge_Test_Button.Name = "TSP_Discharge_Test_Button"
        Me.TSP_Discharge_Test_Button.Size = New System.Drawing.Size(56, 43)
        Me.TSP_Discharge_Test_Button.TabIndex = 212
        Me.TSP_Discharge_Test_Button.Text = "Test"
        Me.ToolTip.SetToolTip(Me.TSP_Discharge_Test_Button, "Send Commands to Instrument.")
        Me.TSP_Discharge_Test_Button.UseVisualStyleBackColor = True
        '
        'TSP_Discharge2_Test_Button
        '
        Me.TSP_Discharge2_Test_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TSP_Discharge2_Test_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSP_Discharge2_Test_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TSP_Discharge2_Test_Button.ImageKey = "(none)"
        Me.TSP_Discharge2_Test_Button.Location = New System.Drawing.Point(440, 21)
        Me.TSP_Discharge2_Test_Button.Name = "TSP_Discharge2_Test_Button"
        Me.TSP_Discharge2_Test_Button.Size = New System.Drawing.Size(56, 43)
        Me.TSP_Discharge2_Test_Button.TabIndex = 216
        Me.TSP_Discharge2_Test_Button.Text = "Test"
        Me.ToolTip.SetToolTip(Me.TSP_Discharge2_Test_Button, "Send Commands to Instrument.")
        Me.TSP_Discharge2_Test_Button.UseVisualStyleBackColor = True
        '
        'TSP_Charge2_Test_Button
        '
        Me.TSP_Charge2_Test_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TSP_Charge2_Test_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSP_Charge2_Test_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TSP_Charge2_Test_Button.ImageKey = "(none)"
        Me.TSP_Charge2_Test_Button.Location = New System.Drawing.Point(440, 21)
        Me.TSP_Charge2_Test_Button.Name = "TSP_Charge2_Test_Button"
        Me.TSP_Charge2_Test_Button.Size = New System.Drawing.Size(56, 43)
        Me.TSP_Charge2_Test_Button.TabIndex = 216
        Me.TSP_Charge2_Test_Button.Text = "Test"
        Me.ToolTip.SetToolTip(Me.TSP_Charge2_Test_Button, "Send Commands to Instrument.")
        Me.TSP_Charge2_Test_Button.UseVisualStyleBackColor = True
        '
        'TSP_Init_Test_Button
        '
        Me.TSP_Init_Test_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TSP_Init_Test_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSP_Init_Test_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TSP_Init_Test_Button.ImageKey = "(none)"
        Me.TSP_Init_Test_Button.Location = New System.Drawing.Point(440, 21)
        Me.TSP_Init_Test_Button.Name = "TSP_Init_Test_Button"
        Me.TSP_Init_Test_Button.Size = New System.Drawing.Size(56, 43)
        Me.TSP_Init_Test_Button.TabIndex = 212
        Me.TSP_Init_Test_Button.Text = "Test"
        Me.ToolTip.SetToolTip(Me.TSP_Init_Test_Button, "Send Commands to Instrument." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "--------------------------------" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ctrl. + mous" & _
                "e click here will send" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "only commands starting with '@'")
        Me.TSP_Init_Test_Button.UseVisualStyleBackColor = True
        '
        'TSP_Voltage_Test_Button
        '
        Me.TSP_Voltage_Test_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TSP_Voltage_Test_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSP_Voltage_Test_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TSP_Voltage_Test_Button.ImageKey = "(none)"
        Me.TSP_Voltage_Test_Button.Location = New System.Drawing.Point(440, 21)
        Me.TSP_Voltage_Test_Button.Name = "TSP_Voltage_Test_Button"
        Me.TSP_Voltage_Test_Button.Size = New System.Drawing.Size(56, 43)
        Me.TSP_Voltage_Test_Button.TabIndex = 216
        Me.TSP_Voltage_Test_Button.Text = "Test"
        Me.ToolTip.SetToolTip(Me.TSP_Voltage_Test_Button, "Send Commands to Instrument.")
        Me.TSP_Voltage_Test_Button.UseVisualStyleBackColor = True
        '
        'TSP_Current_Test_Button
        '
        Me.TSP_Current_Test_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TSP_Current_Test_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSP_Current_Test_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TSP_Current_Test_Button.ImageKey = "(none)"
        Me.TSP_Current_Test_Button.Location = New System.Drawing.Point(440, 21)
        Me.TSP_Current_Test_Button.Name = "TSP_Current_Test_Button"
        Me.TSP_Current_Test_Button.Size = New System.Drawing.Size(56, 43)
        Me.TSP_Current_Test_Button.TabIndex = 216
        Me.TSP_Current_Test_Button.Text = "Test"
        Me.ToolTip.SetToolTip(Me.TSP_Current_Test_Button, "Send Commands to Instrument.")
        Me.TSP_Current_Test_Button.UseVisualStyleBackColor = True
        '
        'TSP_Init_Delay_TextBox
        '
        Me.TSP_Init_Delay_TextBox.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Init_Delay_TextBox.Location = New System.Drawing.Point(446, 183)
        Me.TSP_Init_Delay_TextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Init_Delay_TextBox.Name = "TSP_Init_Delay_TextBox"
        Me.TSP_Init_Delay_TextBox.Size = New System.Drawing.Size(50, 20)
        Me.TSP_Init_Delay_TextBox.TabIndex = 217
        Me.TSP_Init_Delay_TextBox.Text = "0"
        Me.ToolTip.SetToolTip(Me.TSP_Init_Delay_TextBox, "Delay between commands." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(0ms to 2000ms)")
        '
        'TSP_Charge2_Commands_Delay_TextBox
        '
        Me.TSP_Charge2_Commands_Delay_TextBox.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Charge2_Commands_Delay_TextBox.Location = New System.Drawing.Point(446, 115)
        Me.TSP_Charge2_Commands_Delay_TextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge2_Commands_Delay_TextBox.Name = "TSP_Charge2_Commands_Delay_TextBox"
        Me.TSP_Charge2_Commands_Delay_TextBox.Size = New System.Drawing.Size(50, 20)
        Me.TSP_Charge2_Commands_Delay_TextBox.TabIndex = 221
        Me.TSP_Charge2_Commands_Delay_TextBox.Text = "0"
        Me.ToolTip.SetToolTip(Me.TSP_Charge2_Commands_Delay_TextBox, "Delay between commands." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(0ms to 2000ms)")
        '
        'TSP_Charge_Commands_Delay_TextBox
        '
        Me.TSP_Charge_Commands_Delay_TextBox.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Charge_Commands_Delay_TextBox.Location = New System.Drawing.Point(446, 228)
        Me.TSP_Charge_Commands_Delay_TextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge_Commands_Delay_TextBox.Name = "TSP_Charge_Commands_Delay_TextBox"
        Me.TSP_Charge_Commands_Delay_TextBox.Size = New System.Drawing.Size(50, 20)
        Me.TSP_Charge_Commands_Delay_TextBox.TabIndex = 221
        Me.TSP_Charge_Commands_Delay_TextBox.Text = "0"
        Me.ToolTip.SetToolTip(Me.TSP_Charge_Commands_Delay_TextBox, "Delay between commands." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(0ms to 2000ms)")
        '
        'TSP_Discharge_Commands_Delay_TextBox
        '
        Me.TSP_Discharge_Commands_Delay_TextBox.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Discharge_Commands_Delay_TextBox.Location = New System.Drawing.Point(446, 228)
        Me.TSP_Discharge_Commands_Delay_TextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge_Commands_Delay_TextBox.Name = "TSP_Discharge_Commands_Delay_TextBox"
        Me.TSP_Discharge_Commands_Delay_TextBox.Size = New System.Drawing.Size(50, 20)
        Me.TSP_Discharge_Commands_Delay_TextBox.TabIndex = 221
        Me.TSP_Discharge_Commands_Delay_TextBox.Text = "0"
        Me.ToolTip.SetToolTip(Me.TSP_Discharge_Commands_Delay_TextBox, "Delay between commands." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(0ms to 2000ms)")
        '
        'TSP_Discharge2_Commands_Delay_TextBox
        '
        Me.TSP_Discharge2_Commands_Delay_TextBox.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Discharge2_Commands_Delay_TextBox.Location = New System.Drawing.Point(446, 115)
        Me.TSP_Discharge2_Commands_Delay_TextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge2_Commands_Delay_TextBox.Name = "TSP_Discharge2_Commands_Delay_TextBox"
        Me.TSP_Discharge2_Commands_Delay_TextBox.Size = New System.Drawing.Size(50, 20)
        Me.TSP_Discharge2_Commands_Delay_TextBox.TabIndex = 223
        Me.TSP_Discharge2_Commands_Delay_TextBox.Text = "0"
        Me.ToolTip.SetToolTip(Me.TSP_Discharge2_Commands_Delay_TextBox, "Delay between commands." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(0ms to 2000ms)")
        '
        'TSP_V_Commands_Delay_TextBox
        '
        Me.TSP_V_Commands_Delay_TextBox.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_V_Commands_Delay_TextBox.Location = New System.Drawing.Point(446, 115)
        Me.TSP_V_Commands_Delay_TextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_V_Commands_Delay_TextBox.Name = "TSP_V_Commands_Delay_TextBox"
        Me.TSP_V_Commands_Delay_TextBox.Size = New System.Drawing.Size(50, 20)
        Me.TSP_V_Commands_Delay_TextBox.TabIndex = 224
        Me.TSP_V_Commands_Delay_TextBox.Text = "0"
        Me.ToolTip.SetToolTip(Me.TSP_V_Commands_Delay_TextBox, "Delay between commands." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(0ms to 2000ms)")
        '
        'TSP_I_Commands_Delay_TextBox
        '
        Me.TSP_I_Commands_Delay_TextBox.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_I_Commands_Delay_TextBox.Location = New System.Drawing.Point(446, 115)
        Me.TSP_I_Commands_Delay_TextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_I_Commands_Delay_TextBox.Name = "TSP_I_Commands_Delay_TextBox"
        Me.TSP_I_Commands_Delay_TextBox.Size = New System.Drawing.Size(50, 20)
        Me.TSP_I_Commands_Delay_TextBox.TabIndex = 225
        Me.TSP_I_Commands_Delay_TextBox.Text = "0"
        Me.ToolTip.SetToolTip(Me.TSP_I_Commands_Delay_TextBox, "Delay between commands." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(0ms to 2000ms)")
        '
        'TSP_V_Responce_Delay_TextBox
        '
        Me.TSP_V_Responce_Delay_TextBox.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_V_Responce_Delay_TextBox.Location = New System.Drawing.Point(446, 170)
        Me.TSP_V_Responce_Delay_TextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_V_Responce_Delay_TextBox.Name = "TSP_V_Responce_Delay_TextBox"
        Me.TSP_V_Responce_Delay_TextBox.Size = New System.Drawing.Size(50, 20)
        Me.TSP_V_Responce_Delay_TextBox.TabIndex = 226
        Me.TSP_V_Responce_Delay_TextBox.Text = "0"
        Me.ToolTip.SetToolTip(Me.TSP_V_Responce_Delay_TextBox, "Delay between commands" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and responce." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(0ms t" & _
                "o 2000ms)")
        '
        'TSP_I_Responce_Delay_TextBox
        '
        Me.TSP_I_Responce_Delay_TextBox.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_I_Responce_Delay_TextBox.Location = New System.Drawing.Point(446, 170)
        Me.TSP_I_Responce_Delay_TextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_I_Responce_Delay_TextBox.Name = "TSP_I_Responce_Delay_TextBox"
        Me.TSP_I_Responce_Delay_TextBox.Size = New System.Drawing.Size(50, 20)
        Me.TSP_I_Responce_Delay_TextBox.TabIndex = 227
        Me.TSP_I_Responce_Delay_TextBox.Text = "0"
        Me.ToolTip.SetToolTip(Me.TSP_I_Responce_Delay_TextBox, "Delay between commands" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and responce." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(0ms t" & _
                "o 2000ms)")
        '
        'Test_En_Dis_Output_Button
        '
        Me.Test_En_Dis_Output_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Test_En_Dis_Output_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Test_En_Dis_Output_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Test_En_Dis_Output_Button.ImageKey = "(none)"
        Me.Test_En_Dis_Output_Button.Location = New System.Drawing.Point(440, 21)
        Me.Test_En_Dis_Output_Button.Name = "Test_En_Dis_Output_Button"
        Me.Test_En_Dis_Output_Button.Size = New System.Drawing.Size(56, 43)
        Me.Test_En_Dis_Output_Button.TabIndex = 212
        Me.Test_En_Dis_Output_Button.Text = "Test"
        Me.ToolTip.SetToolTip(Me.Test_En_Dis_Output_Button, "Send 'Enable Output' Command to Instrument" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "------------------------------------------------" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ctrl. + mouse click here will send" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "'Disable Output' command." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Test_En_Dis_Output_Button.UseVisualStyleBackColor = True
        '
        'COM_Check_Command_TextBox
        '
        Me.COM_Check_Command_TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.COM_Check_Command_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.COM_Check_Command_TextBox.Location = New System.Drawing.Point(188, 152)
        Me.COM_Check_Command_TextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.COM_Check_Command_TextBox.Name = "COM_Check_Command_TextBox"
        Me.COM_Check_Command_TextBox.Size = New System.Drawing.Size(83, 13)
        Me.COM_Check_Command_TextBox.TabIndex = 213
        Me.COM_Check_Command_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip.SetToolTip(Me.COM_Check_Command_TextBox, "Identification query." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You can" & _
                " change it.")
        '
        'Cancel_Button
        '
        Me.Cancel_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Cancel_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Cancel_Button.ImageKey = "(none)"
        Me.Cancel_Button.Location = New System.Drawing.Point(553, 441)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(100, 28)
        Me.Cancel_Button.TabIndex = 213
        Me.Cancel_Button.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.Cancel_Button, "Exit without saving setup in INI file.")
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'Import_Button
        '
        Me.Import_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Import_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Import_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Import_Button.ImageKey = "(none)"
        Me.Import_Button.Location = New System.Drawing.Point(553, 362)
        Me.Import_Button.Name = "Import_Button"
        Me.Import_Button.Size = New System.Drawing.Size(100, 28)
        Me.Import_Button.TabIndex = 219
        Me.Import_Button.Text = "Import Setup"
        Me.ToolTip.SetToolTip(Me.Import_Button, "Import Setings from file.")
        Me.Import_Button.UseVisualStyleBackColor = True
        '
        'Export_Button
        '
        Me.Export_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Export_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Export_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Export_Button.ImageKey = "(none)"
        Me.Export_Button.Location = New System.Drawing.Point(553, 396)
        Me.Export_Button.Name = "Export_Button"
        Me.Export_Button.Size = New System.Drawing.Size(100, 28)
        Me.Export_Button.TabIndex = 220
        Me.Export_Button.Text = "Export Setup"
        Me.ToolTip.SetToolTip(Me.Export_Button, "Export Setings to file.")
        Me.Export_Button.UseVisualStyleBackColor = True
        '
        'COM_Stat_PictureBox
        '
        Me.COM_Stat_PictureBox.BackColor = System.Drawing.Color.Transparent
        Me.COM_Stat_PictureBox.Image = My.Resources.Resources.Empty_Led
        Me.COM_Stat_PictureBox.Location = New System.Drawing.Point(256, 61)
        Me.COM_Stat_PictureBox.Name = "COM_Stat_PictureBox"
        Me.COM_Stat_PictureBox.Size = New System.Drawing.Size(18, 23)
        Me.COM_Stat_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.COM_Stat_PictureBox.TabIndex = 253
        Me.COM_Stat_PictureBox.TabStop = False
        Me.ToolTip.SetToolTip(Me.COM_Stat_PictureBox, "Ctrl. + mouse click here will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "close COM port if is open.")
        '
        'USB_Check_Command_TextBox
        '
        Me.USB_Check_Command_TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.USB_Check_Command_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.USB_Check_Command_TextBox.Location = New System.Drawing.Point(188, 152)
        Me.USB_Check_Command_TextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.USB_Check_Command_TextBox.Name = "USB_Check_Command_TextBox"
        Me.USB_Check_Command_TextBox.Size = New System.Drawing.Size(83, 13)
        Me.USB_Check_Command_TextBox.TabIndex = 269
        Me.USB_Check_Command_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip.SetToolTip(Me.USB_Check_Command_TextBox, "Identification query." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You can" & _
                " change it.")
        '
        'USB_Stat_PictureBox
        '
        Me.USB_Stat_PictureBox.BackColor = System.Drawing.Color.Transparent
        Me.USB_Stat_PictureBox.Image = My.Resources.Resources.Empty_Led
        Me.USB_Stat_PictureBox.Location = New System.Drawing.Point(256, 61)
        Me.USB_Stat_PictureBox.Name = "USB_Stat_PictureBox"
        Me.USB_Stat_PictureBox.Size = New System.Drawing.Size(18, 23)
        Me.USB_Stat_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.USB_Stat_PictureBox.TabIndex = 270
        Me.USB_Stat_PictureBox.TabStop = False
        Me.ToolTip.SetToolTip(Me.USB_Stat_PictureBox, "Ctrl. + mouse click here will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "close COM port if is open.")
        '
        'USBTestButton
        '
        Me.USBTestButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.USBTestButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USBTestButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.USBTestButton.ImageKey = "(none)"
        Me.USBTestButton.Location = New System.Drawing.Point(188, 9)
        Me.USBTestButton.Name = "USBTestButton"
        Me.USBTestButton.Size = New System.Drawing.Size(86, 46)
        Me.USBTestButton.TabIndex = 267
        Me.USBTestButton.Text = "Check"
        Me.ToolTip.SetToolTip(Me.USBTestButton, "Check if Instrument is connected.")
        Me.USBTestButton.UseVisualStyleBackColor = True
        '
        'VISAResourceStringTextBox
        '
        Me.VISAResourceStringTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.VISAResourceStringTextBox.Location = New System.Drawing.Point(14, 107)
        Me.VISAResourceStringTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.VISAResourceStringTextBox.Name = "VISAResourceStringTextBox"
        Me.VISAResourceStringTextBox.Size = New System.Drawing.Size(260, 20)
        Me.VISAResourceStringTextBox.TabIndex = 272
        Me.ToolTip.SetToolTip(Me.VISAResourceStringTextBox, resources.GetString("VISAResourceStringTextBox.ToolTip"))
        '
        'TSP_En_Dis_Delay_TextBox
        '
        Me.TSP_En_Dis_Delay_TextBox.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_En_Dis_Delay_TextBox.Location = New System.Drawing.Point(446, 90)
        Me.TSP_En_Dis_Delay_TextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_En_Dis_Delay_TextBox.Name = "TSP_En_Dis_Delay_TextBox"
        Me.TSP_En_Dis_Delay_TextBox.Size = New System.Drawing.Size(50, 20)
        Me.TSP_En_Dis_Delay_TextBox.TabIndex = 221
        Me.TSP_En_Dis_Delay_TextBox.Text = "0"
        Me.ToolTip.SetToolTip(Me.TSP_En_Dis_Delay_TextBox, "Delay between commands." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(0ms to 2000ms)")
        '
        'COM_Port_Label_1
        '
        Me.COM_Port_Label_1.AutoSize = True
        Me.COM_Port_Label_1.Location = New System.Drawing.Point(189, 66)
        Me.COM_Port_Label_1.Name = "COM_Port_Label_1"
        Me.COM_Port_Label_1.Size = New System.Drawing.Size(64, 13)
        Me.COM_Port_Label_1.TabIndex = 254
        Me.COM_Port_Label_1.Text = "COM Status"
        '
        'Use_TSP_Instrument_Setup
        '
        Me.Use_TSP_Instrument_Setup.AutoSize = True
        Me.Use_TSP_Instrument_Setup.BackColor = System.Drawing.Color.Transparent
        Me.Use_TSP_Instrument_Setup.Location = New System.Drawing.Point(553, 310)
        Me.Use_TSP_Instrument_Setup.Name = "Use_TSP_Instrument_Setup"
        Me.Use_TSP_Instrument_Setup.Size = New System.Drawing.Size(121, 17)
        Me.Use_TSP_Instrument_Setup.TabIndex = 214
        Me.Use_TSP_Instrument_Setup.Text = "Use TSP Instrument"
        Me.Use_TSP_Instrument_Setup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Use_TSP_Instrument_Setup.UseVisualStyleBackColor = False
        '
        'TSP_TabControl
        '
        Me.TSP_TabControl.Controls.Add(Me.TSP_Init_Commands_TabPage)
        Me.TSP_TabControl.Controls.Add(Me.TSP_Charge_commands_TabPage)
        Me.TSP_TabControl.Controls.Add(Me.TSP_Discharge_TabPage)
        Me.TSP_TabControl.Controls.Add(Me.TSP_V_I_Read_TabPage)
        Me.TSP_TabControl.Location = New System.Drawing.Point(11, 12)
        Me.TSP_TabControl.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_TabControl.Name = "TSP_TabControl"
        Me.TSP_TabControl.SelectedIndex = 0
        Me.TSP_TabControl.Size = New System.Drawing.Size(536, 457)
        Me.TSP_TabControl.TabIndex = 216
        '
        'TSP_Init_Commands_TabPage
        '
        Me.TSP_Init_Commands_TabPage.Controls.Add(Me.TSP_Legend_RtbNoZoom)
        Me.TSP_Init_Commands_TabPage.Controls.Add(Me.Enable_Disable_Output_GroupBox)
        Me.TSP_Init_Commands_TabPage.Controls.Add(Me.TSP_Init_GroupBox)
        Me.TSP_Init_Commands_TabPage.Location = New System.Drawing.Point(4, 22)
        Me.TSP_Init_Commands_TabPage.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Init_Commands_TabPage.Name = "TSP_Init_Commands_TabPage"
        Me.TSP_Init_Commands_TabPage.Size = New System.Drawing.Size(528, 431)
        Me.TSP_Init_Commands_TabPage.TabIndex = 2
        Me.TSP_Init_Commands_TabPage.Text = "TSP Init Commands"
        Me.TSP_Init_Commands_TabPage.UseVisualStyleBackColor = True
        '
        'TSP_Legend_RtbNoZoom
        '
        Me.TSP_Legend_RtbNoZoom.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TSP_Legend_RtbNoZoom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TSP_Legend_RtbNoZoom.ForeColor = System.Drawing.Color.DarkMagenta
        Me.TSP_Legend_RtbNoZoom.Location = New System.Drawing.Point(11, 367)
        Me.TSP_Legend_RtbNoZoom.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Legend_RtbNoZoom.Name = "TSP_Legend_RtbNoZoom"
        Me.TSP_Legend_RtbNoZoom.ReadOnly = True
        Me.TSP_Legend_RtbNoZoom.Size = New System.Drawing.Size(503, 53)
        Me.TSP_Legend_RtbNoZoom.TabIndex = 219
        Me.TSP_Legend_RtbNoZoom.Text = resources.GetString("TSP_Legend_RtbNoZoom.Text")
        '
        'Enable_Disable_Output_GroupBox
        '
        Me.Enable_Disable_Output_GroupBox.Controls.Add(Me.TSP_En_Dis_Output_Label_3)
        Me.Enable_Disable_Output_GroupBox.Controls.Add(Me.TSP_En_Dis_Delay_TextBox)
        Me.Enable_Disable_Output_GroupBox.Controls.Add(Me.TSP_Disable_Output_TextBox_2)
        Me.Enable_Disable_Output_GroupBox.Controls.Add(Me.TSP_Disable_Output_TextBox_1)
        Me.Enable_Disable_Output_GroupBox.Controls.Add(Me.Test_En_Dis_Output_Button)
        Me.Enable_Disable_Output_GroupBox.Controls.Add(Me.TSP_En_Dis_Output_Label_2)
        Me.Enable_Disable_Output_GroupBox.Controls.Add(Me.TSP_Enable_Output_TextBox_2)
        Me.Enable_Disable_Output_GroupBox.Controls.Add(Me.TSP_En_Dis_Output_Label_1)
        Me.Enable_Disable_Output_GroupBox.Controls.Add(Me.TSP_Enable_Output_TextBox_1)
        Me.Enable_Disable_Output_GroupBox.Location = New System.Drawing.Point(11, 238)
        Me.Enable_Disable_Output_GroupBox.Margin = New System.Windows.Forms.Padding(2)
        Me.Enable_Disable_Output_GroupBox.Name = "Enable_Disable_Output_GroupBox"
        Me.Enable_Disable_Output_GroupBox.Padding = New System.Windows.Forms.Padding(2)
        Me.Enable_Disable_Output_GroupBox.Size = New System.Drawing.Size(502, 118)
        Me.Enable_Disable_Output_GroupBox.TabIndex = 220
        Me.Enable_Disable_Output_GroupBox.TabStop = False
        Me.Enable_Disable_Output_GroupBox.Text = "Enable/Disable Output"
        '
        'TSP_En_Dis_Output_Label_3
        '
        Me.TSP_En_Dis_Output_Label_3.AutoSize = True
        Me.TSP_En_Dis_Output_Label_3.Location = New System.Drawing.Point(444, 70)
        Me.TSP_En_Dis_Output_Label_3.Name = "TSP_En_Dis_Output_Label_3"
        Me.TSP_En_Dis_Output_Label_3.Size = New System.Drawing.Size(56, 13)
        Me.TSP_En_Dis_Output_Label_3.TabIndex = 222
        Me.TSP_En_Dis_Output_Label_3.Text = "Delay [ms]"
        Me.TSP_En_Dis_Output_Label_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Disable_Output_TextBox_2
        '
        Me.TSP_Disable_Output_TextBox_2.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Disable_Output_TextBox_2.Location = New System.Drawing.Point(88, 90)
        Me.TSP_Disable_Output_TextBox_2.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Disable_Output_TextBox_2.Name = "TSP_Disable_Output_TextBox_2"
        Me.TSP_Disable_Output_TextBox_2.Size = New System.Drawing.Size(347, 20)
        Me.TSP_Disable_Output_TextBox_2.TabIndex = 214
        '
        'TSP_Disable_Output_TextBox_1
        '
        Me.TSP_Disable_Output_TextBox_1.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Disable_Output_TextBox_1.Location = New System.Drawing.Point(88, 68)
        Me.TSP_Disable_Output_TextBox_1.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Disable_Output_TextBox_1.Name = "TSP_Disable_Output_TextBox_1"
        Me.TSP_Disable_Output_TextBox_1.Size = New System.Drawing.Size(347, 20)
        Me.TSP_Disable_Output_TextBox_1.TabIndex = 213
        '
        'TSP_En_Dis_Output_Label_2
        '
        Me.TSP_En_Dis_Output_Label_2.AutoSize = True
        Me.TSP_En_Dis_Output_Label_2.Location = New System.Drawing.Point(4, 70)
        Me.TSP_En_Dis_Output_Label_2.Name = "TSP_En_Dis_Output_Label_2"
        Me.TSP_En_Dis_Output_Label_2.Size = New System.Drawing.Size(80, 13)
        Me.TSP_En_Dis_Output_Label_2.TabIndex = 199
        Me.TSP_En_Dis_Output_Label_2.Text = "Disable Output:"
        Me.TSP_En_Dis_Output_Label_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Enable_Output_TextBox_2
        '
        Me.TSP_Enable_Output_TextBox_2.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Enable_Output_TextBox_2.Location = New System.Drawing.Point(88, 46)
        Me.TSP_Enable_Output_TextBox_2.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Enable_Output_TextBox_2.Name = "TSP_Enable_Output_TextBox_2"
        Me.TSP_Enable_Output_TextBox_2.Size = New System.Drawing.Size(347, 20)
        Me.TSP_Enable_Output_TextBox_2.TabIndex = 198
        '
        'TSP_En_Dis_Output_Label_1
        '
        Me.TSP_En_Dis_Output_Label_1.AutoSize = True
        Me.TSP_En_Dis_Output_Label_1.Location = New System.Drawing.Point(4, 26)
        Me.TSP_En_Dis_Output_Label_1.Name = "TSP_En_Dis_Output_Label_1"
        Me.TSP_En_Dis_Output_Label_1.Size = New System.Drawing.Size(78, 13)
        Me.TSP_En_Dis_Output_Label_1.TabIndex = 197
        Me.TSP_En_Dis_Output_Label_1.Text = "Enable Output:"
        Me.TSP_En_Dis_Output_Label_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Enable_Output_TextBox_1
        '
        Me.TSP_Enable_Output_TextBox_1.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Enable_Output_TextBox_1.Location = New System.Drawing.Point(88, 24)
        Me.TSP_Enable_Output_TextBox_1.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Enable_Output_TextBox_1.Name = "TSP_Enable_Output_TextBox_1"
        Me.TSP_Enable_Output_TextBox_1.Size = New System.Drawing.Size(347, 20)
        Me.TSP_Enable_Output_TextBox_1.TabIndex = 0
        '
        'TSP_Init_GroupBox
        '
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_Label_9)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_Delay_TextBox)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_Test_Button)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_Label_8)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_TextBox_8)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_Label_7)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_TextBox_7)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_Label_6)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_TextBox_6)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_Label_5)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_TextBox_5)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_Label_4)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_TextBox_4)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_Label_3)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_TextBox_3)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_Label_2)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_TextBox_2)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_Label_1)
        Me.TSP_Init_GroupBox.Controls.Add(Me.TSP_Init_TextBox_1)
        Me.TSP_Init_GroupBox.Location = New System.Drawing.Point(11, 12)
        Me.TSP_Init_GroupBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Init_GroupBox.Name = "TSP_Init_GroupBox"
        Me.TSP_Init_GroupBox.Padding = New System.Windows.Forms.Padding(2)
        Me.TSP_Init_GroupBox.Size = New System.Drawing.Size(502, 214)
        Me.TSP_Init_GroupBox.TabIndex = 217
        Me.TSP_Init_GroupBox.TabStop = False
        Me.TSP_Init_GroupBox.Text = "TSP Init/Set/Reset Commands"
        '
        'TSP_Init_Label_9
        '
        Me.TSP_Init_Label_9.AutoSize = True
        Me.TSP_Init_Label_9.Location = New System.Drawing.Point(444, 162)
        Me.TSP_Init_Label_9.Name = "TSP_Init_Label_9"
        Me.TSP_Init_Label_9.Size = New System.Drawing.Size(56, 13)
        Me.TSP_Init_Label_9.TabIndex = 220
        Me.TSP_Init_Label_9.Text = "Delay [ms]"
        Me.TSP_Init_Label_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Init_Label_8
        '
        Me.TSP_Init_Label_8.AutoSize = True
        Me.TSP_Init_Label_8.Location = New System.Drawing.Point(4, 185)
        Me.TSP_Init_Label_8.Name = "TSP_Init_Label_8"
        Me.TSP_Init_Label_8.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Init_Label_8.TabIndex = 211
        Me.TSP_Init_Label_8.Text = "8."
        Me.TSP_Init_Label_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Init_TextBox_8
        '
        Me.TSP_Init_TextBox_8.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Init_TextBox_8.Location = New System.Drawing.Point(26, 183)
        Me.TSP_Init_TextBox_8.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Init_TextBox_8.Name = "TSP_Init_TextBox_8"
        Me.TSP_Init_TextBox_8.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Init_TextBox_8.TabIndex = 210
        '
        'TSP_Init_Label_7
        '
        Me.TSP_Init_Label_7.AutoSize = True
        Me.TSP_Init_Label_7.Location = New System.Drawing.Point(4, 162)
        Me.TSP_Init_Label_7.Name = "TSP_Init_Label_7"
        Me.TSP_Init_Label_7.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Init_Label_7.TabIndex = 209
        Me.TSP_Init_Label_7.Text = "7."
        Me.TSP_Init_Label_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Init_TextBox_7
        '
        Me.TSP_Init_TextBox_7.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Init_TextBox_7.Location = New System.Drawing.Point(26, 160)
        Me.TSP_Init_TextBox_7.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Init_TextBox_7.Name = "TSP_Init_TextBox_7"
        Me.TSP_Init_TextBox_7.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Init_TextBox_7.TabIndex = 208
        '
        'TSP_Init_Label_6
        '
        Me.TSP_Init_Label_6.AutoSize = True
        Me.TSP_Init_Label_6.Location = New System.Drawing.Point(4, 140)
        Me.TSP_Init_Label_6.Name = "TSP_Init_Label_6"
        Me.TSP_Init_Label_6.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Init_Label_6.TabIndex = 207
        Me.TSP_Init_Label_6.Text = "6."
        Me.TSP_Init_Label_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Init_TextBox_6
        '
        Me.TSP_Init_TextBox_6.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Init_TextBox_6.Location = New System.Drawing.Point(26, 137)
        Me.TSP_Init_TextBox_6.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Init_TextBox_6.Name = "TSP_Init_TextBox_6"
        Me.TSP_Init_TextBox_6.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Init_TextBox_6.TabIndex = 206
        '
        'TSP_Init_Label_5
        '
        Me.TSP_Init_Label_5.AutoSize = True
        Me.TSP_Init_Label_5.Location = New System.Drawing.Point(4, 117)
        Me.TSP_Init_Label_5.Name = "TSP_Init_Label_5"
        Me.TSP_Init_Label_5.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Init_Label_5.TabIndex = 205
        Me.TSP_Init_Label_5.Text = "5."
        Me.TSP_Init_Label_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Init_TextBox_5
        '
        Me.TSP_Init_TextBox_5.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Init_TextBox_5.Location = New System.Drawing.Point(26, 115)
        Me.TSP_Init_TextBox_5.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Init_TextBox_5.Name = "TSP_Init_TextBox_5"
        Me.TSP_Init_TextBox_5.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Init_TextBox_5.TabIndex = 204
        '
        'TSP_Init_Label_4
        '
        Me.TSP_Init_Label_4.AutoSize = True
        Me.TSP_Init_Label_4.Location = New System.Drawing.Point(4, 94)
        Me.TSP_Init_Label_4.Name = "TSP_Init_Label_4"
        Me.TSP_Init_Label_4.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Init_Label_4.TabIndex = 203
        Me.TSP_Init_Label_4.Text = "4."
        Me.TSP_Init_Label_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Init_TextBox_4
        '
        Me.TSP_Init_TextBox_4.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Init_TextBox_4.Location = New System.Drawing.Point(26, 92)
        Me.TSP_Init_TextBox_4.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Init_TextBox_4.Name = "TSP_Init_TextBox_4"
        Me.TSP_Init_TextBox_4.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Init_TextBox_4.TabIndex = 202
        '
        'TSP_Init_Label_3
        '
        Me.TSP_Init_Label_3.AutoSize = True
        Me.TSP_Init_Label_3.Location = New System.Drawing.Point(4, 72)
        Me.TSP_Init_Label_3.Name = "TSP_Init_Label_3"
        Me.TSP_Init_Label_3.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Init_Label_3.TabIndex = 201
        Me.TSP_Init_Label_3.Text = "3."
        Me.TSP_Init_Label_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Init_TextBox_3
        '
        Me.TSP_Init_TextBox_3.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Init_TextBox_3.Location = New System.Drawing.Point(26, 69)
        Me.TSP_Init_TextBox_3.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Init_TextBox_3.Name = "TSP_Init_TextBox_3"
        Me.TSP_Init_TextBox_3.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Init_TextBox_3.TabIndex = 200
        '
        'TSP_Init_Label_2
        '
        Me.TSP_Init_Label_2.AutoSize = True
        Me.TSP_Init_Label_2.Location = New System.Drawing.Point(4, 49)
        Me.TSP_Init_Label_2.Name = "TSP_Init_Label_2"
        Me.TSP_Init_Label_2.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Init_Label_2.TabIndex = 199
        Me.TSP_Init_Label_2.Text = "2."
        Me.TSP_Init_Label_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Init_TextBox_2
        '
        Me.TSP_Init_TextBox_2.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Init_TextBox_2.Location = New System.Drawing.Point(26, 46)
        Me.TSP_Init_TextBox_2.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Init_TextBox_2.Name = "TSP_Init_TextBox_2"
        Me.TSP_Init_TextBox_2.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Init_TextBox_2.TabIndex = 198
        '
        'TSP_Init_Label_1
        '
        Me.TSP_Init_Label_1.AutoSize = True
        Me.TSP_Init_Label_1.Location = New System.Drawing.Point(4, 26)
        Me.TSP_Init_Label_1.Name = "TSP_Init_Label_1"
        Me.TSP_Init_Label_1.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Init_Label_1.TabIndex = 197
        Me.TSP_Init_Label_1.Text = "1."
        Me.TSP_Init_Label_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Init_TextBox_1
        '
        Me.TSP_Init_TextBox_1.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Init_TextBox_1.Location = New System.Drawing.Point(26, 24)
        Me.TSP_Init_TextBox_1.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Init_TextBox_1.Name = "TSP_Init_TextBox_1"
        Me.TSP_Init_TextBox_1.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Init_TextBox_1.TabIndex = 0
        '
        'TSP_Charge_commands_TabPage
        '
        Me.TSP_Charge_commands_TabPage.Controls.Add(Me.Start_Charge2_GroupBox)
        Me.TSP_Charge_commands_TabPage.Controls.Add(Me.Start_Charge_GroupBox)
        Me.TSP_Charge_commands_TabPage.Location = New System.Drawing.Point(4, 22)
        Me.TSP_Charge_commands_TabPage.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge_commands_TabPage.Name = "TSP_Charge_commands_TabPage"
        Me.TSP_Charge_commands_TabPage.Padding = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge_commands_TabPage.Size = New System.Drawing.Size(528, 431)
        Me.TSP_Charge_commands_TabPage.TabIndex = 0
        Me.TSP_Charge_commands_TabPage.Text = "TSP Charge Control"
        Me.TSP_Charge_commands_TabPage.UseVisualStyleBackColor = True
        '
        'Start_Charge2_GroupBox
        '
        Me.Start_Charge2_GroupBox.Controls.Add(Me.Label6)
        Me.Start_Charge2_GroupBox.Controls.Add(Me.TSP_Charge2_Commands_Delay_TextBox)
        Me.Start_Charge2_GroupBox.Controls.Add(Me.TSP_Charge2_Test_Button)
        Me.Start_Charge2_GroupBox.Controls.Add(Me.Label1)
        Me.Start_Charge2_GroupBox.Controls.Add(Me.TSP_Charge2_TextBox_5)
        Me.Start_Charge2_GroupBox.Controls.Add(Me.Label2)
        Me.Start_Charge2_GroupBox.Controls.Add(Me.TSP_Charge2_TextBox_4)
        Me.Start_Charge2_GroupBox.Controls.Add(Me.Label3)
        Me.Start_Charge2_GroupBox.Controls.Add(Me.TSP_Charge2_TextBox_3)
        Me.Start_Charge2_GroupBox.Controls.Add(Me.Label4)
        Me.Start_Charge2_GroupBox.Controls.Add(Me.TSP_Charge2_TextBox_2)
        Me.Start_Charge2_GroupBox.Controls.Add(Me.Label5)
        Me.Start_Charge2_GroupBox.Controls.Add(Me.TSP_Charge2_TextBox_1)
        Me.Start_Charge2_GroupBox.Location = New System.Drawing.Point(11, 279)
        Me.Start_Charge2_GroupBox.Margin = New System.Windows.Forms.Padding(2)
        Me.Start_Charge2_GroupBox.Name = "Start_Charge2_GroupBox"
        Me.Start_Charge2_GroupBox.Padding = New System.Windows.Forms.Padding(2)
        Me.Start_Charge2_GroupBox.Size = New System.Drawing.Size(502, 146)
        Me.Start_Charge2_GroupBox.TabIndex = 219
        Me.Start_Charge2_GroupBox.TabStop = False
        Me.Start_Charge2_GroupBox.Text = "TSP commands to change current during charge (2nd I Level)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(444, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 222
        Me.Label6.Text = "Delay [ms]"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 117)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 13)
        Me.Label1.TabIndex = 205
        Me.Label1.Text = "5."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Charge2_TextBox_5
        '
        Me.TSP_Charge2_TextBox_5.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Charge2_TextBox_5.Location = New System.Drawing.Point(26, 115)
        Me.TSP_Charge2_TextBox_5.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge2_TextBox_5.Name = "TSP_Charge2_TextBox_5"
        Me.TSP_Charge2_TextBox_5.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Charge2_TextBox_5.TabIndex = 204
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 94)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 13)
        Me.Label2.TabIndex = 203
        Me.Label2.Text = "4."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Charge2_TextBox_4
        '
        Me.TSP_Charge2_TextBox_4.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Charge2_TextBox_4.Location = New System.Drawing.Point(26, 92)
        Me.TSP_Charge2_TextBox_4.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge2_TextBox_4.Name = "TSP_Charge2_TextBox_4"
        Me.TSP_Charge2_TextBox_4.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Charge2_TextBox_4.TabIndex = 202
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 13)
        Me.Label3.TabIndex = 201
        Me.Label3.Text = "3."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Charge2_TextBox_3
        '
        Me.TSP_Charge2_TextBox_3.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Charge2_TextBox_3.Location = New System.Drawing.Point(26, 69)
        Me.TSP_Charge2_TextBox_3.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge2_TextBox_3.Name = "TSP_Charge2_TextBox_3"
        Me.TSP_Charge2_TextBox_3.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Charge2_TextBox_3.TabIndex = 200
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(4, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 13)
        Me.Label4.TabIndex = 199
        Me.Label4.Text = "2."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Charge2_TextBox_2
        '
        Me.TSP_Charge2_TextBox_2.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Charge2_TextBox_2.Location = New System.Drawing.Point(26, 46)
        Me.TSP_Charge2_TextBox_2.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge2_TextBox_2.Name = "TSP_Charge2_TextBox_2"
        Me.TSP_Charge2_TextBox_2.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Charge2_TextBox_2.TabIndex = 198
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 13)
        Me.Label5.TabIndex = 197
        Me.Label5.Text = "1."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Charge2_TextBox_1
        '
        Me.TSP_Charge2_TextBox_1.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Charge2_TextBox_1.Location = New System.Drawing.Point(26, 24)
        Me.TSP_Charge2_TextBox_1.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge2_TextBox_1.Name = "TSP_Charge2_TextBox_1"
        Me.TSP_Charge2_TextBox_1.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Charge2_TextBox_1.TabIndex = 0
        '
        'Start_Charge_GroupBox
        '
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_Label_11)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_Commands_Delay_TextBox)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_Label_10)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_Test_Button)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_TextBox_10)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_Label_9)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_TextBox_9)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_Label_8)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_TextBox_8)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_Label_7)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_TextBox_7)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_Label_6)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_TextBox_6)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_Label_5)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_TextBox_5)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_Label_4)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_TextBox_4)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_Label_3)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_TextBox_3)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_Label_2)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_TextBox_2)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_Label_1)
        Me.Start_Charge_GroupBox.Controls.Add(Me.TSP_Charge_TextBox_1)
        Me.Start_Charge_GroupBox.Location = New System.Drawing.Point(11, 12)
        Me.Start_Charge_GroupBox.Margin = New System.Windows.Forms.Padding(2)
        Me.Start_Charge_GroupBox.Name = "Start_Charge_GroupBox"
        Me.Start_Charge_GroupBox.Padding = New System.Windows.Forms.Padding(2)
        Me.Start_Charge_GroupBox.Size = New System.Drawing.Size(502, 260)
        Me.Start_Charge_GroupBox.TabIndex = 216
        Me.Start_Charge_GroupBox.TabStop = False
        Me.Start_Charge_GroupBox.Text = "TSP commands to set instrument as a charger (1st I Level)"
        '
        'TSP_Charge_Label_11
        '
        Me.TSP_Charge_Label_11.AutoSize = True
        Me.TSP_Charge_Label_11.Location = New System.Drawing.Point(444, 208)
        Me.TSP_Charge_Label_11.Name = "TSP_Charge_Label_11"
        Me.TSP_Charge_Label_11.Size = New System.Drawing.Size(56, 13)
        Me.TSP_Charge_Label_11.TabIndex = 222
        Me.TSP_Charge_Label_11.Text = "Delay [ms]"
        Me.TSP_Charge_Label_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Charge_Label_10
        '
        Me.TSP_Charge_Label_10.AutoSize = True
        Me.TSP_Charge_Label_10.Location = New System.Drawing.Point(4, 231)
        Me.TSP_Charge_Label_10.Name = "TSP_Charge_Label_10"
        Me.TSP_Charge_Label_10.Size = New System.Drawing.Size(22, 13)
        Me.TSP_Charge_Label_10.TabIndex = 216
        Me.TSP_Charge_Label_10.Text = "10."
        Me.TSP_Charge_Label_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Charge_TextBox_10
        '
        Me.TSP_Charge_TextBox_10.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Charge_TextBox_10.Location = New System.Drawing.Point(26, 228)
        Me.TSP_Charge_TextBox_10.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge_TextBox_10.Name = "TSP_Charge_TextBox_10"
        Me.TSP_Charge_TextBox_10.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Charge_TextBox_10.TabIndex = 215
        '
        'TSP_Charge_Label_9
        '
        Me.TSP_Charge_Label_9.AutoSize = True
        Me.TSP_Charge_Label_9.Location = New System.Drawing.Point(4, 208)
        Me.TSP_Charge_Label_9.Name = "TSP_Charge_Label_9"
        Me.TSP_Charge_Label_9.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Charge_Label_9.TabIndex = 214
        Me.TSP_Charge_Label_9.Text = "9."
        Me.TSP_Charge_Label_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Charge_TextBox_9
        '
        Me.TSP_Charge_TextBox_9.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Charge_TextBox_9.Location = New System.Drawing.Point(26, 206)
        Me.TSP_Charge_TextBox_9.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge_TextBox_9.Name = "TSP_Charge_TextBox_9"
        Me.TSP_Charge_TextBox_9.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Charge_TextBox_9.TabIndex = 213
        '
        'TSP_Charge_Label_8
        '
        Me.TSP_Charge_Label_8.AutoSize = True
        Me.TSP_Charge_Label_8.Location = New System.Drawing.Point(4, 185)
        Me.TSP_Charge_Label_8.Name = "TSP_Charge_Label_8"
        Me.TSP_Charge_Label_8.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Charge_Label_8.TabIndex = 211
        Me.TSP_Charge_Label_8.Text = "8."
        Me.TSP_Charge_Label_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Charge_TextBox_8
        '
        Me.TSP_Charge_TextBox_8.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Charge_TextBox_8.Location = New System.Drawing.Point(26, 183)
        Me.TSP_Charge_TextBox_8.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge_TextBox_8.Name = "TSP_Charge_TextBox_8"
        Me.TSP_Charge_TextBox_8.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Charge_TextBox_8.TabIndex = 210
        '
        'TSP_Charge_Label_7
        '
        Me.TSP_Charge_Label_7.AutoSize = True
        Me.TSP_Charge_Label_7.Location = New System.Drawing.Point(4, 162)
        Me.TSP_Charge_Label_7.Name = "TSP_Charge_Label_7"
        Me.TSP_Charge_Label_7.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Charge_Label_7.TabIndex = 209
        Me.TSP_Charge_Label_7.Text = "7."
        Me.TSP_Charge_Label_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Charge_TextBox_7
        '
        Me.TSP_Charge_TextBox_7.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Charge_TextBox_7.Location = New System.Drawing.Point(26, 160)
        Me.TSP_Charge_TextBox_7.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge_TextBox_7.Name = "TSP_Charge_TextBox_7"
        Me.TSP_Charge_TextBox_7.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Charge_TextBox_7.TabIndex = 208
        '
        'TSP_Charge_Label_6
        '
        Me.TSP_Charge_Label_6.AutoSize = True
        Me.TSP_Charge_Label_6.Location = New System.Drawing.Point(4, 140)
        Me.TSP_Charge_Label_6.Name = "TSP_Charge_Label_6"
        Me.TSP_Charge_Label_6.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Charge_Label_6.TabIndex = 207
        Me.TSP_Charge_Label_6.Text = "6."
        Me.TSP_Charge_Label_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Charge_TextBox_6
        '
        Me.TSP_Charge_TextBox_6.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Charge_TextBox_6.Location = New System.Drawing.Point(26, 137)
        Me.TSP_Charge_TextBox_6.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge_TextBox_6.Name = "TSP_Charge_TextBox_6"
        Me.TSP_Charge_TextBox_6.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Charge_TextBox_6.TabIndex = 206
        '
        'TSP_Charge_Label_5
        '
        Me.TSP_Charge_Label_5.AutoSize = True
        Me.TSP_Charge_Label_5.Location = New System.Drawing.Point(4, 117)
        Me.TSP_Charge_Label_5.Name = "TSP_Charge_Label_5"
        Me.TSP_Charge_Label_5.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Charge_Label_5.TabIndex = 205
        Me.TSP_Charge_Label_5.Text = "5."
        Me.TSP_Charge_Label_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Charge_TextBox_5
        '
        Me.TSP_Charge_TextBox_5.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Charge_TextBox_5.Location = New System.Drawing.Point(26, 115)
        Me.TSP_Charge_TextBox_5.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge_TextBox_5.Name = "TSP_Charge_TextBox_5"
        Me.TSP_Charge_TextBox_5.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Charge_TextBox_5.TabIndex = 204
        '
        'TSP_Charge_Label_4
        '
        Me.TSP_Charge_Label_4.AutoSize = True
        Me.TSP_Charge_Label_4.Location = New System.Drawing.Point(4, 94)
        Me.TSP_Charge_Label_4.Name = "TSP_Charge_Label_4"
        Me.TSP_Charge_Label_4.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Charge_Label_4.TabIndex = 203
        Me.TSP_Charge_Label_4.Text = "4."
        Me.TSP_Charge_Label_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Charge_TextBox_4
        '
        Me.TSP_Charge_TextBox_4.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Charge_TextBox_4.Location = New System.Drawing.Point(26, 92)
        Me.TSP_Charge_TextBox_4.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge_TextBox_4.Name = "TSP_Charge_TextBox_4"
        Me.TSP_Charge_TextBox_4.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Charge_TextBox_4.TabIndex = 202
        '
        'TSP_Charge_Label_3
        '
        Me.TSP_Charge_Label_3.AutoSize = True
        Me.TSP_Charge_Label_3.Location = New System.Drawing.Point(4, 72)
        Me.TSP_Charge_Label_3.Name = "TSP_Charge_Label_3"
        Me.TSP_Charge_Label_3.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Charge_Label_3.TabIndex = 201
        Me.TSP_Charge_Label_3.Text = "3."
        Me.TSP_Charge_Label_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Charge_TextBox_3
        '
        Me.TSP_Charge_TextBox_3.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Charge_TextBox_3.Location = New System.Drawing.Point(26, 69)
        Me.TSP_Charge_TextBox_3.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge_TextBox_3.Name = "TSP_Charge_TextBox_3"
        Me.TSP_Charge_TextBox_3.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Charge_TextBox_3.TabIndex = 200
        '
        'TSP_Charge_Label_2
        '
        Me.TSP_Charge_Label_2.AutoSize = True
        Me.TSP_Charge_Label_2.Location = New System.Drawing.Point(4, 49)
        Me.TSP_Charge_Label_2.Name = "TSP_Charge_Label_2"
        Me.TSP_Charge_Label_2.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Charge_Label_2.TabIndex = 199
        Me.TSP_Charge_Label_2.Text = "2."
        Me.TSP_Charge_Label_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Charge_TextBox_2
        '
        Me.TSP_Charge_TextBox_2.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Charge_TextBox_2.Location = New System.Drawing.Point(26, 46)
        Me.TSP_Charge_TextBox_2.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge_TextBox_2.Name = "TSP_Charge_TextBox_2"
        Me.TSP_Charge_TextBox_2.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Charge_TextBox_2.TabIndex = 198
        '
        'TSP_Charge_Label_1
        '
        Me.TSP_Charge_Label_1.AutoSize = True
        Me.TSP_Charge_Label_1.Location = New System.Drawing.Point(4, 26)
        Me.TSP_Charge_Label_1.Name = "TSP_Charge_Label_1"
        Me.TSP_Charge_Label_1.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Charge_Label_1.TabIndex = 197
        Me.TSP_Charge_Label_1.Text = "1."
        Me.TSP_Charge_Label_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Charge_TextBox_1
        '
        Me.TSP_Charge_TextBox_1.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Charge_TextBox_1.Location = New System.Drawing.Point(26, 24)
        Me.TSP_Charge_TextBox_1.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Charge_TextBox_1.Name = "TSP_Charge_TextBox_1"
        Me.TSP_Charge_TextBox_1.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Charge_TextBox_1.TabIndex = 0
        '
        'TSP_Discharge_TabPage
        '
        Me.TSP_Discharge_TabPage.Controls.Add(Me.Start_DisCharge2_GroupBox)
        Me.TSP_Discharge_TabPage.Controls.Add(Me.Start_DisCharge_GroupBox)
        Me.TSP_Discharge_TabPage.Location = New System.Drawing.Point(4, 22)
        Me.TSP_Discharge_TabPage.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge_TabPage.Name = "TSP_Discharge_TabPage"
        Me.TSP_Discharge_TabPage.Padding = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge_TabPage.Size = New System.Drawing.Size(528, 431)
        Me.TSP_Discharge_TabPage.TabIndex = 1
        Me.TSP_Discharge_TabPage.Text = "TSP Discharge Control"
        Me.TSP_Discharge_TabPage.UseVisualStyleBackColor = True
        '
        'Start_DisCharge2_GroupBox
        '
        Me.Start_DisCharge2_GroupBox.Controls.Add(Me.TSP_Discharge2_Label_6)
        Me.Start_DisCharge2_GroupBox.Controls.Add(Me.TSP_Discharge2_Commands_Delay_TextBox)
        Me.Start_DisCharge2_GroupBox.Controls.Add(Me.TSP_Discharge2_Test_Button)
        Me.Start_DisCharge2_GroupBox.Controls.Add(Me.TSP_Discharge2_Label_5)
        Me.Start_DisCharge2_GroupBox.Controls.Add(Me.TSP_Discharge2_TextBox_5)
        Me.Start_DisCharge2_GroupBox.Controls.Add(Me.TSP_Discharge2_Label_4)
        Me.Start_DisCharge2_GroupBox.Controls.Add(Me.TSP_Discharge2_TextBox_4)
        Me.Start_DisCharge2_GroupBox.Controls.Add(Me.TSP_Discharge2_Label_3)
        Me.Start_DisCharge2_GroupBox.Controls.Add(Me.TSP_Discharge2_TextBox_3)
        Me.Start_DisCharge2_GroupBox.Controls.Add(Me.TSP_Discharge2_Label_2)
        Me.Start_DisCharge2_GroupBox.Controls.Add(Me.TSP_Discharge2_TextBox_2)
        Me.Start_DisCharge2_GroupBox.Controls.Add(Me.TSP_Discharge2_Label_1)
        Me.Start_DisCharge2_GroupBox.Controls.Add(Me.TSP_Discharge2_TextBox_1)
        Me.Start_DisCharge2_GroupBox.Location = New System.Drawing.Point(11, 279)
        Me.Start_DisCharge2_GroupBox.Margin = New System.Windows.Forms.Padding(2)
        Me.Start_DisCharge2_GroupBox.Name = "Start_DisCharge2_GroupBox"
        Me.Start_DisCharge2_GroupBox.Padding = New System.Windows.Forms.Padding(2)
        Me.Start_DisCharge2_GroupBox.Size = New System.Drawing.Size(502, 146)
        Me.Start_DisCharge2_GroupBox.TabIndex = 218
        Me.Start_DisCharge2_GroupBox.TabStop = False
        Me.Start_DisCharge2_GroupBox.Text = "TSP commands to change current during discharge (2nd I Level)"
        '
        'TSP_Discharge2_Label_6
        '
        Me.TSP_Discharge2_Label_6.AutoSize = True
        Me.TSP_Discharge2_Label_6.Location = New System.Drawing.Point(444, 94)
        Me.TSP_Discharge2_Label_6.Name = "TSP_Discharge2_Label_6"
        Me.TSP_Discharge2_Label_6.Size = New System.Drawing.Size(56, 13)
        Me.TSP_Discharge2_Label_6.TabIndex = 224
        Me.TSP_Discharge2_Label_6.Text = "Delay [ms]"
        Me.TSP_Discharge2_Label_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Discharge2_Label_5
        '
        Me.TSP_Discharge2_Label_5.AutoSize = True
        Me.TSP_Discharge2_Label_5.Location = New System.Drawing.Point(4, 117)
        Me.TSP_Discharge2_Label_5.Name = "TSP_Discharge2_Label_5"
        Me.TSP_Discharge2_Label_5.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Discharge2_Label_5.TabIndex = 205
        Me.TSP_Discharge2_Label_5.Text = "5."
        Me.TSP_Discharge2_Label_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Discharge2_TextBox_5
        '
        Me.TSP_Discharge2_TextBox_5.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Discharge2_TextBox_5.Location = New System.Drawing.Point(26, 115)
        Me.TSP_Discharge2_TextBox_5.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge2_TextBox_5.Name = "TSP_Discharge2_TextBox_5"
        Me.TSP_Discharge2_TextBox_5.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Discharge2_TextBox_5.TabIndex = 204
        '
        'TSP_Discharge2_Label_4
        '
        Me.TSP_Discharge2_Label_4.AutoSize = True
        Me.TSP_Discharge2_Label_4.Location = New System.Drawing.Point(4, 94)
        Me.TSP_Discharge2_Label_4.Name = "TSP_Discharge2_Label_4"
        Me.TSP_Discharge2_Label_4.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Discharge2_Label_4.TabIndex = 203
        Me.TSP_Discharge2_Label_4.Text = "4."
        Me.TSP_Discharge2_Label_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Discharge2_TextBox_4
        '
        Me.TSP_Discharge2_TextBox_4.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Discharge2_TextBox_4.Location = New System.Drawing.Point(26, 92)
        Me.TSP_Discharge2_TextBox_4.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge2_TextBox_4.Name = "TSP_Discharge2_TextBox_4"
        Me.TSP_Discharge2_TextBox_4.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Discharge2_TextBox_4.TabIndex = 202
        '
        'TSP_Discharge2_Label_3
        '
        Me.TSP_Discharge2_Label_3.AutoSize = True
        Me.TSP_Discharge2_Label_3.Location = New System.Drawing.Point(4, 72)
        Me.TSP_Discharge2_Label_3.Name = "TSP_Discharge2_Label_3"
        Me.TSP_Discharge2_Label_3.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Discharge2_Label_3.TabIndex = 201
        Me.TSP_Discharge2_Label_3.Text = "3."
        Me.TSP_Discharge2_Label_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Discharge2_TextBox_3
        '
        Me.TSP_Discharge2_TextBox_3.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Discharge2_TextBox_3.Location = New System.Drawing.Point(26, 69)
        Me.TSP_Discharge2_TextBox_3.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge2_TextBox_3.Name = "TSP_Discharge2_TextBox_3"
        Me.TSP_Discharge2_TextBox_3.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Discharge2_TextBox_3.TabIndex = 200
        '
        'TSP_Discharge2_Label_2
        '
        Me.TSP_Discharge2_Label_2.AutoSize = True
        Me.TSP_Discharge2_Label_2.Location = New System.Drawing.Point(4, 49)
        Me.TSP_Discharge2_Label_2.Name = "TSP_Discharge2_Label_2"
        Me.TSP_Discharge2_Label_2.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Discharge2_Label_2.TabIndex = 199
        Me.TSP_Discharge2_Label_2.Text = "2."
        Me.TSP_Discharge2_Label_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Discharge2_TextBox_2
        '
        Me.TSP_Discharge2_TextBox_2.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Discharge2_TextBox_2.Location = New System.Drawing.Point(26, 46)
        Me.TSP_Discharge2_TextBox_2.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge2_TextBox_2.Name = "TSP_Discharge2_TextBox_2"
        Me.TSP_Discharge2_TextBox_2.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Discharge2_TextBox_2.TabIndex = 198
        '
        'TSP_Discharge2_Label_1
        '
        Me.TSP_Discharge2_Label_1.AutoSize = True
        Me.TSP_Discharge2_Label_1.Location = New System.Drawing.Point(4, 26)
        Me.TSP_Discharge2_Label_1.Name = "TSP_Discharge2_Label_1"
        Me.TSP_Discharge2_Label_1.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Discharge2_Label_1.TabIndex = 197
        Me.TSP_Discharge2_Label_1.Text = "1."
        Me.TSP_Discharge2_Label_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Discharge2_TextBox_1
        '
        Me.TSP_Discharge2_TextBox_1.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Discharge2_TextBox_1.Location = New System.Drawing.Point(26, 24)
        Me.TSP_Discharge2_TextBox_1.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge2_TextBox_1.Name = "TSP_Discharge2_TextBox_1"
        Me.TSP_Discharge2_TextBox_1.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Discharge2_TextBox_1.TabIndex = 0
        '
        'Start_DisCharge_GroupBox
        '
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_Label)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_Commands_Delay_TextBox)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_Test_Button)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_Label_10)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_TextBox_10)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_Label_9)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_TextBox_9)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_Label_8)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_TextBox_8)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_Label_7)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_TextBox_7)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_Label_6)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_TextBox_6)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_Label_5)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_TextBox_5)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_Label_4)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_TextBox_4)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_Label_3)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_TextBox_3)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_Label_2)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_TextBox_2)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_Label_1)
        Me.Start_DisCharge_GroupBox.Controls.Add(Me.TSP_Discharge_TextBox_1)
        Me.Start_DisCharge_GroupBox.Location = New System.Drawing.Point(11, 12)
        Me.Start_DisCharge_GroupBox.Margin = New System.Windows.Forms.Padding(2)
        Me.Start_DisCharge_GroupBox.Name = "Start_DisCharge_GroupBox"
        Me.Start_DisCharge_GroupBox.Padding = New System.Windows.Forms.Padding(2)
        Me.Start_DisCharge_GroupBox.Size = New System.Drawing.Size(502, 260)
        Me.Start_DisCharge_GroupBox.TabIndex = 217
        Me.Start_DisCharge_GroupBox.TabStop = False
        Me.Start_DisCharge_GroupBox.Text = "TSP commands to set instrument as a load (1st I Level)"
        '
        'TSP_Discharge_Label
        '
        Me.TSP_Discharge_Label.AutoSize = True
        Me.TSP_Discharge_Label.Location = New System.Drawing.Point(444, 208)
        Me.TSP_Discharge_Label.Name = "TSP_Discharge_Label"
        Me.TSP_Discharge_Label.Size = New System.Drawing.Size(56, 13)
        Me.TSP_Discharge_Label.TabIndex = 222
        Me.TSP_Discharge_Label.Text = "Delay [ms]"
        Me.TSP_Discharge_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Discharge_Label_10
        '
        Me.TSP_Discharge_Label_10.AutoSize = True
        Me.TSP_Discharge_Label_10.Location = New System.Drawing.Point(4, 231)
        Me.TSP_Discharge_Label_10.Name = "TSP_Discharge_Label_10"
        Me.TSP_Discharge_Label_10.Size = New System.Drawing.Size(22, 13)
        Me.TSP_Discharge_Label_10.TabIndex = 215
        Me.TSP_Discharge_Label_10.Text = "10."
        Me.TSP_Discharge_Label_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Discharge_TextBox_10
        '
        Me.TSP_Discharge_TextBox_10.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Discharge_TextBox_10.Location = New System.Drawing.Point(26, 228)
        Me.TSP_Discharge_TextBox_10.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge_TextBox_10.Name = "TSP_Discharge_TextBox_10"
        Me.TSP_Discharge_TextBox_10.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Discharge_TextBox_10.TabIndex = 214
        '
        'TSP_Discharge_Label_9
        '
        Me.TSP_Discharge_Label_9.AutoSize = True
        Me.TSP_Discharge_Label_9.Location = New System.Drawing.Point(4, 208)
        Me.TSP_Discharge_Label_9.Name = "TSP_Discharge_Label_9"
        Me.TSP_Discharge_Label_9.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Discharge_Label_9.TabIndex = 213
        Me.TSP_Discharge_Label_9.Text = "9."
        Me.TSP_Discharge_Label_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Discharge_TextBox_9
        '
        Me.TSP_Discharge_TextBox_9.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Discharge_TextBox_9.Location = New System.Drawing.Point(26, 206)
        Me.TSP_Discharge_TextBox_9.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge_TextBox_9.Name = "TSP_Discharge_TextBox_9"
        Me.TSP_Discharge_TextBox_9.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Discharge_TextBox_9.TabIndex = 212
        '
        'TSP_Discharge_Label_8
        '
        Me.TSP_Discharge_Label_8.AutoSize = True
        Me.TSP_Discharge_Label_8.Location = New System.Drawing.Point(4, 185)
        Me.TSP_Discharge_Label_8.Name = "TSP_Discharge_Label_8"
        Me.TSP_Discharge_Label_8.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Discharge_Label_8.TabIndex = 211
        Me.TSP_Discharge_Label_8.Text = "8."
        Me.TSP_Discharge_Label_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Discharge_TextBox_8
        '
        Me.TSP_Discharge_TextBox_8.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Discharge_TextBox_8.Location = New System.Drawing.Point(26, 183)
        Me.TSP_Discharge_TextBox_8.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge_TextBox_8.Name = "TSP_Discharge_TextBox_8"
        Me.TSP_Discharge_TextBox_8.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Discharge_TextBox_8.TabIndex = 210
        '
        'TSP_Discharge_Label_7
        '
        Me.TSP_Discharge_Label_7.AutoSize = True
        Me.TSP_Discharge_Label_7.Location = New System.Drawing.Point(4, 162)
        Me.TSP_Discharge_Label_7.Name = "TSP_Discharge_Label_7"
        Me.TSP_Discharge_Label_7.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Discharge_Label_7.TabIndex = 209
        Me.TSP_Discharge_Label_7.Text = "7."
        Me.TSP_Discharge_Label_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Discharge_TextBox_7
        '
        Me.TSP_Discharge_TextBox_7.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Discharge_TextBox_7.Location = New System.Drawing.Point(26, 160)
        Me.TSP_Discharge_TextBox_7.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge_TextBox_7.Name = "TSP_Discharge_TextBox_7"
        Me.TSP_Discharge_TextBox_7.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Discharge_TextBox_7.TabIndex = 208
        '
        'TSP_Discharge_Label_6
        '
        Me.TSP_Discharge_Label_6.AutoSize = True
        Me.TSP_Discharge_Label_6.Location = New System.Drawing.Point(4, 140)
        Me.TSP_Discharge_Label_6.Name = "TSP_Discharge_Label_6"
        Me.TSP_Discharge_Label_6.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Discharge_Label_6.TabIndex = 207
        Me.TSP_Discharge_Label_6.Text = "6."
        Me.TSP_Discharge_Label_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Discharge_TextBox_6
        '
        Me.TSP_Discharge_TextBox_6.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Discharge_TextBox_6.Location = New System.Drawing.Point(26, 137)
        Me.TSP_Discharge_TextBox_6.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge_TextBox_6.Name = "TSP_Discharge_TextBox_6"
        Me.TSP_Discharge_TextBox_6.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Discharge_TextBox_6.TabIndex = 206
        '
        'TSP_Discharge_Label_5
        '
        Me.TSP_Discharge_Label_5.AutoSize = True
        Me.TSP_Discharge_Label_5.Location = New System.Drawing.Point(4, 117)
        Me.TSP_Discharge_Label_5.Name = "TSP_Discharge_Label_5"
        Me.TSP_Discharge_Label_5.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Discharge_Label_5.TabIndex = 205
        Me.TSP_Discharge_Label_5.Text = "5."
        Me.TSP_Discharge_Label_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Discharge_TextBox_5
        '
        Me.TSP_Discharge_TextBox_5.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Discharge_TextBox_5.Location = New System.Drawing.Point(26, 115)
        Me.TSP_Discharge_TextBox_5.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge_TextBox_5.Name = "TSP_Discharge_TextBox_5"
        Me.TSP_Discharge_TextBox_5.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Discharge_TextBox_5.TabIndex = 204
        '
        'TSP_Discharge_Label_4
        '
        Me.TSP_Discharge_Label_4.AutoSize = True
        Me.TSP_Discharge_Label_4.Location = New System.Drawing.Point(4, 94)
        Me.TSP_Discharge_Label_4.Name = "TSP_Discharge_Label_4"
        Me.TSP_Discharge_Label_4.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Discharge_Label_4.TabIndex = 203
        Me.TSP_Discharge_Label_4.Text = "4."
        Me.TSP_Discharge_Label_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Discharge_TextBox_4
        '
        Me.TSP_Discharge_TextBox_4.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Discharge_TextBox_4.Location = New System.Drawing.Point(26, 92)
        Me.TSP_Discharge_TextBox_4.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge_TextBox_4.Name = "TSP_Discharge_TextBox_4"
        Me.TSP_Discharge_TextBox_4.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Discharge_TextBox_4.TabIndex = 202
        '
        'TSP_Discharge_Label_3
        '
        Me.TSP_Discharge_Label_3.AutoSize = True
        Me.TSP_Discharge_Label_3.Location = New System.Drawing.Point(4, 72)
        Me.TSP_Discharge_Label_3.Name = "TSP_Discharge_Label_3"
        Me.TSP_Discharge_Label_3.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Discharge_Label_3.TabIndex = 201
        Me.TSP_Discharge_Label_3.Text = "3."
        Me.TSP_Discharge_Label_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Discharge_TextBox_3
        '
        Me.TSP_Discharge_TextBox_3.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Discharge_TextBox_3.Location = New System.Drawing.Point(26, 69)
        Me.TSP_Discharge_TextBox_3.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge_TextBox_3.Name = "TSP_Discharge_TextBox_3"
        Me.TSP_Discharge_TextBox_3.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Discharge_TextBox_3.TabIndex = 200
        '
        'TSP_Discharge_Label_2
        '
        Me.TSP_Discharge_Label_2.AutoSize = True
        Me.TSP_Discharge_Label_2.Location = New System.Drawing.Point(4, 49)
        Me.TSP_Discharge_Label_2.Name = "TSP_Discharge_Label_2"
        Me.TSP_Discharge_Label_2.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Discharge_Label_2.TabIndex = 199
        Me.TSP_Discharge_Label_2.Text = "2."
        Me.TSP_Discharge_Label_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Discharge_TextBox_2
        '
        Me.TSP_Discharge_TextBox_2.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Discharge_TextBox_2.Location = New System.Drawing.Point(26, 46)
        Me.TSP_Discharge_TextBox_2.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge_TextBox_2.Name = "TSP_Discharge_TextBox_2"
        Me.TSP_Discharge_TextBox_2.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Discharge_TextBox_2.TabIndex = 198
        '
        'TSP_Discharge_Label_1
        '
        Me.TSP_Discharge_Label_1.AutoSize = True
        Me.TSP_Discharge_Label_1.Location = New System.Drawing.Point(4, 26)
        Me.TSP_Discharge_Label_1.Name = "TSP_Discharge_Label_1"
        Me.TSP_Discharge_Label_1.Size = New System.Drawing.Size(16, 13)
        Me.TSP_Discharge_Label_1.TabIndex = 197
        Me.TSP_Discharge_Label_1.Text = "1."
        Me.TSP_Discharge_Label_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_Discharge_TextBox_1
        '
        Me.TSP_Discharge_TextBox_1.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_Discharge_TextBox_1.Location = New System.Drawing.Point(26, 24)
        Me.TSP_Discharge_TextBox_1.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_Discharge_TextBox_1.Name = "TSP_Discharge_TextBox_1"
        Me.TSP_Discharge_TextBox_1.Size = New System.Drawing.Size(410, 20)
        Me.TSP_Discharge_TextBox_1.TabIndex = 0
        '
        'TSP_V_I_Read_TabPage
        '
        Me.TSP_V_I_Read_TabPage.Controls.Add(Me.TSP_I_Read_GroupBox)
        Me.TSP_V_I_Read_TabPage.Controls.Add(Me.TSP_V_Read_GroupBox)
        Me.TSP_V_I_Read_TabPage.Location = New System.Drawing.Point(4, 22)
        Me.TSP_V_I_Read_TabPage.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_V_I_Read_TabPage.Name = "TSP_V_I_Read_TabPage"
        Me.TSP_V_I_Read_TabPage.Size = New System.Drawing.Size(528, 431)
        Me.TSP_V_I_Read_TabPage.TabIndex = 3
        Me.TSP_V_I_Read_TabPage.Text = "TSP V/I Read Setup"
        Me.TSP_V_I_Read_TabPage.UseVisualStyleBackColor = True
        '
        'TSP_I_Read_GroupBox
        '
        Me.TSP_I_Read_GroupBox.Controls.Add(Me.TSP_I_Label_7)
        Me.TSP_I_Read_GroupBox.Controls.Add(Me.TSP_I_Responce_Delay_TextBox)
        Me.TSP_I_Read_GroupBox.Controls.Add(Me.TSP_I_Label_6)
        Me.TSP_I_Read_GroupBox.Controls.Add(Me.TSP_I_Commands_Delay_TextBox)
        Me.TSP_I_Read_GroupBox.Controls.Add(Me.TSP_I_RtbNoZoom)
        Me.TSP_I_Read_GroupBox.Controls.Add(Me.TSP_I_Label)
        Me.TSP_I_Read_GroupBox.Controls.Add(Me.TSP_Current_Test_Button)
        Me.TSP_I_Read_GroupBox.Controls.Add(Me.TSP_I_Label_5)
        Me.TSP_I_Read_GroupBox.Controls.Add(Me.TSP_I_TextBox_5)
        Me.TSP_I_Read_GroupBox.Controls.Add(Me.TSP_I_Label_4)
        Me.TSP_I_Read_GroupBox.Controls.Add(Me.TSP_I_TextBox_4)
        Me.TSP_I_Read_GroupBox.Controls.Add(Me.TSP_I_Label_3)
        Me.TSP_I_Read_GroupBox.Controls.Add(Me.TSP_I_TextBox_3)
        Me.TSP_I_Read_GroupBox.Controls.Add(Me.TSP_I_Label_2)
        Me.TSP_I_Read_GroupBox.Controls.Add(Me.TSP_I_TextBox_2)
        Me.TSP_I_Read_GroupBox.Controls.Add(Me.TSP_I_Label_1)
        Me.TSP_I_Read_GroupBox.Controls.Add(Me.TSP_I_TextBox_1)
        Me.TSP_I_Read_GroupBox.Location = New System.Drawing.Point(11, 216)
        Me.TSP_I_Read_GroupBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_I_Read_GroupBox.Name = "TSP_I_Read_GroupBox"
        Me.TSP_I_Read_GroupBox.Padding = New System.Windows.Forms.Padding(2)
        Me.TSP_I_Read_GroupBox.Size = New System.Drawing.Size(502, 199)
        Me.TSP_I_Read_GroupBox.TabIndex = 221
        Me.TSP_I_Read_GroupBox.TabStop = False
        Me.TSP_I_Read_GroupBox.Text = "TSP commands to read Current"
        '
        'TSP_I_Label_7
        '
        Me.TSP_I_Label_7.AutoSize = True
        Me.TSP_I_Label_7.Location = New System.Drawing.Point(444, 150)
        Me.TSP_I_Label_7.Name = "TSP_I_Label_7"
        Me.TSP_I_Label_7.Size = New System.Drawing.Size(56, 13)
        Me.TSP_I_Label_7.TabIndex = 228
        Me.TSP_I_Label_7.Text = "Delay [ms]"
        Me.TSP_I_Label_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_I_Label_6
        '
        Me.TSP_I_Label_6.AutoSize = True
        Me.TSP_I_Label_6.Location = New System.Drawing.Point(444, 94)
        Me.TSP_I_Label_6.Name = "TSP_I_Label_6"
        Me.TSP_I_Label_6.Size = New System.Drawing.Size(56, 13)
        Me.TSP_I_Label_6.TabIndex = 226
        Me.TSP_I_Label_6.Text = "Delay [ms]"
        Me.TSP_I_Label_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_I_RtbNoZoom
        '
        Me.TSP_I_RtbNoZoom.BackColor = System.Drawing.Color.Honeydew
        Me.TSP_I_RtbNoZoom.Location = New System.Drawing.Point(68, 143)
        Me.TSP_I_RtbNoZoom.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_I_RtbNoZoom.Name = "TSP_I_RtbNoZoom"
        Me.TSP_I_RtbNoZoom.Size = New System.Drawing.Size(368, 45)
        Me.TSP_I_RtbNoZoom.TabIndex = 224
        Me.TSP_I_RtbNoZoom.Text = ""
        '
        'TSP_I_Label
        '
        Me.TSP_I_Label.AutoSize = True
        Me.TSP_I_Label.Location = New System.Drawing.Point(23, 145)
        Me.TSP_I_Label.Name = "TSP_I_Label"
        Me.TSP_I_Label.Size = New System.Drawing.Size(40, 13)
        Me.TSP_I_Label.TabIndex = 222
        Me.TSP_I_Label.Text = "Result:"
        '
        'TSP_I_Label_5
        '
        Me.TSP_I_Label_5.AutoSize = True
        Me.TSP_I_Label_5.Location = New System.Drawing.Point(4, 117)
        Me.TSP_I_Label_5.Name = "TSP_I_Label_5"
        Me.TSP_I_Label_5.Size = New System.Drawing.Size(16, 13)
        Me.TSP_I_Label_5.TabIndex = 205
        Me.TSP_I_Label_5.Text = "5."
        Me.TSP_I_Label_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_I_TextBox_5
        '
        Me.TSP_I_TextBox_5.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_I_TextBox_5.Location = New System.Drawing.Point(26, 115)
        Me.TSP_I_TextBox_5.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_I_TextBox_5.Name = "TSP_I_TextBox_5"
        Me.TSP_I_TextBox_5.Size = New System.Drawing.Size(410, 20)
        Me.TSP_I_TextBox_5.TabIndex = 204
        '
        'TSP_I_Label_4
        '
        Me.TSP_I_Label_4.AutoSize = True
        Me.TSP_I_Label_4.Location = New System.Drawing.Point(4, 94)
        Me.TSP_I_Label_4.Name = "TSP_I_Label_4"
        Me.TSP_I_Label_4.Size = New System.Drawing.Size(16, 13)
        Me.TSP_I_Label_4.TabIndex = 203
        Me.TSP_I_Label_4.Text = "4."
        Me.TSP_I_Label_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_I_TextBox_4
        '
        Me.TSP_I_TextBox_4.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_I_TextBox_4.Location = New System.Drawing.Point(26, 92)
        Me.TSP_I_TextBox_4.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_I_TextBox_4.Name = "TSP_I_TextBox_4"
        Me.TSP_I_TextBox_4.Size = New System.Drawing.Size(410, 20)
        Me.TSP_I_TextBox_4.TabIndex = 202
        '
        'TSP_I_Label_3
        '
        Me.TSP_I_Label_3.AutoSize = True
        Me.TSP_I_Label_3.Location = New System.Drawing.Point(4, 72)
        Me.TSP_I_Label_3.Name = "TSP_I_Label_3"
        Me.TSP_I_Label_3.Size = New System.Drawing.Size(16, 13)
        Me.TSP_I_Label_3.TabIndex = 201
        Me.TSP_I_Label_3.Text = "3."
        Me.TSP_I_Label_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_I_TextBox_3
        '
        Me.TSP_I_TextBox_3.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_I_TextBox_3.Location = New System.Drawing.Point(26, 69)
        Me.TSP_I_TextBox_3.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_I_TextBox_3.Name = "TSP_I_TextBox_3"
        Me.TSP_I_TextBox_3.Size = New System.Drawing.Size(410, 20)
        Me.TSP_I_TextBox_3.TabIndex = 200
        '
        'TSP_I_Label_2
        '
        Me.TSP_I_Label_2.AutoSize = True
        Me.TSP_I_Label_2.Location = New System.Drawing.Point(4, 49)
        Me.TSP_I_Label_2.Name = "TSP_I_Label_2"
        Me.TSP_I_Label_2.Size = New System.Drawing.Size(16, 13)
        Me.TSP_I_Label_2.TabIndex = 199
        Me.TSP_I_Label_2.Text = "2."
        Me.TSP_I_Label_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_I_TextBox_2
        '
        Me.TSP_I_TextBox_2.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_I_TextBox_2.Location = New System.Drawing.Point(26, 46)
        Me.TSP_I_TextBox_2.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_I_TextBox_2.Name = "TSP_I_TextBox_2"
        Me.TSP_I_TextBox_2.Size = New System.Drawing.Size(410, 20)
        Me.TSP_I_TextBox_2.TabIndex = 198
        '
        'TSP_I_Label_1
        '
        Me.TSP_I_Label_1.AutoSize = True
        Me.TSP_I_Label_1.Location = New System.Drawing.Point(4, 26)
        Me.TSP_I_Label_1.Name = "TSP_I_Label_1"
        Me.TSP_I_Label_1.Size = New System.Drawing.Size(16, 13)
        Me.TSP_I_Label_1.TabIndex = 197
        Me.TSP_I_Label_1.Text = "1."
        Me.TSP_I_Label_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_I_TextBox_1
        '
        Me.TSP_I_TextBox_1.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_I_TextBox_1.Location = New System.Drawing.Point(26, 24)
        Me.TSP_I_TextBox_1.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_I_TextBox_1.Name = "TSP_I_TextBox_1"
        Me.TSP_I_TextBox_1.Size = New System.Drawing.Size(410, 20)
        Me.TSP_I_TextBox_1.TabIndex = 0
        '
        'TSP_V_Read_GroupBox
        '
        Me.TSP_V_Read_GroupBox.Controls.Add(Me.TSP_V_Label_7)
        Me.TSP_V_Read_GroupBox.Controls.Add(Me.TSP_V_Responce_Delay_TextBox)
        Me.TSP_V_Read_GroupBox.Controls.Add(Me.TSP_V_Label_6)
        Me.TSP_V_Read_GroupBox.Controls.Add(Me.TSP_V_Commands_Delay_TextBox)
        Me.TSP_V_Read_GroupBox.Controls.Add(Me.TSP_V_RtbNoZoom)
        Me.TSP_V_Read_GroupBox.Controls.Add(Me.TSP_V_Label)
        Me.TSP_V_Read_GroupBox.Controls.Add(Me.TSP_Voltage_Test_Button)
        Me.TSP_V_Read_GroupBox.Controls.Add(Me.TSP_V_Label_5)
        Me.TSP_V_Read_GroupBox.Controls.Add(Me.TSP_V_TextBox_5)
        Me.TSP_V_Read_GroupBox.Controls.Add(Me.TSP_V_Label_4)
        Me.TSP_V_Read_GroupBox.Controls.Add(Me.TSP_V_TextBox_4)
        Me.TSP_V_Read_GroupBox.Controls.Add(Me.TSP_V_Label_3)
        Me.TSP_V_Read_GroupBox.Controls.Add(Me.TSP_V_TextBox_3)
        Me.TSP_V_Read_GroupBox.Controls.Add(Me.TSP_V_Label_2)
        Me.TSP_V_Read_GroupBox.Controls.Add(Me.TSP_V_TextBox_2)
        Me.TSP_V_Read_GroupBox.Controls.Add(Me.TSP_V_Label_1)
        Me.TSP_V_Read_GroupBox.Controls.Add(Me.TSP_V_TextBox_1)
        Me.TSP_V_Read_GroupBox.Location = New System.Drawing.Point(11, 12)
        Me.TSP_V_Read_GroupBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_V_Read_GroupBox.Name = "TSP_V_Read_GroupBox"
        Me.TSP_V_Read_GroupBox.Padding = New System.Windows.Forms.Padding(2)
        Me.TSP_V_Read_GroupBox.Size = New System.Drawing.Size(502, 199)
        Me.TSP_V_Read_GroupBox.TabIndex = 220
        Me.TSP_V_Read_GroupBox.TabStop = False
        Me.TSP_V_Read_GroupBox.Text = "TSP commands to read Voltage"
        '
        'TSP_V_Label_7
        '
        Me.TSP_V_Label_7.AutoSize = True
        Me.TSP_V_Label_7.Location = New System.Drawing.Point(444, 150)
        Me.TSP_V_Label_7.Name = "TSP_V_Label_7"
        Me.TSP_V_Label_7.Size = New System.Drawing.Size(56, 13)
        Me.TSP_V_Label_7.TabIndex = 227
        Me.TSP_V_Label_7.Text = "Delay [ms]"
        Me.TSP_V_Label_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_V_Label_6
        '
        Me.TSP_V_Label_6.AutoSize = True
        Me.TSP_V_Label_6.Location = New System.Drawing.Point(444, 94)
        Me.TSP_V_Label_6.Name = "TSP_V_Label_6"
        Me.TSP_V_Label_6.Size = New System.Drawing.Size(56, 13)
        Me.TSP_V_Label_6.TabIndex = 225
        Me.TSP_V_Label_6.Text = "Delay [ms]"
        Me.TSP_V_Label_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_V_RtbNoZoom
        '
        Me.TSP_V_RtbNoZoom.BackColor = System.Drawing.Color.Honeydew
        Me.TSP_V_RtbNoZoom.Location = New System.Drawing.Point(68, 143)
        Me.TSP_V_RtbNoZoom.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_V_RtbNoZoom.Name = "TSP_V_RtbNoZoom"
        Me.TSP_V_RtbNoZoom.Size = New System.Drawing.Size(368, 45)
        Me.TSP_V_RtbNoZoom.TabIndex = 223
        Me.TSP_V_RtbNoZoom.Text = ""
        '
        'TSP_V_Label
        '
        Me.TSP_V_Label.AutoSize = True
        Me.TSP_V_Label.Location = New System.Drawing.Point(23, 145)
        Me.TSP_V_Label.Name = "TSP_V_Label"
        Me.TSP_V_Label.Size = New System.Drawing.Size(40, 13)
        Me.TSP_V_Label.TabIndex = 222
        Me.TSP_V_Label.Text = "Result:"
        '
        'TSP_V_Label_5
        '
        Me.TSP_V_Label_5.AutoSize = True
        Me.TSP_V_Label_5.Location = New System.Drawing.Point(4, 117)
        Me.TSP_V_Label_5.Name = "TSP_V_Label_5"
        Me.TSP_V_Label_5.Size = New System.Drawing.Size(16, 13)
        Me.TSP_V_Label_5.TabIndex = 205
        Me.TSP_V_Label_5.Text = "5."
        Me.TSP_V_Label_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_V_TextBox_5
        '
        Me.TSP_V_TextBox_5.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_V_TextBox_5.Location = New System.Drawing.Point(26, 115)
        Me.TSP_V_TextBox_5.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_V_TextBox_5.Name = "TSP_V_TextBox_5"
        Me.TSP_V_TextBox_5.Size = New System.Drawing.Size(410, 20)
        Me.TSP_V_TextBox_5.TabIndex = 204
        '
        'TSP_V_Label_4
        '
        Me.TSP_V_Label_4.AutoSize = True
        Me.TSP_V_Label_4.Location = New System.Drawing.Point(4, 94)
        Me.TSP_V_Label_4.Name = "TSP_V_Label_4"
        Me.TSP_V_Label_4.Size = New System.Drawing.Size(16, 13)
        Me.TSP_V_Label_4.TabIndex = 203
        Me.TSP_V_Label_4.Text = "4."
        Me.TSP_V_Label_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_V_TextBox_4
        '
        Me.TSP_V_TextBox_4.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_V_TextBox_4.Location = New System.Drawing.Point(26, 92)
        Me.TSP_V_TextBox_4.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_V_TextBox_4.Name = "TSP_V_TextBox_4"
        Me.TSP_V_TextBox_4.Size = New System.Drawing.Size(410, 20)
        Me.TSP_V_TextBox_4.TabIndex = 202
        '
        'TSP_V_Label_3
        '
        Me.TSP_V_Label_3.AutoSize = True
        Me.TSP_V_Label_3.Location = New System.Drawing.Point(4, 72)
        Me.TSP_V_Label_3.Name = "TSP_V_Label_3"
        Me.TSP_V_Label_3.Size = New System.Drawing.Size(16, 13)
        Me.TSP_V_Label_3.TabIndex = 201
        Me.TSP_V_Label_3.Text = "3."
        Me.TSP_V_Label_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_V_TextBox_3
        '
        Me.TSP_V_TextBox_3.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_V_TextBox_3.Location = New System.Drawing.Point(26, 69)
        Me.TSP_V_TextBox_3.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_V_TextBox_3.Name = "TSP_V_TextBox_3"
        Me.TSP_V_TextBox_3.Size = New System.Drawing.Size(410, 20)
        Me.TSP_V_TextBox_3.TabIndex = 200
        '
        'TSP_V_Label_2
        '
        Me.TSP_V_Label_2.AutoSize = True
        Me.TSP_V_Label_2.Location = New System.Drawing.Point(4, 49)
        Me.TSP_V_Label_2.Name = "TSP_V_Label_2"
        Me.TSP_V_Label_2.Size = New System.Drawing.Size(16, 13)
        Me.TSP_V_Label_2.TabIndex = 199
        Me.TSP_V_Label_2.Text = "2."
        Me.TSP_V_Label_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_V_TextBox_2
        '
        Me.TSP_V_TextBox_2.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_V_TextBox_2.Location = New System.Drawing.Point(26, 46)
        Me.TSP_V_TextBox_2.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_V_TextBox_2.Name = "TSP_V_TextBox_2"
        Me.TSP_V_TextBox_2.Size = New System.Drawing.Size(410, 20)
        Me.TSP_V_TextBox_2.TabIndex = 198
        '
        'TSP_V_Label_1
        '
        Me.TSP_V_Label_1.AutoSize = True
        Me.TSP_V_Label_1.Location = New System.Drawing.Point(4, 26)
        Me.TSP_V_Label_1.Name = "TSP_V_Label_1"
        Me.TSP_V_Label_1.Size = New System.Drawing.Size(16, 13)
        Me.TSP_V_Label_1.TabIndex = 197
        Me.TSP_V_Label_1.Text = "1."
        Me.TSP_V_Label_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSP_V_TextBox_1
        '
        Me.TSP_V_TextBox_1.BackColor = System.Drawing.Color.LemonChiffon
        Me.TSP_V_TextBox_1.Location = New System.Drawing.Point(26, 24)
        Me.TSP_V_TextBox_1.Margin = New System.Windows.Forms.Padding(2)
        Me.TSP_V_TextBox_1.Name = "TSP_V_TextBox_1"
        Me.TSP_V_TextBox_1.Size = New System.Drawing.Size(410, 20)
        Me.TSP_V_TextBox_1.TabIndex = 0
        '
        'TSP_Logo_PictureBox
        '
        Me.TSP_Logo_PictureBox.BackColor = System.Drawing.Color.Transparent
        Me.TSP_Logo_PictureBox.Image = My.Resources.Resources.TSP_Instrument
        Me.TSP_Logo_PictureBox.Location = New System.Drawing.Point(687, 310)
        Me.TSP_Logo_PictureBox.Name = "TSP_Logo_PictureBox"
        Me.TSP_Logo_PictureBox.Size = New System.Drawing.Size(158, 97)
        Me.TSP_Logo_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.TSP_Logo_PictureBox.TabIndex = 217
        Me.TSP_Logo_PictureBox.TabStop = False
        '
        'Display_TSP_Values
        '
        Me.Display_TSP_Values.AutoSize = True
        Me.Display_TSP_Values.BackColor = System.Drawing.Color.Transparent
        Me.Display_TSP_Values.Location = New System.Drawing.Point(553, 333)
        Me.Display_TSP_Values.Name = "Display_TSP_Values"
        Me.Display_TSP_Values.Size = New System.Drawing.Size(84, 17)
        Me.Display_TSP_Values.TabIndex = 218
        Me.Display_TSP_Values.Text = "TSP Display"
        Me.Display_TSP_Values.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Display_TSP_Values.UseVisualStyleBackColor = False
        '
        'USBPortTabPage
        '
        Me.USBPortTabPage.Controls.Add(Me.VISAResourceStringTextBox)
        Me.USBPortTabPage.Controls.Add(Me.USB_Check_Command_TextBox)
        Me.USBPortTabPage.Controls.Add(Me.Label7)
        Me.USBPortTabPage.Controls.Add(Me.USB_Port_Label_1)
        Me.USBPortTabPage.Controls.Add(Me.USB_Stat_PictureBox)
        Me.USBPortTabPage.Controls.Add(Me.USBTestButton)
        Me.USBPortTabPage.Controls.Add(Me.USB_Test_Label)
        Me.USBPortTabPage.Location = New System.Drawing.Point(4, 22)
        Me.USBPortTabPage.Margin = New System.Windows.Forms.Padding(2)
        Me.USBPortTabPage.Name = "USBPortTabPage"
        Me.USBPortTabPage.Padding = New System.Windows.Forms.Padding(2)
        Me.USBPortTabPage.Size = New System.Drawing.Size(289, 241)
        Me.USBPortTabPage.TabIndex = 0
        Me.USBPortTabPage.Text = "USB Port Setup"
        Me.USBPortTabPage.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 89)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 13)
        Me.Label7.TabIndex = 255
        Me.Label7.Text = "VISA resource string:"
        '
        'USB_Port_Label_1
        '
        Me.USB_Port_Label_1.AutoSize = True
        Me.USB_Port_Label_1.Location = New System.Drawing.Point(189, 66)
        Me.USB_Port_Label_1.Name = "USB_Port_Label_1"
        Me.USB_Port_Label_1.Size = New System.Drawing.Size(62, 13)
        Me.USB_Port_Label_1.TabIndex = 271
        Me.USB_Port_Label_1.Text = "USB Status"
        '
        'USB_Test_Label
        '
        Me.USB_Test_Label.BackColor = System.Drawing.Color.AliceBlue
        Me.USB_Test_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.USB_Test_Label.Location = New System.Drawing.Point(15, 151)
        Me.USB_Test_Label.Name = "USB_Test_Label"
        Me.USB_Test_Label.Size = New System.Drawing.Size(260, 75)
        Me.USB_Test_Label.TabIndex = 268
        '
        'COMPortTabPage
        '
        Me.COMPortTabPage.Controls.Add(Me.COM_Check_Command_TextBox)
        Me.COMPortTabPage.Controls.Add(Me.Baud_Rate_Label)
        Me.COMPortTabPage.Controls.Add(Me.COM_Port_Label_1)
        Me.COMPortTabPage.Controls.Add(Me.COM_Stat_PictureBox)
        Me.COMPortTabPage.Controls.Add(Me.Baud_Rate_ComboBox)
        Me.COMPortTabPage.Controls.Add(Me.COM_Port_ComboBox)
        Me.COMPortTabPage.Controls.Add(Me.Data_Bits_ComboBox)
        Me.COMPortTabPage.Controls.Add(Me.COM_Port_Label)
        Me.COMPortTabPage.Controls.Add(Me.Stop_Bits_ComboBox)
        Me.COMPortTabPage.Controls.Add(Me.Parity_ComboBox)
        Me.COMPortTabPage.Controls.Add(Me.Flow_Control_ComboBox)
        Me.COMPortTabPage.Controls.Add(Me.Parity_Label)
        Me.COMPortTabPage.Controls.Add(Me.Data_Bits_Label)
        Me.COMPortTabPage.Controls.Add(Me.Stop_Bits_Label)
        Me.COMPortTabPage.Controls.Add(Me.COMTestButton)
        Me.COMPortTabPage.Controls.Add(Me.Flow_Control_Label)
        Me.COMPortTabPage.Controls.Add(Me.COM_Test_Label)
        Me.COMPortTabPage.Location = New System.Drawing.Point(4, 22)
        Me.COMPortTabPage.Margin = New System.Windows.Forms.Padding(2)
        Me.COMPortTabPage.Name = "COMPortTabPage"
        Me.COMPortTabPage.Size = New System.Drawing.Size(289, 241)
        Me.COMPortTabPage.TabIndex = 2
        Me.COMPortTabPage.Text = "COM Port Setup"
        Me.COMPortTabPage.UseVisualStyleBackColor = True
        '
        'CommunicationChannelTabControl
        '
        Me.CommunicationChannelTabControl.Controls.Add(Me.COMPortTabPage)
        Me.CommunicationChannelTabControl.Controls.Add(Me.USBPortTabPage)
        Me.CommunicationChannelTabControl.Location = New System.Drawing.Point(553, 12)
        Me.CommunicationChannelTabControl.Margin = New System.Windows.Forms.Padding(2)
        Me.CommunicationChannelTabControl.Name = "CommunicationChannelTabControl"
        Me.CommunicationChannelTabControl.SelectedIndex = 0
        Me.CommunicationChannelTabControl.Size = New System.Drawing.Size(297, 267)
        Me.CommunicationChannelTabControl.TabIndex = 221
        '
        'COMPortRadioButton
        '
        Me.COMPortRadioButton.AutoSize = True
        Me.COMPortRadioButton.Location = New System.Drawing.Point(553, 284)
        Me.COMPortRadioButton.Name = "COMPortRadioButton"
        Me.COMPortRadioButton.Size = New System.Drawing.Size(93, 17)
        Me.COMPortRadioButton.TabIndex = 222
        Me.COMPortRadioButton.Text = "Use COM Port"
        Me.COMPortRadioButton.UseVisualStyleBackColor = True
        '
        'USBPortRadioButton
        '
        Me.USBPortRadioButton.AutoSize = True
        Me.USBPortRadioButton.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.USBPortRadioButton.Location = New System.Drawing.Point(754, 284)
        Me.USBPortRadioButton.Name = "USBPortRadioButton"
        Me.USBPortRadioButton.Size = New System.Drawing.Size(91, 17)
        Me.USBPortRadioButton.TabIndex = 223
        Me.USBPortRadioButton.Text = "Use USB Port"
        Me.USBPortRadioButton.UseVisualStyleBackColor = True
        '
        'TSP_Instrument_Setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(858, 479)
        Me.Controls.Add(Me.USBPortRadioButton)
        Me.Controls.Add(Me.COMPortRadioButton)
        Me.Controls.Add(Me.CommunicationChannelTabControl)
        Me.Controls.Add(Me.Export_Button)
        Me.Controls.Add(Me.Import_Button)
        Me.Controls.Add(Me.Display_TSP_Values)
        Me.Controls.Add(Me.TSP_Logo_PictureBox)
        Me.Controls.Add(Me.TSP_TabControl)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.Use_TSP_Instrument_Setup)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "TSP_Instrument_Setup"
        Me.Text = "TSP Instrument Setup"
        CType(Me.COM_Stat_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.USB_Stat_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TSP_TabControl.ResumeLayout(False)
        Me.TSP_Init_Commands_TabPage.ResumeLayout(False)
        Me.Enable_Disable_Output_GroupBox.ResumeLayout(False)
        Me.Enable_Disable_Output_GroupBox.PerformLayout()
        Me.TSP_Init_GroupBox.ResumeLayout(False)
        Me.TSP_Init_GroupBox.PerformLayout()
        Me.TSP_Charge_commands_TabPage.ResumeLayout(False)
        Me.Start_Charge2_GroupBox.ResumeLayout(False)
        Me.Start_Charge2_GroupBox.PerformLayout()
        Me.Start_Charge_GroupBox.ResumeLayout(False)
        Me.Start_Charge_GroupBox.PerformLayout()
        Me.TSP_Discharge_TabPage.ResumeLayout(False)
        Me.Start_DisCharge2_GroupBox.ResumeLayout(False)
        Me.Start_DisCharge2_GroupBox.PerformLayout()
        Me.Start_DisCharge_GroupBox.ResumeLayout(False)
        Me.Start_DisCharge_GroupBox.PerformLayout()
        Me.TSP_V_I_Read_TabPage.ResumeLayout(False)
        Me.TSP_I_Read_GroupBox.ResumeLayout(False)
        Me.TSP_I_Read_GroupBox.PerformLayout()
        Me.TSP_V_Read_GroupBox.ResumeLayout(False)
        Me.TSP_V_Read_GroupBox.PerformLayout()
        CType(Me.TSP_Logo_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.USBPortTabPage.ResumeLayout(False)
        Me.USBPortTabPage.PerformLayout()
        Me.COMPortTabPage.ResumeLayout(False)
        Me.COMPortTabPage.PerformLayout()
        Me.CommunicationChannelTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
