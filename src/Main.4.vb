' Handles the main form's menu items and checkboxes. It opens or refocuses the secondary windows:
' relay board control, about box, Aardvark setup and TSP instrument setup. It also shows the help
' files, bulk-sets the scan and log checkboxes for the fuel gauge chosen in FuelGauge_ComboBox,
' and saves checkbox states to the INI file under the "CheckBoxes" section. Secondary windows
' share one pattern: a window that can be selected is restored and brought forward, and otherwise
' it is given Main's icon, filled from stored settings and shown. Changing a checkbox from code
' raises its CheckedChanged handler, so the bulk setters also trigger the per-box INI writes and
' the cascades between paired boxes.
Imports System.IO
Imports System.Security
Imports System.Security.Permissions
Imports Microsoft.VisualBasic.FileIO
Imports System.Environment


Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ' Hidden owner of the help windows, made on first use.
    Private mHelpParent As Form

    ''' <summary>
    ''' A relay window that is open and selectable is only restored. Otherwise it is prepared and
    ''' shown, and its address and register pictures are filled only when RegularCheck(1) returns 0.
    ''' </summary>
    Private Sub ControlRelayBoardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ControlRelayBoardToolStripMenuItem.Click
        If Relay_Board_Control.CanSelect = True Then                                            ' If Relay_Board_Control is already open in the background...
            Relay_Board_Control.WindowState = FormWindowState.Normal                            ' Set window to normal
            Relay_Board_Control.BringToFront()                                                  ' Bring Relay_Board_Control to the front again
        Else                                                                                    ' Or else
            Relay_Board_Control.Icon = Me.Icon                                                  ' Set the icon to the same icon as Main
            Relay_Board_Control.Text = Relay_Board_Control.Text & "    (" & RunInstance & " Instance)"                 ' Add instance number to the Relay_Board_Control window
            If RegularCheck(1) = 0 Then                                                         ' And if Relay_Board_Control is not already open...
                If Relay_Board_Control.AddressTextLabel.Text = "" Then                          ' If no address has been read yet...
                    Relay_Board_Control.AddressTextLabel.Text = Hex(RelayBoardAddressConstant)  ' Set the address to the default in the relay board control window
                End If
                If RelayBoardOnOff.Checked = True Then                                          ' And if the relay board was on at program close...
                    CheckFillRelayBoardRegisters()                                              ' If the relay board was on, fill the window with the registers and action schemes
                End If
            End If
            Relay_Board_Control.Show()                                                          ' Show the window
        End If
    End Sub


    ''' <summary>
    ''' Shows the relay board's relay and LED state and its address jumpers as pictures, then calls
    ''' RegularCheck(2). Address is reset to RelayBoardAddressConstant first, so any address held
    ''' earlier is overwritten.
    ''' </summary>
    Public Sub CheckFillRelayBoardRegisters()

        Address = RelayBoardAddressConstant

        Dim tmpAddress As String = Hex(Address)

        Relay_Board_Control.AddressTextLabel.Text = Hex(Address)             ' Set the address text label to the default or in the INI file
        ' ReadRelayRegister's reply is parsed as hex by Val with the "&h" prefix, and the result
        ' is turned into a bit string by HextoBin. The checks below read single characters of that
        ' string by position.
        tmpAddress = Relay_Board_Control.HextoBin(CStr(Val("&h" & Relay_Board_Control.ReadRelayRegister(Address))))        ' Read the value of the relay register and convert it to binary.

        ' The all-ones string makes every check below choose the empty LED image.
        If num <= 0 Then tmpAddress = "11111111"                                    ' If the register read zero, make all relays and LEDs off
        RelayRegister = tmpAddress                                                  ' Set the relay register variable to current register value.

        ' Bits are active-low: "0" lights an LED and "1" leaves it empty. Position 8 is the
        ' rightmost character. For example, "11111110" lights only the green LED, and "11111001"
        ' lights both red LEDs. The string needs at least eight characters, because Mid past its
        ' end returns "" and CInt("") raises an exception.
        If CInt(Mid(tmpAddress, 8, 1)) = 0 Then                                     ' Check the green LED of relay zero...
            Relay_Board_Control.PictureBox1.Image = My.Resources.Green_Led_1        ' and set the image accordingly
        Else
            Relay_Board_Control.PictureBox1.Image = My.Resources.Empty_Led_1        ' and set the image accordingly
        End If

        If CInt(Mid(tmpAddress, 7, 1)) = 0 Then                                     ' Check the red LED of relay one...
            Relay_Board_Control.PictureBox2.Image = My.Resources.Red_Led_1          ' and set the image accordingly
        Else
            Relay_Board_Control.PictureBox2.Image = My.Resources.Empty_Led_1        ' and set the image accordingly
        End If

        If CInt(Mid(tmpAddress, 6, 1)) = 0 Then                                     ' Check the red LED of relay two...
            Relay_Board_Control.PictureBox3.Image = My.Resources.Red_Led_1          ' and set the image accordingly
        Else
            Relay_Board_Control.PictureBox3.Image = My.Resources.Empty_Led_1        ' and set the image accordingly
        End If

        ' The three lowest address bits map to jumpers: the rightmost character to A0, position 7
        ' to A1 and position 6 to A2. A "1" shows no jumper and a "0" shows a fitted jumper. For
        ' example, with "00000101", A0 and A2 show No_Jumper and A1 shows Jumper.
        If Microsoft.VisualBasic.Right(Relay_Board_Control.HextoBin(Address), 1) = "1" Then
            Relay_Board_Control.A0PictureBox.Image = My.Resources.No_Jumper         ' Set jumper images...
        Else
            Relay_Board_Control.A0PictureBox.Image = My.Resources.Jumper            ' depending on the binary address
        End If

        If Mid(Relay_Board_Control.HextoBin(Address), 7, 1) = "1" Then
            Relay_Board_Control.A1PictureBox.Image = My.Resources.No_Jumper        ' Set jumper images...
        Else
            Relay_Board_Control.A1PictureBox.Image = My.Resources.Jumper           ' depending on the binary address
        End If

        If Mid(Relay_Board_Control.HextoBin(Address), 6, 1) = "1" Then
            Relay_Board_Control.A2PictureBox.Image = My.Resources.No_Jumper        ' Set jumper images...
        Else
            Relay_Board_Control.A2PictureBox.Image = My.Resources.Jumper           ' depending on the binary address
        End If

        Call RegularCheck(2)                                             ' Check current action schemes and set the listboxes accordingly
    End Sub

    ''' <summary>
    ''' Restores the about box if it is already selectable; otherwise gives it Main's icon and shows
    ''' it.
    ''' </summary>
    Private Sub AbautToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AbautToolStripMenuItem.Click
        If About_Box.CanSelect = True Then
            About_Box.WindowState = FormWindowState.Normal
            About_Box.BringToFront()
        Else
            About_Box.Icon = Me.Icon
            About_Box.Show()
        End If
    End Sub

    ''' <summary>
    ''' Shows the user guide help file from the application folder, or warns when that file is
    ''' missing. The help window is owned by mHelpParent, a hidden form created on the first
    ''' successful request. The used-hardware handler below shares that same owner.
    ''' </summary>
    Private Sub UserGuadeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UserGuadeToolStripMenuItem.Click
        If (Not System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Keithley_Setup.chm")) Then
            MsgBox("The file 'Keithley_Setup.chm' is not found" & Chr(13) & "in the application folder.", MsgBoxStyle.Exclamation, "Warning !")
            ' Lets pending window messages be processed after the message box closes, before the
            ' handler returns.
            System.Windows.Forms.Application.DoEvents()
        ElseIf mHelpParent Is Nothing Then
            mHelpParent = New System.Windows.Forms.Form()
            System.Windows.Forms.Help.ShowHelp(mHelpParent, My.Application.Info.DirectoryPath & "\Keithley_Setup.chm")
        Else
            System.Windows.Forms.Help.ShowHelp(mHelpParent, My.Application.Info.DirectoryPath & "\Keithley_Setup.chm")
        End If
    End Sub

    ''' <summary>
    ''' Works like the user guide handler, but for Used_Hardware.chm, and shares the same
    ''' mHelpParent owner.
    ''' </summary>
    Private Sub UsedHardwareToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UsedHardwareToolStripMenuItem.Click
        If (Not System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Used_Hardware.chm")) Then
            MsgBox("The file 'Used_Hardware.chm' is not found" & Chr(13) & "in the application folder.", MsgBoxStyle.Exclamation, "Warning !")
            System.Windows.Forms.Application.DoEvents()
        ElseIf mHelpParent Is Nothing Then
            mHelpParent = New System.Windows.Forms.Form()
            System.Windows.Forms.Help.ShowHelp(mHelpParent, My.Application.Info.DirectoryPath & "\Used_Hardware.chm")
        Else
            System.Windows.Forms.Help.ShowHelp(mHelpParent, My.Application.Info.DirectoryPath & "\Used_Hardware.chm")
        End If
    End Sub

    ''' <summary>
    ''' Ticks every scan checkbox of the fuel gauge selected in FuelGauge_ComboBox. Index 0 covers
    ''' the 27 boxes in the array, CheckBox136, 150 to 155 and the lifetime/DA status block scan
    ''' boxes. Index 1 covers 156 to 189 and index 2 covers 300 to 370, both found by name in their
    ''' panel. Any other index changes only the custom boxes.
    ''' </summary>
    Private Sub SetScanAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetScanAllToolStripMenuItem.Click
        Dim chkBoxes() As CheckBox = {CheckBox101, CheckBox102, CheckBox103, CheckBox104, CheckBox105, CheckBox106, CheckBox107, CheckBox108, CheckBox109, CheckBox110, _
                                      CheckBox111, CheckBox112, CheckBox113, CheckBox114, CheckBox115, CheckBox116, CheckBox117, CheckBox118, CheckBox119, CheckBox120, _
                                      CheckBox121, CheckBox122, CheckBox123, CheckBox124, CheckBox125, CheckBox126, CheckBox127}

        If FuelGauge_ComboBox.SelectedIndex = 0 Then
            For i As Integer = 0 To UBound(chkBoxes)
                chkBoxes(i).Checked = True
            Next i
            CheckBox136.Checked = True

            For y As Integer = 150 To 155
                ' Controls(name) searches only the panel's direct children and returns Nothing for
                ' a missing name. Every number in the range must therefore exist as a checkbox
                ' directly in that panel, or the Checked assignment throws.
                CType(Bq40z50_Panel.Controls("CheckBox" & y), CheckBox).Checked = True
            Next y

            CheckBox_Scan_LT1.Checked = True
            CheckBox_Scan_LT2.Checked = True
            CheckBox_Scan_LT3.Checked = True
            CheckBox_Scan_LT4.Checked = True
            CheckBox_Scan_LT5.Checked = True
            CheckBox_Scan_DAStat1.Checked = True
            CheckBox_Scan_DAStat2.Checked = True
        ElseIf FuelGauge_ComboBox.SelectedIndex = 1 Then
            For y As Integer = 156 To 189
                CType(Bq27742G1_Panel.Controls("CheckBox" & y), CheckBox).Checked = True
            Next y
        ElseIf FuelGauge_ComboBox.SelectedIndex = 2 Then
            For y As Integer = 300 To 370
                CType(Bq27z561R1_Panel.Controls("CheckBox" & y), CheckBox).Checked = True
            Next y
        End If

        ' This loop runs for every fuel gauge selection. A custom slot is ticked only when its
        ' name label differs from the default text. For example, a slot whose label still reads
        ' "Custom 3" is skipped.
        For x As Integer = 1 To 6

            If Custom_GroupBox.Controls("Label_Custom_Name_" & x).Text <> "Custom " & x Then
                CType(Custom_GroupBox.Controls("CheckBox_Scan_Custom_" & x), CheckBox).Checked = True
            End If

        Next x
    End Sub

    ''' <summary>
    ''' Unticks the scan checkboxes of the selected fuel gauge. Because the scan handlers (for
    ''' example CheckBox101's) also untick their paired log box and blank its value, this clears
    ''' logging for those entries too.
    ''' </summary>
    Private Sub SetScanNoneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetScanNoneToolStripMenuItem.Click
        Dim chkBoxes() As CheckBox = {CheckBox101, CheckBox102, CheckBox103, CheckBox104, CheckBox105, CheckBox106, CheckBox107, CheckBox108, CheckBox109, CheckBox110, _
                                      CheckBox111, CheckBox112, CheckBox113, CheckBox114, CheckBox115, CheckBox116, CheckBox117, CheckBox118, CheckBox119, CheckBox120, _
                                      CheckBox121, CheckBox122, CheckBox123, CheckBox124, CheckBox125, CheckBox126, CheckBox127}

        ' Both flags are cleared before any box changes, so handlers raised by the unticking below
        ' already see them as False.
        ScanCheckBoxes = False
        LogCheckBoxes = False

        If FuelGauge_ComboBox.SelectedIndex = 0 Then
            For i As Integer = 0 To UBound(chkBoxes)
                chkBoxes(i).Checked = False
            Next i
            CheckBox136.Checked = False

            For y As Integer = 150 To 155
                CType(Bq40z50_Panel.Controls("CheckBox" & y), CheckBox).Checked = False
            Next y

            ' Unlike the set-all handler, custom slots are handled only for index 0. Renamed slots
            ' also get their value label and tooltip blanked.
            For x As Integer = 1 To 6

                If Custom_GroupBox.Controls("Label_Custom_Name_" & x).Text <> "Custom " & x Then
                    CType(Custom_GroupBox.Controls("CheckBox_Scan_Custom_" & x), CheckBox).Checked = False
                    Custom_GroupBox.Controls("Label_Custom_Val_" & x).Text = ""
                    ToolTip.SetToolTip(Custom_GroupBox.Controls("Label_Custom_Val_" & x), "")
                End If
            Next x

            CheckBox_Scan_LT1.Checked = False
            CheckBox_Scan_LT2.Checked = False
            CheckBox_Scan_LT3.Checked = False
            CheckBox_Scan_LT4.Checked = False
            CheckBox_Scan_LT5.Checked = False
            CheckBox_Scan_DAStat1.Checked = False
            CheckBox_Scan_DAStat2.Checked = False
        ElseIf FuelGauge_ComboBox.SelectedIndex = 1 Then
            For y As Integer = 156 To 189
                CType(Bq27742G1_Panel.Controls("CheckBox" & y), CheckBox).Checked = False
            Next y
        ElseIf FuelGauge_ComboBox.SelectedIndex = 2 Then
            For y As Integer = 300 To 370
                CType(Bq27z561R1_Panel.Controls("CheckBox" & y), CheckBox).Checked = False
            Next y
        End If
    End Sub

    ''' <summary>
    ''' Ticks every log checkbox of the selected fuel gauge. Log box numbers are the scan box
    ''' numbers minus 100 (1 with 101, 56 with 156, 200 with 300), matching the pairing used by the
    ''' scan handlers below.
    ''' </summary>
    Private Sub SetLogAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetLogAllToolStripMenuItem.Click
        Dim chkBoxes() As CheckBox = {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10, _
                                      CheckBox11, CheckBox12, CheckBox13, CheckBox14, CheckBox15, CheckBox16, CheckBox17, CheckBox18, CheckBox19, CheckBox20, _
                                      CheckBox21, CheckBox22, CheckBox23, CheckBox24, CheckBox25, CheckBox26, CheckBox27}

        ' Both flags are set before the boxes change, so the CheckedChanged handlers raised by the
        ' loops below already see them as True.
        LogCheckBoxes = True
        ScanCheckBoxes = True

        If FuelGauge_ComboBox.SelectedIndex = 0 Then
            For i As Integer = 0 To UBound(chkBoxes)
                chkBoxes(i).Checked = True
            Next i
            CheckBox36.Checked = True

            For y As Integer = 50 To 55
                CType(Bq40z50_Panel.Controls("CheckBox" & y), CheckBox).Checked = True
            Next y

            ' Each lifetime and DA status group names its log boxes with a 1-based suffix, and the
            ' loop bound is the number of boxes it ticks in that group.
            For y As Integer = 1 To 19
                CType(LifetimeDataBlock1_GroupBox.Controls("CheckBox_LT1_Log_" & y), CheckBox).Checked = True
            Next y

            For y As Integer = 1 To 8
                CType(LifetimeDataBlock2_GroupBox.Controls("CheckBox_LT2_Log_" & y), CheckBox).Checked = True
            Next y

            Dim subLT3 As Integer
            ' The number of LT3 log boxes depends on the first character of VerValue. For example,
            ' "3.0" ticks only CheckBox_LT3_Log_1, and any other leading character ticks boxes 1
            ' to 8.
            If Microsoft.VisualBasic.Left(VerValue.Text, 1) = "3" Then
                subLT3 = 1
            Else
                subLT3 = 8
            End If
            For y As Integer = 1 To subLT3
                CType(LifetimeDataBlock3_GroupBox.Controls("CheckBox_LT3_Log_" & y), CheckBox).Checked = True
            Next y

            For y As Integer = 1 To 16
                CType(LifetimeDataBlock4_GroupBox.Controls("CheckBox_LT4_Log_" & y), CheckBox).Checked = True
            Next y

            For y As Integer = 1 To 16
                CType(LifetimeDataBlock5_GroupBox.Controls("CheckBox_LT5_Log_" & y), CheckBox).Checked = True
            Next y

            For y As Integer = 1 To 16
                CType(DAStatus1_GroupBox.Controls("CheckBox_DAStat1_Log_" & y), CheckBox).Checked = True
            Next y

            Dim subDAStat2 As Integer
            ' A version starting with "1" ticks DA status 2 log boxes 1 to 7; any other version
            ' ticks 1 to 8.
            If Microsoft.VisualBasic.Left(VerValue.Text, 1) = "1" Then
                subDAStat2 = 7
            Else
                subDAStat2 = 8
            End If
            For y As Integer = 1 To subDAStat2
                CType(DAStatus2_GroupBox.Controls("CheckBox_DAStat2_Log_" & y), CheckBox).Checked = True
            Next y

            For x As Integer = 1 To 6

                If Custom_GroupBox.Controls("Label_Custom_Name_" & x).Text <> "Custom " & x Then
                    CType(Custom_GroupBox.Controls("CheckBox_Custom_Log_" & x), CheckBox).Checked = True
                End If

            Next x

            ' The block-level scan boxes are ticked along with their log boxes for index 0.
            CheckBox_Scan_LT1.Checked = True
            CheckBox_Scan_LT2.Checked = True
            CheckBox_Scan_LT3.Checked = True
            CheckBox_Scan_LT4.Checked = True
            CheckBox_Scan_LT5.Checked = True
            CheckBox_Scan_DAStat1.Checked = True
            CheckBox_Scan_DAStat2.Checked = True
        ElseIf FuelGauge_ComboBox.SelectedIndex = 1 Then
            For y As Integer = 56 To 89
                CType(Bq27742G1_Panel.Controls("CheckBox" & y), CheckBox).Checked = True
            Next y
        ElseIf FuelGauge_ComboBox.SelectedIndex = 2 Then
            For y As Integer = 200 To 270
                CType(Bq27z561R1_Panel.Controls("CheckBox" & y), CheckBox).Checked = True
            Next y
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the set-all log handler with False, using the same version-dependent counts. It
    ''' leaves the scan boxes and the ScanCheckBoxes and LogCheckBoxes flags unchanged.
    ''' </summary>
    Private Sub SetLogNoneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetLogNoneToolStripMenuItem.Click
        Dim chkBoxes() As CheckBox = {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10, _
                                      CheckBox11, CheckBox12, CheckBox13, CheckBox14, CheckBox15, CheckBox16, CheckBox17, CheckBox18, CheckBox19, CheckBox20, _
                                      CheckBox21, CheckBox22, CheckBox23, CheckBox24, CheckBox25, CheckBox26, CheckBox27}

        If FuelGauge_ComboBox.SelectedIndex = 0 Then
            For i As Integer = 0 To UBound(chkBoxes)
                chkBoxes(i).Checked = False
            Next i
            CheckBox36.Checked = False

            For y As Integer = 50 To 55
                CType(Bq40z50_Panel.Controls("CheckBox" & y), CheckBox).Checked = False
            Next y

            For y As Integer = 1 To 19
                CType(LifetimeDataBlock1_GroupBox.Controls("CheckBox_LT1_Log_" & y), CheckBox).Checked = False
            Next y

            For y As Integer = 1 To 8
                CType(LifetimeDataBlock2_GroupBox.Controls("CheckBox_LT2_Log_" & y), CheckBox).Checked = False
            Next y

            Dim subLT3 As Integer
            If Microsoft.VisualBasic.Left(VerValue.Text, 1) = "3" Then
                subLT3 = 1
            Else
                subLT3 = 8
            End If
            For y As Integer = 1 To subLT3
                CType(LifetimeDataBlock3_GroupBox.Controls("CheckBox_LT3_Log_" & y), CheckBox).Checked = False
            Next y

            For y As Integer = 1 To 16
                CType(LifetimeDataBlock4_GroupBox.Controls("CheckBox_LT4_Log_" & y), CheckBox).Checked = False
            Next y

            For y As Integer = 1 To 16
                CType(LifetimeDataBlock5_GroupBox.Controls("CheckBox_LT5_Log_" & y), CheckBox).Checked = False
            Next y

            For y As Integer = 1 To 16
                CType(DAStatus1_GroupBox.Controls("CheckBox_DAStat1_Log_" & y), CheckBox).Checked = False
            Next y

            Dim subDAStat2 As Integer
            If Microsoft.VisualBasic.Left(VerValue.Text, 1) = "1" Then
                subDAStat2 = 7
            Else
                subDAStat2 = 8
            End If
            For y As Integer = 1 To subDAStat2
                CType(DAStatus2_GroupBox.Controls("CheckBox_DAStat2_Log_" & y), CheckBox).Checked = False
            Next y

            For x As Integer = 1 To 6

                If Custom_GroupBox.Controls("Label_Custom_Name_" & x).Text <> "Custom " & x Then
                    CType(Custom_GroupBox.Controls("CheckBox_Custom_Log_" & x), CheckBox).Checked = False
                End If

            Next x

        ElseIf FuelGauge_ComboBox.SelectedIndex = 1 Then
            For y As Integer = 56 To 89
                CType(Bq27742G1_Panel.Controls("CheckBox" & y), CheckBox).Checked = False
            Next y
        ElseIf FuelGauge_ComboBox.SelectedIndex = 2 Then
            For y As Integer = 200 To 270
                CType(Bq27z561R1_Panel.Controls("CheckBox" & y), CheckBox).Checked = False
            Next y
        End If
    End Sub

    ''' <summary>
    ''' A selectable Aardvark setup window is only restored. Otherwise it is loaded with the stored
    ''' I2C_Speed and pull-up choice and shown.
    ''' </summary>
    Private Sub AardvarkSpeedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AardvarkSpeedToolStripMenuItem.Click
        If Aardvark_Setup.CanSelect = True Then
            Aardvark_Setup.WindowState = FormWindowState.Normal
            Aardvark_Setup.BringToFront()
        Else
            Aardvark_Setup.Icon = Me.Icon
            Aardvark_Setup.Text = Aardvark_Setup.Text & "    (" & RunInstance & " Instance)"
            Aardvark_Setup.I2C_SpeedBox.Text = I2C_Speed

            ' One of the two radio buttons is always checked, so the window opens with a pull-up
            ' choice made.
            If pullUps = True Then
                Aardvark_Setup.PullUpONRadioButton.Checked = True
            Else
                Aardvark_Setup.PullUpOFFRadioButton.Checked = True
            End If

            Aardvark_Setup.Show()
        End If
    End Sub

    ''' <summary>
    ''' A selectable TSP setup window is only restored. Otherwise every field is loaded from the
    ''' stored settings before the window is shown.
    ''' </summary>
    Private Sub TSP_Inst_Setup_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TSP_Inst_Setup_ToolStripMenuItem.Click
        If TSP_Instrument_Setup.CanSelect = True Then
            TSP_Instrument_Setup.WindowState = FormWindowState.Normal
            TSP_Instrument_Setup.BringToFront()
        Else
            TSP_Instrument_Setup.Icon = Me.Icon
            TSP_Instrument_Setup.Text = TSP_Instrument_Setup.Text & "    (" & RunInstance & " Instance)"

            With TSP_Instrument_Setup
                ' The port list is filled once; GetSerialPortNames appends.
                If .COM_Port_ComboBox.Items.Count = 0 Then GetSerialPortNames()
                ' PortName and the other stored values are list indices, not texts. Each must lie
                ' within its combo box's items, because setting SelectedIndex out of range raises
                ' an exception.
                .COM_Port_ComboBox.SelectedIndex = PortName
                .Baud_Rate_ComboBox.SelectedIndex = BaudRateIndex
                .Data_Bits_ComboBox.SelectedIndex = DataBitsIndex
                .Stop_Bits_ComboBox.SelectedIndex = StopBitsIndex
                .Parity_ComboBox.SelectedIndex = ParityIndex
                .Flow_Control_ComboBox.SelectedIndex = FlowContIndex
                .COM_Check_Command_TextBox.Text = COMIdentificationQuery
                .USB_Check_Command_TextBox.Text = USBIdentificationQuery
                .VISAResourceStringTextBox.Text = VISAResourceString

                ' The stored arrays are zero-based and the text box names are one-based, hence i -
                ' 1. The loop bounds give the number of commands per group: 5 for charge2,
                ' discharge2, V and I, 8 for init, 2 for output enable and disable, and 10 for
                ' charge and discharge.
                For i As Integer = 1 To 5
                    .Start_Charge2_GroupBox.Controls("TSP_Charge2_TextBox_" & i).Text = S_TSP_Charge2(i - 1)
                    .Start_DisCharge2_GroupBox.Controls("TSP_Discharge2_TextBox_" & i).Text = S_TSP_Discharge2(i - 1)
                    .TSP_V_Read_GroupBox.Controls("TSP_V_TextBox_" & i).Text = S_TSP_V(i - 1)
                    .TSP_I_Read_GroupBox.Controls("TSP_I_TextBox_" & i).Text = S_TSP_I(i - 1)
                Next i
                For i As Integer = 1 To 8
                    .TSP_Init_GroupBox.Controls("TSP_Init_TextBox_" & i).Text = S_TSP_Init(i - 1)
                Next i
                For i As Integer = 1 To 2
                    .Enable_Disable_Output_GroupBox.Controls("TSP_Enable_Output_TextBox_" & i).Text = S_TSP_Enable_Output(i - 1)
                    .Enable_Disable_Output_GroupBox.Controls("TSP_Disable_Output_TextBox_" & i).Text = S_TSP_Disable_Output(i - 1)
                Next i
                For i As Integer = 1 To 10
                    .Start_Charge_GroupBox.Controls("TSP_Charge_TextBox_" & i).Text = S_TSP_Charge(i - 1)
                    .Start_DisCharge_GroupBox.Controls("TSP_Discharge_TextBox_" & i).Text = S_TSP_Discharge(i - 1)
                Next i

                .TSP_Init_Delay_TextBox.Text = S_TSP_Init_Delay
                .TSP_En_Dis_Delay_TextBox.Text = S_TSP_En_Dis_Delay
                .TSP_Charge_Commands_Delay_TextBox.Text = S_TSP_Charge_Commands_Delay
                .TSP_Charge2_Commands_Delay_TextBox.Text = S_TSP_Charge2_Commands_Delay
                .TSP_Discharge_Commands_Delay_TextBox.Text = S_TSP_Discharge_Commands_Delay
                .TSP_Discharge2_Commands_Delay_TextBox.Text = S_TSP_Discharge2_Commands_Delay
                .TSP_V_Commands_Delay_TextBox.Text = S_TSP_V_Commands_Delay
                .TSP_V_Responce_Delay_TextBox.Text = S_TSP_V_Responce_Delay
                .TSP_I_Commands_Delay_TextBox.Text = S_TSP_I_Commands_Delay
                .TSP_I_Responce_Delay_TextBox.Text = S_TSP_I_Responce_Delay

                ' Any ChannelnUse value other than exactly "USB" selects the COM port option.
                If ChannelnUse = "USB" Then
                    .USBPortRadioButton.Checked = True
                Else
                    .COMPortRadioButton.Checked = True
                End If
                .Display_TSP_Values.Checked = TSP_Meas_Panel
            End With

            TSP_Instrument_Setup.Show()
        End If
    End Sub

#Region "TSP Ins CheckBox's"
    ''' <summary>
    ''' Pairs with the handler for box 11: ticking box 1 forces box 11 on, and unticking box 11
    ''' forces box 1 off. Box 1 can therefore only be on while box 11 is on. Each forced change
    ''' raises the other handler, which writes its own INI entry.
    ''' </summary>
    Private Sub TSP_Ins_CheckBox_1_CheckedChanged(sender As Object, e As EventArgs) Handles TSP_Ins_CheckBox_1.CheckedChanged
        If TSP_Ins_CheckBox_1.Checked = True Then
            TSP_Ins_CheckBox_11.Checked = True 'Set Checkbox11 true if checkbox1 is true
            WriteINI("CheckBoxes", "TSP_Ins_CheckBox_1", "1")
        Else
            WriteINI("CheckBoxes", "TSP_Ins_CheckBox_1", "0")
        End If
    End Sub

    ''' <summary>
    ''' Follows the same rule for boxes 2 and 22 as for boxes 1 and 11.
    ''' </summary>
    Private Sub TSP_Ins_CheckBox_2_CheckedChanged(sender As Object, e As EventArgs) Handles TSP_Ins_CheckBox_2.CheckedChanged
        If TSP_Ins_CheckBox_2.Checked = True Then
            TSP_Ins_CheckBox_22.Checked = True 'Set Checkbox22 true if checkbox2 is true
            WriteINI("CheckBoxes", "TSP_Ins_CheckBox_2", "1")
        Else
            WriteINI("CheckBoxes", "TSP_Ins_CheckBox_2", "0")
        End If
    End Sub

    ''' <summary>
    ''' Unticking box 11 also clears the voltage value and its tooltip, so no stale reading stays on
    ''' screen.
    ''' </summary>
    Private Sub TSP_Ins_CheckBox_11_CheckedChanged(sender As Object, e As EventArgs) Handles TSP_Ins_CheckBox_11.CheckedChanged
        If TSP_Ins_CheckBox_11.Checked = True Then
            WriteINI("CheckBoxes", "TSP_Ins_CheckBox_11", "1")
        Else
            WriteINI("CheckBoxes", "TSP_Ins_CheckBox_11", "0")
            TSP_Ins_CheckBox_1.Checked = False
            TSP_Ins_V_Value.Text = "" 'Set the Voltage value to blank when this box is unchecked
            ToolTip.SetToolTip(TSP_Ins_V_Value, "")
        End If
    End Sub

    ''' <summary>
    ''' Unticking box 22 clears the current value and its tooltip in the same way as box 11 does for
    ''' voltage.
    ''' </summary>
    Private Sub TSP_Ins_CheckBox_22_CheckedChanged(sender As Object, e As EventArgs) Handles TSP_Ins_CheckBox_22.CheckedChanged
        If TSP_Ins_CheckBox_22.Checked = True Then
            WriteINI("CheckBoxes", "TSP_Ins_CheckBox_22", "1")
        Else
            WriteINI("CheckBoxes", "TSP_Ins_CheckBox_22", "0")
            TSP_Ins_CheckBox_2.Checked = False
            TSP_Ins_I_Value.Text = "" 'Set the Current value to blank when this box is unchecked
            ToolTip.SetToolTip(TSP_Ins_I_Value, "")
        End If
    End Sub
#End Region

#Region "FuelGauge Device Selection"
    ''' <summary>
    ''' The three menu items set the combo box to 0, 1 or 2, the same indices the bulk scan and log
    ''' handlers use to choose a device panel.
    ''' </summary>
    Private Sub Bq40z50ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Bq40z50ToolStripMenuItem.Click
        FuelGauge_ComboBox.SelectedIndex = 0
    End Sub

    Private Sub Bq27742G1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Bq27742G1ToolStripMenuItem.Click
        FuelGauge_ComboBox.SelectedIndex = 1
    End Sub

    Private Sub Bq27z561R1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Bq27z561R1ToolStripMenuItem.Click
        FuelGauge_ComboBox.SelectedIndex = 2
    End Sub
#End Region

#Region "Checkboxes Scan Values  (Check For Changes)"
    ''' <summary>
    ''' Saves the scan box state as "1" or "0" under its own name. Unticking it also unticks its
    ''' paired log box (101 with 1) and blanks the read value. Focus then moves to the Bq40z50
    ''' panel.
    ''' </summary>
    Private Sub CheckBox101_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox101.CheckedChanged
        If CheckBox101.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox101", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox101", "0")
            'If the scan checkbox is false/off then clear the log checkbox and value
            CheckBox1.Checked = False 'Set off value of this box off
            ManufacturerAccessValue.Text = "" 'Set the Read Value back to default
        End If
        Bq40z50_Panel.Focus()
    End Sub

    Private Sub CheckBox102_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox102.CheckedChanged
        If CheckBox102.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox102", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox102", "0")
            'If the scan checkbox is false/off then clear the log checkbox and value
            CheckBox2.Checked = False 'Set off value of this box off
            RemainingCapAlarmValue.Text = "" 'Set the Read Value back to default
        End If
        Bq40z50_Panel.Focus()
    End Sub

    Private Sub CheckBox103_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox103.CheckedChanged
        If CheckBox103.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox103", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox103", "0")
            'If the scan checkbox is false/off then clear the log checkbox and value
            CheckBox3.Checked = False  'Set off value of this box off
            RemainingTimeAlarmValue.Text = "" 'Set the Read Value back to default
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' Works like its neighbours, but on untick it also resets the status label and greys the 16
    ''' indicators BatMod0 to BatMod15 in RegStatusPanel.
    ''' </summary>
    Private Sub CheckBox104_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox104.CheckedChanged
        If CheckBox104.Checked = False Then
            'If the scan checkbox is false/off then clear the log checkbox and value
            CheckBox4.Checked = False 'Set off value of this box off
            BatMod_ManStaus_Value.Text = "" 'Set the Read Value back to default

            'Reset the BatMod Or ManStatus label and red/green led's
            If FuelGauge_ComboBox.SelectedIndex = 0 And BatteryModeLabel.Text = "Battery Mode" Then
                BatMod_ManStaus_Label.Text = "Battery Mode"
            Else
                BatMod_ManStaus_Label.Text = "Manufacturing Status"
            End If

            'Blank out the BatMod or ManStatus recquirement block
            For x As Integer = 0 To 15
                RegStatusPanel.Controls("BatMod" & x).BackColor = Color.LightGray
            Next x
            WriteINI("CheckBoxes", "CheckBox104", "0")
        Else
            WriteINI("CheckBoxes", "CheckBox104", "1")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' Follows the same save-and-clear pattern as CheckBox101, pairing scan box 105 with log box 5
    ''' and the AtRate value.
    ''' </summary>
    Private Sub CheckBox105_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox105.CheckedChanged
        If CheckBox105.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox105", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox105", "0")
            'If the scan checkbox is false/off then clear the log checkbox and value
            CheckBox5.Checked = False 'Set off value of this box off
            AtRateValue.Text = "" 'Set the Read Value back to default
        End If
        Bq40z50_Panel.Focus()
    End Sub
#End Region

End Class
