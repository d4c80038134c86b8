' Identifies the fuel gauge on an Aardvark I2C adapter, reads raw register bytes as hex text, and
' colours status-register bits on labelled controls of the form. Check_Bq_Device_Type picks a
' probe path from the gauge selector and fills the device, version, revision and build boxes; on
' one path it may also change the data-flash window's selector. ReadData returns one register's
' bytes as a hex string and sets ErrorinProcess when the bus fails. statusRegistryFill parses hex
' text from text boxes and string fields and passes each value to FillBytes, which colours one
' named control per bit. The I2C routines share RepeatCointer1 as their retry counter.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hex text of a status word, read only by statusRegistryFill when the gauge selector is at
    ''' index 1 and shown under the "Safety" bit controls; an empty value skips the display.
    ''' </summary>
    Dim Safety As String
    ''' <summary>
    ''' Like Safety: hex text shown under the "PCon" bit controls for gauge index 1, and skipped
    ''' when empty.
    ''' </summary>
    Dim PackConf As String
    ''' <summary>
    ''' Hex text for the "BSt_" bit controls when the gauge selector is at index 2; it must fit in
    ''' 16 bits for FillBytes.
    ''' </summary>
    Dim Bq27z561_BatStat As String
    ''' <summary>
    ''' Hex text for gauge index 2; only its leftmost four digits reach the "CSt_" bit controls.
    ''' </summary>
    Dim Bq27z561_ChgStat As String
    ''' <summary>
    ''' Holds the 24-digit hex form of the 12-byte info block, last byte first, stored by
    ''' Check_Bq_Device_Type on its normal path.
    ''' </summary>
    Public FuelGaugeInfoString As String
    ''' <summary>
    ''' Hex text for gauge index 2: its last four digits go to the "OStA_" controls and its first
    ''' four go to "OStB_".
    ''' </summary>
    Public Bq27z561_OpStat As String

    ''' <summary>
    ''' FillBytes finds this box's child controls by name: RegName followed by a bit number from 0
    ''' to 15.
    ''' </summary>
    Friend WithEvents Bq27742G1StatusGroupBox As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Fills the device and version boxes by chip family. Path 0 talks to the device directly.
    ''' Paths 1 and 2 go through RegRead, and a Nothing result leaves quietly through ErrorExit2
    ''' without the message box. An FG outside 0 to 2, such as -1 with nothing selected, does
    ''' nothing.
    ''' </summary>
    Public Sub Check_Bq_Device_Type()
        Dim DataOut As Integer
        Dim ConvArray(2) As Byte
        Dim Data(11) As Byte
        Dim ReadBuff As String
        Dim count As Integer
        Dim FG As Integer
        Dim Status As Long
        FG = FuelGauge_ComboBox.SelectedIndex
        ' Clears the boxes first so values from an earlier device do not stay shown; paths 1 and 2
        ' never refill the build and revision boxes.
        I2CErrorLabel.Text = ""
        BuildValue.Text = ""
        RevValue.Text = ""
        count = 0
        ' RepeatCointer1 is shared with ReadData, so resetting it here gives this call its own
        ' retry budget.
        RepeatCointer1 = 0
        ' When the flag is set, the data-flash window's selector decides instead: indexes 0 to 2
        ' map to path 0, 3 to path 1, and 4 to path 2.
        If LookNewGaugeFlashDFSelector Then
            Select Case NewGauges_Data_Flash.DF_FuelGauge_ComboBox.SelectedIndex
                Case <= 2
                    FG = 0
                Case 3
                    FG = 1
                Case 4
                    FG = 2
            End Select
        End If
        ' Cleared on every path, so the data-flash selector decides for a single call only.
        LookNewGaugeFlashDFSelector = False
        Select Case FG
            Case 0
                ' Three two-byte writes go out in this fixed order before the info read; any write
                ' that is not acknowledged (status 0 or below) aborts to the message box.
                ConvArray(0) = &H22
                ConvArray(1) = &H3E
                Status = Aardvark.aa_i2c_write(Me.AA_handle, aardvark.I2C_DEVICE, Aardvark.I2C_NO_FLAGS _
                , CShort(2), ConvArray)
                If Status <= 0 Then GoTo ErrorExit
                ConvArray(0) = &H20
                ConvArray(1) = &H3E
                Status = Aardvark.aa_i2c_write(Me.AA_handle, aardvark.I2C_DEVICE, Aardvark.I2C_NO_FLAGS _
                , CShort(2), ConvArray)
                If Status <= 0 Then GoTo ErrorExit
                ConvArray(0) = &H22
                ConvArray(1) = &H3E
                Status = Aardvark.aa_i2c_write(Me.AA_handle, aardvark.I2C_DEVICE, Aardvark.I2C_NO_FLAGS _
                , CShort(2), ConvArray)
                If Status <= 0 Then GoTo ErrorExit
                ' Writes command &H2F without a stop and then reads 12 bytes, as one
                ' repeated-start transaction. The extended write returns a status code, not a byte
                ' count: 0 goes on to the read, 1, 5 and 6 abort at once, and any other code is
                ' retried after 100 ms, at most twice. A failed read is retried after 20 ms, at
                ' most three times. Both kinds of retry share RepeatCointer1.
                Do
                    ConvArray(0) = &H2F
                    Status = Aardvark.aa_i2c_write_ext(Me.AA_handle, aardvark.I2C_DEVICE, _
                                                      Aardvark.I2C_NO_STOP, CShort(1), _
                                                       ConvArray, DataOut)
                    Select Case Status
                        Case 0
                            Status = Aardvark.aa_i2c_read(Me.AA_handle, aardvark.I2C_DEVICE, Aardvark.I2C_NO_FLAGS _
                                                    , CShort(12), Data)
                            If Status <= 0 Then
                                If RepeatCointer1 >= 3 Then GoTo ErrorExit
                                Aardvark.aa_sleep_ms(20)
                                RepeatCointer1 += 1
                            Else
                                RepeatCointer1 = 0
                                ReadBuff = ""
                                ' Each byte is prepended as two hex digits, so Data(11) ends
                                ' leftmost and Data(0) rightmost. For example, Data(0)=&H14 with
                                ' all other bytes zero gives "000000000000000000000014". String
                                ' positions 23-24 hold Data(0), 21-22 hold Data(1), and so on down
                                ' to 1-2 for Data(11).
                                For count = 0 To 11
                                    If Len(Hex(Data(count))) = 1 Then
                                        ReadBuff = "0" & Hex(Data(count)) & ReadBuff
                                    Else
                                        ReadBuff = Hex(Data(count)) & ReadBuff
                                    End If
                                Next count
                                ' Twelve bytes always make exactly 24 digits, so any successful
                                ' read leaves the loop.
                                If Len(ReadBuff) <= 24 Then Exit Do
                            End If
                        Case 1, 5, 6
                            GoTo ErrorExit
                        Case Else
                            If RepeatCointer1 >= 2 Then GoTo ErrorExit
                            Aardvark.aa_sleep_ms(100)
                            RepeatCointer1 += 1
                    End Select
                Loop
                ' A block that is all zero except Data(0)=&H14 takes another path. That path reads
                ' the device and version words, each with a three-byte write followed by a
                ' two-byte read.
                If ReadBuff = "000000000000000000000014" Then
                    ' The bytes sent are &H00, &H01, &H00: ConvArray(2) is never assigned in this
                    ' method, so it keeps its initial zero.
                    ConvArray(0) = &H0
                    ConvArray(1) = &H1
                    ConvArray(0) = &H0
                    Status = Aardvark.aa_i2c_write(Me.AA_handle, aardvark.I2C_DEVICE, Aardvark.I2C_NO_FLAGS _
                    , CShort(3), ConvArray)
                    If Status <= 0 Then GoTo ErrorExit
                    ' Re-addresses register &H00 with a repeated start and reads two bytes. A
                    ' failed write aborts at once; a failed read is retried up to three times, 20
                    ' ms apart. The high byte is stored first: Data(0)=&H50 and Data(1)=&H05 give
                    ' "0550".
                    Do
                        ConvArray(0) = &H0
                        Status = Aardvark.aa_i2c_write(Me.AA_handle, aardvark.I2C_DEVICE, _
                                                             Aardvark.I2C_NO_STOP, CShort(1), ConvArray)
                        If Status <= 0 Then GoTo ErrorExit
                        Status = Aardvark.aa_i2c_read(Me.AA_handle, aardvark.I2C_DEVICE, Aardvark.I2C_NO_FLAGS _
                                                , CShort(2), Data)
                        If Status <= 0 Then
                            If RepeatCointer1 >= 3 Then GoTo ErrorExit
                            Aardvark.aa_sleep_ms(20)
                            RepeatCointer1 += 1
                        Else
                            RepeatCointer1 = 0
                            ReadBuff = ""
                            For count = 0 To 1
                                If Len(Hex(Data(count))) = 1 Then
                                    ReadBuff = "0" & Hex(Data(count)) & ReadBuff
                                Else
                                    ReadBuff = Hex(Data(count)) & ReadBuff
                                End If
                            Next count
                            If Len(ReadBuff) <= 4 Then Exit Do
                        End If
                    Loop
                    DeviceValue.Text = ReadBuff

                    ' Same exchange with &H02 as the second byte; the 4-digit result becomes the
                    ' version, so "0123" is shown as "01.23".
                    ConvArray(0) = &H0
                    ConvArray(1) = &H2
                    ConvArray(0) = &H0
                    Status = Aardvark.aa_i2c_write(Me.AA_handle, aardvark.I2C_DEVICE, Aardvark.I2C_NO_FLAGS _
                    , CShort(3), ConvArray)
                    If Status <= 0 Then GoTo ErrorExit
                    Do
                        ConvArray(0) = &H0
                        Status = Aardvark.aa_i2c_write(Me.AA_handle, aardvark.I2C_DEVICE, _
                                                             Aardvark.I2C_NO_STOP, CShort(1), ConvArray)
                        If Status <= 0 Then GoTo ErrorExit
                        Status = Aardvark.aa_i2c_read(Me.AA_handle, aardvark.I2C_DEVICE, Aardvark.I2C_NO_FLAGS _
                                                , CShort(2), Data)
                        If Status <= 0 Then
                            If RepeatCointer1 >= 3 Then GoTo ErrorExit
                            Aardvark.aa_sleep_ms(20)
                            RepeatCointer1 += 1
                        Else
                            RepeatCointer1 = 0
                            ReadBuff = ""
                            For count = 0 To 1
                                If Len(Hex(Data(count))) = 1 Then
                                    ReadBuff = "0" & Hex(Data(count)) & ReadBuff
                                Else
                                    ReadBuff = Hex(Data(count)) & ReadBuff
                                End If
                            Next count
                            If Len(ReadBuff) <= 4 Then Exit Do
                        End If
                    Loop
                    VerValue.Text = Microsoft.VisualBasic.Left(ReadBuff, 2) & "." & Microsoft.VisualBasic.Right(ReadBuff, 2)
                Else
                    ' Normal path: each field comes from a fixed position in the reversed string.
                    ' The device is Data(1) followed by Data(2) in hex. The version passes
                    ' "Data(3).Data(4)" through Val, so "01" and "02" give 1.02; Val stops at a
                    ' hex letter. The revision is Data(5) converted from hex to decimal. The build
                    ' is Data(7)Data(6) read as one hex number, so &H00 and &H1A give 26.
                    BattFuelgaugeInfoGroupBox.Visible = True
                    CommandsGroupBox.Visible = True
                    DeviceValue.Text = Mid(ReadBuff, 21, 2) & Mid(ReadBuff, 19, 2)
                    VerValue.Text = CStr(Val(Mid(ReadBuff, 17, 2) & "." & Mid(ReadBuff, 15, 2)))
                    RevValue.Text = CStr(Val("&h" & Mid(ReadBuff, 13, 2)))
                    BuildValue.Text = CStr(Val("&h" & Mid(ReadBuff, 9, 2) & Mid(ReadBuff, 11, 2)))
                    ToolTip.SetToolTip(BattFuelgaugeInfoGroupBox, "Fuelgauge Info string: " & ReadBuff)
                    FuelGaugeInfoString = ReadBuff
                End If
                ' A device text starting with "45" is accepted. The Data(3) digits "01", "02" and
                ' "03" select data-flash indexes 0, 1 and 2, and Data(9)Data(8) equal to "7504"
                ' forces index 2. On the &H14 path ReadBuff has only four digits, so Mid past its
                ' end returns "" and no index is set. Any other device text clears the fields and
                ' reports the wrong family.
                If Microsoft.VisualBasic.Left(DeviceValue.Text, 2) = "45" Then
                    FG = 2
                    If Mid(ReadBuff, 17, 2) = "01" Then NewGauges_Data_Flash.DF_FuelGauge_ComboBox.SelectedIndex = 0
                    If Mid(ReadBuff, 17, 2) = "02" Then NewGauges_Data_Flash.DF_FuelGauge_ComboBox.SelectedIndex = 1
                    If Mid(ReadBuff, 17, 2) = "03" Then NewGauges_Data_Flash.DF_FuelGauge_ComboBox.SelectedIndex = 2
                    If Mid(ReadBuff, 5, 4) = "7504" Then
                        NewGauges_Data_Flash.DF_FuelGauge_ComboBox.SelectedIndex = 2
                        Exit Sub
                    End If
                Else
                    I2CErrorLabel.Text = "Not Bq40zXX!"
                    NewGauges_Data_Flash.ErrorFlag = True
                    ClearValueFields()
                    ProgBar(0)
                End If
            Case 1
                ' The device and version words come from two RegRead calls, and Nothing from
                ' either ends the call quietly. The version shows the first two digits through Val
                ' and the last two unchanged, so "0208" gives "2.08".
                ReadBuff = RegRead(0, 2, 0, 1, 0)
                If ReadBuff Is Nothing Then GoTo ErrorExit2
                DeviceValue.Text = ReadBuff
                ReadBuff = RegRead(0, 2, 0, 2, 0)
                If ReadBuff Is Nothing Then GoTo ErrorExit2
                VerValue.Text = CStr(Val(Microsoft.VisualBasic.Left(ReadBuff, 2))) & "." & Microsoft.VisualBasic.Right(ReadBuff, 2)
                Exit Sub
            Case 2
                ' One RegRead result supplies both values. The device is digits 7-8 followed by
                ' digits 5-6. The version is digits 1-2 through Val, a dot, then digits 3-4. For
                ' example, "02081234" gives device "3412" and version "2.08".
                ReadBuff = RegRead(0, 4, &H40, 2, 0)
                If ReadBuff Is Nothing Then GoTo ErrorExit2
                DeviceValue.Text = Microsoft.VisualBasic.Right(ReadBuff, 2) & Mid(ReadBuff, 5, 2)
                VerValue.Text = CStr(Val(Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Left(ReadBuff, 4), 2))) & "." & Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(ReadBuff, 4), 2)
        End Select
        Exit Sub
' ErrorExit falls through to ErrorExit2, so the message box is the only difference between the two
' exits. DoEvents processes pending window messages before the method returns.
ErrorExit:
        MsgBox("No acknowledgement from device!" _
            & vbCr & vbCr & "If you are not sure about the address," _
            & vbCr & "try to autodetect it by deleting address from" _
            & vbCr & "'Target Address' box and click 'Refresh' button." _
            & vbCr & vbCr & "Also, try to enable/disable Aardvark pull-up's!", _
                MsgBoxStyle.Exclamation, "Warning !")
        Application.DoEvents()
ErrorExit2:
    End Sub
    ''' <summary>
    ''' Reads DataLenght bytes from register Command and returns them as hex, first byte leftmost
    ''' with two digits per byte: &amp;H0A and &amp;HFF give "0AFF". A nonzero ExtCommand first
    ''' sends ExtCommand, AddHighByte and AddLowByte as one three-byte message. Any failure returns
    ''' "", and only the ErrorExit path also sets ErrorinProcess.
    ''' </summary>
    Public Function ReadData(Command As Byte, DataLenght As Integer, _
                            Optional ExtCommand As Byte = 0, Optional AddHighByte As Byte = 0, _
                            Optional AddLowByte As Byte = 0) As String
        Dim ConvArray(2) As Byte
        ' Sized from the requested length; with 65535 it has room for any length-prefixed block,
        ' which is at most 256 bytes.
        Dim Data(DataLenght - 1) As Byte
        Dim count As Integer
        Dim ReadBuff As String
        ReadData = ""
        I2CErrorLabel.Text = ""
        RepeatCointer1 = 0
        If ExtCommand <> 0 Then
            ConvArray(0) = ExtCommand
            ConvArray(1) = AddHighByte
            ConvArray(2) = AddLowByte
            count = Aardvark.aa_i2c_write(Me.AA_handle, aardvark.I2C_DEVICE, Aardvark.I2C_NO_FLAGS _
                                    , 3, ConvArray)
            ' A failed write aborts at once with no retry; only reads are retried.
            If count <= 0 Then GoTo ErrorExit
        End If
        Do
            ConvArray(0) = Command
            count = Aardvark.aa_i2c_write(Me.AA_handle, aardvark.I2C_DEVICE, _
                                    Aardvark.I2C_NO_STOP, 1, ConvArray)
            If count <= 0 Then GoTo ErrorExit
            ' 65535 means the length comes first. One byte is read, the command is sent again, and
            ' Data(0)+1 bytes are read, so the result starts with the count byte itself. A count
            ' byte of 4 reads 5 bytes and returns 10 hex digits.
            If DataLenght = 65535 Then
                count = Aardvark.aa_i2c_read(Me.AA_handle, aardvark.I2C_DEVICE, Aardvark.I2C_NO_FLAGS _
                                        , 1, Data)
                If count <= 0 Then GoTo ErrorExit
                DataLenght = Data(0) + 1
                If DataLenght > 256 Then
                    GoTo ErrorExit2
                End If
                count = Aardvark.aa_i2c_write(Me.AA_handle, aardvark.I2C_DEVICE, _
                        Aardvark.I2C_NO_STOP, 1, ConvArray)
                If count <= 0 Then GoTo ErrorExit
                count = Aardvark.aa_i2c_read(Me.AA_handle, aardvark.I2C_DEVICE, Aardvark.I2C_NO_FLAGS _
                                        , DataLenght, Data)
            Else
                count = Aardvark.aa_i2c_read(Me.AA_handle, aardvark.I2C_DEVICE, Aardvark.I2C_NO_FLAGS _
                                        , DataLenght, Data)
            End If
            ' Uses the shared counter, which is reset to 0 at the start of each call. This gives
            ' 3 retries, 20 ms apart.
            If count <= 0 Then
                If RepeatCointer1 >= 3 Then GoTo ErrorExit
                Aardvark.aa_sleep_ms(20)
                RepeatCointer1 += 1
            Else
                RepeatCointer1 = 0
                ReadBuff = ""
                ' count serves both as the bus status and as this loop's index. The output is
                ' always 2*DataLenght digits, so any successful read leaves the loop.
                For count = 0 To DataLenght - 1
                    If Len(Hex(Data(count))) = 1 Then
                        ReadBuff = ReadBuff & "0" & Hex(Data(count))
                    Else
                        ReadBuff = ReadBuff & Hex(Data(count))
                    End If
                Next
                If Len(ReadBuff) <= (DataLenght * 2) Then Exit Do
            End If
        Loop
        ReadData = ReadBuff
        Exit Function
ErrorExit:
        ErrorinProcess = True
ErrorExit2:
    End Function
    ''' <summary>
    ''' Colours bit controls for the gauge family named by the main selector. Text is parsed as hex
    ''' with CLng("&amp;H" ...). For index 0, a register is shown only when its checkbox is ticked
    ''' and its text box is not empty. The "RegStatusPanel" target reaches FillBytes' default
    ''' branch.
    ''' </summary>
    Public Sub statusRegistryFill()
        Select Case FuelGauge_ComboBox.SelectedIndex
            Case 0
                If CheckBox123.Checked And BatteryStatusValue.Text <> "" Then _
                FillBytes("BatStat", CLng("&H" & BatteryStatusValue.Text), "RegStatusPanel")
                If CheckBox104.Checked And BatMod_ManStaus_Value.Text <> "" Then _
                FillBytes("BatMod", CLng("&H" & BatMod_ManStaus_Value.Text), "RegStatusPanel")
                If CheckBox150.Checked And _
Bq40z50_Charging_Gauging_Status_Value.Text <> "" Then FillBytes _
("Bq40z50_ChStat", CLng("&H" & Bq40z50_Charging_Gauging_Status_Value.Text), _
 "Bq40z50_Ext_Reg_Panel")
                If CheckBox151.Checked And Bq40z50_OperationStatus_Value.Text <> "" Then _
                FillBytes("Bq40z50_OPStat", CLng("&H" & Bq40z50_OperationStatus_Value.Text), _
                "Bq40z50_Ext_Reg_Panel")
                If CheckBox152.Checked And Bq40z50_PermFailureStatus_Value.Text <> "" Then _
                FillBytes("Bq40z50_PFStat", CLng("&H" & Bq40z50_PermFailureStatus_Value.Text), _
                "Bq40z50_Ext_Reg_Panel")
                If CheckBox153.Checked And Bq40z50_PFAlert_Value.Text <> "" Then _
                FillBytes("Bq40z50_PFAlert", CLng("&H" & Bq40z50_PFAlert_Value.Text), _
                "Bq40z50_Ext_Reg_Panel")
                If CheckBox154.Checked And Bq40z50_SafetyStatus_Value.Text <> "" Then _
                FillBytes("Bq40z50_SfStat", CLng("&H" & Bq40z50_SafetyStatus_Value.Text), _
                "Bq40z50_Ext_Reg_Panel")
                If CheckBox155.Checked And Bq40z50_SafetyAlert_Value.Text <> "" Then _
                FillBytes("Bq40z50_SfAlert", CLng("&H" & Bq40z50_SafetyAlert_Value.Text), _
                "Bq40z50_Ext_Reg_Panel")
            Case 1
                If CheckBox156.Checked And ControlValue.Text <> "" Then _
                               FillBytes("Control", CLng("&H" & ControlValue.Text), _
                                         "Bq27742G1StatusGroupBox")
                If CheckBox189.Checked And FlagsValue.Text <> "" Then _
                               FillBytes("Flags", CLng("&H" & FlagsValue.Text), _
                                         "Bq27742G1StatusGroupBox")
                ' Safety and PackConf need no checkbox. A Nothing string equals "" in this
                ' comparison, so an unset field is skipped.
                If Safety <> "" Then _
                               FillBytes("Safety", CLng("&H" & Safety), _
                                         "Bq27742G1StatusGroupBox")
                If PackConf <> "" Then _
                               FillBytes("PCon", CLng("&H" & PackConf), _
                                         "Bq27742G1StatusGroupBox")
            Case 2
                If Bq27z561_BatStat <> "" And Bq27z561_BatStat IsNot Nothing Then
                    FillBytes("BSt_", CLng("&H" & Bq27z561_BatStat), _
                                             "Bq27z561StatusGroupBox")
                End If
                ' The 8-digit operation status is split into two 16-bit halves for the 16-bit
                ' branch of FillBytes: "12345678" sends &H5678 to "OStA_" and &H1234 to "OStB_".
                If Bq27z561_OpStat <> "" And Bq27z561_OpStat IsNot Nothing Then
                    FillBytes("OStA_", CLng("&H" & Microsoft.VisualBasic.Right(Bq27z561_OpStat, 4)), _
"Bq27z561StatusGroupBox")
                    FillBytes("OStB_", CLng("&H" & Microsoft.VisualBasic.Left(Bq27z561_OpStat, 4)), _
"Bq27z561StatusGroupBox")
                End If
                ' Only the leftmost four digits of the charge status are shown.
                If Bq27z561_ChgStat <> "" And Bq27z561_ChgStat IsNot Nothing Then
                    FillBytes("CSt_", CLng("&H" & Microsoft.VisualBasic.Left(Bq27z561_ChgStat, 4)), _
"Bq27z561StatusGroupBox")
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Converts Value to a binary digit string, most significant first, by repeated Mod 2 and \ 2.
    ''' The first digit is taken before the loop, so 0 gives "0"; 6 gives "110", padded to
    ''' "0000000000000110" for a 16-bit target. ItemName picks the panel and width:
    ''' "Bq40z50_Ext_Reg_Panel" uses 32 bits, the two group box names use 16, and any other name
    ''' uses RegStatusPanel with 16.
    ''' </summary>
    Public Sub FillBytes(ByVal RegName As String, ByVal Value As Double, _
                         ByVal ItemName As String)
        Dim BinValue As String
        Dim CurrentValue As Long
        CurrentValue = CLng(Value)
        BinValue = Trim(Str(CurrentValue Mod 2))
        CurrentValue = CurrentValue \ 2
        Do While CurrentValue
            BinValue = Trim(Str(CurrentValue Mod 2)) & BinValue
            CurrentValue = CurrentValue \ 2
        Loop

        ' Padding stops only at exactly 32 digits, so Value must fit that width; the 16-bit
        ' branches likewise need values below &H10000.
        If ItemName = "Bq40z50_Ext_Reg_Panel" Then
            Do While Len(BinValue) <> 32
                BinValue = "0" & BinValue
            Loop
            ' Character count+1 holds bit 31-count. Because & binds looser than -, the name is
            ' RegName followed by the bit number, so the first digit maps to "Bq40z50_PFStat31".
            ' Set bits turn coral and clear bits light green. Controls whose text is "RSVD" or
            ' "N/A" stay light gray either way. Every bit needs a control with that name, or
            ' Controls(name) returns Nothing and the .Text access throws.
            For count = 0 To 31
                If Mid(BinValue, count + 1, 1) = "1" Then
                    If (Bq40z50_Ext_Reg_Panel.Controls(RegName & 31 - count).Text _
                    <> "RSVD" And Bq40z50_Ext_Reg_Panel.Controls(RegName & 31 - count) _
                    .Text <> "N/A") Then
                        Bq40z50_Ext_Reg_Panel.Controls(RegName & 31 - count).BackColor = _
                        Color.Coral
                    Else
                        Bq40z50_Ext_Reg_Panel.Controls(RegName & 31 - count).BackColor = _
                         Color.LightGray
                    End If
                Else
                    If (Bq40z50_Ext_Reg_Panel.Controls(RegName & 31 - count).Text _
                    <> "RSVD" And Bq40z50_Ext_Reg_Panel.Controls(RegName & 31 - count) _
                    .Text <> "N/A") Then
                        Bq40z50_Ext_Reg_Panel.Controls(RegName & 31 - count).BackColor = _
                            Color.LightGreen
                    Else
                        Bq40z50_Ext_Reg_Panel.Controls(RegName & 31 - count).BackColor = _
                         Color.LightGray
                    End If
                End If
            Next

        ElseIf ItemName = "Bq27742G1StatusGroupBox" Then
            ' Same colouring over 16 bits; here only "RSVD" marks a reserved bit.
            Do While Len(BinValue) <> 16
                BinValue = "0" & BinValue
            Loop
            For count = 0 To 15
                If Mid(BinValue, count + 1, 1) = "1" Then
                    If Bq27742G1StatusGroupBox.Controls(RegName & 15 - _
                                                        count).Text <> "RSVD" Then
                        Bq27742G1StatusGroupBox.Controls(RegName & 15 - count) _
                        .BackColor = Color.Coral
                    Else
                        Bq27742G1StatusGroupBox.Controls(RegName & 15 - count) _
                        .BackColor = Color.LightGray
                    End If
                Else
                    If Bq27742G1StatusGroupBox.Controls(RegName & 15 - _
                                                        count).Text <> "RSVD" Then
                        Bq27742G1StatusGroupBox.Controls(RegName & 15 - count) _
                        .BackColor = Color.LightGreen
                    Else
                        Bq27742G1StatusGroupBox.Controls(RegName & 15 - count) _
                        .BackColor = Color.LightGray
                    End If
                End If
            Next

        ElseIf ItemName = "Bq27z561StatusGroupBox" Then
            ' The name "Bq27z561StatusGroupBox" selects the Bq27z561Status container; lookups and
            ' colours match the branch above.
            Do While Len(BinValue) <> 16
                BinValue = "0" & BinValue
            Loop
            For count = 0 To 15
                If Mid(BinValue, count + 1, 1) = "1" Then
                    If Bq27z561Status.Controls(RegName & 15 - _
                                                        count).Text <> "RSVD" Then
                        Bq27z561Status.Controls(RegName & 15 - count) _
                        .BackColor = Color.Coral
                    Else
                        Bq27z561Status.Controls(RegName & 15 - count) _
                        .BackColor = Color.LightGray
                    End If
                Else
                    If Bq27z561Status.Controls(RegName & 15 - _
                                                        count).Text <> "RSVD" Then
                        Bq27z561Status.Controls(RegName & 15 - count) _
                        .BackColor = Color.LightGreen
                    Else
                        Bq27z561Status.Controls(RegName & 15 - count) _
                        .BackColor = Color.LightGray
                    End If
                End If
            Next
        Else
            ' Default for every other ItemName: 16 bits on RegStatusPanel.
            Do While Len(BinValue) <> 16
                BinValue = "0" & BinValue
            Loop
            For count = 0 To 15
                If Mid(BinValue, count + 1, 1) = "1" Then
                    If RegStatusPanel.Controls(RegName & 15 - count).Text <> "RSVD" Then
                        RegStatusPanel.Controls(RegName & 15 - count) _
                        .BackColor = Color.Coral
                    Else
                        RegStatusPanel.Controls(RegName & 15 - count) _
                        .BackColor = Color.LightGray
                    End If
                Else
                    If RegStatusPanel.Controls(RegName & 15 - count).Text <> "RSVD" Then
                        RegStatusPanel.Controls(RegName & 15 - count) _
                        .BackColor = Color.LightGreen
                    Else
                        RegStatusPanel.Controls(RegName & 15 - count) _
                        .BackColor = Color.LightGray
                    End If
                End If
            Next
        End If
    End Sub
End Class
