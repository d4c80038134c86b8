' Sends instrument command scripts to a source-measure unit over either the serial port or the
' VISA USB link, depending on ChannelnUse, and reads back voltage and current. Each routine walks
' a fixed number of entries from one script array and trims each one. It skips blank lines and
' lines starting with an apostrophe, writes the rest one by one, and pauses by the matching delay
' string after each write. The two read functions then wait a response delay, read a single reply
' line and parse it with Val into TSP_Voltage or TSP_Current. COM_Buffer and USB_Buffer are shared
' scratch fields that every routine overwrites. A combo box handler fills a label describing the
' selected checksum method.
Imports System.Threading
Imports System.IO.Ports
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualBasic.Devices

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Last parsed voltage. TSP_Voltage_Read overwrites it, sets it to 0 when the read throws, and
    ''' returns it unchanged when ChannelnUse is neither "COM" nor "USB".
    ''' </summary>
    Public TSP_Voltage As Double

    ''' <summary>
    ''' Last parsed current. It follows the same rules as TSP_Voltage, driven by TSP_Current_Read.
    ''' </summary>
    Public TSP_Current As Double

    'TSP Commands

    Public S_TSP_Init_Delay As String
    ''' <summary>
    ''' The delays are strings handed straight to aa_sleep_ms. This one is shared by
    ''' TSP_Enable_Output and TSP_Disable_Output and runs after every line they send.
    ''' </summary>
    Public S_TSP_En_Dis_Delay As String
    Public S_TSP_Charge_Commands_Delay As String
    Public S_TSP_Charge2_Commands_Delay As String
    Public S_TSP_Discharge_Commands_Delay As String
    Public S_TSP_Discharge2_Commands_Delay As String
    Public S_TSP_V_Commands_Delay As String
    ''' <summary>
    ''' The response delays run once, after the whole command loop and before the reply is read. The
    ''' command delays above run after each sent line.
    ''' </summary>
    Public S_TSP_V_Responce_Delay As String
    Public S_TSP_I_Commands_Delay As String
    Public S_TSP_I_Responce_Delay As String


    'TSP Functions

    Public Sub TSP_Init(Optional OnlyAtSignMarked As Integer = 0)
        ' Select Case True runs the first case whose comparison is true. If ChannelnUse is neither
        ' "COM" nor "USB", nothing is sent and no error is shown.
        Select Case True
            Case ChannelnUse = "COM"
                Try
                    ' Reads exactly eight entries, indices 0 to 7 of S_TSP_Init. An array shorter
                    ' than that throws, and the Catch ends the loop at that point.
                    For k As Integer = 1 To 8
                        ' Trimming first lets a line with leading spaces still be recognised as a
                        ' comment or as an @-marked line.
                        COM_Buffer = S_TSP_Init(k - 1).Trim
                        ' With the default OnlyAtSignMarked of 0, ordinary lines are sent and
                        ' @-marked lines are held back. Any other value reverses this: only
                        ' @-marked lines go out, with the marker removed.
                        If OnlyAtSignMarked = 0 Then
                            'Send all commands except commands marked with @ sign, comments and empty lines
                            If COM_Buffer = "" Or _
                                Microsoft.VisualBasic.Left(COM_Buffer, 1) = "'" Or _
                                Microsoft.VisualBasic.Left(COM_Buffer, 1) = "@" Then Continue For
                            SMU_Port.WriteLine(COM_Buffer)
                        Else
                            'Send only commands marked with @ sign
                            If COM_Buffer = "" Or _
                                Microsoft.VisualBasic.Left(COM_Buffer, 1) = "'" Then Continue For
                            If Microsoft.VisualBasic.Left(COM_Buffer, 1) = "@" Then
                                ' Mid from position 2 for Len - 1 characters drops just the
                                ' leading @. For example, "@ABC" (length 4) becomes Mid(s, 2, 3) =
                                ' "ABC".
                                SMU_Port.WriteLine(Mid(COM_Buffer, 2, Len(COM_Buffer) - 1))
                                Application.DoEvents()
                            End If
                        End If
                        ' In the first branch, skipped lines bypass this pause through Continue
                        ' For. In the @-only branch, an unmarked non-comment line is not sent but
                        ' still waits here, so the total time depends on how many such lines the
                        ' script holds.
                        aa_sleep_ms(S_TSP_Init_Delay)
                    Next
                Catch ex As Exception
                    ' The message is shown from a new thread, so this routine returns without
                    ' waiting for it to be dismissed. The lambda captures ex so its text is still
                    ' available when the thread runs.
                    Dim tr As New Thread(Sub() msg("TSP Init Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try
            ' The USB branch mirrors the serial branch line for line, writing through
            ' VISAUSB.VISAWrite instead of SMU_Port.WriteLine.
            Case ChannelnUse = "USB"
                Try
                    For k As Integer = 1 To 8
                        USB_Buffer = S_TSP_Init(k - 1).Trim
                        'Send all commands except commands marked with @ sign, comments and empty lines
                        If OnlyAtSignMarked = 0 Then
                            If USB_Buffer = "" Or _
                               Microsoft.VisualBasic.Left(USB_Buffer, 1) = "'" Or _
                               Microsoft.VisualBasic.Left(USB_Buffer, 1) = "@" Then Continue For
                            ' Unlike the @ branch, this write is not followed by
                            ' Application.DoEvents, so the form only gets to repaint during the
                            ' pauses that aa_sleep_ms itself may allow.
                            VISAUSB.VISAWrite(USB_Buffer)
                            'Send only commands marked with @ sign
                        Else
                            If USB_Buffer = "" Or _
                               Microsoft.VisualBasic.Left(USB_Buffer, 1) = "'" Then Continue For
                            If Microsoft.VisualBasic.Left(USB_Buffer, 1) = "@" Then
                                VISAUSB.VISAWrite(Mid(USB_Buffer, 2, Len(USB_Buffer) - 1))
                                Application.DoEvents()
                            End If
                        End If
                        aa_sleep_ms(S_TSP_Init_Delay)
                    Next
                Catch ex As Exception
                    Dim tr As New Thread(Sub() msg("TSP Init Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try
        End Select
    End Sub

    ''' <summary>
    ''' Sends the first two lines of S_TSP_Enable_Output. Only blank and apostrophe lines are
    ''' filtered here, so a line starting with @ is sent verbatim, marker included.
    ''' </summary>
    Public Sub TSP_Enable_Output()
        Select Case True
            Case ChannelnUse = "COM"
                Try
                    For k As Integer = 1 To 2
                        COM_Buffer = S_TSP_Enable_Output(k - 1).Trim
                        If COM_Buffer = "" Or _
                            Microsoft.VisualBasic.Left(COM_Buffer, 1) = "'" Then Continue For
                        SMU_Port.WriteLine(COM_Buffer)
                        ' Processing pending window messages between writes keeps the form
                        ' responsive while this runs on the UI thread.
                        Application.DoEvents()
                        aa_sleep_ms(S_TSP_En_Dis_Delay)
                    Next
                Catch ex As Exception
                    Dim tr As New Thread(Sub() msg("TSP Enable output Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try
            Case ChannelnUse = "USB"
                Try
                    For k As Integer = 1 To 2
                        USB_Buffer = S_TSP_Enable_Output(k - 1).Trim
                        If USB_Buffer = "" Or _
                            Microsoft.VisualBasic.Left(USB_Buffer, 1) = "'" Then Continue For
                        VISAUSB.VISAWrite(USB_Buffer)
                        Application.DoEvents()
                        aa_sleep_ms(S_TSP_En_Dis_Delay)
                    Next
                Catch ex As Exception
                    Dim tr As New Thread(Sub() msg("TSP Enable output Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try
        End Select
    End Sub

    ''' <summary>
    ''' Same pattern as TSP_Enable_Output, using the first two lines of S_TSP_Disable_Output and the
    ''' same shared En/Dis delay.
    ''' </summary>
    Public Sub TSP_Disable_Output()
        Select Case True
            Case ChannelnUse = "COM"
                Try
                    For k As Integer = 1 To 2
                        COM_Buffer = S_TSP_Disable_Output(k - 1).Trim
                        If COM_Buffer = "" Or _
                        Microsoft.VisualBasic.Left(COM_Buffer, 1) = "'" Then Continue For
                        SMU_Port.WriteLine(COM_Buffer)
                        Application.DoEvents()
                        aa_sleep_ms(S_TSP_En_Dis_Delay)
                    Next
                Catch ex As Exception
                    Dim tr As New Thread(Sub() msg("TSP Disable output Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try
            Case ChannelnUse = "USB"
                Try
                    For k As Integer = 1 To 2
                        USB_Buffer = S_TSP_Disable_Output(k - 1).Trim
                        If USB_Buffer = "" Or _
                        Microsoft.VisualBasic.Left(USB_Buffer, 1) = "'" Then Continue For
                        VISAUSB.VISAWrite(USB_Buffer)
                        Application.DoEvents()
                        aa_sleep_ms(S_TSP_En_Dis_Delay)
                    Next
                Catch ex As Exception
                    Dim tr As New Thread(Sub() msg("TSP Disable output Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try
        End Select
    End Sub

    ''' <summary>
    ''' Sends up to ten lines of S_TSP_Charge, pausing by S_TSP_Charge_Commands_Delay after each one
    ''' that is sent.
    ''' </summary>
    Public Sub TSP_Set_Instrument_For_Charge()
        Select Case True
            Case ChannelnUse = "COM"
                Try
                    ' An exception on any line ends the whole loop. Lines already sent stay
                    ' applied on the instrument, and the remaining ones are not sent.
                    For k As Integer = 1 To 10
                        COM_Buffer = S_TSP_Charge(k - 1).Trim
                        If COM_Buffer = "" Or _
                   Microsoft.VisualBasic.Left(COM_Buffer, 1) = "'" Then Continue For
                        SMU_Port.WriteLine(COM_Buffer)
                        Application.DoEvents()
                        aa_sleep_ms(S_TSP_Charge_Commands_Delay)
                    Next
                Catch ex As Exception
                    Dim tr As New Thread(Sub() msg("TSP Set Instrument For Charge Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try
            Case ChannelnUse = "USB"
                Try
                    For k As Integer = 1 To 10
                        USB_Buffer = S_TSP_Charge(k - 1).Trim
                        If USB_Buffer = "" Or _
                   Microsoft.VisualBasic.Left(USB_Buffer, 1) = "'" Then Continue For
                        VISAUSB.VISAWrite(USB_Buffer)
                        Application.DoEvents()
                        aa_sleep_ms(S_TSP_Charge_Commands_Delay)
                    Next
                Catch ex As Exception
                    Dim tr As New Thread(Sub() msg("TSP Set Instrument For Charge Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try

        End Select
    End Sub

    ''' <summary>
    ''' Sends up to five lines of S_TSP_Charge2 with their own delay, so a second charge setting can
    ''' be applied without resending the full charge script.
    ''' </summary>
    Public Sub TSP_Set_Diff_Charge_Current()
        Select Case True
            Case ChannelnUse = "COM"
                Try
                    For k As Integer = 1 To 5
                        COM_Buffer = S_TSP_Charge2(k - 1).Trim
                        If COM_Buffer = "" Or _
                   Microsoft.VisualBasic.Left(COM_Buffer, 1) = "'" Then Continue For
                        SMU_Port.WriteLine(COM_Buffer)
                        Application.DoEvents()
                        aa_sleep_ms(S_TSP_Charge2_Commands_Delay)
                    Next
                Catch ex As Exception
                    Dim tr As New Thread(Sub() msg("TSP Set Diff Charge Current Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try
            Case ChannelnUse = "USB"
                Try
                    For k As Integer = 1 To 5
                        USB_Buffer = S_TSP_Charge2(k - 1).Trim
                        If USB_Buffer = "" Or _
                   Microsoft.VisualBasic.Left(USB_Buffer, 1) = "'" Then Continue For
                        VISAUSB.VISAWrite(USB_Buffer)
                        Application.DoEvents()
                        aa_sleep_ms(S_TSP_Charge2_Commands_Delay)
                    Next
                Catch ex As Exception
                    Dim tr As New Thread(Sub() msg("TSP Set Diff Charge Current Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try

        End Select
    End Sub

    ''' <summary>
    ''' Sends up to ten lines of S_TSP_Discharge, pausing by S_TSP_Discharge_Commands_Delay after
    ''' each line that is sent.
    ''' </summary>
    Public Sub TSP_Set_Level1_Discharge_Current()
        Select Case True
            Case ChannelnUse = "COM"
                Try
                    For k As Integer = 1 To 10
                        COM_Buffer = S_TSP_Discharge(k - 1).Trim
                        If COM_Buffer = "" Or _
                            Microsoft.VisualBasic.Left(COM_Buffer, 1) = "'" Then Continue For
                        SMU_Port.WriteLine(COM_Buffer)
                        Application.DoEvents()
                        aa_sleep_ms(S_TSP_Discharge_Commands_Delay)
                    Next
                Catch ex As Exception
                    Dim tr As New Thread(Sub() msg("TSP Set Level1 Charge Current Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try
            Case ChannelnUse = "USB"
                Try
                    For k As Integer = 1 To 10
                        USB_Buffer = S_TSP_Discharge(k - 1).Trim
                        If USB_Buffer = "" Or _
                            Microsoft.VisualBasic.Left(USB_Buffer, 1) = "'" Then Continue For
                        VISAUSB.VISAWrite(USB_Buffer)
                        Application.DoEvents()
                        aa_sleep_ms(S_TSP_Discharge_Commands_Delay)
                    Next
                Catch ex As Exception
                    Dim tr As New Thread(Sub() msg("TSP Set Level1 Charge Current Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try

        End Select
    End Sub

    ''' <summary>
    ''' Sends up to five lines of S_TSP_Discharge2, pausing by S_TSP_Discharge2_Commands_Delay after
    ''' each one.
    ''' </summary>
    Public Sub TSP_Set_Level2_Discharge_Current()
        Select Case True
            Case ChannelnUse = "COM"
                Try
                    For k As Integer = 1 To 5
                        COM_Buffer = S_TSP_Discharge2(k - 1).Trim
                        If COM_Buffer = "" Or _
                            Microsoft.VisualBasic.Left(COM_Buffer, 1) = "'" Then Continue For
                        SMU_Port.WriteLine(COM_Buffer)
                        Application.DoEvents()
                        aa_sleep_ms(S_TSP_Discharge2_Commands_Delay)
                    Next
                Catch ex As Exception
                    Dim tr As New Thread(Sub() msg("TSP Set Level2 Charge Current Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try

            Case ChannelnUse = "USB"
                Try
                    For k As Integer = 1 To 5
                        USB_Buffer = S_TSP_Discharge2(k - 1).Trim
                        If USB_Buffer = "" Or _
                            Microsoft.VisualBasic.Left(USB_Buffer, 1) = "'" Then Continue For
                        VISAUSB.VISAWrite(USB_Buffer)
                        Application.DoEvents()
                        aa_sleep_ms(S_TSP_Discharge2_Commands_Delay)
                    Next
                Catch ex As Exception
                    Dim tr As New Thread(Sub() msg("TSP Set Level2 Charge Current Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try
        End Select
    End Sub

    ''' <summary>
    ''' Sends up to five lines of S_TSP_V, waits the response delay, then reads one reply and
    ''' returns its numeric value. The result is also stored in TSP_Voltage, so callers can use
    ''' either.
    ''' </summary>
    Public Function TSP_Voltage_Read() As Double
        Select Case True
            Case ChannelnUse = "COM"
                Try
                    For k As Integer = 1 To 5
                        COM_Buffer = S_TSP_V(k - 1).Trim
                        If COM_Buffer = "" Or _
                           Microsoft.VisualBasic.Left(COM_Buffer, 1) = "'" Then Continue For
                        SMU_Port.WriteLine(COM_Buffer)
                        Application.DoEvents()
                        aa_sleep_ms(S_TSP_V_Commands_Delay)
                    Next

                    ' This wait gives the instrument time to put its reading on the line before
                    ' ReadLine is called.
                    aa_sleep_ms(S_TSP_V_Responce_Delay)
                    COM_Buffer = ""
                    ' Clearing the error label before reading means a successful read removes any
                    ' earlier "COM Error" or "USB Error" text.
                    TSP_Ins_Err_Label.Text = ""
                    ' ReadLine returns the text up to the port's NewLine sequence. If the port has
                    ' a read timeout and no full line arrives in time, it throws and control
                    ' passes to the Catch.
                    COM_Buffer = SMU_Port.ReadLine
                    Application.DoEvents()

                    ' Val parses the leading numeric part and stops at the first character it
                    ' cannot use. For example, "1.5E-3V" gives 0.0015, while a reply with no
                    ' leading number gives 0 without raising an error.
                    TSP_Voltage = Val(COM_Buffer)

                Catch ex As Exception
                    ' On failure, the setup window's voltage text is cleared and the value is
                    ' forced to 0. This means a failed read returns 0, not the previous reading.
                    TSP_Instrument_Setup.TSP_V_RtbNoZoom.Text = ""
                    TSP_Voltage = 0
                    TSP_Ins_Err_Label.Text = "COM Error"
                    Application.DoEvents()
                    Dim tr As New Thread(Sub() msg("TSP Voltage Read Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try
            Case ChannelnUse = "USB"
                Try
                    For k As Integer = 1 To 5
                        USB_Buffer = S_TSP_V(k - 1).Trim
                        If USB_Buffer = "" Or _
                            Microsoft.VisualBasic.Left(USB_Buffer, 1) = "'" Then Continue For
                        VISAUSB.VISAWrite(USB_Buffer)
                        Application.DoEvents()
                        aa_sleep_ms(S_TSP_V_Commands_Delay)
                    Next

                    aa_sleep_ms(S_TSP_V_Responce_Delay)
                    USB_Buffer = ""
                    TSP_Ins_Err_Label.Text = ""
                    ' USB_Buffer is emptied first and the reply is then taken from it after this
                    ' call. If the call leaves it unchanged, Val("") yields 0.
                    VISAUSB.VISARead(USB_Buffer)
                    Application.DoEvents()

                    TSP_Voltage = Val(USB_Buffer)

                Catch ex As Exception
                    TSP_Instrument_Setup.TSP_V_RtbNoZoom.Text = ""
                    TSP_Voltage = 0
                    TSP_Ins_Err_Label.Text = "USB Error"
                    Application.DoEvents()
                    Dim tr As New Thread(Sub() msg("TSP Voltage Read Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try
        End Select
        ' Returns the field rather than a local. When neither channel case matches, the value from
        ' the previous successful or failed read comes back.
        Return (TSP_Voltage)
    End Function

    Public Function TSP_Current_Read() As Double
        Select Case True
            Case ChannelnUse = "COM"
                Try
                    For k As Integer = 1 To 5
                        COM_Buffer = S_TSP_I(k - 1).Trim
                        If COM_Buffer = "" Or _
                            Microsoft.VisualBasic.Left(COM_Buffer, 1) = "'" Then Continue For
                        SMU_Port.WriteLine(COM_Buffer)
                        Application.DoEvents()
                        aa_sleep_ms(S_TSP_I_Commands_Delay)
                    Next

                    ' Runs once after all current commands are written, before the single reply
                    ' line is read.
                    aa_sleep_ms(S_TSP_I_Responce_Delay)
                    COM_Buffer = ""
                    TSP_Ins_Err_Label.Text = ""
                    COM_Buffer = SMU_Port.ReadLine
                    Application.DoEvents()

                    ' As with voltage, Val turns the reply into a Double. For example, "2.5E-02"
                    ' becomes 0.025, and non-numeric text becomes 0.
                    TSP_Current = Val(COM_Buffer)

                Catch ex As Exception
                    ' Clears the current field on the setup window and reports "COM Error" before
                    ' showing the message on a separate thread.
                    TSP_Instrument_Setup.TSP_I_RtbNoZoom.Text = ""
                    TSP_Current = 0
                    TSP_Ins_Err_Label.Text = "COM Error"
                    Application.DoEvents()
                    Dim tr As New Thread(Sub() msg("TSP Current Read Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try
            Case ChannelnUse = "USB"
                Try
                    For k As Integer = 1 To 5
                        USB_Buffer = S_TSP_I(k - 1).Trim
                        If USB_Buffer = "" Or _
                            Microsoft.VisualBasic.Left(USB_Buffer, 1) = "'" Then Continue For
                        VISAUSB.VISAWrite(USB_Buffer)
                        Application.DoEvents()
                        aa_sleep_ms(S_TSP_I_Commands_Delay)
                    Next

                    aa_sleep_ms(S_TSP_I_Responce_Delay)
                    USB_Buffer = ""
                    TSP_Ins_Err_Label.Text = ""
                    ' The USB reply is read into the shared USB_Buffer, so any other routine using
                    ' that buffer must not run between this call and the Val below.
                    VISAUSB.VISARead(USB_Buffer)
                    Application.DoEvents()

                    TSP_Current = Val(USB_Buffer)

                Catch ex As Exception
                    TSP_Instrument_Setup.TSP_I_RtbNoZoom.Text = ""
                    TSP_Current = 0
                    TSP_Ins_Err_Label.Text = "USB Error"
                    Application.DoEvents()
                    Dim tr As New Thread(Sub() msg("TSP Current Read Error!" + vbNewLine + ex.Message, 0))
                    tr.Start()
                End Try
        End Select
        Return (TSP_Current)
    End Function

    ''' <summary>
    ''' Shows a short description of the checksum method chosen in CRC_ComboBox. Only indices 0, 1
    ''' and 2 are handled, so any other index, including -1 when nothing is selected, leaves the
    ''' label text as it was.
    ''' </summary>
    Private Sub CRC_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CRC_ComboBox.SelectedIndexChanged
        Select Case True
            Case CRC_ComboBox.SelectedIndex = 0
                ' vbCr separates the three lines of each description, so each case fills the label
                ' with a multi-line block.
                LabelPro20.Text = "Calculate CRC" + vbCr + _
                                  "by x8 + x2 + x + 1 polynom" + vbCr + _
                                  "and 0x07 representations algorithm."

            ' Describes a sum-based checksum: add the bytes, keep the low byte and invert it. For
            ' example, the bytes 0x10 and 0x20 sum to 0x30, and its ones' complement is 0xCF.
            Case CRC_ComboBox.SelectedIndex = 1
                LabelPro20.Text = "1. SUM - Add each byte" + vbCr + _
                                  "2. Get least significant byte" + vbCr + _
                                  "3. Compute ones' complement"

            Case CRC_ComboBox.SelectedIndex = 2
                ' Describes a plain byte sum. Two leading vbCr characters come before the single
                ' line of text.
                LabelPro20.Text = vbCr + vbCr + "SUM - Add each byte"

        End Select

    End Sub

End Class
