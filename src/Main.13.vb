' Reads registers from a fuel gauge over an Aardvark I2C adapter and turns the replies into hex
' text. That text fills the battery header fields, derives one status bit and sits beside a mirror
' of the relay-board outputs on the form. RegRead is the single path to the bus: I2CHeaderRead and
' RCA_Check call it, and each call advances the shared Taskprogressbarvalue, which I2CHeaderRead
' resets to zero before its series of reads. Bus failures come back as Nothing rather than
' exceptions, so callers stop or fall back on a null check. I2CError arms ErrorTimer only while
' AutoCycleCheckTimer runs, and the timer's tick stops the autocycle. The logging menu switches
' between start and stop by its own caption, creating the CSV file and then enabling
' LoggingIntervalTimer.
Imports System.IO
Imports System.Threading
Imports System.Threading.Thread
Imports System.Runtime.InteropServices
Imports System.Globalization.CultureInfo
Imports System.Windows.Forms.DataVisualization.Charting
Imports Aardvark


Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Win32 virtual-key code for Ctrl, passed to GetKeyState in Main_Logo_PictureBox_Click.
    ''' </summary>
    Friend Const VK_CONTROL As Integer = &H11

    ''' <summary>
    ''' Amount each RegRead call adds to Taskprogressbarvalue; the bar is clamped at 100, so steps
    ''' that sum past 100 just pin it full.
    ''' </summary>
    Public TaskProgressBarStep As Double
    ''' <summary>
    ''' Adapter handle passed as the first argument of every Aardvark call in RegRead.
    ''' </summary>
    Public AA_handle As Integer
    ''' <summary>
    ''' Binary text of the relay register from the last RelayStatusCheck; characters 6, 7 and 8
    ''' drive the pulsing, discharging and charging indicators.
    ''' </summary>
    Public RelayRegister As String
    ''' <summary>
    ''' Set to 0 or 1 by RCA_Check; left unchanged when the index-0 read gives up.
    ''' </summary>
    Public RCA_Bit As Integer
    Public NumCycles As Integer
    Public TotalNumCycles As Integer
    ''' <summary>
    ''' Charge and Discharge are True when the matching relay bit reads "0"; only RelayStatusCheck
    ''' sets them here.
    ''' </summary>
    Public Charge As Boolean
    Public Discharge As Boolean
    ''' <summary>
    ''' OneTimeTurn gates the pulsing-bit check in RelayStatusCheck, which sets OneTimeTurnIsStarted
    ''' but never clears it here.
    ''' </summary>
    Public OneTimeTurn As Boolean
    Public OneTimeTurnIsStarted As Boolean
    Public OFFAditionalPulse As Boolean
    Public EnablePulsingCheckBox As Boolean
    Public ExtraScanAutocycleItems As Boolean
    ''' <summary>
    ''' Text buffer for the log file; emptied before the header is written and again once logging
    ''' starts.
    ''' </summary>
    Dim txtFileContents As String
    ''' <summary>
    ''' Path chosen in the save dialog when logging starts.
    ''' </summary>
    Dim DataFile As String
    Public Sample As Double
    ''' <summary>
    ''' Running progress percentage, reset by I2CHeaderRead and raised by each RegRead.
    ''' </summary>
    Public Taskprogressbarvalue As Double

    Friend Declare Function GetKeyState Lib "user32" (ByVal nVirtKey As Integer) As Short
    Friend Declare Function Beep Lib "kernel32.dll" (ByVal dwFreq As Integer, ByVal dwDuration As Integer) As Boolean
    Friend Declare Function GetTickCount Lib "kernel32.dll" () As Integer

    ''' <summary>
    ''' Sends a register command and returns the reply as uppercase hex text, or Nothing when the
    ''' bus keeps failing or a block reply fails its header check. AddLo and AddHi of &amp;HFF mean
    ''' no sub-address. Extcmd &amp;HFF means no second command byte, and &amp;HFE also means none
    ''' but switches the output to wire order with zero bytes dropped.
    ''' </summary>
    Public Function RegRead(ByVal cmd As Byte, ByVal NumBytesToRead As Integer, Optional ByVal Extcmd As Byte = &HFF, Optional ByVal AddLo As Byte = &HFF, Optional ByVal AddHi As Byte = &HFF) As String
        Dim NumTransferred As Integer
        I2CErrorLabel.Text = ""
        Dim result As String = Nothing
        Dim BytesToRead As Integer
        ' Index 0 with command &H44 is a block access whose reply carries a length byte and the
        ' two echoed address bytes ahead of the data, hence three extra bytes.
        If FuelGauge_ComboBox.SelectedIndex = 0 And cmd = &H44 Then
            BytesToRead = NumBytesToRead + 3
        Else
            BytesToRead = NumBytesToRead
        End If
        Dim DataIn(BytesToRead - 1) As Byte
        Dim Retries As Integer = 0
        Dim NumToWrite As Integer = 1
        Dim WriteFlags As Integer = 4
        Dim DataOut(4) As Byte
        Dim strData As String = ""
        DataOut(0) = cmd
        DataOut(1) = AddLo
        DataOut(2) = AddHi
        Dim status As Long

        ' Frame sent here is cmd, byte count 2, AddLo, AddHi and a checksum byte.
        If FuelGauge_ComboBox.SelectedIndex = 0 And cmd = &H44 Then
            DataOut(1) = 2
            DataOut(2) = AddLo
            DataOut(3) = AddHi
            ' CRC8 receives the hex text of the device address shifted left one bit, then 44, 02
            ' and the two address bytes; its hex result is sent as the fifth byte.
            DataOut(4) = CByte("&h" & CRC8(Strings.Right("0" & Hex(Aardvark.I2C_DEVICE << 1), 2) & "4402" & Strings.Right("0" & Hex(AddLo), 2) & Strings.Right("0" & Hex(AddHi), 2)))
            Do
                ' All five bytes go out with a stop, then only DataOut(0), the command, is resent
                ' with flag 4 (Aardvark's no-stop option) so the read follows without releasing
                ' the bus.
                status = Aardvark.aa_i2c_write_ext(AA_handle, Aardvark.I2C_DEVICE, 0, 5, DataOut, NumTransferred)
                If status = 0 Then
                    status = Aardvark.aa_i2c_write_ext(AA_handle, Aardvark.I2C_DEVICE, 4, 1, DataOut, NumTransferred)
                    If status = 0 Then
                        status = Aardvark.aa_i2c_read_ext(AA_handle, Aardvark.I2C_DEVICE, 0, BytesToRead, DataIn, BytesToRead)
                        If status = 0 Then Exit Do
                    End If
                End If
                ' Statuses 1, 5 and 6 return Nothing at once; others retry 150 ms apart until
                ' Retries reaches 2, so three attempts at most. Returning here also skips the
                ' progress update.
                If status = 1 Or status = 5 Or status = 6 OrElse Retries >= 2 Then
                    Return Nothing
                End If
                Aardvark.aa_sleep_ms(150)
                Retries += 1
            Loop

            ' Prepending each byte reverses the order, so the text reads highest byte first.
            For i As Integer = 0 To BytesToRead - 1
                strData = Strings.Right("0" & Hex(DataIn(i)), 2) & strData
            Next i
            ' Accepted only if the length byte equals the data count plus two and both addresses
            ' echo back; otherwise result stays Nothing. Example with 2 data bytes: DataIn 04 lo
            ' hi 34 12 becomes "1234" & hi & lo & "04", and Left 4 keeps "1234".
            If DataIn(0) = NumBytesToRead + 2 And DataIn(1) = AddLo And DataIn(2) = AddHi Then
                result = Strings.Left(strData, (BytesToRead - 3) * 2)
            End If
        Else
            ' Without a sub-address only the command byte is written, with no stop, right before
            ' the read; with one, cmd, AddLo and AddHi go out with a stop and the read follows
            ' unless Extcmd adds a command write.
            If AddLo = &HFF And AddHi = &HFF Then
                NumToWrite = 1
            Else
                NumToWrite = 3
                WriteFlags = 0
            End If
            Do
                ' Reset on each pass because the Extcmd write below overwrites DataOut(0).
                DataOut(0) = cmd
                status = Aardvark.aa_i2c_write_ext(AA_handle, Aardvark.I2C_DEVICE, WriteFlags, NumToWrite, DataOut, NumTransferred)
                If status = 0 Then
                    If Not (Extcmd = &HFF) And Not (Extcmd = &HFE) Then
                        DataOut(0) = Extcmd
                        status = Aardvark.aa_i2c_write_ext(AA_handle, Aardvark.I2C_DEVICE, 4, 1, DataOut, NumTransferred)
                    End If
                    If status = 0 Then
                        status = Aardvark.aa_i2c_read_ext(AA_handle, Aardvark.I2C_DEVICE, 0, NumBytesToRead, DataIn, NumBytesToRead)
                        If status = 0 Then Exit Do
                    End If
                    ' Failure after a successful first write: abandon on statuses 1, 5 or 6 or
                    ' after the third attempt.
                    If status = 1 Or status = 5 Or status = 6 OrElse Retries >= 2 Then
                        Return Nothing
                    End If
                Else
                    ' A failed first write is retried only for status 3 and only while Retries is
                    ' below 2; every other status returns Nothing.
                    If status = 1 Or status = 5 Or status = 6 OrElse Not (Retries < 2 And status = 3) Then
                        Return Nothing
                    End If
                End If
                Aardvark.aa_sleep_ms(150)
                Retries += 1
            Loop

            ' Normal replies become highest-byte-first hex with each byte padded to two digits;
            ' bytes 34 12 give "1234".
            If Extcmd <> &HFE Then
                For i As Integer = 0 To NumBytesToRead - 1
                    If Len(Hex(DataIn(i))) = 1 Then
                        strData = "0" & Hex(DataIn(i)) & strData
                    Else
                        strData = Hex(DataIn(i)) & strData
                    End If
                Next i
            Else
                ' &HFE keeps wire order and drops every zero byte, so 03 41 42 43 00 00 gives
                ' "03414243"; a zero inside the data is dropped too.
                For i As Integer = 0 To NumBytesToRead - 1
                    If DataIn(i) <> 0 Then
                        If Len(Hex(DataIn(i))) = 1 Then
                            strData = strData & "0" & Hex(DataIn(i))
                        Else
                            strData &= Hex(DataIn(i))
                        End If
                    End If
                Next i
            End If
            result = strData
        End If

        ' Runs once per call that completes the bus loop, including a failed block header check,
        ' and the bar is capped at 100.
        Taskprogressbarvalue += TaskProgressBarStep
        If Taskprogressbarvalue <= 100 Then
            ProgBar(CInt(Taskprogressbarvalue))
        Else
            ProgBar(100)
        End If
        Return result
    End Function

    ''' <summary>
    ''' Disables ErrorTimer before the modal message, since MsgBox keeps pumping messages and the
    ''' timer could otherwise tick again while the box is open.
    ''' </summary>
    Private Sub ErrorTimer_Tick(sender As Object, e As System.EventArgs) Handles ErrorTimer.Tick
        StopAutoCycleToolStripMenuItem.PerformClick()
        AutoCycleStatusLabel.Text = "Error reading. AutoCycle is stopped. Successfully completed " & NumCycles & " of " & TotalNumCycles & " " & CycleStopCond & "s"
        ErrorTimer.Enabled = False
        MsgBox("The items needed to manage the autocycle" & vbCr & _
               "were not read within 5 minutes." & vbCr & vbCr & _
               "Stopping an autocycle for safety!", MsgBoxStyle.Exclamation, Me.Text)
        Application.DoEvents()

    End Sub

   ''' <summary>
   ''' RegRead clears this label at the start of every call, so the beep sounds again whenever any
   ''' read runs between failures.
   ''' </summary>
   Public Sub I2CError()
        If Not (I2CErrorLabel.Text = "I2C Error!") Then Beep(247, 200) 'beep at B if it was not already in error, 200ms
        I2CErrorLabel.Text = "I2C Error!"
        If AutoCycleCheckTimer.Enabled Then
            ErrorTimer.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the relay register onto indicators on both forms when the relay board is enabled;
    ''' RegularCheck(0) runs either way.
    ''' </summary>
    Public Sub RelayStatusCheck()
        Dim temp As String
        If RelayBoardOnOff.Checked = True Then
            Relay_Board_Control.AddressTextLabel.Text = Hex(Address)
            temp = Relay_Board_Control.HextoBin(CStr(Val("&h" & Relay_Board_Control.ReadRelayRegister(Address))))
            RelayRegister = temp
            ' When positions 6 to 8 are all "0" nothing updates and Charge and Discharge keep
            ' their old values. A string shorter than 8 makes Mid return shorter or empty text,
            ' which never equals "0", so those outputs show off.
            If Not (Mid(temp, 6, 3) = "000") Then
                If Mid(temp, 8, 1) = "0" Then
                    Relay_Board_Control.PictureBox1.Image = My.Resources.Green_Led_1
                    ChargingPictureBox.Image = My.Resources.Green_Led
                    Charge = True
                Else
                    Relay_Board_Control.PictureBox1.Image = My.Resources.Empty_Led_1
                    ChargingPictureBox.Image = My.Resources.Empty_Led
                    Charge = False
                End If
                If Mid(temp, 7, 1) = "0" Then
                    Relay_Board_Control.PictureBox2.Image = My.Resources.Red_Led_1
                    DischargingPictureBox.Image = My.Resources.Red_Led
                    Discharge = True
                Else
                    Relay_Board_Control.PictureBox2.Image = My.Resources.Empty_Led_1
                    DischargingPictureBox.Image = My.Resources.Empty_Led
                    Discharge = False
                End If
                ' The pulsing indicator is only switched on here, and only while OneTimeTurn is
                ' set; a "1" leaves it as it was.
                If Mid(temp, 6, 1) = "0" And OneTimeTurn = True Then
                    Relay_Board_Control.PictureBox3.Image = My.Resources.Red_Led_1
                    PulsingPictureBox.Image = My.Resources.Red_Led
                    OneTimeTurnIsStarted = True
                End If
            End If

        End If
        Call RegularCheck(0)
    End Sub

    ''' <summary>
    ''' Fills the static header fields with one RegRead per field after zeroing progress. Select
    ''' Case True runs the first Case whose expression is true, picking the branch by gauge index;
    ''' other indices read nothing. A read returning Nothing ends the method, leaving later fields
    ''' as they were.
    ''' </summary>
    Public Sub I2CHeaderRead()
        I2CErrorLabel.Text = ""
        ProgBar(0)
        Taskprogressbarvalue = 0
        Dim StatusReg(1) As Byte, InfoB(15) As Byte
        Dim tmp As String, Send As Boolean, Temphex As String
        Send = True
        Try
            Select Case Send
                Case (FuelGauge_ComboBox.SelectedIndex = 0)
                    tmp = RegRead(&H3, 2)
                    If Not tmp Is Nothing Then 'continue
                        ' Bit 15 of register 3 picks the capacity units: set gives cWh on Label116
                        ' and mWh elsewhere, clear gives mAh everywhere.
                        If CInt(CInt("&h" & tmp) And &H8000L) > 0 Then 'cWh
                            Label116.Text = "cWh"
                            Label35.Text = "mWh"
                            Label59.Text = "mWh"
                            Label14.Text = "mWh"
                        Else 'mAh
                            Label116.Text = "mAh"
                            Label35.Text = "mAh"
                            Label59.Text = "mAh"
                            Label14.Text = "mAh"
                        End If
                    Else
                        Exit Sub
                    End If

                    ' The setup form's labels follow Label116 so its unit matches the choice just
                    ' made.
                    If Auto_Cycle_Setup.CanSelect = True Then
                        If Label116.Text = "cWh" Then
                            Auto_Cycle_Setup.Label25.Text = "mWh"
                            Auto_Cycle_Setup.Label26.Text = "mWh"
                            Auto_Cycle_Setup.StartStopLabel3.Text = "mWh"
                            Auto_Cycle_Setup.StartStopLabel8.Text = "mWh"
                        Else
                            Auto_Cycle_Setup.Label25.Text = "mAh"
                            Auto_Cycle_Setup.Label26.Text = "mAh"
                            Auto_Cycle_Setup.StartStopLabel3.Text = "mAh"
                            Auto_Cycle_Setup.StartStopLabel8.Text = "mAh"
                        End If
                    End If

                    tmp = RegRead(&H18, 2)
                    If Not tmp Is Nothing Then
                        DesignCapacityValue.Text = CInt(Val("&h" & tmp))
                    Else
                        Exit Sub
                    End If

                    tmp = RegRead(&H19, 2)
                    If Not tmp Is Nothing Then
                        DesignVoltageValue.Text = CInt(Val("&h" & tmp))
                    Else
                        Exit Sub
                    End If

                    tmp = RegRead(&H1A, 2)
                    If Not tmp Is Nothing Then
                        SpecificationInfoValue.Text = tmp
                    Else
                        Exit Sub
                    End If

                    tmp = RegRead(&H1B, 2)
                    If Not tmp Is Nothing Then
                        Temphex = DecodeDate(tmp)
                        ManufacturerDateValue.Text = Temphex
                        ToolTip.SetToolTip(ManufacturerDateValue, tmp & " Hex")
                    Else
                        Exit Sub
                    End If

                    tmp = RegRead(&H1C, 2)
                    If Not tmp Is Nothing Then
                        SerialNumberValue.Text = tmp
                        ToolTip.SetToolTip(SerialNumberValue, CInt(Val("&h" & tmp)) & " Dec")
                    Else
                        Exit Sub
                    End If

                    ' Block reads use &HFE formatting, so the first two hex digits are the length;
                    ' Mid skips them and takes length*2 characters. "03414243" gives length 3 and
                    ' "414243" for hex2ascii.
                    tmp = RegRead(&H20, 21, &HFE)
                    If Not tmp Is Nothing Then
                        tmp = Mid(tmp, 3, CInt("&h" & Strings.Left(tmp, 2)) * 2)
                        ManufacturerNameValue.Text = hex2ascii(tmp)
                    Else
                        Exit Sub
                    End If

                    tmp = RegRead(&H21, 21, &HFE)
                    If Not tmp Is Nothing Then
                        tmp = Mid(tmp, 3, CInt("&h" & Strings.Left(tmp, 2)) * 2)
                        DeviceNameValue.Text = hex2ascii(tmp)
                    Else
                        Exit Sub
                    End If

                    tmp = RegRead(&H22, 5, &HFE)
                    If Not tmp Is Nothing Then
                        tmp = Mid(tmp, 3, CInt("&h" & Strings.Left(tmp, 2)) * 2)
                        DeviceChemistryValue.Text = hex2ascii(tmp)
                    End If
                    ' Reached whether or not the chemistry read succeeded, so this branch ends
                    ' before the final ProgBar(100).
                    Exit Sub

                Case (FuelGauge_ComboBox.SelectedIndex = 2)
                    tmp = RegRead(&H3C, 2)
                    If Not tmp Is Nothing Then
                        DesignCapacityValue.Text = CInt(Val("&h" & tmp))
                    Else
                        Exit Sub
                    End If

                    ' These two fields have no read on this gauge.
                    DesignVoltageValue.Text = "N/A"
                    SpecificationInfoValue.Text = "N/A"

                    ' Sub-address read: command &H3E with low and high address bytes, then the
                    ' reply is read straight after that write.
                    tmp = RegRead(&H3E, 2, &HFF, &H4D, 0)
                    If Not tmp Is Nothing Then
                        ManufacturerDateValue.Text = DecodeDate(tmp)
                        ' Padded to at least four hex digits for display.
                        ToolTip.SetToolTip(ManufacturerDateValue, Strings.Right("00" & tmp, 4) & " Hex")
                    Else
                        Exit Sub
                    End If

                    tmp = RegRead(&H3E, 2, &HFF, &H4E, 0)
                    If Not tmp Is Nothing Then
                        SerialNumberValue.Text = Strings.Right("00" & tmp, 4)
                        ToolTip.SetToolTip(SerialNumberValue, CInt(Val("&h" & tmp)) & " Dec")
                    Else
                        Exit Sub
                    End If

                    ' Text is converted whole, without stripping a length byte. Four or fewer hex
                    ' digits end the method, while a failed read only blanks the label and
                    ' continues.
                    tmp = RegRead(&H3E, 21, &HFE, &H4C, 0)
                    If Not tmp Is Nothing Then
                        If Len(tmp) - 4 > 0 Then
                            ManufacturerNameValue.Text = hex2ascii(tmp)
                        Else
                            Exit Sub
                        End If
                    Else
                        ManufacturerNameValue.Text = ""
                    End If

                    tmp = RegRead(&H3E, 21, &HFE, &H4A, 0)
                    If Not tmp Is Nothing Then
                        If Len(tmp) - 4 > 0 Then
                            DeviceNameValue.Text = hex2ascii(tmp)
                        Else
                            Exit Sub
                        End If
                    Else
                        DeviceNameValue.Text = ""
                    End If

                    tmp = RegRead(&H3E, 5, &HFE, &H4B, 0)
                    If Not tmp Is Nothing Then
                        If Len(tmp) - 4 > 0 Then
                            DeviceChemistryValue.Text = hex2ascii(tmp)
                        Else
                            Exit Sub
                        End If
                    Else
                        DeviceChemistryValue.Text = ""
                    End If

            End Select
        Catch ex As Exception
            Dim t As New Threading.Thread(Sub() ErrorHandling(ex))
            t.Start()
        End Try
        ProgBar(100)
    End Sub

    ''' <summary>
    ''' Checks every character is 0–9 or A–F in either case, then builds the binary form lowest bit
    ''' first and pads it to at least four digits. Invalid input reaches the handler with result "",
    ''' so bad text, empty text and "0" all give "0000". Example "A" is 10: built as 0, 10, 010,
    ''' 1010.
    ''' </summary>
    Public Shared Function HexToBin(ByVal HexNum As String) As String
        'Convert a hex string to a bin string
        Dim loopc As Integer
        Dim MyNum As Long
        Dim result As String = ""

        On Error GoTo Err_Handler

        For loopc = 1 To Len(HexNum)
            ' And binds tighter than Or, so this reads c<48 Or (c>57 And C<65) Or C>70, rejecting
            ' anything outside the digit and letter ranges.
            If Asc(Mid(HexNum, loopc, 1)) < 48 Or Asc(Mid(HexNum, loopc, 1)) > 57 And Asc(UCase(Mid(HexNum, loopc, 1))) < 65 Or Asc(UCase(Mid(HexNum, loopc, 1))) > 70 Then
                result = ""
                Err.Raise(1016, "HexToBin", "Invalid Input")
            End If
        Next loopc

        loopc = 0
        MyNum = Val("&h" & HexNum)

        Do
            If MyNum And CLng(2 ^ loopc) Then
                result = "1" & result
            Else
                result = "0" & result
            End If
            loopc = loopc + 1
        Loop While ((2 ^ loopc) <= MyNum)

Exit_Function:
        HexToBin = result
        If Len(HexToBin) < 4 Then
            For loopc = 1 To (4 - Len(HexToBin))
                HexToBin = "0" & HexToBin
            Next loopc
        End If
        Exit Function

Err_Handler:
        Resume Exit_Function

    End Function

    ''' <summary>
    ''' Scans right to left, adding 2^(position from the right) for each "1"; "101" gives 1 + 4 = 5.
    ''' A non-binary character jumps to the handler, so the result is the value of the digits to its
    ''' right, and "" gives 0.
    ''' </summary>
    Public Shared Function BinToDec(ByVal BinNum As String) As String
        Dim loopc As Integer
        Dim MyNum As Long

        On Error GoTo Err_Handler

        For loopc = Len(BinNum) To 1 Step -1
            If Asc(Mid(BinNum, loopc, 1)) < 48 Or Asc(Mid(BinNum, loopc, 1)) > 49 Then
                MyNum = ""
                Err.Raise(1002, "BinToDec", "Invalid Input")
            End If
            If CLng(Mid(BinNum, loopc, 1)) And 1 Then MyNum = MyNum + 2 ^ (Len(BinNum) - loopc)
        Next loopc
Exit_Function:
        BinToDec = MyNum

        Exit Function
Err_Handler:
        Resume Exit_Function

    End Function

    ''' <summary>
    ''' Sets RCA_Bit per gauge: index 0 reads register 22 unless CheckBox123 is checked, and the
    ''' other indices copy it from an indicator's Coral color.
    ''' </summary>
    Public Sub RCA_Check()

        Select Case True
            Case FuelGauge_ComboBox.SelectedIndex = 0
                If Not CheckBox123.Checked Then
                    Dim RCAreg As String, strRCA_Bin As String
                    ' RCAreg starts as Nothing so the body runs. RepeatCointer1 is not reset here,
                    ' so its value on entry decides how many more 20 ms retries remain before
                    ' leaving with RCA_Bit unchanged. Each RegRead makes up to three attempts
                    ' itself.
                    Do Until Not (RCAreg Is Nothing)
                        RCAreg = RegRead(22, 2)
                        If Not (RCAreg Is Nothing) Then
                            Exit Do
                        ElseIf RepeatCointer1 < 3 Then
                            Aardvark.aa_sleep_ms(20)
                            RepeatCointer1 += 1
                        Else
                            Exit Sub
                        End If
                    Loop
                    ' The second hex digit holds bits 11–8 and HexToBin returns four characters
                    ' with bit 11 first, so position 3 is bit 9. "0200" gives digit "2", then
                    ' "0010", then RCA_Bit 1.
                    strRCA_Bin = HexToBin(Mid(RCAreg, 2, 1))
                    RCA_Bit = CInt(Mid(strRCA_Bin, 3, 1))
                Else
                    If BatStat9.BackColor = Color.Coral Then
                        RCA_Bit = 1
                    Else
                        RCA_Bit = 0
                    End If
                End If
            Case FuelGauge_ComboBox.SelectedIndex = 1
                If Flags12.BackColor = Color.Coral Then
                    RCA_Bit = 1
                Else
                    RCA_Bit = 0
                End If
            Case FuelGauge_ComboBox.SelectedIndex = 2
                If BSt_9.BackColor = Color.Coral Then
                    RCA_Bit = 1
                Else
                    RCA_Bit = 0
                End If
        End Select
    End Sub

    ''' <summary>
    ''' The three toolbar print items reuse the matching buttons' click handlers.
    ''' </summary>
    Private Sub ToolStripPrintOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripPrintOption.Click
        PrintButton.PerformClick()
    End Sub

    Private Sub ToolStripPrintStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripPrintStatus.Click
        PrintStatusButton.PerformClick()
    End Sub

    Private Sub ToolStripPrintGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripPrintGraph.Click
        PrintGraphicsButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Start needs a clean RegularCheck(2), at least one selected log field and KeepScanning on,
    ''' and it creates the CSV before enabling LoggingIntervalTimer. Stop asks for confirmation and
    ''' reverses the UI changes.
    ''' </summary>
    Private Sub StartLoggingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartLoggingToolStripMenuItem.Click

        If RegularCheck(2) Then
            'I2C error during "Connected device check", abort logging
        Else 'I2C is OK, so continue

            If Not CountLogCheckedBoxes() Then
                MsgBox("You need to select at least one " & _
                        "data field for loging!", MsgBoxStyle.Exclamation, "Warning !")
                Application.DoEvents()
                Exit Sub
            End If
            If Not KeepScanning.Checked Then
                KeepScanning.Checked = True
            End If

            txtFileContents = ""
            If StartLoggingToolStripMenuItem.Text = "Start Logging" Then
                'set up loging file
                Dim f As New SaveFileDialog
                Dim result As DialogResult
                Try
                    With f
                        'initialize some of the save form's properties
                        .AddExtension = True
                        .CheckPathExists = True
                        .CreatePrompt = False
                        .OverwritePrompt = True
                        .ValidateNames = True
                        .ShowHelp = False
                        .DefaultExt = "csv"
                        .FileName = ""
                        .Filter = "Text files (*.csv)|*.csv|All files|*.*"
                        .FilterIndex = 1

                        result = .ShowDialog()

                        If (result = DialogResult.OK) Then
                            WriteHeader()
                            ' Append False replaces any existing file with the buffer's contents.
                            My.Computer.FileSystem.WriteAllText(.FileName, txtFileContents, False)
                            DataFile = .FileName

                        Else
                            Exit Sub
                        End If
                    End With

                Catch ex As Exception
                    Dim t As New Threading.Thread(Sub() ErrorHandling(ex))
                    t.Start()
                    ' Any exception stops here, so logging does not start without a freshly
                    ' written file.
                    Exit Sub


                End Try

                StartLoggingToolStripMenuItem.Text = "Stop Logging"
                StartStopLoggingButton.Text = "Stop" & vbCr & "Logging"
                PictureBox2.Image = My.Resources.Logging

                ' Sample and the buffer start from zero and empty now that the header is on disk.
                Sample = 0
                txtFileContents = ""
                LoggingIntervalTimer.Enabled = True
                ' The stop branch trims this suffix off again, cutting at its "/".
                LiIonDataBox.Text = LiIonDataBox.Text & " / Logging every " & LoggingIntervalTimer.Interval & " ms."
                EnableDisableCheckBoxes(False)
            Else
                Dim result As DialogResult
                result = MessageBox.Show("Do you want to stop data logging?", "Warning !", MessageBoxButtons.YesNo)
                If result = DialogResult.No Then Exit Sub

                StartLoggingToolStripMenuItem.Text = "Start Logging"
                StartStopLoggingButton.Text = "Start" & vbCr & "Logging"
                PictureBox2.Image = Nothing
                LoggingIntervalTimer.Enabled = False
                EnableDisableCheckBoxes(True)

                ' When the first "/" is past position 2, Left keeps everything before the space in
                ' front of it. "Li-Ion / Logging every 1000 ms." has "/" at 8, so Left 6 gives
                ' "Li-Ion"; with no "/", InStr is 0 and the text stays.
                If Not InStr(LiIonDataBox.Text, "/") <= 2 Then
                    LiIonDataBox.Text = Strings.Left(LiIonDataBox.Text, InStr(LiIonDataBox.Text, "/") - 2)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' GetKeyState's result is negative while Ctrl is held. When not logging, the gauge selector
    ''' and its related controls flip together based on the selector's current state; while logging,
    ''' the log checkboxes follow OptionsToolStripMenuItem instead.
    ''' </summary>
    Private Sub Main_Logo_PictureBox_Click(sender As Object, e As System.EventArgs) Handles Main_Logo_PictureBox.Click

        If GetKeyState(VK_CONTROL) < 0 Then 'Ctrl + click
            If Not LoggingIntervalTimer.Enabled Then
                If FuelGauge_ComboBox.Enabled = False Then
                    FuelGauge_ComboBox.Enabled = True
                    FuelGaugeTypeToolStripMenuItem.Enabled = True
                    RefreshButton.Enabled = True
                    UnlockButton.Enabled = True
                    Command_Send_Button.Enabled = True
                Else
                    FuelGauge_ComboBox.Enabled = False
                    FuelGaugeTypeToolStripMenuItem.Enabled = False
                    RefreshButton.Enabled = False
                    UnlockButton.Enabled = False
                    Command_Send_Button.Enabled = False
                End If
            Else
                If OptionsToolStripMenuItem.Enabled = True Then 'we are in setup or read regs mode
                    EnableDisableCheckBoxes(False)
                Else
                    EnableDisableCheckBoxes(True)
                End If
            End If
        End If

    End Sub

End Class
