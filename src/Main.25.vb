' Drives a battery fuel gauge through an Aardvark I2C adapter and manages related parts of the
' main form. UnlockButton_Click writes the unseal and full-access keys as 16-bit words through
' WriteData, reads a status word back with RegRead and passes it to CheckLockStatus, which sets
' the lock labels and images here and on NewGauges_Data_Flash. ReadFlash and ReadEeprom read rows
' of 32 bytes, share the RepeatCointer1 retry counter and set DUMP only when every row arrives.
' The Present and Absent menu items only set the relay-board checkbox, whose change handler
' switches Auto_Cycle_Setup between relay and TSP pulsing. The chart wheel handlers keep per-chart
' zoom counters, and Ctrl links the voltage, current and temperature charts.
Imports System.Threading
Imports System.Management
Imports Microsoft.VisualBasic
Imports System.Drawing.Color

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ' Auto_Cycle_Setup's pulsed charge page while the relay board is in use.
    Private AutocycleTabPageSave As TabPage
    ' True once ReadFlash or ReadEeprom has read every row.
    Public DUMP As Boolean

    'Unlock button
    Private Sub UnlockButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnlockButton.Click
        If RegularCheck(1) = True Then Exit Sub       ' this exit sub IF the first function called by timer is running

        ' Drops the adapter to 100 kHz for the unlock sequence. Every later exit, including each
        ' failure, jumps to restore_bitrate, which puts back I2C_Speed.
        Aardvark.aa_i2c_bitrate(AA_handle, 100)
        If KeepScanning.Checked Then Aardvark.aa_sleep_ms(1000)
        ' FullCheck and UnsealCheck mean that key box is empty, so that key is skipped.
        Dim FullCheck As Boolean = False
        Dim UnsealCheck As Boolean = False
        ' Only the case where both boxes are empty is rejected. Either key alone is enough to
        ' proceed.
        If UnsealTextBox.Text = "" And FullAccessTextBox.Text = "" Then
            MsgBox("Please fill unseal key.", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents()
            GoTo restore_bitrate
        End If
        If UnsealTextBox.Text = "" Then
            UnsealCheck = True
        Else
            ' Left-pads the key to eight hex digits, so "1234" becomes "00001234". A longer entry
            ' keeps only its last eight characters. The box is rewritten, so the user sees the
            ' padded key.
            UnsealTextBox.Text = Strings.Right("0000000" + UnsealTextBox.Text, 8)
        End If
        If FullAccessTextBox.Text = "" Then
            FullCheck = True
        Else
            FullAccessTextBox.Text = Strings.Right("0000000" + FullAccessTextBox.Text, 8)
        End If
        ' The unseal key is skipped when its box is empty. It is also skipped when the status
        ' label already ends in "UNSEALED", which is the text CheckLockStatus writes for that
        ' state.
        If Not (UnsealCheck = True Or Strings.Right(LockStatusLabel.Text, 8) = "UNSEALED") Then
            ' Each key goes out as two 16-bit words to command 0. The low word (the right four
            ' digits) goes first, and each word goes low byte first, so key 12345678 sends bytes
            ' 78 56, then 34 12. A WriteData result of zero or less aborts the rest of the
            ' sequence.
            If WriteData(0, CByte(CInt("&h" & Strings.Right(UnsealTextBox.Text, 4)) And &HFFL), CByte((CInt("&h" & Strings.Right(UnsealTextBox.Text, 4)) \ 256) And &HFFL), 2, "") <= 0 Then GoTo restore_bitrate
            If WriteData(0, CByte(CInt("&h" & Strings.Left(UnsealTextBox.Text, 4)) And &HFFL), CByte((CInt("&h" & Strings.Left(UnsealTextBox.Text, 4)) \ 256) And &HFFL), 2, "") <= 0 Then GoTo restore_bitrate
            ' Without a full-access key the sequence is complete, so control jumps straight to the
            ' status read-back.
            If FullCheck Then GoTo after_FAselection
        End If
        ' The full-access key is written the same way. This also runs when the unseal step was
        ' skipped, for example when the label already shows UNSEALED.
        If Not FullCheck Then      ' full access unlocking
            If WriteData(0, CByte(CInt("&h" & Strings.Right(FullAccessTextBox.Text, 4)) And &HFFL), CByte((CInt("&h" & Strings.Right(FullAccessTextBox.Text, 4)) \ 256) And &HFFL), 2, "") <= 0 Then GoTo restore_bitrate
            If WriteData(0, CByte(CInt("&h" & Strings.Left(FullAccessTextBox.Text, 4)) And &HFFL), CByte((CInt("&h" & Strings.Left(FullAccessTextBox.Text, 4)) \ 256) And &HFFL), 2, "") <= 0 Then GoTo restore_bitrate
        End If
after_FAselection:

        Dim TmpStr As String
        ' Gauge type 1 reads a two-byte word. A Nothing result means the read failed, and the
        ' display is left as it was.
        If FuelGauge_ComboBox.SelectedIndex = 1 Then
            TmpStr = RegRead(0, 2, 0, 0, 0)
            If TmpStr Is Nothing Then GoTo restore_bitrate
            ControlValue.Text = TmpStr
            ToolTip.SetToolTip(ControlStatus, "Control (0x" & TmpStr & ")")
            statusRegistryFill()
            ' The refreshed control word drives the lock labels.
            CheckLockStatus(ControlValue.Text)
        End If
        If FuelGauge_ComboBox.SelectedIndex = 2 Then
            ' Gauge type 2 waits three seconds before reading. It then gets four bytes as eight
            ' hex digits: the right four are Operation Status A and the left four are Operation
            ' Status B.
            Aardvark.aa_sleep_ms(3000)
            TmpStr = RegRead(0, 4, &H40, &H54, 0)              ' OperationStatus A and B
            If TmpStr Is Nothing Then GoTo restore_bitrate
            Bq27z561_OpStat = TmpStr
            ToolTip.SetToolTip(OStALabel, "Operation Status A (0x" & Strings.Right(Bq27z561_OpStat, 4) & ")")
            ToolTip.SetToolTip(OStBLabel, "Operation Status B (0x" & Strings.Left(Bq27z561_OpStat, 4) & ")")
            statusRegistryFill()
            ' Only Operation Status A is decoded for the lock state of this gauge.
            CheckLockStatus(Strings.Right(Bq27z561_OpStat, 4))
        End If
restore_bitrate:
        Aardvark.aa_i2c_bitrate(AA_handle, I2C_Speed)
    End Sub

    ''' <summary>
    ''' Turns a status word given as hex text into security-mode labels and lock images. The value
    ''' becomes a 16-character binary string, most significant bit first, so Mid positions map to
    ''' fixed bits: position 1 is bit 15 and position 16 is bit 0.
    ''' </summary>
    Public Sub CheckLockStatus(ByVal tmp As String)
        ' tmp must contain hex digits only, because CLng throws on anything else. Callers pass
        ' RegRead text or its right four characters.
        Dim TmpVal As Long = CLng("&H" & tmp)
        ' Builds the binary string from the least significant bit upward by prepending each
        ' remainder. A value of zero yields "0".
        tmp = Trim(Str(TmpVal Mod 2))
        TmpVal = TmpVal \ 2
        While TmpVal
            tmp = Trim(Str(TmpVal Mod 2)) + tmp
            TmpVal = TmpVal \ 2
        End While    'conversion to binary

        ' Pads to exactly 16 characters. The loop stops only at 16, so the value must fit in 16
        ' bits.
        While Len(tmp) <> 16
            tmp = "0" + tmp
        End While
        ' Branches on the gauge type. Any index other than 1 or 2 leaves every label unchanged.
        If FuelGauge_ComboBox.SelectedIndex = 1 Then      '=  known fuel gauge partnumber
            ' Type 1 tests characters 2 and 3, which are bits 14 and 13: 00 means full access, 10
            ' unsealed and 11 sealed. The pattern 01 matches no branch and keeps the current
            ' display. Example: &H6000 is 0110000000000000, characters 2-3 are "11", so SEALED.
            If Mid(tmp, 2, 2) = "00" Then
                LockStatusLabel.Text = "FULL" & vbCr & "ACCESS"
                LockStatusLabel.ForeColor = Color.Green
                SealStatusPictureBox.Image = My.Resources.Unlocked
                FullAccessPictureBox.Image = My.Resources.Unlocked
                NewGauges_Data_Flash.NewGauges_Data_Flash_LockStatusLabel.Text = "Full Access to Battery is provided."
                NewGauges_Data_Flash.NewGauges_Data_Flash_LockStatusLabel.ForeColor = DarkGreen
                NewGauges_Data_Flash.DF_LockStatusPictureBox.Image = My.Resources.Unlocked
            ElseIf Mid(tmp, 2, 2) = "10" Then
                ' The label ends in "UNSEALED", which UnlockButton_Click tests with
                ' Strings.Right(..., 8) to skip the unseal key.
                LockStatusLabel.Text = vbCr & "UNSEALED"
                LockStatusLabel.ForeColor = Color.Blue
                SealStatusPictureBox.Image = My.Resources.Unlocked
                FullAccessPictureBox.Image = My.Resources.Locked
                NewGauges_Data_Flash.NewGauges_Data_Flash_LockStatusLabel.Text = "Battery is unlocked!"
                NewGauges_Data_Flash.NewGauges_Data_Flash_LockStatusLabel.ForeColor = Color.Blue
                NewGauges_Data_Flash.DF_LockStatusPictureBox.Image = My.Resources.Unlocked
            ElseIf Mid(tmp, 2, 2) = "11" Then
                LockStatusLabel.Text = vbCr & "SEALED"
                LockStatusLabel.ForeColor = Color.OrangeRed
                SealStatusPictureBox.Image = My.Resources.Locked
                FullAccessPictureBox.Image = My.Resources.Locked
                NewGauges_Data_Flash.NewGauges_Data_Flash_LockStatusLabel.Text = "Battery is locked! Unlock first to be able to use this tool!"
                NewGauges_Data_Flash.NewGauges_Data_Flash_LockStatusLabel.ForeColor = Color.Red
                NewGauges_Data_Flash.DF_LockStatusPictureBox.Image = My.Resources.Locked
            End If
        ElseIf FuelGauge_ComboBox.SelectedIndex = 2 Then
            ' Type 2 tests characters 7 and 8, which are bits 9 and 8, with its own mapping: 01
            ' means full access, 10 unsealed and 11 sealed, while 00 leaves the display unchanged.
            ' Example: &H0100 is 0000000100000000, characters 7-8 are "01", so FULL ACCESS.
            If Mid(tmp, 7, 2) = "01" Then
                LockStatusLabel.Text = "FULL" & vbCr & "ACCESS"
                LockStatusLabel.ForeColor = Color.Green
                SealStatusPictureBox.Image = My.Resources.Unlocked
                FullAccessPictureBox.Image = My.Resources.Unlocked
                NewGauges_Data_Flash.NewGauges_Data_Flash_LockStatusLabel.Text = "Full Access to Battery is provided."
                NewGauges_Data_Flash.NewGauges_Data_Flash_LockStatusLabel.ForeColor = DarkGreen
                NewGauges_Data_Flash.DF_LockStatusPictureBox.Image = My.Resources.Unlocked
            ElseIf Mid(tmp, 7, 2) = "10" Then
                LockStatusLabel.Text = vbCr & "UNSEALED"
                LockStatusLabel.ForeColor = Color.Blue
                SealStatusPictureBox.Image = My.Resources.Unlocked
                FullAccessPictureBox.Image = My.Resources.Locked
                NewGauges_Data_Flash.NewGauges_Data_Flash_LockStatusLabel.Text = "Battery is unlocked!"
                NewGauges_Data_Flash.NewGauges_Data_Flash_LockStatusLabel.ForeColor = Color.Blue
                NewGauges_Data_Flash.DF_LockStatusPictureBox.Image = My.Resources.Unlocked
            ElseIf Mid(tmp, 7, 2) = "11" Then
                LockStatusLabel.Text = vbCr & "SEALED"
                LockStatusLabel.ForeColor = Color.OrangeRed
                SealStatusPictureBox.Image = My.Resources.Locked
                FullAccessPictureBox.Image = My.Resources.Locked
                NewGauges_Data_Flash.NewGauges_Data_Flash_LockStatusLabel.Text = "Battery is locked! Unlock first to be able to use this tool!"
                NewGauges_Data_Flash.NewGauges_Data_Flash_LockStatusLabel.ForeColor = Color.Red
                NewGauges_Data_Flash.DF_LockStatusPictureBox.Image = My.Resources.Locked
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends Command followed by the bytes spelled out in Data as hex text, in one I2C write.
    ''' Spaces and an odd digit count are normalized before conversion.
    ''' </summary>
    Public Sub WriteStringData(ByVal Command As Byte, ByVal Data As String)         'Write Data String
        ' /// WriteStringData()          Ezt az eljárást mindig a HEX ÉRTÉKEK küldéséhez kell alkalmazni. Írás
        ' Data  -  ByteDatas    parancshoz ÍRT byte adatok > stringként HEX értékben
        Dim NewData As String = ""                                              ' local variable for pre-conditioning the Data string
        For tmp = 1 To Len(Data)                                     'Space characters need to be removed otherwise conv
            If Not Mid(Data, tmp, 1) = " " Then NewData = NewData + Mid(Data, tmp, 1)
        Next
        Data = NewData                                                          'pre-conversion by removing the spaces
        I2CErrorLabel.Text = ""                                                 ' ' clearing possible I2C error flags
        Dim Index As Integer = 0
        Dim TempLen As Integer
        Dim Rows As Integer = 0
        TempLen = Len(Data)
        ' Example: "1 23" becomes "123" after the space is removed, then "0123", and is sent as
        ' Command, &H01, &H23.
        If IsEven(TempLen) = False Then
            Data = "0" & Data                                                     'in case number of digits is odd, enlarge the number with a zero from left
            TempLen = Len(Data)
        End If
        ' The array has TempLen+1 slots, more than needed. Only the first TempLen/2+1 are filled
        ' and written.
        Dim i2cbuffer(TempLen) As Byte                                         'Aardvark.mdd  ' local variable massive for binary data to AArdvark
        i2cbuffer(0) = Command
        Index = 1
        Rows = 1
        ' Index walks the 1-based string two characters at a time, while Rows fills buffer slots
        ' from 1, after the command byte. A non-hex pair makes CByte throw.
        While Index < TempLen
            i2cbuffer(Rows) = CByte(("&H" & Mid(Data, Index, 2)))        'conversion ASCI to Binary values
            Index += 2
            Rows += 1
        End While
        ' The length is the command byte plus one byte per digit pair. TempLen is even here, so
        ' the division is exact.
        Aardvark.aa_i2c_write(AA_handle, Aardvark.I2C_DEVICE, Aardvark.AA_I2C_NO_FLAGS, CInt(TempLen / 2) + 1, i2cbuffer)
    End Sub

    ''' <summary>
    ''' Reads Rows blocks of 32 bytes starting at FlassAddress and returns them as one hex string,
    ''' 64 characters per block. After a write failure, or after repeated read failures, it returns
    ''' the blocks completed so far with DUMP left False. With Rows of 0 it returns "" and DUMP
    ''' becomes True.
    ''' </summary>
    Public Function ReadFlash(ByVal FlassAddress As Integer, ByVal Rows As Integer) As String
        Dim i As Integer = 0
        Dim RegCounter As Integer = 0
        Dim Result As String = ""
        Dim Temp As String = ""
        DUMP = False
        I2CErrorLabel.Text = ""
        Dim Index As Integer = 0
        Dim i2cbuffer(2) As Byte                                         'Aardvark.mdd  ' local variable massive for binary data to AArdvark
        Dim inbuffer(32) As Byte                                         'Aardvark.mdd  ' local variable massive for binary data from AArdvark
        Dim BinResult As String
        For Index = 1 To Rows
            ' Selects the block with command &H40, followed by the address low byte and then the
            ' high byte, so &H4123 is sent as 40 23 41.
            i2cbuffer(0) = &H40S
            i2cbuffer(1) = FlassAddress And &HFFS
            i2cbuffer(2) = (FlassAddress \ 256) And &HFFS
            If Aardvark.aa_i2c_write(AA_handle, Aardvark.I2C_DEVICE, Aardvark.AA_I2C_NO_FLAGS, CInt(3), i2cbuffer) <= 0 Then
                GoTo wrong
            End If
            Do
                i2cbuffer(0) = &H43S
                ' Command &H43 is written without a stop, so the 33-byte read follows as a
                ' repeated start.
                If Aardvark.aa_i2c_write(AA_handle, Aardvark.I2C_DEVICE, Aardvark.AA_I2C_NO_STOP, CInt(1), i2cbuffer) <= 0 Then
                    GoTo wrong
                End If
                If Aardvark.aa_i2c_read(AA_handle, Aardvark.I2C_DEVICE, Aardvark.AA_I2C_NO_FLAGS, CInt(33), inbuffer) <= 0 Then
                    ' A failed read is retried after 20 ms while RepeatCointer1 is below 3. The
                    ' counter is class-level and shared with ReadEeprom. Only a successful read
                    ' zeroes it, not entry to this function, so counts left from an earlier
                    ' failure reduce the retries here.
                    If RepeatCointer1 < 3 Then
                        Aardvark.aa_sleep_ms(20)
                        RepeatCointer1 += 1
                    Else
                        GoTo wrong
                    End If
                Else
                    RepeatCointer1 = 0
                    BinResult = ""
                    ' Each byte becomes exactly two hex digits, so 33 bytes always give 66
                    ' characters and the length test always ends the loop.
                    For i = 0 To 32
                        If Hex(inbuffer(i)).Length = 1 Then
                            BinResult = BinResult + "0" + Hex(inbuffer(i))
                        Else
                            BinResult = BinResult + Hex(inbuffer(i))
                        End If
                    Next
                    If Len(BinResult) <= 66 Then Exit Do
                End If
            Loop
            ' Drops the first received byte (two characters) and keeps the 32 data bytes.
            Result = Mid(BinResult, 3)
            RegCounter = Index
            ' The next block starts 32 addresses further on.
            FlassAddress += 32
            Temp += Result
        Next
        If RegCounter = Rows Then DUMP = True           '' DUMP is full and successful

wrong:
        ' The failure label is also reached on success, so a failed dump still returns its
        ' completed rows.
        ReadFlash = Temp

    End Function

    ''' <summary>
    ''' Uses the same row loop, retry counter and DUMP rule as ReadFlash, but with a three-command
    ''' sequence per row. On failure it returns "" instead of a partial dump. With Rows of 0 it
    ''' returns "" and DUMP becomes True.
    ''' </summary>
    Public Function ReadEeprom(ByVal EepromAddress As Integer, ByVal Rows As Integer) As String
        Dim i As Integer = 0
        Dim RegCounter As Integer = 0
        Dim Result As String = ""
        Dim Temp As String = ""
        DUMP = False
        I2CErrorLabel.Text = ""
        Dim Index As Integer = 0
        Dim i2cbuffer(2) As Byte                                         'Aardvark.mdd  ' local variable massive for binary data to AArdvark
        Dim inbuffer(32) As Byte                                         'Aardvark.mdd  ' local variable massive for binary data from AArdvark
        Dim BinResult As String
        For Index = 1 To Rows
            ' set the address of which flash buffer to move...
            i2cbuffer(0) = &H57S
            ' Command &H57 with data &H20, &H00 is sent before every row, ahead of the address.
            i2cbuffer(1) = &H20S
            i2cbuffer(2) = 0
            If Aardvark.aa_i2c_write(AA_handle, Aardvark.I2C_DEVICE, Aardvark.AA_I2C_NO_FLAGS, CInt(3), i2cbuffer) <= 0 Then
                GoTo wrong
            End If

            ' set the read address...
            i2cbuffer(0) = &H54S
            ' Unlike ReadFlash, the address after &H54 goes high byte first, so &H0123 is sent as
            ' 54 01 23.
            i2cbuffer(1) = (EepromAddress \ 256) And &HFFS
            i2cbuffer(2) = EepromAddress And &HFFS
            If Aardvark.aa_i2c_write(AA_handle, Aardvark.I2C_DEVICE, Aardvark.AA_I2C_NO_FLAGS, CInt(3), i2cbuffer) <= 0 Then
                GoTo wrong
            End If

            Do
                ' &H59 is followed by a 33-byte repeated-start read, retried exactly as in
                ' ReadFlash.
                i2cbuffer(0) = &H59S
                If Aardvark.aa_i2c_write(AA_handle, Aardvark.I2C_DEVICE, Aardvark.AA_I2C_NO_STOP, CInt(1), i2cbuffer) <= 0 Then
                    GoTo wrong
                End If
                If Aardvark.aa_i2c_read(AA_handle, Aardvark.I2C_DEVICE, Aardvark.AA_I2C_NO_FLAGS, CInt(33), inbuffer) <= 0 Then
                    If RepeatCointer1 < 3 Then
                        Aardvark.aa_sleep_ms(20)
                        RepeatCointer1 += 1
                    Else
                        GoTo wrong
                    End If
                Else
                    RepeatCointer1 = 0
                    BinResult = ""
                    For i = 0 To 32
                        If Hex(inbuffer(i)).Length = 1 Then
                            BinResult = BinResult + "0" + Hex(inbuffer(i))
                        Else
                            BinResult = BinResult + Hex(inbuffer(i))
                        End If
                    Next
                    If Len(BinResult) <= 66 Then Exit Do
                End If
            Loop
            ' As in ReadFlash, the first byte is dropped and 32 are kept.
            Result = Mid(BinResult, 3)
            RegCounter = Index
            EepromAddress += 32
            Temp += Result
        Next
        If RegCounter = Rows Then DUMP = True           '' DUMP is full and successful
        ReadEeprom = Temp
        ' Exit Function keeps the success path from falling into the empty-result branch.
        Exit Function

wrong:
        ' Any failure discards the rows already read.
        ReadEeprom = ""

    End Function

    ''' <summary>
    ''' Switches between relay-board and TSP-instrument pulsing. Checking records the board as
    ''' present in the INI file, loads its address, enables the relay menus and removes the pulsed
    ''' charge page from Auto_Cycle_Setup. Unchecking reverses these steps and puts the saved page
    ''' back.
    ''' </summary>
    Private Sub RelayBoardOnOff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RelayBoardOnOff.CheckedChanged
        If RelayBoardOnOff.Checked Then
            WriteINI("RelayBoard", "Present", "YES")
            ' The INI value is read as hex text, so "20" gives &H20. It is also copied into
            ' Address.
            RelayBoardAddressConstant = Val("&h" & GetINIString("RelayBoard", "Address"))
            Address = RelayBoardAddressConstant
            Relay_Board_Control.AddressTextLabel.Text = Hex(RelayBoardAddressConstant)
            AutoCycleToolStripMenuItem.Enabled = True
            ControlRelayBoardToolStripMenuItem.Enabled = True
            RelayBoardToolStripMenuItem.Enabled = True
            PresentToolStripMenuItem.Enabled = False
            AbsentToolStripMenuItem.Enabled = True
            ' The relay board and the TSP instrument exclude each other, so TSP use is switched
            ' off here.
            TSP_Instrument_Setup.Use_TSP_Instrument_Setup.Checked = False               ' forces the state of the TSP IF block
            TSP_Instrument_in_Use = False
            TSP_Instrument_Setup.Use_TSP_Instrument_Setup.Checked = False               ' forces the state of the TSP IF block
            TSP_Instrument_in_Use = False
            Auto_Cycle_Setup.Start_Pulsing_TSP_In_Use_Panel.Visible = False            ' this block is to recover the relay pulsing interface
            Auto_Cycle_Setup.Stop_Pulsing_TSP_In_Use_Panel.Visible = False
            Auto_Cycle_Setup.StartStopLabel15.Visible = True
            Auto_Cycle_Setup.Start_Pulsing_Relays_In_Use_Panel.Visible = True
            Auto_Cycle_Setup.Start_Pulsing_Relays_In_Use_Panel.BringToFront()
            Auto_Cycle_Setup.Stop_Pulsing_Relays_In_Use_Panel.Visible = True
            Auto_Cycle_Setup.Stop_Pulsing_Relays_In_Use_Panel.BringToFront()
            Auto_Cycle_Setup.StartStopLabel15.Visible = True
            ' TabPages.Item by key returns Nothing when the page is absent. The page is therefore
            ' saved and removed only once, even if this branch runs again.
            If Not IsNothing(Auto_Cycle_Setup.Stop_CH_DSCH_Conditions_TabControl.TabPages.Item("Pulsed_Charge_Conditions_TabPage")) Then
                AutocycleTabPageSave = Auto_Cycle_Setup.Stop_CH_DSCH_Conditions_TabControl.TabPages.Item("Pulsed_Charge_Conditions_TabPage")
                Auto_Cycle_Setup.Stop_CH_DSCH_Conditions_TabControl.TabPages.Remove(Auto_Cycle_Setup.Stop_CH_DSCH_Conditions_TabControl.TabPages.Item("Pulsed_Charge_Conditions_TabPage"))
            End If
        Else
            Auto_Cycle_Setup.Start_Pulsing_Relays_In_Use_Panel.Visible = False
            Auto_Cycle_Setup.Stop_Pulsing_Relays_In_Use_Panel.Visible = False
            Auto_Cycle_Setup.StartStopLabel15.Visible = False
            Auto_Cycle_Setup.Start_Pulsing_TSP_In_Use_Panel.Visible = True
            Auto_Cycle_Setup.Start_Pulsing_TSP_In_Use_Panel.BringToFront()
            Auto_Cycle_Setup.Stop_Pulsing_TSP_In_Use_Panel.Visible = True
            Auto_Cycle_Setup.Stop_Pulsing_TSP_In_Use_Panel.BringToFront()
            Auto_Cycle_Setup.StartStopLabel15.Visible = False
            WriteINI("RelayBoard", "Present", "NO")
            ' The auto-cycle menu stays enabled while the TSP instrument is in use.
            If Not TSP_Instrument_in_Use Then AutoCycleToolStripMenuItem.Enabled = False
            ControlRelayBoardToolStripMenuItem.Enabled = False
            PresentToolStripMenuItem.Enabled = True
            AbsentToolStripMenuItem.Enabled = False
            ' The saved page is reinserted at index 2 only when it is absent. If it was never
            ' removed, nothing is inserted.
            If IsNothing(Auto_Cycle_Setup.Stop_CH_DSCH_Conditions_TabControl.TabPages.Item("Pulsed_Charge_Conditions_TabPage")) Then
                Auto_Cycle_Setup.Stop_CH_DSCH_Conditions_TabControl.TabPages.Insert(2, AutocycleTabPageSave)
            End If
        End If

    End Sub

    Private Sub PresentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresentToolStripMenuItem.Click
        ' Works through RelayBoardOnOff_CheckedChanged. If the box is already checked, no change
        ' event fires and nothing happens.
        RelayBoardOnOff.Checked = True
    End Sub

    Private Sub AbsentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbsentToolStripMenuItem.Click
        ' Works through RelayBoardOnOff_CheckedChanged, and does nothing if the box is already
        ' clear.
        RelayBoardOnOff.Checked = False
    End Sub

    Private Sub FETStatusValue_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Shows the red LED image in ChargingPictureBox each time it runs.
        ChargingPictureBox.Image = My.Resources.Red_Led

    End Sub

    Private Sub VoltageChart_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles VoltageChart.MouseEnter
        ' Gives the chart focus on hover so it receives mouse-wheel events, which Windows Forms
        ' delivers to the focused control.
        VoltageChart.Focus()
    End Sub

    ''' <summary>
    ''' Zooms the X axis around the cursor. Wheel up narrows the view to a quarter, and wheel down
    ''' widens it fourfold or, at the last level, resets it. VoltageFZoomLevel counts zoom-in steps,
    ''' so zooming out stops at the full view. Holding Ctrl applies the same range to the current
    ''' and temperature charts and moves their counters too.
    ''' </summary>
    Private Sub VoltageChart_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles VoltageChart.MouseWheel
        ' Any exception from the chart calls is discarded, which ends the handler quietly.
        Try
            Dim xAxis = VoltageChart.ChartAreas(0).AxisX
            Dim xMin = xAxis.ScaleView.ViewMinimum
            Dim xMax = xAxis.ScaleView.ViewMaximum
            ' xPos is the axis value under the cursor and is the fixed point of the zoom.
            Dim xPos = xAxis.PixelPositionToValue(e.Location.X)
            If e.Delta < 0 AndAlso VoltageFZoomLevel > 0 Then
                ' Interlocked.Decrement returns the new level. Reaching 0 means the full range, so
                ' the view is reset instead of computed.
                If (Threading.Interlocked.Decrement(VoltageFZoomLevel) <= 0) Then
                    ' GetKeyState is negative while the key is down, so this tests whether Ctrl is
                    ' held.
                    If GetKeyState(VK_CONTROL) < 0 Then
                        VoltageFZoomLevel = 0
                        CurrentFZoomLevel = 0
                        TemperatureFZoomLevel = 0
                        xAxis.ScaleView.ZoomReset()
                        CurrentChart.ChartAreas(0).AxisX.ScaleView.ZoomReset()
                        TemperatureChart.ChartAreas(0).AxisX.ScaleView.ZoomReset()
                    Else
                        xAxis.ScaleView.ZoomReset()
                    End If
                Else
                    ' Widens fourfold around the cursor and clamps to 0 and the axis maximum.
                    ' Example: view 100-200 with the cursor at 150 gives 150-50*4 = -50, clamped
                    ' to 0, with the end at min(0+400, Maximum).
                    Dim newZoom = Math.Max(xPos - (xPos - xMin) * 4, 0)
                    Dim newZoomMax = Math.Min(newZoom + (xMax - xMin) * 4, xAxis.Maximum)
                    If GetKeyState(VK_CONTROL) < 0 Then
                        xAxis.ScaleView.Zoom(newZoom, newZoomMax)
                        CurrentChart.ChartAreas(0).AxisX.ScaleView.Zoom(newZoom, newZoomMax)
                        TemperatureChart.ChartAreas(0).AxisX.ScaleView.Zoom(newZoom, newZoomMax)
                        ' VoltageFZoomLevel was already lowered by the Decrement above, so only
                        ' the linked charts' counters change here.
                        CurrentFZoomLevel -= 1
                        TemperatureFZoomLevel -= 1
                    Else
                        xAxis.ScaleView.Zoom(newZoom, newZoomMax)
                    End If
                End If
            ElseIf e.Delta > 0 Then
                ' Narrows to a quarter while keeping the cursor at the same fraction of the view.
                ' Example: view 100-200 with the cursor at 150 gives 150-50/4 = 137.5 to 137.5+25
                ' = 162.5, still centred on 150.
                Dim newZoom = Math.Max(xPos - (xPos - xMin) / 4, 0)
                Dim newZoomMax = Math.Min(newZoom + (xMax - xMin) / 4, xAxis.Maximum)
                If GetKeyState(VK_CONTROL) < 0 Then
                    xAxis.ScaleView.Zoom(newZoom, newZoomMax)
                    CurrentChart.ChartAreas(0).AxisX.ScaleView.Zoom(newZoom, newZoomMax)
                    TemperatureChart.ChartAreas(0).AxisX.ScaleView.Zoom(newZoom, newZoomMax)
                    VoltageFZoomLevel += 1
                    CurrentFZoomLevel += 1
                    TemperatureFZoomLevel += 1
                Else
                    xAxis.ScaleView.Zoom(newZoom, newZoomMax)
                    VoltageFZoomLevel += 1
                End If
            End If
        Catch
            ' swallow
        End Try
    End Sub

    Private Sub CurrentChart_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrentChart.MouseEnter
        ' Focus on hover lets CurrentChart_MouseWheel receive the wheel.
        CurrentChart.Focus()
    End Sub

    ''' <summary>
    ''' Mirrors VoltageChart_MouseWheel. CurrentFZoomLevel is this chart's counter, and the voltage
    ''' and temperature charts are the Ctrl-linked pair.
    ''' </summary>
    Private Sub CurrentChart_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CurrentChart.MouseWheel
        Try
            Dim xAxis = CurrentChart.ChartAreas(0).AxisX
            Dim xMin = xAxis.ScaleView.ViewMinimum
            Dim xMax = xAxis.ScaleView.ViewMaximum
            Dim xPos = xAxis.PixelPositionToValue(e.Location.X)
            If e.Delta < 0 AndAlso CurrentFZoomLevel > 0 Then
                ' Same reset rule: at level 0 the view returns to the full range, across all three
                ' charts when Ctrl is held.
                If (Threading.Interlocked.Decrement(CurrentFZoomLevel) <= 0) Then
                    If GetKeyState(VK_CONTROL) < 0 Then
                        CurrentFZoomLevel = 0
                        VoltageFZoomLevel = 0
                        TemperatureFZoomLevel = 0
                        xAxis.ScaleView.ZoomReset()
                        VoltageChart.ChartAreas(0).AxisX.ScaleView.ZoomReset()
                        TemperatureChart.ChartAreas(0).AxisX.ScaleView.ZoomReset()
                    Else
                        xAxis.ScaleView.ZoomReset()
                    End If
                Else
                    Dim newZoom = Math.Max(xPos - (xPos - xMin) * 4, 0)
                    Dim newZoomMax = Math.Min(newZoom + (xMax - xMin) * 4, xAxis.Maximum)
                    If GetKeyState(VK_CONTROL) < 0 Then
                        xAxis.ScaleView.Zoom(newZoom, newZoomMax)
                        VoltageChart.ChartAreas(0).AxisX.ScaleView.Zoom(newZoom, newZoomMax)
                        TemperatureChart.ChartAreas(0).AxisX.ScaleView.Zoom(newZoom, newZoomMax)
                        ' CurrentFZoomLevel was already lowered by Decrement, so only the linked
                        ' counters drop here.
                        VoltageFZoomLevel -= 1
                        TemperatureFZoomLevel -= 1
                    Else
                        xAxis.ScaleView.Zoom(newZoom, newZoomMax)
                    End If
                End If
            ElseIf e.Delta > 0 Then
                ' Zoom-in keeps the cursor's relative position, using the same quarter-width
                ' arithmetic as the voltage chart.
                Dim newZoom = Math.Max(xPos - (xPos - xMin) / 4, 0)
                Dim newZoomMax = Math.Min(newZoom + (xMax - xMin) / 4, xAxis.Maximum)
                If GetKeyState(VK_CONTROL) < 0 Then
                    xAxis.ScaleView.Zoom(newZoom, newZoomMax)
                    VoltageChart.ChartAreas(0).AxisX.ScaleView.Zoom(newZoom, newZoomMax)
                    TemperatureChart.ChartAreas(0).AxisX.ScaleView.Zoom(newZoom, newZoomMax)
                    CurrentFZoomLevel += 1
                    VoltageFZoomLevel += 1
                    TemperatureFZoomLevel += 1
                Else
                    xAxis.ScaleView.Zoom(newZoom, newZoomMax)
                    CurrentFZoomLevel += 1
                End If
            End If
        Catch
            ' swallow
        End Try
    End Sub

    Private Sub TemperatureChart_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TemperatureChart.MouseEnter
        ' Focus on hover lets this chart take mouse-wheel input as well.
        TemperatureChart.Focus()
    End Sub

End Class
