' Handles mouse, keyboard and click events for part of the main form of a tool that talks to an
' I2C target through an Aardvark adapter. Hover handlers turn a hex value shown in a control into
' a binary string in the shared TooltipBinaryString field, set the shared UsedBits width and
' switch the shared ToolTip to owner drawing. The matching leave handlers put the ToolTip back to
' normal drawing. RegularCheck gathers the checks needed before hardware access: software expiry,
' adapter connection and a parsed target address stored in Aardvark.I2C_DEVICE.
' Command_Send_Button_Click then uses that address to build and write a five-byte packet with a
' CRC8 byte. The Min_Max handlers collapse or expand data groups and restack the group boxes below
' them.
Imports System.IO
Imports System.Data.SqlClient
Imports sdcc = System.Data.SqlDbType
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Bq27z561 "
    ''' <summary>
    ''' Builds a 16-bit binary view of the hex text when the pointer rests on the control. UsedBits
    ''' and TooltipBinaryString are form-level state shared by every hover handler here, so the most
    ''' recent hover decides what they hold.
    ''' </summary>
    Private Sub Bq27z561_Man_Acc_Value_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bq27z561_Man_Acc_Value.MouseHover
        ' Passing an empty caption to SetToolTip removes the control's tooltip, so an empty value
        ' shows nothing.
        If Bq27z561_Man_Acc_Value.Text = "" Then
            ToolTip.SetToolTip(Bq27z561_Man_Acc_Value, "")
        Else
            ToolTip.OwnerDraw = True
            UsedBits = 16
            ' Left-pads the text with "0000" and keeps the last 4 hex digits, then converts the
            ' high byte (left 2) and the low byte (right 2) separately. Each byte is padded with
            ' "0000" and cut to at most 8 characters. Example: "1A3" becomes "00001A3", then
            ' "01A3", which splits into "01" and "A3". Text longer than 4 digits keeps only its
            ' last 4.
            TooltipBinaryString = Strings.Right("0000" & HexToBin(Strings.Left(Strings.Right("0000" & Bq27z561_Man_Acc_Value.Text, 4), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Right(Strings.Right("0000" & Bq27z561_Man_Acc_Value.Text, 4), 2)), 8)
        End If
    End Sub
    ''' <summary>
    ''' Deactivates the ToolTip while its caption is reset to a single space and owner drawing is
    ''' turned off, then reactivates it. A space, unlike "", keeps the control registered with the
    ''' ToolTip, so the next hover can show it again.
    ''' </summary>
    Private Sub Bq27z561_Man_Acc_Value_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bq27z561_Man_Acc_Value.MouseLeave
        ToolTip.Active = False : ToolTip.SetToolTip(Bq27z561_Man_Acc_Value, " ")
        ToolTip.OwnerDraw = False : ToolTip.Active = True
    End Sub
    ''' <summary>
    ''' Same 16-bit high-byte/low-byte conversion as the Bq27z561 value, applied to
    ''' ManufacturerAccessValue.
    ''' </summary>
    Private Sub ManufacturerAccessValue_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManufacturerAccessValue.MouseHover
        If ManufacturerAccessValue.Text = "" Then
            ToolTip.SetToolTip(ManufacturerAccessValue, "")
        Else
            ToolTip.OwnerDraw = True
            UsedBits = 16
            TooltipBinaryString = Strings.Right("0000" & HexToBin(Strings.Left(Strings.Right("0000" & ManufacturerAccessValue.Text, 4), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Right(Strings.Right("0000" & ManufacturerAccessValue.Text, 4), 2)), 8)
        End If
    End Sub
    Private Sub ManufacturerAccessValue_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManufacturerAccessValue.MouseLeave
        ToolTip.Active = False : ToolTip.SetToolTip(ManufacturerAccessValue, " ")
        ToolTip.OwnerDraw = False : ToolTip.Active = True
    End Sub

    ''' <summary>
    ''' Same 16-bit conversion again, for BatMod_ManStaus_Value.
    ''' </summary>
    Private Sub BatMod_ManStaus_Value_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatMod_ManStaus_Value.MouseHover
        If BatMod_ManStaus_Value.Text = "" Then
            ToolTip.SetToolTip(BatMod_ManStaus_Value, "")
        Else
            ToolTip.OwnerDraw = True
            UsedBits = 16
            TooltipBinaryString = Strings.Right("0000" & HexToBin(Strings.Left(Strings.Right("0000" & BatMod_ManStaus_Value.Text, 4), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Right(Strings.Right("0000" & BatMod_ManStaus_Value.Text, 4), 2)), 8)
        End If
    End Sub
    Private Sub BatMod_ManStaus_Value_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatMod_ManStaus_Value.MouseLeave
        ToolTip.Active = False : ToolTip.SetToolTip(BatMod_ManStaus_Value, " ")
        ToolTip.OwnerDraw = False : ToolTip.Active = True
    End Sub
#End Region

#Region " Bq40z50 "
    ''' <summary>
    ''' 32-bit view in which the top byte is never decoded: it is always shown as "XXXXXXXX", and
    ''' only the lower three bytes become binary.
    ''' </summary>
    Private Sub Bq40z50_Charging_Gauging_Status_Value_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bq40z50_Charging_Gauging_Status_Value.MouseHover
        If Bq40z50_Charging_Gauging_Status_Value.Text = "" Then
            ToolTip.SetToolTip(Bq40z50_Charging_Gauging_Status_Value, "")
        Else
            ToolTip.OwnerDraw = True
            UsedBits = 32
            ' The text is left-padded with "00000000" and cut to its last 8 hex digits. Mid(…,3,2)
            ' takes the second byte and Mid(…,5,2) the third; the last byte comes from the final 2
            ' of the last 4 digits. Example: "12345678" yields "XXXXXXXX" followed by the bits of
            ' 34, 56 and 78.
            TooltipBinaryString = "XXXXXXXX" & Strings.Right("0000" & HexToBin(Strings.Left(Mid(Strings.Right("00000000" & Bq40z50_Charging_Gauging_Status_Value.Text, 8), 3, 2), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Left(Mid(Strings.Right("00000000" & Bq40z50_Charging_Gauging_Status_Value.Text, 8), 5, 2), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Right(Strings.Right("00000000" & Bq40z50_Charging_Gauging_Status_Value.Text, 4), 2)), 8)
        End If
    End Sub
    Private Sub Bq40z50_Charging_Gauging_Status_Value_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bq40z50_Charging_Gauging_Status_Value.MouseLeave
        ToolTip.Active = False : ToolTip.SetToolTip(Bq40z50_Charging_Gauging_Status_Value, " ")
        ToolTip.OwnerDraw = False : ToolTip.Active = True
    End Sub
    ''' <summary>
    ''' Full 32-bit view in which all four bytes are converted, most significant first.
    ''' </summary>
    Private Sub Bq40z50_OperationStatus_Value_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bq40z50_OperationStatus_Value.MouseHover
        If Bq40z50_OperationStatus_Value.Text = "" Then
            ToolTip.SetToolTip(Bq40z50_OperationStatus_Value, "")
        Else
            ToolTip.OwnerDraw = True
            UsedBits = 32
            ' After padding to 8 digits, the four bytes are taken from positions 1, 3, 5 and 7.
            ' Example: "ABC" becomes "00000ABC", which gives the bytes 00, 00, 0A and BC. Each
            ' byte is padded to at most 8 bits, so the string is ordered from bit 31 down to bit
            ' 0.
            TooltipBinaryString = Strings.Right("0000" & HexToBin(Strings.Left(Strings.Right("00000000" & Bq40z50_OperationStatus_Value.Text, 8), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Left(Mid(Strings.Right("00000000" & Bq40z50_OperationStatus_Value.Text, 8), 3, 2), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Left(Mid(Strings.Right("00000000" & Bq40z50_OperationStatus_Value.Text, 8), 5, 2), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Right(Strings.Right("00000000" & Bq40z50_OperationStatus_Value.Text, 4), 2)), 8)
        End If
    End Sub
    Private Sub Bq40z50_OperationStatus_Value_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bq40z50_OperationStatus_Value.MouseLeave
        ToolTip.Active = False : ToolTip.SetToolTip(Bq40z50_OperationStatus_Value, " ")
        ToolTip.OwnerDraw = False : ToolTip.Active = True
    End Sub
    ''' <summary>
    ''' Same four-byte conversion as OperationStatus, applied to the permanent-failure status field.
    ''' </summary>
    Private Sub Bq40z50_PermFailureStatus_Value_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bq40z50_PermFailureStatus_Value.MouseHover
        If Bq40z50_PermFailureStatus_Value.Text = "" Then
            ToolTip.SetToolTip(Bq40z50_PermFailureStatus_Value, "")
        Else
            ToolTip.OwnerDraw = True
            UsedBits = 32
            TooltipBinaryString = Strings.Right("0000" & HexToBin(Strings.Left(Strings.Right("00000000" & Bq40z50_PermFailureStatus_Value.Text, 8), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Left(Mid(Strings.Right("00000000" & Bq40z50_PermFailureStatus_Value.Text, 8), 3, 2), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Left(Mid(Strings.Right("00000000" & Bq40z50_PermFailureStatus_Value.Text, 8), 5, 2), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Right(Strings.Right("00000000" & Bq40z50_PermFailureStatus_Value.Text, 4), 2)), 8)
        End If
    End Sub
    Private Sub Bq40z50_PermFailureStatus_Value_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bq40z50_PermFailureStatus_Value.MouseLeave
        ToolTip.Active = False : ToolTip.SetToolTip(Bq40z50_PermFailureStatus_Value, " ")
        ToolTip.OwnerDraw = False : ToolTip.Active = True
    End Sub
    ''' <summary>
    ''' Same four-byte conversion, applied to Bq40z50_PFAlert_Value.
    ''' </summary>
    Private Sub Bq40z50_PFAlert_Value_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bq40z50_PFAlert_Value.MouseHover
        If Bq40z50_PFAlert_Value.Text = "" Then
            ToolTip.SetToolTip(Bq40z50_PFAlert_Value, "")
        Else
            ToolTip.OwnerDraw = True
            UsedBits = 32
            TooltipBinaryString = Strings.Right("0000" & HexToBin(Strings.Left(Strings.Right("00000000" & Bq40z50_PFAlert_Value.Text, 8), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Left(Mid(Strings.Right("00000000" & Bq40z50_PFAlert_Value.Text, 8), 3, 2), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Left(Mid(Strings.Right("00000000" & Bq40z50_PFAlert_Value.Text, 8), 5, 2), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Right(Strings.Right("00000000" & Bq40z50_PFAlert_Value.Text, 4), 2)), 8)
        End If
    End Sub
    Private Sub Bq40z50_PFAlert_Value_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bq40z50_PFAlert_Value.MouseLeave
        ToolTip.Active = False : ToolTip.SetToolTip(Bq40z50_PFAlert_Value, " ")
        ToolTip.OwnerDraw = False : ToolTip.Active = True
    End Sub
    ''' <summary>
    ''' Same four-byte conversion, applied to Bq40z50_SafetyStatus_Value.
    ''' </summary>
    Private Sub Bq40z50_SafetyStatus_Value_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bq40z50_SafetyStatus_Value.MouseHover
        If Bq40z50_SafetyStatus_Value.Text = "" Then
            ToolTip.SetToolTip(Bq40z50_SafetyStatus_Value, "")
        Else
            ToolTip.OwnerDraw = True
            UsedBits = 32
            TooltipBinaryString = Strings.Right("0000" & HexToBin(Strings.Left(Strings.Right("00000000" & Bq40z50_SafetyStatus_Value.Text, 8), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Left(Mid(Strings.Right("00000000" & Bq40z50_SafetyStatus_Value.Text, 8), 3, 2), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Left(Mid(Strings.Right("00000000" & Bq40z50_SafetyStatus_Value.Text, 8), 5, 2), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Right(Strings.Right("00000000" & Bq40z50_SafetyStatus_Value.Text, 4), 2)), 8)
        End If
    End Sub
    Private Sub Bq40z50_SafetyStatus_Value_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bq40z50_SafetyStatus_Value.MouseLeave
        ToolTip.Active = False : ToolTip.SetToolTip(Bq40z50_SafetyStatus_Value, " ")
        ToolTip.OwnerDraw = False : ToolTip.Active = True
    End Sub
    ''' <summary>
    ''' Same four-byte conversion, applied to Bq40z50_SafetyAlert_Value.
    ''' </summary>
    Private Sub Bq40z50_SafetyAlert_Value_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bq40z50_SafetyAlert_Value.MouseHover
        If Bq40z50_SafetyAlert_Value.Text = "" Then
            ToolTip.SetToolTip(Bq40z50_SafetyAlert_Value, "")
        Else
            ToolTip.OwnerDraw = True
            UsedBits = 32
            TooltipBinaryString = Strings.Right("0000" & HexToBin(Strings.Left(Strings.Right("00000000" & Bq40z50_SafetyAlert_Value.Text, 8), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Left(Mid(Strings.Right("00000000" & Bq40z50_SafetyAlert_Value.Text, 8), 3, 2), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Left(Mid(Strings.Right("00000000" & Bq40z50_SafetyAlert_Value.Text, 8), 5, 2), 2)), 8) & Strings.Right("0000" & HexToBin(Strings.Right(Strings.Right("00000000" & Bq40z50_SafetyAlert_Value.Text, 4), 2)), 8)
        End If
    End Sub
    Private Sub Bq40z50_SafetyAlert_Value_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bq40z50_SafetyAlert_Value.MouseLeave
        ToolTip.Active = False : ToolTip.SetToolTip(Bq40z50_SafetyAlert_Value, " ")
        ToolTip.OwnerDraw = False : ToolTip.Active = True
    End Sub

    ''' <summary>
    ''' Shared by three combo boxes so their text can be copied with Ctrl+C but not changed from the
    ''' keyboard.
    ''' </summary>
    Private Sub ComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Commands_ComboBox.KeyDown, FuelGauge_ComboBox.KeyDown, CRC_ComboBox.KeyDown
        If e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then e.SuppressKeyPress = True
        ' The empty Then branch leaves Ctrl+C untouched. Every other key, Delete and Backspace
        ' included, has SuppressKeyPress set, which also marks the key as handled.
        If e.Control AndAlso e.KeyCode = Keys.C Then
        Else
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub Commands_ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Commands_ComboBox.SelectedIndexChanged
        ' Commands_Values_String is a comma-separated list read in the same order as the combo
        ' items, so entry N belongs to item N. A SelectedIndex of -1, or a list with fewer entries
        ' than items, would index outside the split array.
        Commands_Values.Text = Split(Commands_Values_String, ",")(Commands_ComboBox.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Sends only while Ctrl is held, because GetKeyState returns a negative value while the key is
    ''' down. A plain click does nothing.
    ''' </summary>
    Private Sub Command_Send_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command_Send_Button.Click
        If GetKeyState(VK_CONTROL) < 0 Then
            ' Level 1 requires valid software expiry, a connected adapter and a valid main target
            ' address. It also loads Aardvark.I2C_DEVICE, which the packet below relies on.
            If RegularCheck(1) = False Then
                Dim arraypassblk(4) As Byte
                arraypassblk(0) = &H44
                arraypassblk(1) = &H2
                ' Only the last two hex digits of Commands_Values become the variable byte.
                ' Example: "0x0021" gives &H21.
                arraypassblk(2) = CByte("&h" & Strings.Right(Commands_Values.Text, 2))
                arraypassblk(3) = &H0
                ' The CRC8 input is the hex text of the address byte (I2C_DEVICE shifted left one
                ' bit) followed by the four payload bytes. Example: address &h0B and command "21"
                ' give the input "1644022100". The resulting CRC becomes the fifth byte.
                arraypassblk(4) = CByte("&h" & CRC8(Strings.Right("0" & Hex(Aardvark.I2C_DEVICE << 1), 2) & "4402" & Strings.Right(Commands_Values.Text, 2) & "00"))
                ' Writes all 5 bytes of arraypassblk to the device at I2C_DEVICE with flags 0.
                Aardvark.aa_i2c_write(AA_handle, Aardvark.I2C_DEVICE, 0, 5, arraypassblk)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns True when a check fails, so callers go on only when the result is False. Each
    ''' failure shows a message first. Level 0 checks only the main address. Levels 1 and up check
    ''' expiry and connection. Level 1 then checks the main address, Level 2 checks nothing more,
    ''' and Level 3 checks the 'Pro' tab address instead.
    ''' </summary>
    Public Function RegularCheck(ByVal Level As Integer) As Boolean
        RegularCheck = False
        If Level > 0 Then
            If ExpDateOK = False Then
                MsgBox("‘" & My.Application.Info.Title & "’ software expired!" & Chr(13) & Chr(13) & "Please, enter new activation code at the begining!", MsgBoxStyle.Exclamation, "Warning !")
                RegularCheck = True : Exit Function
            Else
                ' Treats the adapter as unavailable in any of these cases: the port is 65535, the
                ' device count num is zero or less, usbinuse is False, or aa_open on the port
                ' returns a value above 0. Handles 0 to num-1 are then closed and the status label
                ' is reset.
                If Aardvark_Port = 65535 Or num <= 0 Or usbinuse = False Or (num > 0 And Aardvark.aa_open(Aardvark_Port) > 0) Then
                    ' When num is 0 or negative this loop runs zero times.
                    For i = 0 To num - 1
                        Aardvark.aa_close(i)
                    Next i
                    ConnectionStatusLabel.Text = "Aardvark is not connected!"
                    ConnectionStatusLabel.ForeColor = Color.Black
                    ' The message box is shown only when MessageAllowed is True, but the function
                    ' still reports failure either way.
                    If MessageAllowed = True Then
                        MsgBox("Aardvark device is not connected!" & Chr(13) & Chr(13) & "Please, connect Aardvark first from 'File/Connect to ...' menu!", MsgBoxStyle.Exclamation, "Warning !")
                        Application.DoEvents()
                    End If
                    RegularCheck = True : Exit Function
                End If
            End If
        End If
        If Level < 2 Then
            If TargetAddressTextBox.Text = "" Then
                MsgBox("Main target address field in the 'Table View' tab is empty.", MsgBoxStyle.Exclamation, "Warning !")
                Application.DoEvents()
                RegularCheck = True : Exit Function
            Else
                ' Normalises the address text: spaces are collapsed, the text is left-padded with
                ' "0", the last 2 characters are kept and the result is uppercased. Example: " b "
                ' becomes "0B". Longer input keeps only its last two characters.
                TargetAddressTextBox.Text = Strings.Right("0" & String.Join(" ", TargetAddressTextBox.Text.Split(New [Char]() {" "c}, StringSplitOptions.RemoveEmptyEntries)), 2).ToUpper
                If CHeckInputValue(TargetAddressTextBox.Text, "Hex", 2) = False Then
                    MsgBox("Wrong target address.", MsgBoxStyle.Exclamation, "Warning !")
                    Application.DoEvents()
                    RegularCheck = True : Exit Function
                Else
                    ' Stored with an "&h" prefix so that VB's string conversion reads the text as
                    ' hexadecimal. Example: "0B" becomes 11.
                    Aardvark.I2C_DEVICE = "&h" & TargetAddressTextBox.Text
                End If
            End If
        End If
        ' Only Level 3 reads the 'Pro' tab address; it replaces the main address check, because
        ' Level 3 skips the Level < 2 block. This is the last block, so a failure here needs no
        ' Exit Function.
        If Level = 3 Then
            If TargetAddressTextBox1.Text = "" Then
                MsgBox("Target address field in the 'Pro' tab is empty.", MsgBoxStyle.Exclamation, "Warning !")
                Application.DoEvents()
                RegularCheck = True
            Else
                TargetAddressTextBox1.Text = Strings.Right("0" & String.Join(" ", TargetAddressTextBox1.Text.Split(New [Char]() {" "c}, StringSplitOptions.RemoveEmptyEntries)), 2).ToUpper
                If CHeckInputValue(TargetAddressTextBox1.Text, "Hex", 2) = False Then
                    MsgBox("Wrong target address.", MsgBoxStyle.Exclamation, "Warning !")
                    Application.DoEvents()
                    RegularCheck = True
                Else
                    Aardvark.I2C_DEVICE = "&h" & TargetAddressTextBox1.Text
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Toggles the first lifetime group between collapsed and expanded. CheckBox_Scan_LT1's
    ''' visibility serves as the current state: hidden means collapsed, so the click expands.
    ''' </summary>
    Private Sub Min_Max_Button_LDB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Min_Max_Button_LDB1.Click
        Dim checkstate As Boolean
        Dim rezisez As Integer
        If CheckBox_Scan_LT1.Visible = False Then
            ' 232 is the expanded height that fits 19 rows; 20 leaves only the title strip
            ' visible.
            Min_Max_Button_LDB1.Image = My.Resources.Arow_Up : checkstate = True : rezisez = 232
        Else
            Min_Max_Button_LDB1.Image = My.Resources.Arow_Down : checkstate = False : rezisez = 20
        End If
        ' Controls are looked up by name, so the group must contain Label_LT1_Name_1 to _19 and
        ' the matching Val, Unit and CheckBox_LT1_Log controls. A missing name returns Nothing and
        ' fails on .Visible.
        For i = 1 To 19
            LifetimeDataBlock1_GroupBox.Controls("Label_LT1_Name_" & i).Visible = checkstate
            LifetimeDataBlock1_GroupBox.Controls("Label_LT1_Val_" & i).Visible = checkstate
            LifetimeDataBlock1_GroupBox.Controls("Label_LT1_Unit_" & i).Visible = checkstate
            DirectCast(LifetimeDataBlock1_GroupBox.Controls("CheckBox_LT1_Log_" & i), System.Windows.Forms.CheckBox).Visible = checkstate
        Next i
        CheckBox_Scan_LT1.Visible = checkstate
        LifetimeDataBlock1_GroupBox.Size = New System.Drawing.Size(573, rezisez)
        ' Each following box is moved to 5 pixels below the Bottom of the box above it. The order
        ' must run top to bottom, since each line reads the position just set by the line before
        ' it.
        LifetimeDataBlock2_GroupBox.Location = New System.Drawing.Point(LifetimeDataBlock2_GroupBox.Location.X, LifetimeDataBlock1_GroupBox.Bottom + 5)
        LifetimeDataBlock3_GroupBox.Location = New System.Drawing.Point(LifetimeDataBlock3_GroupBox.Location.X, LifetimeDataBlock2_GroupBox.Bottom + 5)
        LifetimeDataBlock4_GroupBox.Location = New System.Drawing.Point(LifetimeDataBlock4_GroupBox.Location.X, LifetimeDataBlock3_GroupBox.Bottom + 5)
        LifetimeDataBlock5_GroupBox.Location = New System.Drawing.Point(LifetimeDataBlock5_GroupBox.Location.X, LifetimeDataBlock4_GroupBox.Bottom + 5)
        DAStatus1_GroupBox.Location = New System.Drawing.Point(DAStatus1_GroupBox.Location.X, LifetimeDataBlock5_GroupBox.Bottom + 5)
        DAStatus2_GroupBox.Location = New System.Drawing.Point(DAStatus2_GroupBox.Location.X, DAStatus1_GroupBox.Bottom + 5)
        Custom_GroupBox.Location = New System.Drawing.Point(Custom_GroupBox.Location.X, DAStatus2_GroupBox.Bottom + 5)
        ' Moves focus from the clicked button to the panel.
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Same toggle for the second lifetime group: 8 rows, expanded height 104. Only the boxes below
    ''' this one are restacked.
    ''' </summary>
    Private Sub Min_Max_Button_LDB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Min_Max_Button_LDB2.Click
        Dim checkstate As Boolean
        Dim rezisez As Integer
        If CheckBox_Scan_LT2.Visible = False Then
            Min_Max_Button_LDB2.Image = My.Resources.Arow_Up : checkstate = True : rezisez = 104
        Else
            Min_Max_Button_LDB2.Image = My.Resources.Arow_Down : checkstate = False : rezisez = 20
        End If
        For i = 1 To 8
            LifetimeDataBlock2_GroupBox.Controls("Label_LT2_Name_" & i).Visible = checkstate
            LifetimeDataBlock2_GroupBox.Controls("Label_LT2_Val_" & i).Visible = checkstate
            LifetimeDataBlock2_GroupBox.Controls("Label_LT2_Unit_" & i).Visible = checkstate
            DirectCast(LifetimeDataBlock2_GroupBox.Controls("CheckBox_LT2_Log_" & i), System.Windows.Forms.CheckBox).Visible = checkstate
        Next i
        CheckBox_Scan_LT2.Visible = checkstate
        LifetimeDataBlock2_GroupBox.Size = New System.Drawing.Size(573, rezisez)
        LifetimeDataBlock3_GroupBox.Location = New System.Drawing.Point(LifetimeDataBlock3_GroupBox.Location.X, LifetimeDataBlock2_GroupBox.Bottom + 5)
        LifetimeDataBlock4_GroupBox.Location = New System.Drawing.Point(LifetimeDataBlock4_GroupBox.Location.X, LifetimeDataBlock3_GroupBox.Bottom + 5)
        LifetimeDataBlock5_GroupBox.Location = New System.Drawing.Point(LifetimeDataBlock5_GroupBox.Location.X, LifetimeDataBlock4_GroupBox.Bottom + 5)
        DAStatus1_GroupBox.Location = New System.Drawing.Point(DAStatus1_GroupBox.Location.X, LifetimeDataBlock5_GroupBox.Bottom + 5)
        DAStatus2_GroupBox.Location = New System.Drawing.Point(DAStatus2_GroupBox.Location.X, DAStatus1_GroupBox.Bottom + 5)
        Custom_GroupBox.Location = New System.Drawing.Point(Custom_GroupBox.Location.X, DAStatus2_GroupBox.Bottom + 5)
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Third lifetime group. When VerValue starts with "3", only row 1 is toggled and the expanded
    ''' height is 37; otherwise rows 1 to 8 are toggled and the height is 104.
    ''' </summary>
    Private Sub Min_Max_Button_LDB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Min_Max_Button_LDB3.Click
        Dim checkstate As Boolean
        Dim rezisez As Integer
        If CheckBox_Scan_LT3.Visible = False Then
            Min_Max_Button_LDB3.Image = My.Resources.Arow_Up
            checkstate = True
            If Strings.Left(VerValue.Text, 1) = "3" Then rezisez = 37 Else rezisez = 104
        Else
            Min_Max_Button_LDB3.Image = My.Resources.Arow_Down : checkstate = False : rezisez = 20
        End If
        ' In the "3" case rows 2 to 8 are not touched, so they keep whatever visibility they
        ' already had.
        If Strings.Left(VerValue.Text, 1) = "3" Then
            For i = 1 To 1
                LifetimeDataBlock3_GroupBox.Controls("Label_LT3_Name_" & i).Visible = checkstate
                LifetimeDataBlock3_GroupBox.Controls("Label_LT3_Val_" & i).Visible = checkstate
                LifetimeDataBlock3_GroupBox.Controls("Label_LT3_Unit_" & i).Visible = checkstate
                DirectCast(LifetimeDataBlock3_GroupBox.Controls("CheckBox_LT3_Log_" & i), System.Windows.Forms.CheckBox).Visible = checkstate
            Next i
        Else
            For i = 1 To 8
                LifetimeDataBlock3_GroupBox.Controls("Label_LT3_Name_" & i).Visible = checkstate
                LifetimeDataBlock3_GroupBox.Controls("Label_LT3_Val_" & i).Visible = checkstate
                LifetimeDataBlock3_GroupBox.Controls("Label_LT3_Unit_" & i).Visible = checkstate
                DirectCast(LifetimeDataBlock3_GroupBox.Controls("CheckBox_LT3_Log_" & i), System.Windows.Forms.CheckBox).Visible = checkstate
            Next i
        End If
        CheckBox_Scan_LT3.Visible = checkstate
        LifetimeDataBlock3_GroupBox.Size = New System.Drawing.Size(573, rezisez)
        LifetimeDataBlock4_GroupBox.Location = New System.Drawing.Point(LifetimeDataBlock4_GroupBox.Location.X, LifetimeDataBlock3_GroupBox.Bottom + 5)
        LifetimeDataBlock5_GroupBox.Location = New System.Drawing.Point(LifetimeDataBlock5_GroupBox.Location.X, LifetimeDataBlock4_GroupBox.Bottom + 5)
        DAStatus1_GroupBox.Location = New System.Drawing.Point(DAStatus1_GroupBox.Location.X, LifetimeDataBlock5_GroupBox.Bottom + 5)
        DAStatus2_GroupBox.Location = New System.Drawing.Point(DAStatus2_GroupBox.Location.X, DAStatus1_GroupBox.Bottom + 5)
        Custom_GroupBox.Location = New System.Drawing.Point(Custom_GroupBox.Location.X, DAStatus2_GroupBox.Bottom + 5)
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Fourth lifetime group: 16 rows with expanded height 186. Restacking starts at the fifth
    ''' group.
    ''' </summary>
    Private Sub Min_Max_Button_LDB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Min_Max_Button_LDB4.Click
        Dim checkstate As Boolean
        Dim rezisez As Integer
        If CheckBox_Scan_LT4.Visible = False Then
            Min_Max_Button_LDB4.Image = My.Resources.Arow_Up : checkstate = True : rezisez = 186
        Else
            Min_Max_Button_LDB4.Image = My.Resources.Arow_Down : checkstate = False : rezisez = 20
        End If
        For i = 1 To 16
            LifetimeDataBlock4_GroupBox.Controls("Label_LT4_Name_" & i).Visible = checkstate
            LifetimeDataBlock4_GroupBox.Controls("Label_LT4_Val_" & i).Visible = checkstate
            LifetimeDataBlock4_GroupBox.Controls("Label_LT4_Unit_" & i).Visible = checkstate
            DirectCast(LifetimeDataBlock4_GroupBox.Controls("CheckBox_LT4_Log_" & i), System.Windows.Forms.CheckBox).Visible = checkstate
        Next i
        CheckBox_Scan_LT4.Visible = checkstate
        LifetimeDataBlock4_GroupBox.Size = New System.Drawing.Size(573, rezisez)
        LifetimeDataBlock5_GroupBox.Location = New System.Drawing.Point(LifetimeDataBlock5_GroupBox.Location.X, LifetimeDataBlock4_GroupBox.Bottom + 5)
        DAStatus1_GroupBox.Location = New System.Drawing.Point(DAStatus1_GroupBox.Location.X, LifetimeDataBlock5_GroupBox.Bottom + 5)
        DAStatus2_GroupBox.Location = New System.Drawing.Point(DAStatus2_GroupBox.Location.X, DAStatus1_GroupBox.Bottom + 5)
        Custom_GroupBox.Location = New System.Drawing.Point(Custom_GroupBox.Location.X, DAStatus2_GroupBox.Bottom + 5)
        Bq40z50_Panel.Focus()
    End Sub
#End Region

End Class
