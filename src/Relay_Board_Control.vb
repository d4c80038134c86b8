''' <summary>
''' Lets the user switch three relays on an I2C relay board and set the board's address by clicking
''' jumper pictures. Relay state lives in Main.RelayRegister, an eight-character binary string whose
''' last three characters belong to relays 1, 2 and 3, with "0" lighting that relay's LED and "1"
''' clearing it. Each relay routine first calls StopIfPulsingIsStarted, then edits that string,
''' converts it with BinaryToDecimal and sends it as one byte through WriteRelayRegister, and
''' finally sets Main's charge, discharge and relaxing flags to match. The shared I2C_DEVICE is
''' switched to the relay board for each transfer, then pointed back at the target address typed in
''' Main.TargetAddressTextBox.
''' </summary>
Public Class Relay_Board_Control

    Private Sub RelayBoardTest_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub


    ''' <summary>
    ''' Saves the label's address only when CHeckInputValue accepts it as hex; the form closes
    ''' either way, so a rejected address is not stored.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        If Main.CHeckInputValue(AddressTextLabel.Text, "Hex", 0) Then
            ' The same value goes to Main.Address, to the INI file under RelayBoard/Address, and
            ' to RelayBoardAddressConstant, which AddressTextLabel_Click later reloads from the
            ' INI.
            Main.Address = CInt("&h" & AddressTextLabel.Text)
            Main.WriteINI("RelayBoard", "Address", AddressTextLabel.Text)
            Main.RelayBoardAddressConstant = CInt("&h" & AddressTextLabel.Text)
        End If

        Me.Close()

    End Sub
    ''' <summary>
    ''' Ctrl plus 1, 2 or 3, from either the top row or the numeric pad, runs the same routines as
    ''' the Relay1, Relay2 and Relay3 buttons. The base call comes first so normal key-up handling
    ''' still happens.
    ''' </summary>
    Protected Overrides Sub OnKeyUp(ByVal e As KeyEventArgs)

        MyBase.OnKeyUp(e)
        ' And here are our handlers
        If (e.Control) AndAlso ((e.KeyCode = Keys.D1) Or (e.KeyCode = Keys.NumPad1)) Then
            PSRelay()
        End If
        If (e.Control) AndAlso ((e.KeyCode = Keys.D2) Or (e.KeyCode = Keys.NumPad2)) Then
            LoadRelay()
        End If
        If (e.Control) AndAlso ((e.KeyCode = Keys.D3) Or (e.KeyCode = Keys.NumPad3)) Then
            ExtLoadRelay()
        End If
    End Sub

    Private Sub Relay1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay1.Click
        PSRelay()
    End Sub
    Private Sub Relay2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay2.Click
        LoadRelay()
    End Sub
    Private Sub Relay3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay3.Click
        ExtLoadRelay()
    End Sub
    ''' <summary>
    ''' Toggles relay 1, the last character of the register. Example: from "11111111" the Else
    ''' branch writes "11111110", sent as 254, which lights relay 1 and forces the other two to "1".
    ''' If the last character is already "0", it becomes "1" and the LED clears.
    ''' </summary>
    Public Sub PSRelay()
        Dim RelayBoardAddress As Integer
        ' Val of "&h" plus the label text parses the board address as hex; WriteRelayRegister then
        ' receives it as a Byte.
        RelayBoardAddress = Val("&h" & AddressTextLabel.Text)
        StopIfPulsingIsStarted()
        If Mid(Main.RelayRegister, 8, 1) = "0" Then
            Main.RelayRegister = Microsoft.VisualBasic.Left(Main.RelayRegister, 7) & "1"
            WriteRelayRegister(RelayBoardAddress, BinaryToDecimal(Main.RelayRegister))

            PictureBox1.Image = My.Resources.Empty_Led_1

            ' Releasing relay 1 ends charging. Under the auto-cycle timer it also starts a rest
            ' period, stamped with the current time and flagged as coming before discharge.
            Main.Charge = False
            If Main.AutoCycleCheckTimer.Enabled Then
                Main.Charge = False
                Main.Discharge = False
                Main.PulsingIsStarted = False
                Main.OneTimeTurnIsStarted = False
                Main.RelaxTime = Now
                Main.RelaxingBeforeDischarge = True
                Main.RelaxingBeforeCharge = False
            End If
        Else 'Charge
            Main.Charge = True
            ' Charging takes relay 1 and sets the two discharge characters to "1" in the same
            ' write, so this write leaves only relay 1 lit.
            Main.RelayRegister = Microsoft.VisualBasic.Left(Main.RelayRegister, 5) & "110"
            WriteRelayRegister(RelayBoardAddress, BinaryToDecimal(Main.RelayRegister))

            PictureBox1.Image = My.Resources.Green_Led_1
            PictureBox2.Image = My.Resources.Empty_Led_1
            PictureBox3.Image = My.Resources.Empty_Led_1

            If Mid(Main.RelayRegister, 7, 1) = "0" Then
                Main.Discharge = False
            End If
            If Main.AutoCycleCheckTimer.Enabled Then
                Main.Charge = True
                Main.Discharge = False
                Main.PulsingIsStarted = False
                Main.OneTimeTurnIsStarted = False
                Main.RelaxingBeforeDischarge = False
                Main.RelaxingBeforeCharge = False

                Main.RelaxTimeLeftLabel.Text = ""
            End If
        End If

        ' The register write has already happened by now. These checks only decide whether
        ' I2C_DEVICE is pointed back at the target device, and each warning leaves it as
        ' WriteRelayRegister left it.
        If Main.TargetAddressTextBox.Text = "" Then
            MsgBox("Main target address field in the 'Table View' tab is empty.", MsgBoxStyle.Exclamation, "Warning !")
            Exit Sub
        End If

        If Main.CHeckInputValue(Main.TargetAddressTextBox.Text, "Hex", 2) = False Then
            MsgBox("Wrong target address.", MsgBoxStyle.Exclamation, "Warning !")
            Exit Sub
        End If
        I2C_DEVICE = CInt("&h" & Main.TargetAddressTextBox.Text)
    End Sub

    ''' <summary>
    ''' Toggles relay 2, the second-to-last character. Example: from "11111111" the Else branch
    ''' writes "11111101" (253), which lights relay 2 and releases relay 1, while relay 3's
    ''' character stays as it was.
    ''' </summary>
    Public Sub LoadRelay()
        Dim RelayBoardAddress As Integer
        RelayBoardAddress = Val("&h" & AddressTextLabel.Text)
        StopIfPulsingIsStarted()
        If Mid(Main.RelayRegister, 7, 1) = "0" Then
            Main.RelayRegister = Microsoft.VisualBasic.Left(Main.RelayRegister, 6) & "1" & Microsoft.VisualBasic.Right(Main.RelayRegister, 1)
            WriteRelayRegister(RelayBoardAddress, BinaryToDecimal(Main.RelayRegister))

            PictureBox2.Image = My.Resources.Empty_Led_1

            Main.Discharge = False

            ' Releasing relay 2 during auto-cycle starts a rest period, stamped with the current
            ' time and flagged as coming before charge.
            If Main.AutoCycleCheckTimer.Enabled Then
                Main.Charge = False
                Main.Discharge = False
                Main.PulsingIsStarted = False
                Main.OneTimeTurnIsStarted = False
                Main.RelaxingBeforeDischarge = False
                Main.RelaxTime = Now
                Main.RelaxingBeforeCharge = True
            End If

        Else
            Main.RelayRegister = Microsoft.VisualBasic.Left(Main.RelayRegister, 6) & "01"
            WriteRelayRegister(RelayBoardAddress, BinaryToDecimal(Main.RelayRegister))

            PictureBox1.Image = My.Resources.Empty_Led_1
            PictureBox2.Image = My.Resources.Red_Led_1

            Main.Charge = False
            Main.Discharge = True
            If Main.AutoCycleCheckTimer.Enabled Then
                Main.Charge = False
                Main.Discharge = True
                Main.PulsingIsStarted = False
                Main.OneTimeTurnIsStarted = False
                Main.RelaxingBeforeDischarge = False
                Main.RelaxingBeforeCharge = False

                Main.RelaxTimeLeftLabel.Text = ""
            End If

        End If

        ' When relays 2 and 3 both read "1", neither discharge path is lit, so Main's discharging
        ' indicator is cleared.
        If Mid(Main.RelayRegister, 6, 2) = "11" Then
            Main.DischargingPictureBox.Image = My.Resources.Empty_Led
        End If

        If Main.TargetAddressTextBox.Text = "" Then
            MsgBox("Main target address field in the 'Table View' tab is empty.", MsgBoxStyle.Exclamation, "Warning !")
            Exit Sub
        End If

        If Main.CHeckInputValue(Main.TargetAddressTextBox.Text, "Hex", 2) = False Then
            MsgBox("Wrong target address.", MsgBoxStyle.Exclamation, "Warning !")
            Exit Sub
        End If
        I2C_DEVICE = CInt("&h" & Main.TargetAddressTextBox.Text)
    End Sub

    ''' <summary>
    ''' Toggles relay 3, the third-to-last character. Example: "11111111" becomes "11111011" (251),
    ''' so relay 3 is lit, relay 1 is released and relay 2 is unchanged.
    ''' </summary>
    Public Sub ExtLoadRelay()
        Dim RelayBoardAddress As Integer
        RelayBoardAddress = Val("&h" & AddressTextLabel.Text)
        StopIfPulsingIsStarted()
        If Mid(Main.RelayRegister, 6, 1) = "0" Then
            Main.RelayRegister = Microsoft.VisualBasic.Left(Main.RelayRegister, 5) & "1" & Microsoft.VisualBasic.Right(Main.RelayRegister, 2)
            WriteRelayRegister(RelayBoardAddress, BinaryToDecimal(Main.RelayRegister))

            PictureBox3.Image = My.Resources.Empty_Led_1

            Main.Discharge = False

            If Main.AutoCycleCheckTimer.Enabled Then

                ' If relay 2 is still lit, discharge continues through it. Otherwise the
                ' auto-cycle moves to a rest before charging.
                If Mid(Main.RelayRegister, 7, 1) = "0" Then
                    Main.Discharge = True
                    Main.RelaxTimeLeftLabel.Text = ""
                Else
                    Main.Discharge = False
                    Main.RelaxTime = Now
                    Main.RelaxingBeforeCharge = True
                End If

                Main.Charge = False
                Main.PulsingIsStarted = False
                Main.OneTimeTurnIsStarted = False
            End If
        Else
            Main.RelayRegister = Microsoft.VisualBasic.Left(Main.RelayRegister, 5) & "0" & Mid(Main.RelayRegister, 7, 1) & "1"
            WriteRelayRegister(RelayBoardAddress, BinaryToDecimal(Main.RelayRegister))

            PictureBox1.Image = My.Resources.Empty_Led_1
            PictureBox3.Image = My.Resources.Red_Led_1

            Main.Discharge = True
            Main.Charge = False

            If Main.AutoCycleCheckTimer.Enabled Then
                ' With pulsing enabled the discharge runs as a pulse sequence; otherwise it runs
                ' as a single turn.
                If Main.EnablePulsingCheckBox Then
                    Main.PulsingIsStarted = True
                    Main.RelaxTimeLeftLabel.Text = ""
                Else
                    Main.OneTimeTurnIsStarted = True
                End If

                Main.Charge = False
                Main.Discharge = True
                Main.RelaxingBeforeDischarge = False
                Main.RelaxingBeforeCharge = False
            End If
        End If

        If Mid(Main.RelayRegister, 6, 2) = "11" Then
            Main.DischargingPictureBox.Image = My.Resources.Empty_Led
        End If

        If Main.TargetAddressTextBox.Text = "" Then
            MsgBox("Main target address field in the 'Table View' tab is empty.", MsgBoxStyle.Exclamation, "Warning !")
            Exit Sub
        End If

        If Main.CHeckInputValue(Main.TargetAddressTextBox.Text, "Hex", 2) = False Then
            MsgBox("Wrong target address.", MsgBoxStyle.Exclamation, "Warning !")
            Exit Sub
        End If
        I2C_DEVICE = CInt("&h" & Main.TargetAddressTextBox.Text)
    End Sub

    ''' <summary>
    ''' Reads one byte from the given address and returns it as two uppercase hex digits; for
    ''' example, 10 gives "0A". One byte always formats to two characters, so the loop ends at the
    ''' first successful read. After four failed reads in a row, RelayBoardError runs and the result
    ''' is an empty string.
    ''' </summary>
    Public Shared Function ReadRelayRegister(ByVal Address As Byte) As String
        Dim counter As Integer = 0
        I2C_DEVICE = Address  'Set Relay to be readed
        Dim DataIn(0) As Byte
        Dim data_count As Long
        Dim Target_String As String = ""

        Do
            data_count = aa_i2c_read(Main.AA_handle, I2C_DEVICE, 0, 1, DataIn)
            ' counter counts consecutive failures. It reaches 3 after three failures, so the
            ' fourth failure ends the loop.
            If data_count <= 0 Then
                If counter >= 3 Then
                    RelayBoardError()
                    Exit Do
                End If
                counter = counter + 1
            Else
                counter = 0
                Target_String = ""
                If Len(Hex(DataIn(0))) = 1 Then
                    Target_String = "0" & Hex(DataIn(0)) & Target_String
                Else
                    Target_String = Hex(DataIn(0)) & Target_String
                End If
                If Len(Target_String) <= 2 Then
                    Exit Do
                End If
            End If
        Loop
        ReadRelayRegister = Target_String

        ' I2C_DEVICE returns to the target address only when the box holds a valid hex address;
        ' otherwise it stays on the relay board.
        If Main.TargetAddressTextBox.Text <> "" Then
            If Main.CHeckInputValue(Main.TargetAddressTextBox.Text, "Hex", 2) = True Then
                I2C_DEVICE = CInt("&h" & Main.TargetAddressTextBox.Text)
            End If
        End If

    End Function

    ''' <summary>
    ''' Sends Value as a single byte to the board at Address. If aa_i2c_write returns a count of
    ''' zero or less, the board is reported as missing. Callers pass BinaryToDecimal of the
    ''' eight-character register, so Value stays within 0 to 255.
    ''' </summary>
    Public Shared Sub WriteRelayRegister(ByVal Address As Byte, ByVal Value As Byte)
        I2C_DEVICE = Address  'Set Relay to be written
        Dim DataOut() As Byte = {Value}
        Dim data_count As Long
        data_count = aa_i2c_write(Main.AA_handle, I2C_DEVICE, 0, 1, DataOut)
        If data_count <= 0 Then
            RelayBoardError()
        End If
        ' Even after a failed write, I2C_DEVICE is restored to the target address whenever the box
        ' holds one that passes the hex check.
        If Main.TargetAddressTextBox.Text = "" Then
            MsgBox("Main target address field in the 'Table View' tab is empty.", MsgBoxStyle.Exclamation, "Warning !")
            Exit Sub
        End If

        If Main.CHeckInputValue(Main.TargetAddressTextBox.Text, "Hex", 2) = False Then
            MsgBox("Wrong target address.", MsgBoxStyle.Exclamation, "Warning !")
            Exit Sub
        End If
        I2C_DEVICE = CInt("&h" & Main.TargetAddressTextBox.Text)
    End Sub

    ''' <summary>
    ''' Takes a number rather than text; callers parse the hex first with CDbl of "&amp;h" plus the
    ''' label. It divides by 2 repeatedly, prepending each remainder, then left-pads with zeros to
    ''' eight characters. Example: 33 gives "100001", which is padded to "00100001".
    ''' </summary>
    Public Shared Function HextoBin(ByVal Value As Double) As String
        Dim x As Long
        Dim Hextemp As String
        Dim Result As String
        x = Value
        ' Str puts a leading space before a non-negative number; Trim removes it so only the digit
        ' is joined.
        Hextemp = Trim(Str((x Mod 2)))
        x = x \ 2
        Do Until x = 0
            Hextemp = Trim(Str((x Mod 2))) & Hextemp
            x = x \ 2
        Loop
        Do Until Len(Hextemp) = 8
            Hextemp = "0" & Hextemp
        Loop
        Result = Hextemp
        Return Result
    End Function
    ''' <summary>
    ''' Walks the string from its rightmost character, giving the i-th character from the right a
    ''' weight of 2^(i-1). Example: "11111110" sums 2+4+8+16+32+64+128 = 254. The string is only
    ''' read, even though it is passed ByRef.
    ''' </summary>
    Public Shared Function BinaryToDecimal(ByRef Binary As String) As Integer
        Dim Decimal1 As Integer
        Dim i As Short
        For i = 1 To Len(Binary)
            Decimal1 = Decimal1 + (CDbl(Mid(Binary, Len(Binary) - (i - 1), 1)) * (2 ^ (i - 1)))
        Next i
        Return Decimal1
    End Function

    ''' <summary>
    ''' Besides showing the warning, this unchecks Main.RelayBoardOnOff after any failed transfer.
    ''' </summary>
    Public Shared Sub RelayBoardError()
        MsgBox("Relay board not present!", MsgBoxStyle.Exclamation, "Warning !")
        Main.RelayBoardOnOff.Checked = False
    End Sub

    ''' <summary>
    ''' Flips bit 0 of the address shown in the label and redraws its jumper. A 1 becomes 0 and
    ''' shows the Jumper image; a 0 becomes 1 and shows No_Jumper. Example: "27" (00100111) becomes
    ''' "26". Hex drops leading zeros, and the new address is saved only by the OK button.
    ''' </summary>
    Private Sub A0PictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A0PictureBox.Click '------------------ A 0 set/Reset 
        Dim Current_LCD_Address_In_Binary As String
        Current_LCD_Address_In_Binary = HextoBin(CDbl((("&h") & AddressTextLabel.Text)))
        If Microsoft.VisualBasic.Right(Current_LCD_Address_In_Binary, 1) = "1" Then
            A0PictureBox.Image = My.Resources.Jumper
            Current_LCD_Address_In_Binary = Microsoft.VisualBasic.Left(Current_LCD_Address_In_Binary, 7) & "0"
            AddressTextLabel.Text = Hex(BinaryToDecimal(Current_LCD_Address_In_Binary))
        Else
            A0PictureBox.Image = My.Resources.No_Jumper
            Current_LCD_Address_In_Binary = Microsoft.VisualBasic.Left(Current_LCD_Address_In_Binary, 7) & "1"
            AddressTextLabel.Text = Hex(BinaryToDecimal(Current_LCD_Address_In_Binary))
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for bit 1, the seventh character of the padded string; "27" becomes "25".
    ''' </summary>
    Private Sub A1PictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A1PictureBox.Click '------------------ A 1 set/Reset 
        Dim Current_LCD_Address_In_Binary As String
        Current_LCD_Address_In_Binary = HextoBin(CDbl((("&h") & AddressTextLabel.Text)))
        If Mid(Current_LCD_Address_In_Binary, 7, 1) = "1" Then
            A1PictureBox.Image = My.Resources.Jumper
            Current_LCD_Address_In_Binary = Microsoft.VisualBasic.Left(Current_LCD_Address_In_Binary, 6) & "0" & Microsoft.VisualBasic.Right(Current_LCD_Address_In_Binary, 1)
            AddressTextLabel.Text = Hex(BinaryToDecimal(Current_LCD_Address_In_Binary))
        Else
            A1PictureBox.Image = My.Resources.No_Jumper
            Current_LCD_Address_In_Binary = Microsoft.VisualBasic.Left(Current_LCD_Address_In_Binary, 6) & "1" & Microsoft.VisualBasic.Right(Current_LCD_Address_In_Binary, 1)
            AddressTextLabel.Text = Hex(BinaryToDecimal(Current_LCD_Address_In_Binary))
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for bit 2, the sixth character; "27" becomes "23".
    ''' </summary>
    Private Sub A2PictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A2PictureBox.Click  '------------------ A 2 set/Reset 
        Dim Current_LCD_Address_In_Binary As String
        Current_LCD_Address_In_Binary = HextoBin(CDbl((("&h") & AddressTextLabel.Text)))
        If Mid(Current_LCD_Address_In_Binary, 6, 1) = "1" Then
            A2PictureBox.Image = My.Resources.Jumper
            Current_LCD_Address_In_Binary = Microsoft.VisualBasic.Left(Current_LCD_Address_In_Binary, 5) & "0" & Microsoft.VisualBasic.Right(Current_LCD_Address_In_Binary, 2)
            AddressTextLabel.Text = Hex(BinaryToDecimal(Current_LCD_Address_In_Binary))
        Else
            A2PictureBox.Image = My.Resources.No_Jumper
            Current_LCD_Address_In_Binary = Microsoft.VisualBasic.Left(Current_LCD_Address_In_Binary, 5) & "1" & Microsoft.VisualBasic.Right(Current_LCD_Address_In_Binary, 2)
            AddressTextLabel.Text = Hex(BinaryToDecimal(Current_LCD_Address_In_Binary))
        End If
    End Sub

    ''' <summary>
    ''' Tag holds the jumper state as "1" or "0", and any Tag other than "1" takes the else branch
    ''' and becomes "1". Only the picture, Tag and label change; no I2C traffic is sent.
    ''' </summary>
    Private Sub LevelPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LevelPictureBox.Click
        If LevelPictureBox.Tag.ToString = "1" Then
            LevelPictureBox.Image = My.Resources.Dowble_Jump_1
            LevelPictureBox.Tag = "0"
            Label2.Text = "5.0V I2C levels."
        Else
            LevelPictureBox.Image = My.Resources.Dowble_Jump_0
            LevelPictureBox.Tag = "1"
            Label2.Text = "3.2V I2C levels."
        End If
    End Sub

    ''' <summary>
    ''' This is called before each relay change, so the flags that the change sets stand. It
    ''' leaves Current at 0, Discharge False and both pulsing timers stopped.
    ''' </summary>
    Public Shared Sub StopIfPulsingIsStarted()
        ' OneTimeTurnIsStarted is cleared only when pulsing is off; with pulsing enabled it keeps
        ' its value.
        If Main.EnablePulsingCheckBox = False Then
            Main.OneTimeTurnIsStarted = False
        End If
        Main.Current = 0
        Main.Discharge = False
        Main.PulsingPictureBox.Image = My.Resources.Empty_Led
        Main.TimerPulsingOFFTime.Enabled = False
        Main.TimerPulsingONTime.Enabled = False
        Main.PulsingIsStarted = False
    End Sub

    ''' <summary>
    ''' Making PictureBox4 the labels' parent lets Color.Transparent show that picture behind them,
    ''' because WinForms paints a transparent control with its parent's background.
    ''' </summary>
    Private Sub RelayBoardControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CN2_Label.Parent = PictureBox4
        CN2_Label.BackColor = Color.Transparent
        CN3_Label.Parent = PictureBox4
        CN3_Label.BackColor = Color.Transparent

        White_Terminal_Label.Parent = PictureBox4
        White_Terminal_Label.BackColor = Color.Transparent

        Green_Terminal_Label.Parent = PictureBox4
        Green_Terminal_Label.BackColor = Color.Transparent

        Red_Terminal_Label.Parent = PictureBox4
        Red_Terminal_Label.BackColor = Color.Transparent

        Black_Terminal_Label.Parent = PictureBox4
        Black_Terminal_Label.BackColor = Color.Transparent
    End Sub

    Private Sub AddressTextLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddressTextLabel.Click
        'Check if CTRL key is pressed
        If Main.GetKeyState(Keys.ControlKey) < 0 Then
            Main.RelayBoardAddressConstant = CInt(Val("&h" & Main.GetINIString("RelayBoard", "Address")))
            AddressTextLabel.Text = Hex(Main.RelayBoardAddressConstant)
            ' Main.Address is read back from the label text so it matches the reloaded value.
            Main.Address = CInt("&h" & AddressTextLabel.Text)
        End If
    End Sub

End Class
