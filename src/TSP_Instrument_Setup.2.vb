Imports System.Threading

Partial Public Class TSP_Instrument_Setup
    Inherits System.Windows.Forms.Form

#Region "TSP Instrument Setup Form Load Fuction"

    ''' <summary>
    ''' Mirrors the saved in-use flag in the check box, then re-tests the link named by
    ''' Main.ChannelnUse.
    ''' </summary>
    Private Sub TSP_Instrument_Setup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Check for Previously setup of a TSP Series instrument
        If Main.TSP_Instrument_in_Use Then
            Me.Use_TSP_Instrument_Setup.Checked = True
        Else
            Me.Use_TSP_Instrument_Setup.Checked = False
        End If

        ' Only "COM" and "USB" are handled. Any other value leaves the lights and labels
        ' unchanged.
        Select Case Main.ChannelnUse

            Case "COM"

#Region "COM Communication Selected and Configured"

                'Try to Reopen if previously Open but not active
                Try
                    If Main.SMU_Port.IsOpen = True Then
                        'Try to Query the Instrument for Identification Send Message on Success
                        Main.COM_Buffer = ""
                        Try
                            'Send The Identification Query Command
                            Main.SMU_Port.WriteLine(Main.COMIdentificationQuery)
                            'Store Buffer
                            Main.COM_Buffer = Main.SMU_Port.ReadLine
                        Catch ex As Exception
                            ' The message box runs on its own thread, so this handler goes on to
                            ' update the LED, the label and the port without waiting for the user
                            ' to close it. The lambda captures ex, so the text is still there
                            ' after the Catch block ends.
                            Dim COM_Event_Thread As New Thread(Sub() MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text))
                            COM_Event_Thread.Start()
                            Me.COM_Stat_PictureBox.Image = My.Resources.Empty_Led
                            Me.COM_Test_Label.Text = "Not connected to instrument ..."
                            Me.Use_TSP_Instrument_Setup.Checked = False
                            Main.TSP_Instrument_in_Use = False
                            'Close Port if still open
                            If Main.SMU_Port.IsOpen = True Then
                                ' Closing after a failed query means the next load takes the Else
                                ' branch and reopens with the port shown in the combo box.
                                Main.SMU_Port.Close()
                            End If
                            Exit Sub
                        End Try
                        'Set LED to Green
                        Me.COM_Stat_PictureBox.Image = My.Resources.Green_Led
                    Else
                        ' If no port is selected, SelectedItem is Nothing and this throws. That
                        ' lands in the outer Catch below, which closes the port.
                        Main.SMU_Port.PortName = Me.COM_Port_ComboBox.SelectedItem.ToString
                        Main.Set_Com_Port()
                        Main.SMU_Port.Open()
                        'Try to Query the Instrument for Identification Send Message on Success
                        Main.COM_Buffer = ""
                        Try
                            'Send The Identification Query Command
                            Main.SMU_Port.WriteLine(Main.COMIdentificationQuery)
                            'Store Buffer
                            Main.COM_Buffer = Main.SMU_Port.ReadLine
                        Catch ex As Exception
                            Dim COM_Event_Thread As New Thread(Sub() MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text))
                            COM_Event_Thread.Start()
                            Me.COM_Stat_PictureBox.Image = My.Resources.Empty_Led
                            Me.COM_Test_Label.Text = "Not connected to instrument ..."
                            Me.Use_TSP_Instrument_Setup.Checked = False
                            Main.TSP_Instrument_in_Use = False
                            'Close Port if still open
                            If Main.SMU_Port.IsOpen = True Then
                                Main.SMU_Port.Close()
                            End If
                            Exit Sub
                        End Try
                        'Set LED to Green
                        Me.COM_Stat_PictureBox.Image = My.Resources.Green_Led
                    End If
                Catch exCOM2 As Exception
                    ' This outer handler covers failures to open or configure the port. Unlike the
                    ' inner handlers, it leaves the check box and Main.TSP_Instrument_in_Use as
                    ' they were.
                    Dim COM_Event_Thread As New Thread(Sub() MsgBox(exCOM2.Message, MsgBoxStyle.Exclamation, Me.Text))
                    COM_Event_Thread.Start()
                    Me.COM_Test_Label.Text = ""
                    If Main.SMU_Port.IsOpen = True Then
                        Main.SMU_Port.Close()
                    End If
                    Me.COM_Stat_PictureBox.Image = My.Resources.Empty_Led
                End Try

#End Region

            Case "USB"

#Region "USB Communication Selected and Configured"

                'Write Data to Main Variables
                Main.USBIdentificationQuery = Me.USB_Check_Command_TextBox.Text
                ' The query and resource string are copied to Main before any open attempt, so
                ' Main holds the form's text even when the connection then fails.
                Main.VISAResourceString = Me.VISAResourceStringTextBox.Text

                'Setup Local Vars
                Dim Stringlist(3) As String
                ' Split returns one entry per field and replaces the four-slot array declared
                ' above. Three empty fields are added to the reply first, so a short reply
                ' shows blank entries on the label line.
                Dim Reply As String = ""

                'Try to Reopen if previously Open but not active
                If VISAUSB.VISAWrite(Main.USBIdentificationQuery) = False Then
                    'Try to Open
                    If VISAUSB.VISAOpen(Main.VISAResourceString) Then
                        'Try to Query the Instrument for Identification
                        'Send The Identification Query Command
                        VISAUSB.VISAWrite(Main.USBIdentificationQuery)
                        'Store Buffer
                        VISAUSB.VISARead(Reply)
                        'Check if Reply
                        If Not (Reply = "") Then
                            'Reply
                            Stringlist = Split(Reply & ",,,", ",")
                            'Show on test box
                            Me.USB_Test_Label.Text = "Connected to:" & vbCr & Stringlist(0) & vbCr & Stringlist(1).Replace("MODEL", "Model:") & vbCr & "SN: " & Stringlist(2) & vbCr & "FW: " & Stringlist(3)
                            'Set LED to Green
                            Me.USB_Stat_PictureBox.Image = My.Resources.Green_Led
                        Else
                            Me.USB_Stat_PictureBox.Image = My.Resources.Empty_Led
                            Me.USB_Test_Label.Text = "Not connected to instrument ..."
                            Me.Use_TSP_Instrument_Setup.Checked = False
                            Main.TSP_Instrument_in_Use = False
                            Exit Sub
                        End If
                    Else
                        'No Device Found on specified Port
                        'Set LED to Red
                        Me.USB_Stat_PictureBox.Image = My.Resources.Empty_Led
                        Me.USB_Test_Label.Text = "Not connected to instrument ..."
                        Me.Use_TSP_Instrument_Setup.Checked = False
                        Main.TSP_Instrument_in_Use = False
                        'Set Main LED to Yellow if it was Green
                        If Not "Green".Equals(Main.TSP_Stat_PictureBox.Tag) Then Exit Sub
                        Main.TSP_Stat_PictureBox.Image = My.Resources.Yellow_Led_1
                        Main.TSP_Stat_PictureBox.Tag = "Yellow"
                        Exit Sub
                    End If ' Connected to Port
                Else
                    'Store Buffer
                    VISAUSB.VISARead(Reply)
                End If ' Check if Already Connected

                'Set LED to Green
                Me.USB_Stat_PictureBox.Image = My.Resources.Green_Led

#End Region

        End Select

    End Sub

#End Region

#Region "Check Field Command TextBox Control Code"

#Region "COM Port check button"

    Sub COMTestButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles COMTestButton.Click

        'transfer COM Command ro Main Variable
        Main.COMIdentificationQuery = Me.COM_Check_Command_TextBox.Text
        'Setup Local COM String
        Dim Stringlist(3) As String

        'Validate Com Port Sel
        If Me.COM_Port_ComboBox.SelectedItem Is Nothing OrElse Me.COM_Port_ComboBox.SelectedItem.ToString = "None" Then
            ' Choosing "None" turns instrument use off without touching the port, the LED or the
            ' label.
            Me.Use_TSP_Instrument_Setup.Checked = False
            Main.TSP_Instrument_in_Use = False
            Exit Sub
        End If

        'Try to Reopen if previously Open but not active or change of Port
        Main.SMU_Port.Close()
        Try
            Main.SMU_Port.PortName = COM_Port_ComboBox.SelectedItem.ToString
            Main.Set_Com_Port()
            Main.SMU_Port.Open()

        Catch ex As Exception
            Dim COM_Event_Thread As New Thread(Sub() MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text))
            COM_Event_Thread.Start()
            Me.COM_Test_Label.Text = "Not connected to instrument ..."
            Me.COM_Stat_PictureBox.Image = My.Resources.Empty_Led
            Me.Use_TSP_Instrument_Setup.Checked = False
            Main.TSP_Instrument_in_Use = False
            'Close Port if still open
            If Main.SMU_Port.IsOpen = True Then
                Main.SMU_Port.Close()
            End If
            Exit Sub
        End Try

        'Try to Query the Instrument for Identification Send Message on Success
        Main.COM_Buffer = ""
        ' If WriteLine or ReadLine throws, for example on a read timeout set by Set_Com_Port, the
        ' block below marks the instrument as not connected and closes the port.
        Try
            'Send The Identification Query Command
            Main.SMU_Port.WriteLine(Main.COMIdentificationQuery)
            'Store Buffer
            Main.COM_Buffer = Main.SMU_Port.ReadLine
        Catch ex As Exception
            Dim COM_Event_Thread As New Thread(Sub() MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text))
            COM_Event_Thread.Start()
            Me.COM_Stat_PictureBox.Image = My.Resources.Empty_Led
            Me.COM_Test_Label.Text = "Not connected to instrument ..."
            Me.Use_TSP_Instrument_Setup.Checked = False
            Main.TSP_Instrument_in_Use = False
            'Close Port if still open
            If Main.SMU_Port.IsOpen = True Then
                Main.SMU_Port.Close()
            End If
            Exit Sub
        End Try
        'Check Buffer if no data in Buffer Exit and Return Un-Authorised
        If Main.COM_Buffer = "" Then
            ' An empty line read back counts as no instrument, and the port is left open.
            Me.COM_Stat_PictureBox.Image = My.Resources.Empty_Led
            Me.COM_Test_Label.Text = "Not connected to instrument ..."
            Me.Use_TSP_Instrument_Setup.Checked = False
            Main.TSP_Instrument_in_Use = False
            Exit Sub
        End If
        'Set LED to Green
        Me.COM_Stat_PictureBox.Image = My.Resources.Green_Led

        'Write Result to TextBox
        Stringlist = Split(Main.COM_Buffer & ",,,", ",")
        ' Missing fields in the COM reply show as blank entries. The model field is
        ' rewritten from " Model" to "Model:", so " Model 2450" shows as "Model: 2450". The USB
        ' path matches "MODEL" instead, so each link expects its own reply casing.
        Me.COM_Test_Label.Text = "Connected to:" & vbCr & Stringlist(0) & vbCr & Stringlist(1).Replace(" Model", "Model:") & vbCr & "SN: " & Stringlist(2) & vbCr & "FW: " & Stringlist(3)
    End Sub

#End Region

#Region "USB Port check button"

    ''' <summary>
    ''' Unlike the form load, this always calls VISAOpen first and ignores its result. An empty
    ''' reply after the query is what marks the link as down.
    ''' </summary>
    Private Sub USBTestButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USBTestButton.Click

        Dim Stringlist(3) As String
        Dim Reply As String = ""

        'Write Data to Main Variables
        Main.USBIdentificationQuery = Me.USB_Check_Command_TextBox.Text
        Main.VISAResourceString = Me.VISAResourceStringTextBox.Text

        'Try to Open
        Try
            'Open Port
            VISAUSB.VISAOpen(Main.VISAResourceString)
            'Try to Query the Instrument for Identification
            'Send The Identification Query Command
            VISAUSB.VISAWrite(Main.USBIdentificationQuery)
            'Store Buffer
            VISAUSB.VISARead(Reply)

            'Check if Reply
            If Not (Reply = "") Then
                'Reply
                Stringlist = Split(Reply & ",,,", ",")
                'Show on test box
                Me.USB_Test_Label.Text = "Connected to:" & vbCr & Stringlist(0) & vbCr & Stringlist(1).Replace("MODEL", "Model:") & vbCr & "SN: " & Stringlist(2) & vbCr & "FW: " & Stringlist(3)
                'Set LED to Green
                Me.USB_Stat_PictureBox.Image = My.Resources.Green_Led
            Else
                'No Reply
                'Set LED to Red
                Me.USB_Stat_PictureBox.Image = My.Resources.Empty_Led
                Me.USB_Test_Label.Text = "Not connected to instrument ..."
                Main.TSP_Instrument_in_Use = False
                ' "The type initializer" is exactly 20 characters and is how
                ' TypeInitializationException messages begin. That prefix in Main.VISA_message is
                ' read as the VISA components failing to load, not as a wrong resource string.
                If Strings.Left(Main.VISA_message, 20) = "The type initializer" Then
                    MsgBox("USB communication use NI-VISA resources." & vbCr _
                           & "VISA/VISA.NET Shared Components are broken" & vbCr _
                           & "or not installed on this PC!", MsgBoxStyle.Exclamation, Me.Text)
                Else
                    ' Any other VISA message is shown together with the expected resource string
                    ' layout, so the user can correct the text box.
                    MsgBox(Main.VISA_message & vbCr _
                       & "Use:" & vbCr _
                       & "USB0::0x05e6::0x2461::[serial number]::INSTR" & vbCr _
                       & "Where:" & vbCr _
                       & "• 0x05e6: The Keithley vendor ID" & vbCr _
                       & "• 0x2461: The instrument model number" & vbCr _
                       & "• [serial number]: The serial number of the instrument" & vbCr _
                       & "  (on the rear panel) - 8 digits - leading '0' if less" & vbCr _
                       & "• INSTR: Use the USBTMC protocol", MsgBoxStyle.Exclamation, Me.Text)
                End If
            End If ' Got Reply

        Catch ex As Exception
            'Set LED to Red
            Me.USB_Stat_PictureBox.Image = My.Resources.Empty_Led
            Me.USB_Test_Label.Text = "Not connected to instrument ..."
            Main.TSP_Instrument_in_Use = False
            If Strings.Left(Main.VISA_message, 20) = "The type initializer" Then
                MsgBox("USB communication use NI-VISA resources." & vbCr _
                       & "VISA/VISA.NET Shared Components are broken" & vbCr _
                       & "or not installed on this PC!", MsgBoxStyle.Exclamation, Me.Text)
            Else
                MsgBox(Main.VISA_message & vbCr _
                       & "Use:" & vbCr _
                       & "USB0::0x05e6::0x2461::[serial number]::INSTR" & vbCr _
                       & "Where:" & vbCr _
                       & "• 0x05e6: The Keithley vendor ID" & vbCr _
                       & "• 0x2461: The instrument model number" & vbCr _
                       & "• [serial number]: The serial number of the instrument" & vbCr _
                       & "  (on the rear panel) - 8 digits - leading '0' if less" & vbCr _
                       & "• INSTR: Use the USBTMC protocol", MsgBoxStyle.Exclamation, Me.Text)
            End If
        End Try

    End Sub

#End Region

#End Region

#Region "Write all String Data to INI File and Data Array"

    ''' <summary>
    ''' Each command field is trimmed, saved under section TSP_Series_Instrument and copied into the
    ''' matching Main array at index i - 1. Text boxes are looked up by name among their own group
    ''' box's controls. If one is renamed or moved to another container, Controls(name) returns
    ''' Nothing and the call throws.
    ''' </summary>
    Public Sub WriteStrings()

        'NOTE ***** Save Data Fields *****

        'Save Command Strings to INI File
        Main.WriteINI("TSP_Series_Instrument", "COM_Identification_Query", COM_Check_Command_TextBox.Text)
        Main.WriteINI("TSP_Series_Instrument", "USB_Identification_Query", USB_Check_Command_TextBox.Text)
        Main.WriteINI("TSP_Series_Instrument", "VISA_Resource_String", VISAResourceStringTextBox.Text)

        Dim i As Integer

        ' For example, i = 1 writes key TSP_Charge2_Field_1 from TSP_Charge2_TextBox_1 into
        ' S_TSP_Charge2(0). The Main arrays need at least 5, 8, 2 and 10 slots for these loops.
        For i = 1 To 5
            Main.WriteINI("TSP_Series_Instrument", "TSP_Charge2_Field_" & i, Start_Charge2_GroupBox.Controls("TSP_Charge2_TextBox_" & i).Text.Trim)
            Main.S_TSP_Charge2(i - 1) = Start_Charge2_GroupBox.Controls("TSP_Charge2_TextBox_" & i).Text.Trim
            Main.WriteINI("TSP_Series_Instrument", "TSP_Discharge2_Field_" & i, Start_DisCharge2_GroupBox.Controls("TSP_Discharge2_TextBox_" & i).Text.Trim)
            Main.S_TSP_Discharge2(i - 1) = Start_DisCharge2_GroupBox.Controls("TSP_Discharge2_TextBox_" & i).Text.Trim
            Main.WriteINI("TSP_Series_Instrument", "TSP_V_Field_" & i, TSP_V_Read_GroupBox.Controls("TSP_V_TextBox_" & i).Text.Trim)
            Main.S_TSP_V(i - 1) = TSP_V_Read_GroupBox.Controls("TSP_V_TextBox_" & i).Text.Trim
            Main.WriteINI("TSP_Series_Instrument", "TSP_I_Field_" & i, TSP_I_Read_GroupBox.Controls("TSP_I_TextBox_" & i).Text.Trim)
            Main.S_TSP_I(i - 1) = TSP_I_Read_GroupBox.Controls("TSP_I_TextBox_" & i).Text.Trim
        Next i

        For i = 1 To 8
            Main.WriteINI("TSP_Series_Instrument", "TSP_Init_Field_" & i, TSP_Init_GroupBox.Controls("TSP_Init_TextBox_" & i).Text.Trim)
            Main.S_TSP_Init(i - 1) = TSP_Init_GroupBox.Controls("TSP_Init_TextBox_" & i).Text.Trim
        Next i

        For i = 1 To 2
            Main.WriteINI("TSP_Series_Instrument", "TSP_Enable_Field_" & i, Enable_Disable_Output_GroupBox.Controls("TSP_Enable_Output_TextBox_" & i).Text.Trim)
            Main.S_TSP_Enable_Output(i - 1) = Enable_Disable_Output_GroupBox.Controls("TSP_Enable_Output_TextBox_" & i).Text.Trim
            Main.WriteINI("TSP_Series_Instrument", "TSP_Disable_Field_" & i, Enable_Disable_Output_GroupBox.Controls("TSP_Disable_Output_TextBox_" & i).Text.Trim)
            Main.S_TSP_Disable_Output(i - 1) = Enable_Disable_Output_GroupBox.Controls("TSP_Disable_Output_TextBox_" & i).Text.Trim
        Next i

        For i = 1 To 10
            Main.WriteINI("TSP_Series_Instrument", "TSP_Charge_Field_" & i, Start_Charge_GroupBox.Controls("TSP_Charge_TextBox_" & i).Text.Trim)
            Main.S_TSP_Charge(i - 1) = Start_Charge_GroupBox.Controls("TSP_Charge_TextBox_" & i).Text.Trim
            Main.WriteINI("TSP_Series_Instrument", "TSP_Discharge_Field_" & i, Start_DisCharge_GroupBox.Controls("TSP_Discharge_TextBox_" & i).Text.Trim)
            Main.S_TSP_Discharge(i - 1) = Start_DisCharge_GroupBox.Controls("TSP_Discharge_TextBox_" & i).Text.Trim
        Next i

        'Save Command Strings Sent Delay to INI File
        Main.WriteINI("TSP_Series_Instrument", "TSP_Init_Delay", TSP_Init_Delay_TextBox.Text)
        ' Delays are stored as typed, untrimmed and unchecked, so any text reaches both the INI
        ' file and Main.
        Main.S_TSP_Init_Delay = TSP_Init_Delay_TextBox.Text
        Main.WriteINI("TSP_Series_Instrument", "TSP_En_Dis_Delay", TSP_En_Dis_Delay_TextBox.Text)
        Main.S_TSP_En_Dis_Delay = TSP_En_Dis_Delay_TextBox.Text
        Main.WriteINI("TSP_Series_Instrument", "TSP_Charge_Commands_Delay", TSP_Charge_Commands_Delay_TextBox.Text)
        Main.S_TSP_Charge_Commands_Delay = TSP_Charge_Commands_Delay_TextBox.Text
        Main.WriteINI("TSP_Series_Instrument", "TSP_Charge2_Commands_Delay", TSP_Charge2_Commands_Delay_TextBox.Text)
        Main.S_TSP_Charge2_Commands_Delay = TSP_Charge2_Commands_Delay_TextBox.Text
        Main.WriteINI("TSP_Series_Instrument", "TSP_Discharge_Commands_Delay", TSP_Discharge_Commands_Delay_TextBox.Text)
        Main.S_TSP_Discharge_Commands_Delay = TSP_Discharge_Commands_Delay_TextBox.Text
        Main.WriteINI("TSP_Series_Instrument", "TSP_Discharge2_Commands_Delay", TSP_Discharge2_Commands_Delay_TextBox.Text)
        Main.S_TSP_Discharge2_Commands_Delay = TSP_Discharge2_Commands_Delay_TextBox.Text
        Main.WriteINI("TSP_Series_Instrument", "TSP_V_Commands_Delay", TSP_V_Commands_Delay_TextBox.Text)
        Main.S_TSP_V_Commands_Delay = TSP_V_Commands_Delay_TextBox.Text
        Main.WriteINI("TSP_Series_Instrument", "TSP_V_Responce_Delay", TSP_V_Responce_Delay_TextBox.Text)
        Main.S_TSP_V_Responce_Delay = TSP_V_Responce_Delay_TextBox.Text
        Main.WriteINI("TSP_Series_Instrument", "TSP_I_Commands_Delay", TSP_I_Commands_Delay_TextBox.Text)
        Main.S_TSP_I_Commands_Delay = TSP_I_Commands_Delay_TextBox.Text
        Main.WriteINI("TSP_Series_Instrument", "TSP_I_Responce_Delay", TSP_I_Responce_Delay_TextBox.Text)
        Main.S_TSP_I_Responce_Delay = TSP_I_Responce_Delay_TextBox.Text


    End Sub

#End Region

End Class
