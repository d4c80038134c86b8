' Handlers for one tab of the form that works on SMBus transfers: a checksum calculator over typed
' hex bytes, single command sends, word reads and writes, and block writes and reads. Each
' transfer handler first checks RegularCheck(3) and validates its hex fields. It then points the
' shared I2C_DEVICE at the address in TargetAddressTextBox1 for the call, and sets it back to
' TargetAddressTextBox's address afterwards. CRC8 is a bit-string CRC shared by the calculator and
' the block-write PEC label. The block-read hex box, ASCII box and count label update one another
' through TextChanged handlers, and ProgramChange and ActiveControl checks stop those updates from
' echoing back.
Imports System.Text.RegularExpressions
Imports System.Management
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ' Set before code writes ReadSMBBlockASCIITextBox, so its TextChanged handler skips that write.
    Private ProgramChange As Boolean

    ''' <summary>
    ''' Normalizes the box to single-space-separated tokens and rebuilds them as two-digit
    ''' upper-case bytes. It then shows one of three checksums chosen by CRC_ComboBox. i7 counts the
    ''' tokens so the 256-byte limit can be enforced before anything is calculated.
    ''' </summary>
    Private Sub Calc_CRC_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc_CRC_Button.Click
        Dim i2, i3, i5, i7 As Integer
        Dim CRCStr As String = ""
        Dim NewByte As String = ""

        ' Collapsing runs of spaces first matters for the loop below, where every space is taken
        ' as the end of exactly one byte.
        CRCRichTextBox.Text = String.Join(" ", CRCRichTextBox.Text.Split(New Char() {" "}, StringSplitOptions.RemoveEmptyEntries))

        If CHeckInputValue(CRCRichTextBox.Text, "Hex", Len(CRCRichTextBox.Text)) = False Then
            MsgBox("Data block must be in Hex.", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents() : Exit Sub
        End If

        i7 = 0

        For i2 = 1 To Len(CRCRichTextBox.Text)
            If Len(NewByte) < 2 And Mid(CRCRichTextBox.Text, i2, 1) = " " Then
                NewByte = "0" + NewByte
                CRCStr = CRCStr + " " + NewByte
                NewByte = ""
            End If
            If Mid(CRCRichTextBox.Text, i2, 1) <> " " Then
                NewByte = NewByte + Mid(CRCRichTextBox.Text, i2, 1)
            Else
                CRCStr = CRCStr + " " + NewByte
                NewByte = ""
                i7 = i7 + 1
            End If
            ' Any token of three or more digits means bytes were not separated, so nothing is
            ' calculated.
            If Len(NewByte) > 2 Then
                MsgBox("Bytes should be separated with space.", MsgBoxStyle.Exclamation, "Warning !")
                Application.DoEvents() : Exit Sub
            End If
        Next
        ' The last token has no trailing space, so it is padded and counted after the loop.
        If NewByte <> "" And Len(NewByte) < 2 Then
            NewByte = "0" + NewByte
        End If
        CRCStr = CRCStr + " " + NewByte
        i7 = i7 + 1

        CRCStr = CRCStr.ToUpper
        If i7 > 256 Then
            MsgBox("Data is more than 256 bytes", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents() : Exit Sub
        End If

        CRCStr = String.Join(" ", CRCStr.Split(New Char() {" "}, StringSplitOptions.RemoveEmptyEntries))
        CRCRichTextBox.Text = CRCStr
        ' Index 0 is CRC8 over the spaced string. Index 1 passes the spaceless string to
        ' NewGauges_Data_Flash.CalcSrecFileCRC and keeps two digits. Index 2 is a plain byte sum.
        Select Case CRC_ComboBox.SelectedIndex
            Case 0
                CRC_LabelPro.Text = Strings.Right("0" + CRC8(CRCStr), 2)
            Case 1
                CRCStr = Replace(CRCStr, " ", "")
                CRC_LabelPro.Text = Strings.Right("0" + NewGauges_Data_Flash.CalcSrecFileCRC(CRCStr), 2)

            Case 2
                CRCStr = Replace(CRCStr, " ", "")
                i5 = 0
                ' Adds each two-digit byte as an integer. At most 256 bytes of FF sum to 65280
                ' (FF00), so four hex digits always hold the total; for example "01 FF" gives 256,
                ' shown as "0100".
                For i3 = 1 To Len(CRCStr) Step 2
                    i5 = i5 + CInt("&h" & Mid(CRCStr, i3, 2))
                Next
                CRC_LabelPro.Text = Strings.Right("000" & i5.ToString("X"), 4)
        End Select
    End Sub

    ''' <summary>
    ''' Bitwise CRC-8 done on strings of "0" and "1" with polynomial 100000111 (0x07), starting from
    ''' a zero remainder. It returns two upper-case hex digits. Worked example: "01" XOR 0 is
    ''' 00000001, shifted to 0000000100000000, stripped to 100000000, XOR with the polynomial leaves
    ''' 111, padded to 00000111, so the result is "07".
    ''' </summary>
    Public Shared Function CRC8(ByVal HexStr As String) As String
        Dim FirstByte, NewByte, CRCData As String
        Dim Byte1 As String = ""
        Dim i2 As Integer
        Dim CRCStr As String = ""
        CRCData = "100000111"
        FirstByte = "00000000"
        ' Spaces are removed so the loop can step through the data two hex digits at a time; a
        ' lone digit is padded to a full byte.
        If Len(HexStr) > 1 Then
            For i2 = 1 To Len(HexStr)
                If Mid(HexStr, i2, 1) <> " " Then
                    CRCStr = CRCStr + Mid(HexStr, i2, 1)
                End If
            Next i2
        Else
            If Len(HexStr) = 1 Then HexStr = "0" + HexStr
            CRCStr = HexStr
        End If
        HexStr = CRCStr
        Do
            Byte1 = Strings.Left(HexStr, 2)
            NewByte = HexToBin(Byte1)
            ' HexToBin's result is left-padded so the bitwise compare below always sees eight
            ' bits.
            Do While Len(NewByte) <> 8
                NewByte = "0" + NewByte
            Loop

            CRCStr = ""
            ' XOR of the running remainder with the next data byte, one character at a time.
            For i2 = 1 To Len(FirstByte)
                If Mid(FirstByte, i2, 1) = Mid(NewByte, i2, 1) Then
                    CRCStr = CRCStr + "0"
                Else
                    CRCStr = CRCStr + "1"
                End If
            Next i2
            NewByte = CRCStr

            ' Appending eight zeros multiplies by x^8 before the polynomial division.
            FirstByte = NewByte + "00000000"

            ' When the XOR is zero the stripped string would shrink to "0", and the 9-bit XOR
            ' below would read past it. Putting the polynomial followed by eight zeros there
            ' instead divides to exactly zero, so the remainder comes out as 00000000.
            If FirstByte = "0000000000000000" Then FirstByte = "10000011100000000"

            ' Strips leading zeros; the last character is always kept, so the string never becomes
            ' empty.
            For i2 = 1 To Len(FirstByte)
                If Mid(FirstByte, i2, 1) = "1" Or i2 = Len(FirstByte) Then Exit For
            Next i2
            FirstByte = Mid(FirstByte, i2)
            Do
                NewByte = ""
                For i2 = 1 To Len(CRCData)
                    If Mid(FirstByte, i2, 1) = Mid(CRCData, i2, 1) Then
                        NewByte = NewByte + "0"
                    Else
                        NewByte = NewByte + "1"
                    End If
                Next i2
                NewByte = NewByte + Strings.Right(FirstByte, Len(FirstByte) - Len(NewByte))
                For i2 = 1 To Len(NewByte)
                    If Mid(NewByte, i2, 1) = "1" Or i2 = Len(NewByte) Then Exit For
                Next i2
                NewByte = Mid(NewByte, i2)
                FirstByte = NewByte
                If Len(FirstByte) <= 8 Then
Modif:
                    ' Left-pads the remainder back to eight bits for the next byte's XOR.
                    If Len(FirstByte) <> 8 Then FirstByte = "0" + FirstByte : GoTo Modif
                    Exit Do
                End If
            Loop
            If Len(HexStr) <= 2 Then Exit Do
            HexStr = Mid(HexStr, 3)
        Loop

        ' Converts the final 8-bit remainder back to hex and pads it to two digits.
        NewByte = (Hex(Val(BinToDec(FirstByte))))
        FirstByte = Strings.Right("0" + NewByte, 2)
        Return FirstByte
    End Function

    Private Sub SMBSendCommand_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SMBSendCommand.TextChanged
        HexFilter(SMBSendCommand, 2)
    End Sub

    ''' <summary>
    ''' Sends a single command byte to the device at TargetAddressTextBox1's address. It is refused
    ''' while periodic scanning is on.
    ''' </summary>
    Private Sub SMBSendCommandButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SMBSendCommandButton.Click
        If RegularCheck(3) = True Then Exit Sub

        If SMBSendCommand.Text = "" Then MsgBox("Command field is empty.", 48, "Warning !") : Application.DoEvents() : Exit Sub
        SMBSendCommand.Text = String.Join(" ", SMBSendCommand.Text.Split(New Char() {" "}, StringSplitOptions.RemoveEmptyEntries))

        If Len(SMBSendCommand.Text) < 2 Then SMBSendCommand.Text = "0" + SMBSendCommand.Text
        SMBSendCommand.Text = SMBSendCommand.Text.ToUpper()
        If CHeckInputValue(SMBSendCommand.Text, "Hex", 2) = False Then
            MsgBox("Wrong command.", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents() : Exit Sub
        End If
        If KeepScanning.Checked = True Then
            MsgBox("Periodic scanning is in progress." + vbCr + "Uncheck 'Keep Scanning' first from main screen.", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents() : Exit Sub
        End If
        I2C_DEVICE = "&h" & TargetAddressTextBox1.Text
        Dim ControlKeyWasPressed As String = "NO"
        ' GetKeyState returns a negative value while the key is held, so Ctrl held during the
        ' click is passed to WriteData as "YES".
        If GetKeyState(VK_CONTROL) < 0 Then ControlKeyWasPressed = "YES"
        WriteData("&h" & SMBSendCommand.Text, 0, 0, 0, ControlKeyWasPressed)
        ' Restores the main target address. Every early exit above happens before the address is
        ' changed.
        I2C_DEVICE = "&h" & TargetAddressTextBox.Text
    End Sub

    Private Sub ReadWordSMBSendCommand_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadWordSMBSendCommand.TextChanged
        HexFilter(ReadWordSMBSendCommand, 2)
    End Sub

    Private Sub UnsealTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnsealTextBox.TextChanged
        HexFilter(UnsealTextBox, 8)
    End Sub
    Private Sub FullAccessTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullAccessTextBox.TextChanged
        HexFilter(FullAccessTextBox, 8)
    End Sub

    ''' <summary>
    ''' Reads a word for the typed command through RegRead from the TargetAddressTextBox1 device and
    ''' shows the returned text.
    ''' </summary>
    Private Sub ReadWordSMBSendCommandButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadWordSMBSendCommandButton.Click
        If RegularCheck(3) = True Then Exit Sub
        If ReadWordSMBSendCommand.Text = "" Then MsgBox("Command field is empty.", 48, "Warning !") : Application.DoEvents() : Exit Sub
        ReadWordSMBSendCommand.Text = String.Join(" ", ReadWordSMBSendCommand.Text.Split(New Char() {" "}, StringSplitOptions.RemoveEmptyEntries))

        If Len(ReadWordSMBSendCommand.Text) < 2 Then ReadWordSMBSendCommand.Text = "0" + ReadWordSMBSendCommand.Text
        ReadWordSMBSendCommand.Text = ReadWordSMBSendCommand.Text.ToUpper()
        If CHeckInputValue(ReadWordSMBSendCommand.Text, "Hex", 2) = False Then
            MsgBox("Wrong command.", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents() : Exit Sub
        End If
        I2C_DEVICE = "&h" & TargetAddressTextBox1.Text
        ResultReadWordSMB.Text = RegRead("&h" & ReadWordSMBSendCommand.Text, 2, 255, 255, 255)
        I2C_DEVICE = "&h" & TargetAddressTextBox.Text
    End Sub

    Private Sub WriteWordSMBSendCommand_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteWordSMBSendCommand.TextChanged
        HexFilter(WriteWordSMBSendCommand, 2)
    End Sub
    Private Sub WriteOneWordSMB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteOneWordSMB.TextChanged
        HexFilter(WriteOneWordSMB, 4)
    End Sub
    Private Sub WriteWord1SMB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteWord1SMB.TextChanged
        HexFilter(WriteWord1SMB, 4)
    End Sub
    Private Sub WriteWord2SMB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteWord2SMB.TextChanged
        HexFilter(WriteWord2SMB, 4)
    End Sub

    Private Sub WriteWordButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteWordButton.Click
        If RegularCheck(3) = True Then Exit Sub
        If WriteWordSMBSendCommand.Text = "" Then MsgBox("Command field is empty.", 48, "Warning !") : Application.DoEvents() : Exit Sub
        WriteWordSMBSendCommand.Text = String.Join(" ", WriteWordSMBSendCommand.Text.Split(New Char() {" "}, StringSplitOptions.RemoveEmptyEntries))

        If Len(WriteWordSMBSendCommand.Text) < 2 Then WriteWordSMBSendCommand.Text = "0" + WriteWordSMBSendCommand.Text
        WriteWordSMBSendCommand.Text = WriteWordSMBSendCommand.Text.ToUpper()
        If CHeckInputValue(WriteWordSMBSendCommand.Text, "Hex", 2) = False Then
            MsgBox("Wrong command.", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents() : Exit Sub
        End If
        If KeepScanning.Checked = True Then
            MsgBox("Periodic scanning is in progress." + vbCr + "Uncheck 'Keep Scanning' first from main screen.", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents() : Exit Sub
        End If
        I2C_DEVICE = "&h" & TargetAddressTextBox1.Text
        Select Case True
            Case OneWordRadioButton.Checked
                If WriteOneWordSMB.Text = "" Then
                    MsgBox("Data field is empty.", 48, "Warning !")
                    Application.DoEvents() : Exit Select
                End If
                If Len(WriteOneWordSMB.Text) < 4 Then
                    ' Runs only when the text is shorter than four characters, so padding up to
                    ' exactly four always ends. For example "3F" becomes "003F".
                    While Len(WriteOneWordSMB.Text) <> 4 : WriteOneWordSMB.Text = "0" + WriteOneWordSMB.Text : End While
                End If
                WriteOneWordSMB.Text = String.Join(" ", WriteOneWordSMB.Text.Split(New Char() {" "}, StringSplitOptions.RemoveEmptyEntries))
                WriteOneWordSMB.Text = WriteOneWordSMB.Text.ToUpper()
                If CHeckInputValue(WriteOneWordSMB.Text, "Hex", 4) = False Then
                    MsgBox("Wrong data.", MsgBoxStyle.Exclamation, "Warning !")
                    Application.DoEvents() : Exit Select
                End If
                ' The word is split into its low byte (And &HFF) and high byte (\ &H100), passed
                ' low first; for example "1234" gives &H34 and &H12.
                WriteData("&h" & WriteWordSMBSendCommand.Text, CInt("&h" & WriteOneWordSMB.Text) And &HFF, (CInt("&h" & (WriteOneWordSMB.Text)) \ &H100) And &HFF, 2, "")

            Case TwoWordRadioButton.Checked
                If WriteWord1SMB.Text = "" Then
                    MsgBox("Word1 field is empty.", 48, "Warning !")
                    Application.DoEvents() : Exit Select
                End If
                If Len(WriteWord1SMB.Text) < 4 Then
                    While Len(WriteWord1SMB.Text) <> 4 : WriteWord1SMB.Text = "0" + WriteWord1SMB.Text : End While
                End If
                WriteWord1SMB.Text = String.Join(" ", WriteWord1SMB.Text.Split(New Char() {" "}, StringSplitOptions.RemoveEmptyEntries))
                WriteWord1SMB.Text = WriteWord1SMB.Text.ToUpper()

                If WriteWord2SMB.Text = "" Then
                    MsgBox("Word2 field is empty.", 48, "Warning !")
                    Application.DoEvents() : Exit Select
                End If
                If Len(WriteWord2SMB.Text) < 4 Then
                    While Len(WriteWord2SMB.Text) <> 4 : WriteWord2SMB.Text = "0" + WriteWord2SMB.Text : End While
                End If
                WriteWord2SMB.Text = String.Join(" ", WriteWord2SMB.Text.Split(New Char() {" "}, StringSplitOptions.RemoveEmptyEntries))
                WriteWord2SMB.Text = WriteWord2SMB.Text.ToUpper()


                ' Both words are validated before either write, so a bad Word2 stops Word1 from
                ' being sent as well.
                If CHeckInputValue(WriteWord1SMB.Text, "Hex", 4) = False Then
                    MsgBox("Wrong data word1.", MsgBoxStyle.Exclamation, "Warning !")
                    Application.DoEvents() : Exit Select
                End If
                If CHeckInputValue(WriteWord2SMB.Text, "Hex", 4) = False Then
                    MsgBox("Wrong data word2.", MsgBoxStyle.Exclamation, "Warning !")
                    Application.DoEvents() : Exit Select
                End If
                WriteData("&h" & WriteWordSMBSendCommand.Text, CInt("&h" & WriteWord1SMB.Text) And &HFF, (CInt("&h" + (WriteWord1SMB.Text)) \ &H100) And &HFF, 2, "")
                WriteData("&h" & WriteWordSMBSendCommand.Text, CInt("&h" & WriteWord2SMB.Text) And &HFF, (CInt("&h" + (WriteWord2SMB.Text)) \ &H100) And &HFF, 2, "")
        End Select
        I2C_DEVICE = "&h" & TargetAddressTextBox.Text
    End Sub

    ''' <summary>
    ''' Changing the command changes the CRC, so the count and PEC labels are recalculated.
    ''' </summary>
    Private Sub WriteBlockSMBSendCommand_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteBlockSMBSendCommand.TextChanged
        HexFilter(WriteBlockSMBSendCommand, 2)
        WriteBlockCountAndCRC()
    End Sub

    Private Sub WriteSMBBlockDataRichTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteSMBBlockDataRichTextBox.TextChanged
        ' Hex digits and single spaces only, upper case. Rewriting the text loses the caret, so it
        ' is put back, one place earlier when a rejected character was removed.
        Dim r As Regex = New Regex("[^a-fA-F0-9 ]")
        Dim Caret As Integer = WriteSMBBlockDataRichTextBox.SelectionStart
        ' Moves the caret back one place only when a rejected character is present. This assumes a
        ' single typed or pasted character caused it.
        If r.IsMatch(WriteSMBBlockDataRichTextBox.Text) Then Caret -= 1
        ' One Replace pass turns a newly typed second space into one, which keeps single spacing
        ' as the user types.
        Dim Cleaned As String = r.Replace(WriteSMBBlockDataRichTextBox.Text, "").ToUpper.Replace("  ", " ")
        ' Writing Text raises this handler again. On that second pass the text is already clean,
        ' so nothing is rewritten and the recursion stops.
        If Cleaned <> WriteSMBBlockDataRichTextBox.Text Then
            WriteSMBBlockDataRichTextBox.Text = Cleaned
            WriteSMBBlockDataRichTextBox.SelectionStart = Math.Max(Caret, 0)
        End If
        WriteBlockCountAndCRC()
    End Sub

    ''' <summary>
    ''' The block data as two-digit hex bytes without spaces. Example: "1 a2" gives "01A2".
    ''' </summary>
    Private Function WriteBlockData() As String
        WriteBlockData = ""
        For Each DataByte As String In WriteSMBBlockDataRichTextBox.Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            ' Pads one-digit tokens. A longer token would be cut to its last two digits here, so
            ' the write button rejects such input separately.
            WriteBlockData = WriteBlockData & Strings.Right("0" & DataByte, 2)
        Next
    End Function

    ''' <summary>
    ''' Shows the number of data bytes to send and the CRC-8 over the write address, the command,
    ''' that count and the data, as the two labels' tooltips describe.
    ''' </summary>
    Private Sub WriteBlockCountAndCRC()
        Dim Data As String = WriteBlockData()
        WriteBlockExtraBytesFront.Text = ""
        WriteBlockExtraBytesEnd.Text = ""
        If Data = "" Then Exit Sub
        ' Byte count from the hex length; for example "01A2" gives 2, shown as "02". The PEC is
        ' left blank while there is no data or no command.
        WriteBlockExtraBytesFront.Text = Strings.Right("0" & Hex(Len(Data) \ 2), 2)
        If WriteBlockSMBSendCommand.Text = "" Then Exit Sub
        ' The TargetAddressTextBox1 address is shifted left one bit to form the write address
        ' byte, so address 0B gives "16". That byte, the command, the count and the data are
        ' joined and passed to CRC8.
        WriteBlockExtraBytesEnd.Text = Strings.Right("0" & CRC8(Strings.Right("0" & Hex(CInt(Val("&h" & TargetAddressTextBox1.Text)) << 1), 2) & Strings.Right("0" & WriteBlockSMBSendCommand.Text, 2) & WriteBlockExtraBytesFront.Text & Data), 2)
    End Sub

    ''' <summary>
    ''' Sends the command followed by the count byte and the data through WriteStringData.
    ''' </summary>
    Private Sub WriteSMBBlockButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteSMBBlockButton.Click
        If RegularCheck(3) = True Then Exit Sub
        If WriteBlockSMBSendCommand.Text = "" Then MsgBox("Command field is empty.", 48, "Warning !") : Application.DoEvents() : Exit Sub
        If Len(WriteBlockSMBSendCommand.Text) < 2 Then WriteBlockSMBSendCommand.Text = "0" + WriteBlockSMBSendCommand.Text
        WriteBlockSMBSendCommand.Text = WriteBlockSMBSendCommand.Text.ToUpper()
        If CHeckInputValue(WriteBlockSMBSendCommand.Text, "Hex", 2) = False Then
            MsgBox("Wrong command.", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents() : Exit Sub
        End If
        ' Every byte must have one or two hex digits.
        If WriteBlockData() = "" Or WriteSMBBlockDataRichTextBox.Text.Split(" "c).Any(Function(DataByte) Len(DataByte) > 2) Then
            MsgBox("Wrong data.", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents() : Exit Sub
        End If
        If KeepScanning.Checked = True Then
            MsgBox("Periodic scanning is in progress." + vbCr + "Uncheck 'Keep Scanning' first from main screen.", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents() : Exit Sub
        End If
        I2C_DEVICE = "&h" & TargetAddressTextBox1.Text
        ' The command is followed by the byte count and the data. Holding Ctrl during the click
        ' adds the CRC byte as PEC.
        Dim Block As String = WriteBlockExtraBytesFront.Text & WriteBlockData()
        ' The PEC byte is taken from the label computed by the TextChanged handlers, not
        ' recalculated here.
        If GetKeyState(VK_CONTROL) < 0 Then Block &= WriteBlockExtraBytesEnd.Text
        WriteStringData("&h" & WriteBlockSMBSendCommand.Text, Block)
        I2C_DEVICE = "&h" & TargetAddressTextBox.Text
    End Sub

    ''' <summary>
    ''' The count and PEC labels belong to the previous read, so they are cleared when the command
    ''' changes.
    ''' </summary>
    Private Sub ReadBlockSMBSendCommand_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadBlockSMBSendCommand.TextChanged
        ReadBlockExtraBytesFront.Text = ""
        ReadBlockExtraBytesEnd.Text = ""
        HexFilter(ReadBlockSMBSendCommand, 2)
    End Sub

    Private Sub CustomLengthTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomLengthTextBox.TextChanged
        DecimalFilter(CustomLengthTextBox, 3, 0, 256)
    End Sub

    ''' <summary>
    ''' Reads a block and fills the hex box, the ASCII box, the count label and the PEC label. In
    ''' the default mode the first byte is taken as the length of the block.
    ''' </summary>
    Private Sub ReadBlockButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadBlockButton.Click
        Dim ii As String = ""
        If RegularCheck(3) = True Then Exit Sub
        If ReadBlockSMBSendCommand.Text = "" Then MsgBox("Command field is empty.", MsgBoxStyle.Exclamation, "Warning !") : Exit Sub
        ReadBlockSMBSendCommand.Text = String.Join(" ", ReadBlockSMBSendCommand.Text.Split(New Char() {" "}, StringSplitOptions.RemoveEmptyEntries))

        ReadBlockSMBSendCommand.Text = String.Join(" ", ReadBlockSMBSendCommand.Text.Split(New Char() {" "}, StringSplitOptions.RemoveEmptyEntries))

        If Len(ReadBlockSMBSendCommand.Text) < 2 Then ReadBlockSMBSendCommand.Text = "0" + ReadBlockSMBSendCommand.Text
        ReadBlockSMBSendCommand.Text = ReadBlockSMBSendCommand.Text.ToUpper()
        If CHeckInputValue(ReadBlockSMBSendCommand.Text, "Hex", 2) = False Then
            MsgBox("Wrong command.", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents() : Exit Sub
        End If

        Dim Resa1 As String
        Dim aa_buffer_write_byte() As Byte = New Byte(0) {}
        Dim aa_buffer_read_byte() As Byte = New Byte(0) {}

        ' Every path below, including the jumps to Read_Block_End, restores I2C_DEVICE at the end.
        I2C_DEVICE = "&h" & TargetAddressTextBox1.Text
        ' This branch runs when the custom-length box is ticked. It reads exactly that many bytes,
        ' with no count-byte handling.
        If CustomLengthCheckBox.Checked Then
            Resa1 = ReadData("&h" & ReadBlockSMBSendCommand.Text, CInt(CustomLengthTextBox.Text), 0, 0, 0)
        Else
            ' RepeatCointer1 allows up to three retries after the first failed count read, with 20
            ' ms between them, which makes four attempts at most. Each retry writes the command
            ' again.
            RepeatCointer1 = 0

Read_Block_Repeat:
            aa_buffer_write_byte(0) = "&h" & ReadBlockSMBSendCommand.Text
            ' Writes the command byte, then reads one byte back as the block's byte count.
            If (aa_i2c_write(AA_handle, I2C_DEVICE, 4, 1, aa_buffer_write_byte) <= 0) Then GoTo Read_Block_End ' write command to be read
            If (aa_i2c_read(AA_handle, I2C_DEVICE, AA_I2C_NO_FLAGS, 1, aa_buffer_read_byte) <= 0) Then
                If RepeatCointer1 < 3 Then aa_sleep_ms(20) : RepeatCointer1 += 1 : GoTo Read_Block_Repeat
                GoTo Read_Block_End
            End If ' reading
            RepeatCointer1 = 0
            ' reading how many bytes is in
            Dim Temp As Integer
            Temp = aa_buffer_read_byte(0)

            ' Reads the block again with two bytes more than the count: the count byte itself and
            ' one extra. Mid from position 3 drops the count's two hex digits. For example, count
            ' 3 reads five bytes "03AABBCCPP", which leaves "AABBCCPP".
            Resa1 = Mid(ReadData("&h" & ReadBlockSMBSendCommand.Text, Temp + 2, 0, 0, 0), 3, (Temp + 1) * 2)
            ' +2 = I wanted to cut the null in the begining of the buufer, and I wanted to catch the next possible null
            'starting from +3(exp (1,3,5) then I will take only odd)

            If Len(Hex(aa_buffer_read_byte(0))) < 2 Then
                ReadBlockExtraBytesFront.Text = "0" + Hex(aa_buffer_read_byte(0))
            Else
                ReadBlockExtraBytesFront.Text = Hex(aa_buffer_read_byte(0))
            End If
            ' The extra trailing byte is shown as the PEC, and Resa1 is then cut to just the
            ' count's data bytes, "AABBCC" in that example.
            ReadBlockExtraBytesEnd.Text = Strings.Right(Resa1, 2)
            Resa1 = Mid(Resa1, 1, Temp * 2)

            ' Set so that the ASCII write below is ignored by its TextChanged handler instead of
            ' regenerating the hex box.
            ProgramChange = True
        End If

        If Resa1 = "" Then
            ReadSMBBlockASCIITextBox.Text = ""
        Else
            ReadSMBBlockASCIITextBox.Text = hex2ascii(Resa1)
        End If

        ' Splits the hex string into space-separated two-digit bytes for the hex box. That box's
        ' handler acts only when the box is focused, so this write does not echo.
        If Len(Resa1) >= 2 Then
            For I2 As Integer = 1 To Len(Resa1) Step 2
                If ii = "" Then
                    ii = ii + Mid(Resa1, I2, 2)
                Else
                    ii = ii + " " + Mid(Resa1, I2, 2)
                End If
            Next I2
        End If

        ResultReadBlockRichTextBox.Text = ii

Read_Block_End:
        I2C_DEVICE = "&h" & TargetAddressTextBox.Text
    End Sub

    Private Function IsEven(ByVal Number As Integer) As Boolean
        Return Number Mod 2 = 0
    End Function

    ''' <summary>
    ''' When the user types in the ASCII box, rebuilds the hex box and count label from it. Each
    ''' character becomes its Asc code as two hex digits; for example "AB" gives "41 42" and count
    ''' "02".
    ''' </summary>
    Private Sub ReadSMBBlockASCIITextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadSMBBlockASCIITextBox.TextChanged
        ' The flag is consumed once, so only the single program write that set it is skipped.
        If ProgramChange = True Then ProgramChange = False : Exit Sub
        ' Only user edits are handled; writes made while another control has focus are ignored.
        If Me.ActiveControl Is ReadSMBBlockASCIITextBox Then
            Dim Resa As String = ""
            Dim i5 As Integer

            Dim Temp1 As Integer = Len(ReadSMBBlockASCIITextBox.Text)

            If Temp1 <> 0 Then
                ReadBlockExtraBytesFront.Text = Hex(Temp1)
                If Len(Hex(Temp1)) < 2 Then
                    ReadBlockExtraBytesFront.Text = "0" + Hex(Temp1)
                Else
                    ReadBlockExtraBytesFront.Text = Hex(Temp1)
                End If
            Else
                ReadBlockExtraBytesFront.Text = ""
            End If
            For i5 = 1 To Temp1
                Resa = Resa + Strings.Right("0" + Hex(Asc(Mid(ReadSMBBlockASCIITextBox.Text, i5, 1))), 2) + " "
            Next i5
            Resa = String.Join(" ", Resa.Split(New Char() {" "}, StringSplitOptions.RemoveEmptyEntries))

            ResultReadBlockRichTextBox.Text = Resa
        End If

    End Sub

    ''' <summary>
    ''' Handles user edits of the hex box: it filters and uppercases the text, pads finished
    ''' one-digit bytes, and then refreshes the count label and the ASCII box.
    ''' </summary>
    Private Sub ResultReadBlockRichTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultReadBlockRichTextBox.TextChanged
        If Me.ActiveControl Is ResultReadBlockRichTextBox Then
            Dim Resa As String
            Dim r As Regex = New Regex("[^a-fA-F0-9 ]")
            Dim Temp1, Temp3 As Integer
            ' A rejected character is removed and the caret is put back one place; otherwise the
            ' text is uppercased, a lone space is cleared and a doubled trailing space is cut to
            ' one.
            If r.IsMatch(ResultReadBlockRichTextBox.Text) Then
                Temp3 = ResultReadBlockRichTextBox.SelectionStart - 1
                ResultReadBlockRichTextBox.Text = r.Replace(ResultReadBlockRichTextBox.Text, "")
                ResultReadBlockRichTextBox.SelectionStart = Temp3
            Else
                Temp3 = ResultReadBlockRichTextBox.SelectionStart
                ResultReadBlockRichTextBox.Text = ResultReadBlockRichTextBox.Text.ToUpper
                If Len(ResultReadBlockRichTextBox.Text) = 1 And ResultReadBlockRichTextBox.Text = " " Then ResultReadBlockRichTextBox.Text = ""
                If Len(ResultReadBlockRichTextBox.Text) > 1 AndAlso (Mid(ResultReadBlockRichTextBox.Text, Len(ResultReadBlockRichTextBox.Text) - 1, 1) = " " And Strings.Right(ResultReadBlockRichTextBox.Text, 1) = " ") Then
                    ResultReadBlockRichTextBox.Text = Strings.Left(ResultReadBlockRichTextBox.Text, Len(ResultReadBlockRichTextBox.Text) - 1)
                End If
                ResultReadBlockRichTextBox.SelectionStart = Temp3
            End If

            ' A trailing space marks a finished byte. If the last token has one digit it is
            ' padded; for example "41 5 " becomes "41 05 ", and the caret is moved past the
            ' inserted zero.
            If Strings.Right(ResultReadBlockRichTextBox.Text, 1) = " " Then
                Dim Text1 As String = ResultReadBlockRichTextBox.Text
                Dim Text_Cut As String = Text1.Substring(0, Text1.LastIndexOf(" "))
                Dim Only_1_Byte_Testtx As String = Split(Text1, " ")(Split(Text1, " ").Count - 2)
                Temp3 = ResultReadBlockRichTextBox.SelectionStart
                If Len(Only_1_Byte_Testtx) = 1 Then
                    ResultReadBlockRichTextBox.Text = Strings.Left(Text_Cut, Len(Text_Cut) - 1) + "0" + Only_1_Byte_Testtx + " "
                    ResultReadBlockRichTextBox.SelectionStart = Temp3 + 2
                End If
            End If

            Resa = ResultReadBlockRichTextBox.Text
            Resa = Resa.Replace(" ", "")
            ' Only an even digit count forms whole bytes, so the count label and the ASCII box
            ' change only then. For example "41 42" gives count "02". The ASCII box's handler
            ' ignores this write because that box does not have focus.
            If IsEven(Len(Resa)) Then
                Temp1 = Len(Resa) / 2
                If Temp1 <> 0 Then
                    ReadBlockExtraBytesFront.Text = Hex(Temp1)
                    If Len(Hex(Temp1)) < 2 Then
                        ReadBlockExtraBytesFront.Text = "0" + Hex(Temp1)
                    Else
                        ReadBlockExtraBytesFront.Text = Hex(Temp1)
                    End If
                Else
                    ReadBlockExtraBytesFront.Text = ""
                End If
                ReadSMBBlockASCIITextBox.Text = hex2ascii(Resa)
            End If

        End If
    End Sub

End Class
