' Drives parts of the main form: it switches a 16-bit register display between two sets of bit
' names and tooltips, filters and checks decimal and hex text input, decodes a packed 16-bit date,
' and opens the data-flash window set up for the selected device. It also draws register values as
' coloured bit grids inside tooltips. The value fields' MouseHover handlers turn the hex text into
' a bit string, store it with its bit count in fields shared by the whole form, and switch the
' single ToolTip to owner drawing. ToolTip_Popup then sizes the tip and ToolTip_Draw paints it
' from those fields. The MouseLeave handlers switch owner drawing off again, so plain text
' tooltips on other controls keep drawing normally.
Imports System.IO.Ports
Imports System.Management
Imports System.Text.RegularExpressions
Imports Microsoft.VisualBasic.Logging
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ctrl+click flips the sixteen BatMod boxes between the Battery Mode bit names and the
    ''' Manufacturing Status bit names, tooltips included. Without Ctrl, while scanning, or with any
    ''' fuel gauge other than the first in the list, the click does nothing.
    ''' </summary>
    Private Sub BatteryModeLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatteryModeLabel.Click
        ' GetKeyState returns a negative value when the key's high bit is set, meaning the key is
        ' held down at the moment of the click.
        If GetKeyState(VK_CONTROL) < 0 Then
            If KeepScanning.Checked = False And FuelGauge_ComboBox.SelectedIndex = 0 Then
                ' The label text holds the toggle state: "Battery Mode" switches to the
                ' Manufacturing Status names, and any other text switches back through SetBattMod,
                ' which also resets the label.
                If BatteryModeLabel.Text = "Battery Mode" Then
                    BatteryModeLabel.Text = "Manufacturing Status"
                    BatMod_ManStaus_Label.Text = "Manufacturing Status"
                    BatMod0.Text = "RSVD"
                    ToolTip.SetToolTip(BatMod0, "Reserved. Do not use.")
                    BatMod1.Text = "RSVD"
                    ToolTip.SetToolTip(BatMod1, "Reserved. Do not use.")
                    BatMod2.Text = "RSVD"
                    ToolTip.SetToolTip(BatMod2, "Reserved. Do not use.")
                    ' Each box's number is its bit position, so BatMod3 names bit 3; Chr(13)
                    ' splits the tooltip into lines.
                    BatMod3.Text = "GAUGE_EN"
                    ToolTip.SetToolTip(BatMod3, "Gas Gauging" + Chr(13) + "1 = Enabled" + Chr(13) + "0 = Disabled")
                    BatMod4.Text = "FET_EN"
                    ToolTip.SetToolTip(BatMod4, "All FET Action" + Chr(13) + "1 = Enabled" + Chr(13) + "0 = Disabled")
                    BatMod5.Text = "LF_EN"
                    ToolTip.SetToolTip(BatMod5, "Lifetime Data Collection" + Chr(13) + "1 = Enabled" + Chr(13) + "0 = Disabled")
                    BatMod6.Text = "PF_EN"
                    ToolTip.SetToolTip(BatMod6, "Permanent Failure" + Chr(13) + "1 = Enabled" + Chr(13) + "0 = Disabled")
                    BatMod7.Text = "BBR_EN"
                    ToolTip.SetToolTip(BatMod7, "Black Box Recorder" + Chr(13) + "1 = Enabled" + Chr(13) + "0 = Disabled")
                    BatMod8.Text = "FUSE_EN"
                    ToolTip.SetToolTip(BatMod8, "Fuse Action" + Chr(13) + "1 = Enabled" + Chr(13) + "0 = Disabled")
                    BatMod9.Text = "LED_EN"
                    ToolTip.SetToolTip(BatMod9, "LED Display" + Chr(13) + "1 = LED display is on." + Chr(13) + "0 = LED display is off.")
                    BatMod10.Text = "RSVD"
                    ToolTip.SetToolTip(BatMod10, "Reserved. Do not use.")
                    BatMod11.Text = "RSVD"
                    ToolTip.SetToolTip(BatMod11, "Reserved. Do not use.")
                    BatMod12.Text = "RSVD"
                    ToolTip.SetToolTip(BatMod12, "Reserved. Do not use.")
                    BatMod13.Text = "RSVD"
                    ToolTip.SetToolTip(BatMod13, "Reserved. Do not use.")
                    BatMod14.Text = "RSVD"
                    ToolTip.SetToolTip(BatMod14, "Reserved. Do not use.")
                    BatMod15.Text = "RSVD"
                    ToolTip.SetToolTip(BatMod15, "Reserved. Do not use.")
                Else
                    SetBattMod()
                End If
                ' After either switch, the old value and bit colours belong to the other register,
                ' so the value field is cleared and all sixteen boxes are greyed until new data
                ' arrives.
                BatMod_ManStaus_Value.Text = ""
                For i = 0 To 15
                    ' Boxes are found by name among RegStatusPanel's own controls, so BatMod0 to
                    ' BatMod15 must be direct children of that panel; a name not found returns
                    ' Nothing and setting BackColor on it throws.
                    RegStatusPanel.Controls.Item("BatMod" & CStr(i)).BackColor = Color.LightGray
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Puts the label, the caption and all sixteen boxes back to the Battery Mode names and
    ''' tooltips. It changes only texts and tooltips, not the value field or the box colours.
    ''' </summary>
    Public Sub SetBattMod()
        BatteryModeLabel.Text = "Battery Mode"
        BatMod_ManStaus_Label.Text = "Battery Mode"
        BatMod0.Text = "ICC"
        ToolTip.SetToolTip(BatMod0, "ICC: Internal Charge Controller (R)" + Chr(13) + _
                       "0 = Function is not supported. (default)" + Chr(13) + _
                       "1 = Function is supported.")
        BatMod1.Text = "PBS"
        ToolTip.SetToolTip(BatMod1, "PBS: Primary Battery Support (R)" + Chr(13) + _
                       "0 = Function is not supported. (default)" + Chr(13) + _
                       "1 = Primary or Secondary Battery Support")
        BatMod2.Text = "RSVD"
        ToolTip.SetToolTip(BatMod2, "Reserved. Do not use.")
        BatMod3.Text = "RSVD"
        ToolTip.SetToolTip(BatMod3, "Reserved. Do not use.")
        BatMod4.Text = "RSVD"
        ToolTip.SetToolTip(BatMod4, "Reserved. Do not use.")
        BatMod5.Text = "RSVD"
        ToolTip.SetToolTip(BatMod5, "Reserved. Do not use.")
        BatMod6.Text = "RSVD"
        ToolTip.SetToolTip(BatMod6, "Reserved. Do not use.")
        BatMod7.Text = "CF"
        ToolTip.SetToolTip(BatMod7, "CF: Condition Flag (R)" + Chr(13) + _
                       "0 = Battery OK" + Chr(13) + _
                       "1 = Conditioning cycle requested")
        BatMod8.Text = "CC"
        ToolTip.SetToolTip(BatMod8, "CC: Charge Controller Enabled (R/W)" + Chr(13) + _
                       "0 = Internal charge controller disabled (default)" + Chr(13) + _
                       "1 = Internal charge controller enabled")
        BatMod9.Text = "PB"
        ToolTip.SetToolTip(BatMod9, "PB: Primary Battery" + Chr(13) + _
                       "0 = Battery operating in its secondary role (default)" + Chr(13) + _
                       "1 = Battery operating in its primary role")
        BatMod10.Text = "RSVD"
        ToolTip.SetToolTip(BatMod10, "Reserved. Do not use.")
        BatMod11.Text = "RSVD"
        ToolTip.SetToolTip(BatMod11, "Reserved. Do not use.")
        BatMod12.Text = "RSVD"
        ToolTip.SetToolTip(BatMod12, "Reserved. Do not use.")
        BatMod13.Text = "AM"
        ToolTip.SetToolTip(BatMod13, "AM: ALARM Mode (R/W)" + Chr(13) + _
                       "0 = Enables alarm warning broadcasts to the host" + Chr(13) + _
                       "      and smart battery charger (default)" + Chr(13) + _
                       "1 = Disables alarm warning broadcasts to the host" + Chr(13) + _
                       "      and smart battery charger")
        BatMod14.Text = "CHGM"
        ToolTip.SetToolTip(BatMod14, "CHGM: CHARGER Mode (R/W)" + Chr(13) + _
                       "0 = Enables ChargingVoltage() and ChargingCurrent()" + Chr(13) + _
                       "      broadcasts to the host and smart battery charger" + Chr(13) + _
                       "1 = Disables ChargingVoltage() and ChargingCurrent()" + Chr(13) + _
                       "      broadcasts to the host and smart battery charger (default)")
        BatMod15.Text = "CAPM"
        ToolTip.SetToolTip(BatMod15, "CAPM: CAPACITY Mode (R/W)" + Chr(13) + _
                       "0 = Report in mA or mAh (default)" + Chr(13) + _
                       "1 = Report in 10 mW or 10 mWh")
    End Sub

    ''' <summary>
    ''' Every edit resets the allowed range on NewGauges_Data_Flash from the checked Y-axis option:
    ''' 0 to 30 for voltage, -10 to 10 for current, -50 to 90 for temperature, with the tooltip
    ''' showing the same range. If none is checked, the range from the previous call stays.
    ''' </summary>
    Private Sub MinScaleTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinScaleTextBox.TextChanged
        Select Case True
            Case VoltageYAxis.Checked = True
                NewGauges_Data_Flash.Value_Min = 0
                NewGauges_Data_Flash.Value_Max = 30
                ToolTip.SetToolTip(MinScaleTextBox, "Decimal value [0÷30]")
            Case CurrentYAxis.Checked = True
                NewGauges_Data_Flash.Value_Min = -10
                NewGauges_Data_Flash.Value_Max = 10
                ToolTip.SetToolTip(MinScaleTextBox, "Decimal value [-10÷10]")
            Case TempYAxis.Checked = True
                NewGauges_Data_Flash.Value_Min = -50
                NewGauges_Data_Flash.Value_Max = 90
                ToolTip.SetToolTip(MinScaleTextBox, "Decimal value [-50÷90]")
        End Select
        NewGauges_Data_Flash.DataGridValue_Len = 5
        ' Removing before adding keeps exactly one Numbers_only subscription, even though
        ' TextChanged fires on every keystroke; RemoveHandler does nothing when the handler is not
        ' yet attached.
        RemoveHandler MinScaleTextBox.KeyPress, AddressOf NewGauges_Data_Flash.Numbers_only
        AddHandler MinScaleTextBox.KeyPress, AddressOf NewGauges_Data_Flash.Numbers_only
    End Sub

    ''' <summary>
    ''' Mirrors MinScaleTextBox_TextChanged for the upper-bound box; both write the same range
    ''' fields, which depend only on the checked axis.
    ''' </summary>
    Private Sub MaxScaleTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxScaleTextBox.TextChanged
        Select Case True
            Case VoltageYAxis.Checked = True
                NewGauges_Data_Flash.Value_Min = 0
                NewGauges_Data_Flash.Value_Max = 30
                ToolTip.SetToolTip(MaxScaleTextBox, "Decimal value [0÷30]")
            Case CurrentYAxis.Checked = True
                NewGauges_Data_Flash.Value_Min = -10
                NewGauges_Data_Flash.Value_Max = 10
                ToolTip.SetToolTip(MaxScaleTextBox, "Decimal value [-10÷10]")
            Case TempYAxis.Checked = True
                NewGauges_Data_Flash.Value_Min = -50
                NewGauges_Data_Flash.Value_Max = 90
                ToolTip.SetToolTip(MaxScaleTextBox, "Decimal value [-50÷90]")
        End Select
        NewGauges_Data_Flash.DataGridValue_Len = 5
        RemoveHandler MaxScaleTextBox.KeyPress, AddressOf NewGauges_Data_Flash.Numbers_only
        AddHandler MaxScaleTextBox.KeyPress, AddressOf NewGauges_Data_Flash.Numbers_only
    End Sub

    ''' <summary>
    ''' Cleans a text box after a change in two passes. The first removes any character other than
    ''' digits and minus. The second enforces the minus rules, the length and the range, dropping at
    ''' most one character from the end.
    ''' </summary>
    Public Shared Sub DecimalFilter(ByVal TextBox As TextBox, Optional ByVal Value_Lenght As Integer = 5, Optional ByVal Value_Min As Integer = 0, Optional ByVal Value_Max As Integer = 65535)
        Dim pat As String = "[^0-9-]"
        Dim r As Regex = New Regex(pat)
        Dim idx As Integer
        ' When a bad character is present, every bad character is stripped and the caret is put
        ' one place left of where it was, back to where the rejected character went in.
        If r.IsMatch(TextBox.Text) Then
            idx = TextBox.SelectionStart - 1
            TextBox.Text = r.Replace(TextBox.Text, "")
            TextBox.SelectionStart = idx
        Else
            Dim added As Integer
            added = TextBox.SelectionStart
            ' With a negative minimum, a minus at the end of longer text is removed, and a leading
            ' minus does not count toward the length, so with length 5 "-1234" uses six
            ' characters. With a non-negative minimum, a lone "-" is removed.
            If Value_Min < 0 Then
                If Len(TextBox.Text) > 1 And Microsoft.VisualBasic.Right(TextBox.Text, 1) = "-" Then
                    TextBox.Text = Microsoft.VisualBasic.Left(TextBox.Text, Len(TextBox.Text) - 1)
                End If
                If Microsoft.VisualBasic.Left(TextBox.Text, 1) = "-" Then
                    Value_Lenght = Value_Lenght + 1
                End If
            Else
                If TextBox.Text = "-" Then
                    TextBox.Text = Microsoft.VisualBasic.Left(TextBox.Text, Len(TextBox.Text) - 1)
                End If
            End If
            If TextBox.Text IsNot Nothing AndAlso TextBox.Text <> "" Then
                ' The last character is dropped when the text is too long, is at full length but
                ' below the minimum, or is above the maximum. With the defaults 5, 0 and 65535,
                ' "65536" becomes "6553". Val reads a lone "-" as 0, so it passes.
                If Len(TextBox.Text) > Value_Lenght Or (Len(TextBox.Text) = Value_Lenght And Val(TextBox.Text) < Value_Min) Or Val(TextBox.Text) > Value_Max Then
                    TextBox.Text = Microsoft.VisualBasic.Left(TextBox.Text, Len(TextBox.Text) - 1)
                End If
                ' Assigning Text moves the caret to the start, so the position saved before the
                ' minus and range edits is restored.
                TextBox.SelectionStart = added
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps only hex digits, upper-cases them and drops one character from the end when the text
    ''' is longer than the limit. With the default limit of 2, "1A3" becomes "1A".
    ''' </summary>
    Public Shared Sub HexFilter(ByVal TextBox As TextBox, Optional ByVal Value_Lenght As Integer = 2)
        Dim pat As String = "[^a-fA-F0-9]"
        Dim r As Regex = New Regex(pat)
        Dim idx As Integer
        If r.IsMatch(TextBox.Text) Then
            idx = TextBox.SelectionStart - 1
            TextBox.Text = r.Replace(TextBox.Text, "")
            TextBox.SelectionStart = idx
        Else
            Dim added As Integer
            added = TextBox.SelectionStart
            ' Upper-casing rewrites Text and moves the caret, which is why the saved position is
            ' restored below.
            TextBox.Text = TextBox.Text.ToUpper
            If Len(TextBox.Text) > Value_Lenght Then
                TextBox.Text = Microsoft.VisualBasic.Left(TextBox.Text, Len(TextBox.Text) - 1)
            End If
            TextBox.SelectionStart = added
        End If
    End Sub

    ''' <summary>
    ''' True when Value is not empty, has Length characters (any length when Length is 0) and every
    ''' character fits Kind: "Hex" takes hex digits, with single spaces between bytes, "Dec" digits.
    ''' </summary>
    Public Shared Function CHeckInputValue(ByVal Value As String, ByVal Kind As String, ByVal Length As Integer) As Boolean
        ' Len counts separating spaces too, so with a fixed Length a spaced hex string must
        ' include them: "4A21" passes for Length 4 and "4A 21" does not. Any Kind other than "Hex"
        ' is checked as decimal digits.
        If Value = "" Or (Length > 0 And Len(Value) <> Length) Then Return False
        If Kind = "Hex" Then Return Regex.IsMatch(Value, "^[0-9A-Fa-f]+( [0-9A-Fa-f]+)*$")
        Return Regex.IsMatch(Value, "^[0-9]+$")
    End Function

    ''' <summary>
    ''' Decodes four hex digits holding a packed date into text such as "01-Jan-2017". From the most
    ''' significant end, the bits hold 7 year bits counted from 1980, 4 month bits and 5 day bits.
    ''' Input failing the hex and length check, a month outside 1 to 12, or a year offset of 0 gives
    ''' "Wrong Date!". FFFF and 0000 return "1980-01-01" in a different format.
    ''' </summary>
    Public Shared Function DecodeDate(ByVal Input As String) As String
        If CHeckInputValue(Input, "Hex", 4) = False Then
            Return "Wrong Date!"
        Else
            ' Only upper-case FFFF matches here; "ffff" goes on to decoding, where its month bits
            ' give 15 and it returns "Wrong Date!".
            If Input = "FFFF" Or Input = "0000" Then
                'Default Manufacturing date (want's to rapresent a problem, at manifacturing production or date reset not yet happened)
                Return "1980-01-01"
            Else
                Dim Complete_Bin_String As String
                Dim Year As String
                Dim Month As String
                Dim Day As String
                Dim Actual_Year As Integer

                'Covert to binary
                Complete_Bin_String = HexToBin(Mid(Input, 1, 1))
                Complete_Bin_String = Complete_Bin_String & HexToBin(Mid(Input, 2, 1))
                Complete_Bin_String = Complete_Bin_String & HexToBin(Mid(Input, 3, 1))
                Complete_Bin_String = Complete_Bin_String & HexToBin(Mid(Input, 4, 1))

                'Extract Year, Month and Day from binary string
                Year = BinToDec(Mid(Complete_Bin_String, 1, 7))
                Month = BinToDec(Mid(Complete_Bin_String, 8, 4))
                Day = BinToDec(Mid(Complete_Bin_String, 12, 5))

                'Extract Month
                If CInt(Month) < 1 Or CInt(Month) > 12 Then
                    Month = "Wrong Date!"
                Else
                    ' The True argument asks for the abbreviated month name in the current
                    ' culture, so the text depends on the machine's locale.
                    Month = MonthName(CInt(Month), True)

                    'Add Day
                    Input = Day & "-" & Month & "-"
                    Month = Input
                    If Len(Day) = 1 Then
                        Month = "0" & Input
                    End If

                    'Add Actual Year
                    Actual_Year = CInt(Year) + 1980
                    Day = CStr(Actual_Year)
                    ' Year bits 37 give 2017 and pass; year bits 0 give 1980, which this test
                    ' turns into "Wrong Date!".
                    If ((Actual_Year) - 1980) > 0 Then
                        Month = Month & Day
                    Else
                        Month = "Wrong Date!"
                    End If
                End If
                Return Month
            End If
        End If
    End Function

    ''' <summary>
    ''' If the data-flash window is open, it is restored and raised. Otherwise the window's device
    ''' entry is chosen from this form's fuel gauge selection and, for the first selection, from the
    ''' first character of the version text; an info label is filled and the window is shown.
    ''' </summary>
    Private Sub NewGaugesDataFlashToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewGaugesDataFlashToolStripMenuItem.Click
        ' CanSelect is false while the window is not visible, so it tells an open window from a
        ' closed one.
        If NewGauges_Data_Flash.CanSelect Then
            NewGauges_Data_Flash.WindowState = FormWindowState.Normal
            NewGauges_Data_Flash.BringToFront()
        Else
            Select Case True
                Case FuelGauge_ComboBox.SelectedIndex = 0
                    ' With no version read yet, the flag is set and Check_Bq_Device_Type is
                    ' called, then VerValue is tested again. If it is still empty, device entry 0
                    ' is used and the info label is left as it was.
                    If VerValue.Text = "" Then
                        LookNewGaugeFlashDFSelector = True
                        Check_Bq_Device_Type()
                    End If
                    If VerValue.Text <> "" Then
                        Select Case True
                            Case Microsoft.VisualBasic.Left(VerValue.Text, 1) = "1"
                                NewGauges_Data_Flash.DF_FuelGauge_ComboBox.SelectedIndex = 0 'bq20z80
                            Case Microsoft.VisualBasic.Left(VerValue.Text, 1) = "2"
                                NewGauges_Data_Flash.DF_FuelGauge_ComboBox.SelectedIndex = 1 'bq30z55
                            Case Microsoft.VisualBasic.Left(VerValue.Text, 1) = "3"
                                NewGauges_Data_Flash.DF_FuelGauge_ComboBox.SelectedIndex = 2 'bq30z55-G1
                        End Select
                        ' Rev and Build are read as hex from FuelGaugeInfoString: characters 13 to
                        ' 14 give Rev and characters 9 to 12 give Build, converted by Val("&h…").
                        ' So "0A" gives Rev 10 and "0123" gives Build 291.
                        NewGauges_Data_Flash.FuelgaugeInfoLabel.Text = "Device: " + DeviceValue.Text _
                                                                + " / FW Ver.: " + VerValue.Text _
                                                                + " / Rev.: " + CStr(Val("&h" & Mid(FuelGaugeInfoString, 13, 2))) _
                                                                + " / Build: " + CStr(Val("&h" & Mid(FuelGaugeInfoString, 9, 2) & Mid(FuelGaugeInfoString, 11, 2)))

                        NewGauges_Data_Flash.NewGaugesDataFlashToolTip.SetToolTip(NewGauges_Data_Flash.FuelgaugeInfoLabel, "Fuelgauge Info string: " & FuelGaugeInfoString)
                    Else
                        NewGauges_Data_Flash.DF_FuelGauge_ComboBox.SelectedIndex = 0
                    End If
                ' The other two selections map straight to entries 3 and 4 without reading the
                ' version.
                Case FuelGauge_ComboBox.SelectedIndex = 1
                    NewGauges_Data_Flash.DF_FuelGauge_ComboBox.SelectedIndex = 3 'bq296200
                Case FuelGauge_ComboBox.SelectedIndex = 2
                    NewGauges_Data_Flash.DF_FuelGauge_ComboBox.SelectedIndex = 4 'bq34z100-R2
            End Select

            ' An empty ContextMenu replaces the combo box's default right-click menu, so
            ' right-clicking shows no items.
            NewGauges_Data_Flash.DF_FuelGauge_ComboBox.ContextMenu = New ContextMenu
            NewGauges_Data_Flash.Icon = Me.Icon
            ' The run instance is appended to the window title each time this branch runs.
            NewGauges_Data_Flash.Text = NewGauges_Data_Flash.Text & "    (" & RunInstance & " Instance)"
            NewGauges_Data_Flash.Readiness_Check(1)
            NewGauges_Data_Flash.Show()
        End If
    End Sub
#Region "ToolTips"
    ' The bits ("0", "1" or "X") that ToolTip_Draw shows, and how many there are (8, 16 or 32).
    Private TooltipBinaryString As String = ""
    Private UsedBits As Integer

    ''' <summary>
    ''' Paints the tip as 20-pixel squares, one per character of TooltipBinaryString: "1" light
    ''' coral, "0" light green, "X" light grey. Any other character keeps the previous square's
    ''' colour. For 16 or 32 bits, the first half goes on a "High" row and the second half on a
    ''' "Low" row 24 pixels lower.
    ''' </summary>
    Private Sub ToolTip_Draw(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawToolTipEventArgs) Handles ToolTip.Draw
        e.DrawBackground()
        e.DrawBorder()
        Dim brush As New SolidBrush(Color.LightCoral)
        Dim SquareToolTipPoint As New Rectangle(5, 5, 20, 20)
        Dim BitStringFnt As New Font("Times New Roman", 10)
        Dim FunctionsBitString As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim Type As String = "Byte"
        If UsedBits = 32 Then Type = "Word"
        If UsedBits > 8 Then
            e.Graphics.DrawString("High " + Type + ":", FunctionsBitString, Brushes.Black, 5, SquareToolTipPoint.Y + 3)
        Else
            e.Graphics.DrawString("Binary:", FunctionsBitString, Brushes.Black, 5, SquareToolTipPoint.Y + 3)
        End If
        ' The label column starts at 5 and the squares at 59, and X grows by 20 before each
        ' square, so the first square sits at 79. A 4-pixel gap before bits 5, 13, 21 and 29
        ' splits nibbles, and for 32 bits an 8-pixel gap before bits 9 and 25 splits bytes. For 16
        ' bits, a row's last square sits at 59 + 8×20 + 4 = 223 and ends at 243, inside the
        ' 249-pixel width set in ToolTip_Popup.
        SquareToolTipPoint.X = +SquareToolTipPoint.X + 54
        For c As Integer = 1 To UsedBits
            If c = 5 Or c = 13 Or c = 21 Or c = 29 Then
                SquareToolTipPoint.X = +SquareToolTipPoint.X + 4
            End If
            If UsedBits = 32 Then
                If c = 9 Or c = 25 Then
                    SquareToolTipPoint.X = +SquareToolTipPoint.X + 8
                End If
            End If
            If Mid(TooltipBinaryString, c, 1) = "1" Then brush.Color = Color.LightCoral
            If Mid(TooltipBinaryString, c, 1) = "0" Then brush.Color = Color.LightGreen
            If Mid(TooltipBinaryString, c, 1) = "X" Then brush.Color = Color.LightGray
            SquareToolTipPoint.X = +SquareToolTipPoint.X + 20
            Using SquarePen As New Pen(Color.Black, 2)
                e.Graphics.DrawRectangle(SquarePen, SquareToolTipPoint)
            End Using
            e.Graphics.FillRectangle(brush, SquareToolTipPoint)
            e.Graphics.DrawString(Mid(TooltipBinaryString, c, 1), BitStringFnt, Brushes.Black, SquareToolTipPoint.X + 4, SquareToolTipPoint.Y + 3)
            ' The halfway bit ends the top row: X goes back to 59 so the next square again lands
            ' at 79, and Y moves from 5 to 29. The UsedBits > 8 test keeps 8 bits on a single row.
            If UsedBits > 8 AndAlso c = UsedBits / 2 Then
                SquareToolTipPoint.Y = +SquareToolTipPoint.Y + 24
                SquareToolTipPoint.X = 59
                e.Graphics.DrawString("Low " + Type + ":", FunctionsBitString, Brushes.Black, 5, SquareToolTipPoint.Y + 3)
            End If
        Next
        ' The brush and both fonts are created on each paint and disposed here; the pen is
        ' disposed by its Using block.
        brush.Dispose()
        BitStringFnt.Dispose()
        FunctionsBitString.Dispose()
    End Sub

    ''' <summary>
    ''' Sizes the tip to the grid ToolTip_Draw paints: 249 by 30 for one 8-bit row, 249 by 54 for
    ''' two 8-bit rows, and 421 by 54 for two 16-bit rows, whose last square ends at 415. Any other
    ''' UsedBits keeps the default size, and plain text tips are left alone because OwnerDraw is off
    ''' for them.
    ''' </summary>
    Private Sub ToolTip_Popup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip.Popup
        If ToolTip.OwnerDraw Then
            If UsedBits = 8 Then
                e.ToolTipSize = New System.Drawing.Size(249, 30)
            End If
            If UsedBits = 16 Then
                e.ToolTipSize = New System.Drawing.Size(249, 54)
            End If
            If UsedBits = 32 Then
                e.ToolTipSize = New System.Drawing.Size(421, 54)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A non-empty value switches the shared tooltip to owner drawing and stores its 16 bits for
    ''' ToolTip_Popup and ToolTip_Draw to read, so both fields must be set here before the tip pops
    ''' up. An empty value clears the tooltip text so nothing shows.
    ''' </summary>
    Private Sub BatteryStatusValue_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatteryStatusValue.MouseHover
        If BatteryStatusValue.Text = "" Then
            ToolTip.SetToolTip(BatteryStatusValue, "")
        Else
            ToolTip.OwnerDraw = True
            UsedBits = 16
            ' The value gets a "0000" prefix and is cut to its last four hex digits, so "1F"
            ' becomes "001F". The left two digits form the high byte and the right two the low
            ' byte; each is turned into bits, given a "0000" prefix and cut to its last eight
            ' characters.
            TooltipBinaryString = Microsoft.VisualBasic.Right("0000" & HexToBin(Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Right("0000" & BatteryStatusValue.Text, 4), 2)), 8) _
                + Microsoft.VisualBasic.Right("0000" & HexToBin(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Right("0000" & BatteryStatusValue.Text, 4), 2)), 8)
        End If
    End Sub

    ''' <summary>
    ''' Deactivating hides the open tip. A single space rather than an empty string keeps a tooltip
    ''' entry on the control for the next hover. OwnerDraw is switched off before reactivating, so
    ''' plain text tips such as those on the BatMod boxes draw normally again.
    ''' </summary>
    Private Sub BatteryStatusValue_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatteryStatusValue.MouseLeave
        ToolTip.Active = False
        ToolTip.SetToolTip(BatteryStatusValue, " ")
        ToolTip.OwnerDraw = False
        ToolTip.Active = True
    End Sub

    ''' <summary>
    ''' Same conversion as BatteryStatusValue_MouseHover; every hover handler writes the same shared
    ''' fields, so the control hovered last decides what the tip shows.
    ''' </summary>
    Private Sub ControlValue_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControlValue.MouseHover
        If ControlValue.Text = "" Then
            ToolTip.SetToolTip(ControlValue, "")
        Else
            ToolTip.OwnerDraw = True
            UsedBits = 16
            TooltipBinaryString = Microsoft.VisualBasic.Right("0000" & HexToBin(Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Right("0000" & ControlValue.Text, 4), 2)), 8) _
                + Microsoft.VisualBasic.Right("0000" & HexToBin(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Right("0000" & ControlValue.Text, 4), 2)), 8)
        End If
    End Sub

    ''' <summary>
    ''' Same reset as BatteryStatusValue_MouseLeave, keeping a single-space entry on this control.
    ''' </summary>
    Private Sub ControlValue_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControlValue.MouseLeave
        ToolTip.Active = False
        ToolTip.SetToolTip(ControlValue, " ")
        ToolTip.OwnerDraw = False
        ToolTip.Active = True
    End Sub

    ''' <summary>
    ''' Same 16-bit conversion as the other hover handlers, applied to the flags value.
    ''' </summary>
    Private Sub FlagsValue_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlagsValue.MouseHover
        If FlagsValue.Text = "" Then
            ToolTip.SetToolTip(FlagsValue, "")
        Else
            ToolTip.OwnerDraw = True
            UsedBits = 16
            TooltipBinaryString = Microsoft.VisualBasic.Right("0000" & HexToBin(Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Right("0000" & FlagsValue.Text, 4), 2)), 8) _
                + Microsoft.VisualBasic.Right("0000" & HexToBin(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Right("0000" & FlagsValue.Text, 4), 2)), 8)
        End If
    End Sub

    Private Sub FlagsValue_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlagsValue.MouseLeave
        ToolTip.Active = False
        ToolTip.SetToolTip(FlagsValue, " ")
        ToolTip.OwnerDraw = False
        ToolTip.Active = True
    End Sub

    ''' <summary>
    ''' Same 16-bit conversion, applied to the protector status value.
    ''' </summary>
    Private Sub ProtectorStatusValue_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProtectorStatusValue.MouseHover
        If ProtectorStatusValue.Text = "" Then
            ToolTip.SetToolTip(ProtectorStatusValue, "")
        Else
            ToolTip.OwnerDraw = True
            UsedBits = 16
            TooltipBinaryString = Microsoft.VisualBasic.Right("0000" & HexToBin(Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Right("0000" & ProtectorStatusValue.Text, 4), 2)), 8) _
                + Microsoft.VisualBasic.Right("0000" & HexToBin(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Right("0000" & ProtectorStatusValue.Text, 4), 2)), 8)
        End If
    End Sub

    Private Sub ProtectorStatusValue_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProtectorStatusValue.MouseLeave
        ToolTip.Active = False
        ToolTip.SetToolTip(ProtectorStatusValue, " ")
        ToolTip.OwnerDraw = False
        ToolTip.Active = True
    End Sub

    ''' <summary>
    ''' Same 16-bit conversion, applied to the internal status value.
    ''' </summary>
    Private Sub InternalStatusValue_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InternalStatusValue.MouseHover
        If InternalStatusValue.Text = "" Then
            ToolTip.SetToolTip(InternalStatusValue, "")
        Else
            ToolTip.OwnerDraw = True
            UsedBits = 16
            TooltipBinaryString = Microsoft.VisualBasic.Right("0000" & HexToBin(Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Right("0000" & InternalStatusValue.Text, 4), 2)), 8) _
                + Microsoft.VisualBasic.Right("0000" & HexToBin(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Right("0000" & InternalStatusValue.Text, 4), 2)), 8)
        End If
    End Sub

    Private Sub InternalStatusValue_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InternalStatusValue.MouseLeave
        ToolTip.Active = False
        ToolTip.SetToolTip(InternalStatusValue, " ")
        ToolTip.OwnerDraw = False
        ToolTip.Active = True
    End Sub

    ''' <summary>
    ''' Same 16-bit conversion, applied to the FET test value.
    ''' </summary>
    Private Sub FETTestValue_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FETTestValue.MouseHover
        If FETTestValue.Text = "" Then
            ToolTip.SetToolTip(FETTestValue, "")
        Else
            ToolTip.OwnerDraw = True
            UsedBits = 16
            TooltipBinaryString = Microsoft.VisualBasic.Right("0000" & HexToBin(Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Right("0000" & FETTestValue.Text, 4), 2)), 8) _
                + Microsoft.VisualBasic.Right("0000" & HexToBin(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Right("0000" & FETTestValue.Text, 4), 2)), 8)
        End If
    End Sub

    Private Sub FETTestValue_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FETTestValue.MouseLeave
        ToolTip.Active = False
        ToolTip.SetToolTip(FETTestValue, " ")
        ToolTip.OwnerDraw = False
        ToolTip.Active = True
    End Sub

    ''' <summary>
    ''' Same 16-bit conversion, applied to the protector state value; an empty value clears the tip
    ''' instead.
    ''' </summary>
    Private Sub ProtectorStateValue_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProtectorStateValue.MouseHover
        If ProtectorStateValue.Text = "" Then
            ToolTip.SetToolTip(ProtectorStateValue, "")
        Else
            ToolTip.OwnerDraw = True
            UsedBits = 16
            TooltipBinaryString = Microsoft.VisualBasic.Right("0000" & HexToBin(Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Right("0000" & ProtectorStateValue.Text, 4), 2)), 8) _
                + Microsoft.VisualBasic.Right("0000" & HexToBin(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Right("0000" & ProtectorStateValue.Text, 4), 2)), 8)
        End If
    End Sub

    ''' <summary>
    ''' Turns owner drawing off on leaving, as the other leave handlers do, so the next plain text
    ''' tip draws as text.
    ''' </summary>
    Private Sub ProtectorStateValue_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProtectorStateValue.MouseLeave
        ToolTip.Active = False
        ToolTip.SetToolTip(ProtectorStateValue, " ")
        ToolTip.OwnerDraw = False
        ToolTip.Active = True
    End Sub
#End Region

End Class
