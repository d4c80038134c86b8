' Drives a Windows Forms front end that reads a battery fuel gauge over I2C through an Aardvark
' adapter and shows the results. The Refresh handler finds a responding bus address if none is set
' and checks the gauge identity for the type chosen in the combo box. It adapts the layout to the
' reported version, then runs the shared read sequence: I2CRead, statusRegistryFill, ProgressBar
' and ProgBar. Two timers repeat that sequence for continuous scanning and auto-cycling, and they
' also feed the charts and append buffered log text to a file. Every hardware entry point first
' checks NewGauges_Data_Flash.InterruptAllowed, and the timers defer their work through request
' flags while it is False.
Option Strict Off
Option Explicit On
Imports Aardvark
Imports System.IO
Imports System.Math
Imports System.Net.Mail
Imports System.Drawing.Printing

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Checkbox's values"

    ''' <summary>
    ''' Saves the box state to the INI CheckBoxes section as "1" or "0". Unticking also unticks
    ''' every DAStatus2 log box and blanks its value label, so the rows show no stale readings.
    ''' </summary>
    Private Sub CheckBox_Scan_DAStat2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Scan_DAStat2.CheckedChanged

        If CheckBox_Scan_DAStat2.Checked Then
            WriteINI("CheckBoxes", "CheckBox_Scan_DAStat2", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_Scan_DAStat2", "0")
            Dim k1 As Integer
            ' Gauges reporting version 1 have 7 DAStatus2 rows and others have
            ' 8, matching the row 8 hiding done on refresh.
            If Val(VerValue.Text) = 1 Then
                k1 = 7
            Else
                k1 = 8
            End If
            For k = 1 To k1
                ' The row controls are looked up by names such as "CheckBox_DAStat2_Log_3", so a
                ' control with each generated name must exist in the group box or the property
                ' access fails.
                DirectCast(DAStatus2_GroupBox.Controls("CheckBox" & "_" & "DAStat2" & "_" & "Log" & "_" & k), CheckBox).Checked = False
                DAStatus2_GroupBox.Controls("Label" & "_" & "DAStat2" & "_" & "Val" & "_" & k).Text = ""
            Next
        End If
        Bq40z50_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Ticking a custom log box also ticks the matching scan box. This keeps the rule that a logged
    ''' custom item is always being scanned; the scan handlers enforce the reverse direction.
    ''' </summary>
    Private Sub CheckBox_Custom_Log_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Custom_Log_1.CheckedChanged

        If CheckBox_Custom_Log_1.Checked Then
            CheckBox_Scan_Custom_1.Checked = True
        End If
        Bq40z50_Panel.Focus()

    End Sub

    Private Sub CheckBox_Custom_Log_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Custom_Log_2.CheckedChanged

        If CheckBox_Custom_Log_2.Checked Then
            CheckBox_Scan_Custom_2.Checked = True
        End If
        Bq40z50_Panel.Focus()

    End Sub

    Private Sub CheckBox_Custom_Log_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Custom_Log_3.CheckedChanged

        If CheckBox_Custom_Log_3.Checked Then
            CheckBox_Scan_Custom_3.Checked = True
        End If
        Bq40z50_Panel.Focus()

    End Sub

    Private Sub CheckBox_Custom_Log_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Custom_Log_4.CheckedChanged

        If CheckBox_Custom_Log_4.Checked Then
            CheckBox_Scan_Custom_4.Checked = True
        End If
        Bq40z50_Panel.Focus()

    End Sub

    Private Sub CheckBox_Custom_Log_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Custom_Log_5.CheckedChanged

        If CheckBox_Custom_Log_5.Checked Then
            CheckBox_Scan_Custom_5.Checked = True
        End If
        Bq40z50_Panel.Focus()

    End Sub

    Private Sub CheckBox_Custom_Log_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Custom_Log_6.CheckedChanged

        If CheckBox_Custom_Log_6.Checked Then
            CheckBox_Scan_Custom_6.Checked = True
        End If
        Bq40z50_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Unticking a custom scan box unticks its log box and clears the value label and tooltip.
    ''' Setting the log box False re-enters its handler, but that handler acts only on a tick, so
    ''' the two handlers never loop.
    ''' </summary>
    Private Sub CheckBox_Scan_Custom_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Scan_Custom_1.CheckedChanged

        If CheckBox_Scan_Custom_1.Checked = False Then
            CheckBox_Custom_Log_1.Checked = False
            Label_Custom_Val_1.Text = ""
            ToolTip.SetToolTip(Label_Custom_Val_1, "")
        End If
        Bq40z50_Panel.Focus()

    End Sub

    Private Sub CheckBox_Scan_Custom_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Scan_Custom_2.CheckedChanged

        If CheckBox_Scan_Custom_2.Checked = False Then
            CheckBox_Custom_Log_2.Checked = False
            Label_Custom_Val_2.Text = ""
            ToolTip.SetToolTip(Label_Custom_Val_2, "")
        End If
        Bq40z50_Panel.Focus()

    End Sub

    Private Sub CheckBox_Scan_Custom_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Scan_Custom_3.CheckedChanged

        If CheckBox_Scan_Custom_3.Checked = False Then
            CheckBox_Custom_Log_3.Checked = False
            Label_Custom_Val_3.Text = ""
            ToolTip.SetToolTip(Label_Custom_Val_3, "")
        End If
        Bq40z50_Panel.Focus()

    End Sub

    Private Sub CheckBox_Scan_Custom_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Scan_Custom_4.CheckedChanged

        If CheckBox_Scan_Custom_4.Checked = False Then
            CheckBox_Custom_Log_4.Checked = False
            Label_Custom_Val_4.Text = ""
            ToolTip.SetToolTip(Label_Custom_Val_4, "")
        End If
        Bq40z50_Panel.Focus()

    End Sub

    Private Sub CheckBox_Scan_Custom_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Scan_Custom_5.CheckedChanged

        If CheckBox_Scan_Custom_5.Checked = False Then
            CheckBox_Custom_Log_5.Checked = False
            Label_Custom_Val_5.Text = ""
            ToolTip.SetToolTip(Label_Custom_Val_5, "")
        End If
        Bq40z50_Panel.Focus()

    End Sub

    Private Sub CheckBox_Scan_Custom_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Scan_Custom_6.CheckedChanged

        If CheckBox_Scan_Custom_6.Checked = False Then
            CheckBox_Custom_Log_6.Checked = False
            Label_Custom_Val_6.Text = ""
            ToolTip.SetToolTip(Label_Custom_Val_6, "")
        End If
        Bq40z50_Panel.Focus()

    End Sub

#End Region

    'Refresh button click procedure
    Private Sub RefreshButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButton.Click

        ' While NewGauges_Data_Flash disallows interrupts, the refresh is dropped entirely, not
        ' deferred as the timers do.
        If NewGauges_Data_Flash.InterruptAllowed = False Then Exit Sub
        Dim numWritten As Integer
        ' The one-byte buffer is needed only to pass an array; the probe below writes zero bytes,
        ' so a device acknowledging its address is enough for a status of AA_I2C_STATUS_OK.
        Dim dataBytes(0) As Byte
        Dim ScanDevice As Integer
        dataBytes(0) = &H0

        ' The bus is scanned only when no target address is entered; an entered address is used as
        ' it stands.
        If TargetAddressTextBox.Text = "" Then
            'Search for the first device on the bus
            If RegularCheck(2) = True Then Exit Sub
            RefreshButton.ForeColor = Color.Blue
            I2CErrorLabel.Text = ""
            ' ShowErrFlag stays False for the whole scan, so probes at empty addresses do not
            ' report errors; it is set back to True after the loop.
            ShowErrFlag = False
            ' Probes every 7-bit address from 0 to 127, and the first one that acknowledges is
            ' written to the box in hex, for example 11 for 0x11.
            For ScanDevice = 0 To &H7F
                RefreshButton.Text = "Scanning - " & Hex(ScanDevice)
                ' DoEvents lets the button repaint its "Scanning - n" text on each pass, because
                ' the loop runs on the UI thread.
                Application.DoEvents()
                ' With the relay board option ticked, the address held in Address is skipped and
                ' never reported as the gauge.
                If (RelayBoardOnOff.Checked = False) OrElse (ScanDevice <> Address) Then
                    If aa_i2c_write_ext(AA_handle, ScanDevice, AA_I2C_NO_STOP, 0, dataBytes, numWritten) = AA_I2C_STATUS_OK Then
                        TargetAddressTextBox.Text = Hex(ScanDevice)
                        Exit For
                    End If
                End If
            Next ScanDevice
        End If

        RefreshButton.ForeColor = Color.Black
        RefreshButton.Text = "Refresh"
        ShowErrFlag = True
        'Code to add a time limitation for each registration copy
        'Comment it to remove the time limit
        If RegularCheck(1) = True Then Exit Sub

        ' The stored registry setting is passed through DeInc and converted with CDate. When that
        ' date is today or already past, DateDiff gives 0 or less and the Aardvark handles are
        ' closed.
        vntRegItem = CDate(DeInc(GetSetting(m_LORVIVEX_ADDIN_APPNAME, m_LORVIVEX_ADDIN_APPSECTION, m_LORVIVEX_ADDIN_APPKEY, "")))
        If DateDiff("d", Now, vntRegItem, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <= 0 Then
            If DateDiff("d", Now, vntRegItem, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <= 0 Then
                ' Closes handles 0 to num - 1, so any later adapter call in this refresh runs
                ' against closed handles.
                For i0 = 0 To (num - 1)
                    Aardvark.aa_close(i0)
                Next i0
            End If
        End If
        'Ending code to add a time limitation for each registration copy

        Select Case True
            ' Select Case True runs the first branch whose test is True, so exactly one gauge
            ' type, chosen by the combo box index, is handled.
            Case FuelGauge_ComboBox.SelectedIndex = 0
                'Code for Bq40z50 Device registers
                RelayStatusCheck()
                Check_Bq_Device_Type()
                ' The Bq40z50 branch identifies the chip only by DeviceValue being "4500". On a
                ' mismatch it beeps, clears the identity fields and stops before any register
                ' read.
                If DeviceValue.Text <> "4500" Then
                    Beep(247, 200)
                    I2CErrorLabel.Text = "Not Bq40z50!"
                    ClearValueFields()
                    ProgBar(0)
                    Exit Sub
                End If
                ' The layout depends on VerValue: version 1 hides DAStatus2 row 8, version 3
                ' switches the lifetime rows to a seconds layout, and any other version restores
                ' the "2h" layout. An empty VerValue only shows row 8 and leaves the lifetime
                ' layout unchanged.
                If VerValue.Text <> "" Then
                    If CInt(VerValue.Text) = 1 Then
                        Label_DAStat2_Name_8.Visible = False
                        Label_DAStat2_Val_8.Visible = False
                        Label_DAStat2_Unit_8.Visible = False
                        CheckBox_DAStat2_Log_8.Visible = False
                    Else
                        If CInt(VerValue.Text) = 3 Then
                            For k = 5 To 8
                                ' For version 3, LT2 value labels 5 to 8 move to X 410 and widen
                                ' to 70 so they fit larger numbers, and their units read "sec.".
                                LifetimeDataBlock2_GroupBox.Controls("Label" & "_" & "LT2" & "_" & "Val" & "_" & k).Location = New Point(410, LifetimeDataBlock2_GroupBox.Controls("Label" & "_" & "LT2" & "_" & "Val" & "_" & k).Location.Y)
                                LifetimeDataBlock2_GroupBox.Controls("Label" & "_" & "LT2" & "_" & "Val" & "_" & k).Size = New Size(70, 13)
                                LifetimeDataBlock2_GroupBox.Controls("Label" & "_" & "LT2" & "_" & "Unit" & "_" & k).Text = "sec."
                            Next k
                            Label_LT3_Unit_1.Text = "sec."
                            Label_LT3_Name_1.Location = New Point(313, Label_LT3_Name_1.Location.Y)
                            Label_LT3_Val_1.Location = New Point(410, Label_LT3_Val_1.Location.Y)
                            Label_LT3_Val_1.Size = New Size(70, 13)
                            Label_LT3_Unit_1.Location = New Point(483, Label_LT3_Unit_1.Location.Y)
                            CheckBox_LT3_Log_1.Location = New Point(522, CheckBox_LT3_Log_1.Location.Y)
                            CheckBox_Scan_LT3.Location = New Point(555, CheckBox_Scan_LT3.Location.Y)
                            For k = 2 To 8
                                LifetimeDataBlock3_GroupBox.Controls("Label" & "_" & "LT3" & "_" & "Name" & "_" & k).Visible = False
                                LifetimeDataBlock3_GroupBox.Controls("Label" & "_" & "LT3" & "_" & "Val" & "_" & k).Visible = False
                                LifetimeDataBlock3_GroupBox.Controls("Label" & "_" & "LT3" & "_" & "Unit" & "_" & k).Visible = False
                                LifetimeDataBlock3_GroupBox.Controls("CheckBox" & "_" & "LT3" & "_" & "Log" & "_" & k).Visible = False
                            Next
                            LifetimeDataBlock3_GroupBox.Size = New Size(573, 37)

                            ' The groups below are restacked top to bottom, each placed 5 pixels
                            ' below the new Bottom of the one above. The order matters: if LT3
                            ' ends at 300, LT4 starts at 305, and LT5 uses LT4's new bottom.
                            LifetimeDataBlock4_GroupBox.Location = New Point(LifetimeDataBlock4_GroupBox.Location.X, LifetimeDataBlock3_GroupBox.Bottom + 5)
                            LifetimeDataBlock5_GroupBox.Location = New Point(LifetimeDataBlock5_GroupBox.Location.X, LifetimeDataBlock4_GroupBox.Bottom + 5)
                            DAStatus1_GroupBox.Location = New Point(DAStatus1_GroupBox.Location.X, LifetimeDataBlock5_GroupBox.Bottom + 5)
                            DAStatus2_GroupBox.Location = New Point(DAStatus2_GroupBox.Location.X, DAStatus1_GroupBox.Bottom + 5)
                            Custom_GroupBox.Location = New Point(Custom_GroupBox.Location.X, DAStatus2_GroupBox.Bottom + 5)
                            Bq40z50_Panel.Focus()
                        Else
                            ' The non-version-3 layout reverses every version 3 change: value X
                            ' 440, width 40, "2h" units, all LT3 rows shown and a full height of
                            ' 104.
                            For k = 5 To 8
                                LifetimeDataBlock2_GroupBox.Controls("Label" & "_" & "LT2" & "_" & "Val" & "_" & k).Location = New Point(440, LifetimeDataBlock2_GroupBox.Controls("Label" & "_" & "LT2" & "_" & "Val" & "_" & k).Location.Y)
                                LifetimeDataBlock2_GroupBox.Controls("Label" & "_" & "LT2" & "_" & "Val" & "_" & k).Size = New Size(40, 13)
                                LifetimeDataBlock2_GroupBox.Controls("Label" & "_" & "LT2" & "_" & "Unit" & "_" & k).Text = "2h"
                            Next k
                            Label_LT3_Unit_1.Text = "2h"
                            Label_LT3_Name_1.Location = New Point(1, Label_LT3_Name_1.Location.Y)
                            Label_LT3_Val_1.Location = New Point(128, Label_LT3_Val_1.Location.Y)
                            Label_LT3_Val_1.Size = New Size(40, 13)
                            Label_LT3_Unit_1.Location = New Point(171, Label_LT3_Unit_1.Location.Y)
                            CheckBox_LT3_Log_1.Location = New Point(210, CheckBox_LT3_Log_1.Location.Y)
                            CheckBox_Scan_LT3.Location = New Point(243, CheckBox_Scan_LT3.Location.Y)
                            For k = 2 To 8
                                LifetimeDataBlock3_GroupBox.Controls("Label" & "_" & "LT3" & "_" & "Name" & "_" & k).Visible = True
                                LifetimeDataBlock3_GroupBox.Controls("Label" & "_" & "LT3" & "_" & "Val" & "_" & k).Visible = True
                                LifetimeDataBlock3_GroupBox.Controls("Label" & "_" & "LT3" & "_" & "Unit" & "_" & k).Visible = True
                                LifetimeDataBlock3_GroupBox.Controls("CheckBox" & "_" & "LT3" & "_" & "Log" & "_" & k).Visible = True
                            Next
                            LifetimeDataBlock3_GroupBox.Size = New Size(573, 104)

                            LifetimeDataBlock4_GroupBox.Location = New Point(LifetimeDataBlock4_GroupBox.Location.X, LifetimeDataBlock3_GroupBox.Bottom + 5)
                            LifetimeDataBlock5_GroupBox.Location = New Point(LifetimeDataBlock5_GroupBox.Location.X, LifetimeDataBlock4_GroupBox.Bottom + 5)
                            DAStatus1_GroupBox.Location = New Point(DAStatus1_GroupBox.Location.X, LifetimeDataBlock5_GroupBox.Bottom + 5)
                            DAStatus2_GroupBox.Location = New Point(DAStatus2_GroupBox.Location.X, DAStatus1_GroupBox.Bottom + 5)
                            Custom_GroupBox.Location = New Point(Custom_GroupBox.Location.X, DAStatus2_GroupBox.Bottom + 5)
                            Bq40z50_Panel.Focus()
                        End If
                        Label_DAStat2_Name_8.Visible = True
                        Label_DAStat2_Val_8.Visible = True
                        Label_DAStat2_Unit_8.Visible = True
                        CheckBox_DAStat2_Log_8.Visible = True
                    End If
                Else
                    Label_DAStat2_Name_8.Visible = True
                    Label_DAStat2_Val_8.Visible = True
                    Label_DAStat2_Unit_8.Visible = True
                    CheckBox_DAStat2_Log_8.Visible = True
                End If

                ' The Bq40z50 read sequence includes the header read. The Bq27742 branch omits it,
                ' while the Bq27z561 branch includes it.
                I2CHeaderRead()
                I2CRead(0)
                statusRegistryFill()
                ProgressBar()
                ProgBar(0)
                Exit Sub
            Case FuelGauge_ComboBox.SelectedIndex = 1
                'Code for Bq27742 Device registers
                RelayStatusCheck()
                Check_Bq_Device_Type()
                ' The Bq27742 and Bq27z561 branches do nothing more when the error label already
                ' reads "I2C Error!" after identification.
                If I2CErrorLabel.Text <> "I2C Error!" Then
                    If DeviceValue.Text <> "0742" Then
                        Beep(247, 200)
                        I2CErrorLabel.Text = "Not Bq27742!"
                        ClearValueFields()
                        ProgBar(0)
                        Exit Sub
                    End If
                    I2CRead(0)
                    ' The Bq27742 lock state is taken from the ControlValue text. The Bq27z561
                    ' branch instead passes the last four characters of Bq27z561_OpStat.
                    CheckLockStatus(ControlValue.Text)
                    statusRegistryFill()
                    ProgressBar()
                    ProgBar(0)
                End If
            Case FuelGauge_ComboBox.SelectedIndex = 2
                'Code for Bq27z561 Device registers
                RelayStatusCheck()
                Check_Bq_Device_Type()
                If I2CErrorLabel.Text <> "I2C Error!" Then
                    If DeviceValue.Text <> "1561" Then
                        Beep(247, 200)
                        I2CErrorLabel.Text = "Not Bq27z561!"
                        ClearValueFields()
                        ProgBar(0)
                        Exit Sub
                    End If

                    I2CHeaderRead()
                    I2CRead(0)
                    CheckLockStatus(Microsoft.VisualBasic.Right(Bq27z561_OpStat, 4))
                    statusRegistryFill()
                    ProgressBar()
                    ProgBar(0)
                End If
        End Select

    End Sub

    'Auto Fill Procedure
    Private Sub ProgressBar()
        ' Updates the battery picture, the charge text, the charge or discharge LEDs and the
        ' low-charge arrow from the RSOC and Current values left by the last read.
        Dim tempRSOC As Integer

        ' VB And binds tighter than Or, so this reads as three pairs: the display is blanked when
        ' the charge field for the selected gauge type is empty.
        If FuelGauge_ComboBox.SelectedIndex = 0 And RSOCValue.Text = "" Or FuelGauge_ComboBox.SelectedIndex = 1 And StateOfChargeValue.Text = "" Or FuelGauge_ComboBox.SelectedIndex = 2 And Bq27z561_RSOC_Value.Text = "" Then
            FuelGuageLabel.Text = ""
            ArrowPictureBox.Visible = False
            RCA_Flash_Arrow.Enabled = False
            FillPictureBox.Visible = False
        Else
            'Battery status charging, discharge and pulsing by color of current Led
            If FuelGauge_ComboBox.SelectedIndex = 0 And CurrentValue.Text <> "" Then
                ' With zero or negative current, the LEDs are left alone while PulsingIsStarted or
                ' OneTimeTurnIsStarted is set, so a running pulse sequence keeps its own LED
                ' state.
                If Current = 0 And PulsingIsStarted = False And OneTimeTurnIsStarted = False Then
                    ChargingPictureBox.Image = My.Resources.Empty_Led
                    DischargingPictureBox.Image = My.Resources.Empty_Led
                    PulsingPictureBox.Image = My.Resources.Empty_Led
                End If
                If Current > 0 Then
                    ChargingPictureBox.Image = My.Resources.Green_Led
                    DischargingPictureBox.Image = My.Resources.Empty_Led
                    PulsingPictureBox.Image = My.Resources.Empty_Led
                End If
                If Current < 0 And PulsingIsStarted = False And OneTimeTurnIsStarted = False Then
                    DischargingPictureBox.Image = My.Resources.Red_Led
                    ChargingPictureBox.Image = My.Resources.Empty_Led
                    PulsingPictureBox.Image = My.Resources.Empty_Led
                End If

                If Current >= 0 Then
                    ArrowPictureBox.Visible = False
                    RCA_Flash_Arrow.Enabled = False
                End If
            End If
            FuelGuageLabel.Text = RSOC & "%"
            ' RSOC is clamped to 0 to 100 and used directly as the fill height in pixels. The top
            ' is set to the battery's Y + 115 - height, so the bottom edge stays fixed. For
            ' example, RSOC 60 gives a height of 60 starting 55 pixels down.
            tempRSOC = RSOC
            If tempRSOC < 0 Then tempRSOC = 0
            If tempRSOC > 100 Then tempRSOC = 100
            With FillPictureBox
                .Location = New Point(.Location.X, BatteryPictureBox.Location.Y + 115 - tempRSOC)
                .Height = tempRSOC
                If tempRSOC = 0 Then
                    FillPictureBox.Visible = False
                Else
                    FillPictureBox.Visible = True
                End If

                If RSOC > 25 Then
                    RCA_Flash_Arrow.Enabled = False
                    ArrowPictureBox.Visible = False
                End If
                ' The low-charge arrow only flashes for RSOC 1 to 20 when RCA_Check sets RCA_Bit.
                ' A current reading above 1 stops it, while an empty current reading lets it
                ' flash.
                If RSOC >= 1 And RSOC <= 20 Then
                    RCA_Check()
                    If RCA_Bit = 0 Then
                        RCA_Flash_Arrow.Enabled = False
                        ArrowPictureBox.Visible = False
                    Else
                        If CurrentValue.Text <> "" Then
                            If CInt(CurrentValue.Text) > 1 Then
                                RCA_Flash_Arrow.Enabled = False
                                ArrowPictureBox.Visible = False
                            Else
                                ' Setting ImageConst True makes the next timer tick show the arrow
                                ' first. Enabling the timer only when it is off avoids restarting
                                ' a flash that is already running.
                                ImageConst = True
                                If RCA_Flash_Arrow.Enabled = False Then
                                    RCA_Flash_Arrow.Enabled = True
                                End If
                            End If
                        Else
                            ImageConst = True
                            If RCA_Flash_Arrow.Enabled = False Then
                                RCA_Flash_Arrow.Enabled = True
                            End If
                        End If
                    End If
                End If
                ' An RSOC below 1 stops the arrow, matching the empty fill that a clamped height
                ' of 0 produces.
                If RSOC < 1 Then
                    ArrowPictureBox.Visible = False
                    RCA_Flash_Arrow.Enabled = False
                End If
            End With
        End If

    End Sub

    ''' <summary>
    ''' Each tick toggles the arrow's visibility, and ImageConst holds which state comes next, so
    ''' the arrow blinks at the timer interval.
    ''' </summary>
    Private Sub RCA_Flash_Arrow_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RCA_Flash_Arrow.Tick

        If ImageConst = True Then
            ArrowPictureBox.Visible = True
            ImageConst = False
        Else
            ArrowPictureBox.Visible = False
            ImageConst = True
        End If

    End Sub

    'Timer for "Enable AutoCycling during Measure Mode?" feature
    Sub AutoCycleCheckTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoCycleCheckTimer.Tick

        ' When interrupts are disallowed, the tick only sets AutoCycleCheckRequestIsMade so the
        ' check can run later; no bus access happens.
        If NewGauges_Data_Flash.InterruptAllowed = False Then
            NewGauges_Data_Flash.AutoCycleCheckRequestIsMade = True
        Else
            If ExtraScanAutocycleItems Then
                ' I2CRead(1) runs only when ExtraScanAutocycleItems is set.
                ' AutocycleConditionCheck runs on every allowed tick either way.
                I2CRead(1)
                statusRegistryFill()
                ProgressBar()
                ProgBar(0)
            End If
            AutocycleConditionCheck()
        End If

    End Sub

    'Interval Scaning
    Sub ScaningIntervalTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScaningIntervalTimer.Tick

        ' As with the auto-cycle timer, a disallowed tick is turned into the I2CReadRequestIsMade
        ' flag, not a read.
        If NewGauges_Data_Flash.InterruptAllowed = False Then
            NewGauges_Data_Flash.I2CReadRequestIsMade = True
        Else
            I2CRead(0)
            ' The lock status is refreshed after each read for Bq27742 and Bq27z561. Index 0 has
            ' no lock check here.
            If FuelGauge_ComboBox.SelectedIndex = 1 Then
                CheckLockStatus(ControlValue.Text)
            Else
                If FuelGauge_ComboBox.SelectedIndex = 2 Then
                    CheckLockStatus(Microsoft.VisualBasic.Right(Bq27z561_OpStat, 4))
                End If
            End If
            If Not StopDrawingFlag Then
                ' The voltage and current samples are divided by 1000 before plotting, so 3700
                ' plots as 3.7. Temperature is plotted as read.
                VoltageChart.Series(0).Points.AddXY(Now, VChart / 1000)
                If FuelGauge_ComboBox.SelectedIndex = 0 Then
                    ' Cell series are looked up by name, and IndexOf returns -1 when a series is
                    ' absent. Only the cell series present on the chart get points, and only for
                    ' the Bq40z50.
                    If VoltageChart.Series.IndexOf("Cell 1 Voltage") <> -1 Then
                        VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 1 Voltage")).Points.AddXY(Now, V1Chart / 1000)
                    End If

                    If VoltageChart.Series.IndexOf("Cell 2 Voltage") <> -1 Then
                        VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 2 Voltage")).Points.AddXY(Now, V2Chart / 1000)
                    End If

                    If VoltageChart.Series.IndexOf("Cell 3 Voltage") <> -1 Then
                        VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 3 Voltage")).Points.AddXY(Now, V3Chart / 1000)
                    End If

                    If VoltageChart.Series.IndexOf("Cell 4 Voltage") <> -1 Then
                        VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 4 Voltage")).Points.AddXY(Now, V4Chart / 1000)
                    End If
                End If

                CurrentChart.Series(0).Points.AddXY(Now, IChart / 1000)
                TemperatureChart.Series(0).Points.AddXY(Now, TChart)
            End If

            statusRegistryFill()
            ProgressBar()
            ProgBar(0)

            'Code to save not already saved scaning data in file
            If DataisSaved = False And txtFileContents <> "" Then
                Try
                    ErrorinLOG = False
                    My.Computer.FileSystem.WriteAllText(Datafile, txtFileContents, True)
                Catch ex As Exception
                    ' A locked file is recognised by the first 34 characters of the exception
                    ' message and counts consecutive lock failures. Any other error sets the count
                    ' to 0.
                    If Microsoft.VisualBasic.Left(ex.Message, 34) = "The process cannot access the file" Then
                        ErrorinLOG = True
                        ErrorinLOGCount += 1
                    Else
                        ErrorinLOG = True
                        ErrorinLOGCount = 0
                    End If
                    ' The warning box appears only when the count equals 1. Three lock failures in
                    ' a row (counts 1, 2, 3) give one message, and other errors (count 0) give
                    ' none.
                    If (ErrorinLOG = True And ErrorinLOGCount = 1) Then
                        MsgBox("Cannot access LOG file!" & Chr(13) & "Please, close file if you open with other application!", MsgBoxStyle.Exclamation, "Warning !")
                        Application.DoEvents()
                    End If
                End Try
                ' Any failed write keeps the buffer for a retry on the next tick. Only a
                ' successful write leaves ErrorinLOG False, so the buffered lines are cleared.
                If ErrorinLOG = False Then
                    txtFileContents = ""
                    DataisSaved = True
                End If
            End If
        End If

    End Sub

    'Clear Value Fields
    Sub ClearValueFields()

        ' Blanks the identity and design fields. The failed-identification paths call it so that
        ' no details from a previous chip remain on screen.
        DeviceValue.Text = ""
        VerValue.Text = ""
        RevValue.Text = ""
        BuildValue.Text = ""
        DesignCapacityValue.Text = ""
        DesignVoltageValue.Text = ""
        SpecificationInfoValue.Text = ""
        ManufacturerDateValue.Text = ""
        SerialNumberValue.Text = ""
        ManufacturerNameValue.Text = ""
        DeviceNameValue.Text = ""
        DeviceChemistryValue.Text = ""

    End Sub

    ''' <summary>
    ''' Ticking starts continuous scanning after the same identity check as Refresh and locks the
    ''' controls that would change the gauge or send commands. Unticking stops the timer and unlocks
    ''' them.
    ''' </summary>
    Private Sub KeepScanning_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeepScanning.CheckedChanged

        If KeepScanning.Checked AndAlso RegularCheck(1) Then
            ' Setting Checked False here re-raises this handler. The nested call takes the Else
            ' path because the AndAlso fails, so the timer and buttons are restored before this
            ' exit.
            KeepScanning.Checked = False : Exit Sub
        Else
            If KeepScanning.Checked Then
                If FuelGauge_ComboBox.SelectedIndex = 1 Then
                    Check_Bq_Device_Type()
                    If DeviceValue.Text <> "0742" Then
                        ' Unticking first runs the nested handler that stops scanning and
                        ' re-enables the controls. Then this call sets the error text, beeps and
                        ' clears the fields.
                        KeepScanning.Checked = False
                        I2CErrorLabel.Text = "Not Bq27742!"
                        Beep(247, 200)
                        ClearValueFields()
                        ProgBar(0)
                        Exit Sub
                    End If
                End If
                If FuelGauge_ComboBox.SelectedIndex = 2 Then
                    Check_Bq_Device_Type()
                    If DeviceValue.Text <> "1561" Then
                        KeepScanning.Checked = False
                        I2CErrorLabel.Text = "Not Bq27z561!"
                        Beep(247, 200)
                        ClearValueFields()
                        ProgBar(0)
                        Exit Sub
                    End If
                End If
                ' The refresh has to be triggered before RefreshButton is disabled a few lines
                ' down, because PerformClick does nothing on a disabled button.
                RefreshButton.PerformClick()
                ProgBar(0)
                ' The box title shows the timer interval in milliseconds, so the period it
                ' displays is the one the timer actually uses.
                LiIonDataBox.Text = "Standard Battery Data - Scanning every " & ScaningIntervalTimer.Interval & " ms."
                ScaningIntervalTimer.Enabled = True
                FuelGauge_ComboBox.Enabled = False
                FuelGaugeTypeToolStripMenuItem.Enabled = False
                RefreshButton.Enabled = False
                UnlockButton.Enabled = False
                Command_Send_Button.Enabled = False
            Else
                LiIonDataBox.Text = "Standard Battery Data"
                ScaningIntervalTimer.Enabled = False
                FuelGauge_ComboBox.Enabled = True
                FuelGaugeTypeToolStripMenuItem.Enabled = True
                RefreshButton.Enabled = True
                UnlockButton.Enabled = True
                Command_Send_Button.Enabled = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' The button delegates to the Start Logging menu item, so both controls share one logging
    ''' toggle handler.
    ''' </summary>
    Private Sub StartStopLoggingButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartStopLoggingButton.Click

        StartLoggingToolStripMenuItem.PerformClick()

    End Sub

End Class
