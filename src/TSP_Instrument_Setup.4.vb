' Lets the operator drive the instrument's output over a serial port or a VISA USB link, save and
' load the setup screen's command fields in a `*.tsp.cfg` text file, and show or hide the
' measurement panel. Most handlers read and write shared state on `Main`: the channel in use, the
' open serial port, the status LED and the settings arrays. Exporting writes every field as a
' quoted `"Name","Value"` line. Importing matches each row's name back to the same control and
' `Main` array slot, so a file written by Export restores the same screen. Errors go to message
' boxes started on their own threads, so the handler returns without waiting for the box to close.
Imports System.IO.Ports
Imports System.IO
Imports System.Threading.Thread
Imports System.Management
Imports System.Globalization.CultureInfo
Imports System.Math
Imports System.Threading
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class TSP_Instrument_Setup


#Region " Instrument Operation "

    ''' <summary>
    ''' Turns the instrument output on, or off when Ctrl is held, over whichever channel
    ''' `Main.ChannelnUse` names. Comparing `TestTrue` (always True) with each channel test works
    ''' like a plain `If` on that test. If the channel is neither "COM" nor "USB", nothing happens.
    ''' </summary>
    Private Sub Test_En_Dis_Output_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Test_En_Dis_Output_Button.Click

        Dim TestTrue As Boolean

        TestTrue = True

        '-------------------------------------------------------------------------------

        If TestTrue = (Main.ChannelnUse = "COM") Then

            ' The "None" entry means no port was chosen, so the whole action is skipped.
            If COM_Port_ComboBox.SelectedItem.ToString <> "None" Then

                '---- Refer if selected port is already open. If closed, open port ----
                If Main.SMU_Port.IsOpen = False Then
                    ' The port is opened here only when the instrument is not marked in use. It
                    ' takes its name from the combo box, and `Set_Com_Port` runs before `Open` so
                    ' the port settings are applied first.
                    Try
                        If Main.TSP_Instrument_in_Use = False Then
                            '--- Open selected COM Port ----
                            Main.SMU_Port.PortName = COM_Port_ComboBox.SelectedItem.ToString
                            Main.Set_Com_Port()
                            Main.SMU_Port.Open()
                        End If
                    Catch excpt As Exception
                        ' Leaving the handler after a failed open keeps the enable or disable
                        ' command off a port that is not open.
                        COM_Test_Label.Text = "Not connected to instrument ..."
                        Dim MsgBoxThread As New Thread(Sub() MsgBox(excpt.Message, MsgBoxStyle.Exclamation, Me.Text))
                        MsgBoxThread.Start()
                        Exit Sub
                    End Try
                End If

                '----------------------------------------------------------------------
                '---- If Ctrl key is pressed disable the output -----
                If (Main.GetKeyState(Main.VK_CONTROL) < 0) Then
                    ' GetKeyState(VK_CONTROL) reads the Ctrl key; a negative result means the key is down.
                    Try
                        ' After a disable, the LED shows yellow if the instrument is marked in use
                        ' and empty otherwise. Either way `TSP_Instrument_is_ON` becomes False. If
                        ' the command throws, the LED and flag keep their old values.
                        Main.TSP_Disable_Output()
                        If Main.TSP_Instrument_in_Use Then
                            Main.TSP_Stat_PictureBox.Image = My.Resources.Yellow_Led_1
                            Main.TSP_Stat_PictureBox.Tag = "Yellow"
                        Else
                            Main.TSP_Stat_PictureBox.Image = My.Resources.Empty_Led_1
                            Main.TSP_Stat_PictureBox.Tag = "Empty"
                        End If
                        Main.TSP_Instrument_is_ON = False
                    Catch excpt As Exception
                        Dim MyMsgBoxThread As New Thread(Sub() MsgBox(excpt.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.ApplicationModal, Me.Text))
                        MyMsgBoxThread.Start()
                    End Try

                Else '---- CTRL key is not pressed. Enable the output ----

                    Try
                        ' After an enable, the LED shows green if the instrument is in use and
                        ' yellow otherwise, and `TSP_Instrument_is_ON` becomes True. The LED name
                        ' is also stored in `Tag`, so other code can read the state without
                        ' comparing images.
                        Main.TSP_Enable_Output()
                        If Main.TSP_Instrument_in_Use Then
                            Main.TSP_Stat_PictureBox.Image = My.Resources.Green_Led_1
                            Main.TSP_Stat_PictureBox.Tag = "Green"
                        Else
                            Main.TSP_Stat_PictureBox.Image = My.Resources.Yellow_Led_1
                            Main.TSP_Stat_PictureBox.Tag = "Yellow"
                        End If
                        Main.TSP_Instrument_is_ON = True
                    Catch excpt As Exception
                        Dim MyMsgBoxThread As New Thread(Sub() MsgBox(excpt.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.ApplicationModal, Me.Text))
                        MyMsgBoxThread.Start()
                    End Try
                End If

            End If

        ElseIf TestTrue = (Main.ChannelnUse = "USB") Then

            ' The USB path opens nothing itself. It needs only a non-empty VISA resource string,
            ' and then does the same disable or enable and LED updates as the COM path.
            If VISAResourceStringTextBox.Text <> "" Then

                '----------------------------------------------------------------------
                '---- If Ctrl key is pressed disable the output -----
                If (Main.GetKeyState(Main.VK_CONTROL) < 0) Then
                    Try
                        Main.TSP_Disable_Output()
                        If Main.TSP_Instrument_in_Use Then
                            Main.TSP_Stat_PictureBox.Image = My.Resources.Yellow_Led_1
                            Main.TSP_Stat_PictureBox.Tag = "Yellow"
                        Else
                            Main.TSP_Stat_PictureBox.Image = My.Resources.Empty_Led_1
                            Main.TSP_Stat_PictureBox.Tag = "Empty"
                        End If
                        Main.TSP_Instrument_is_ON = False
                    Catch excpt As Exception
                        Dim MyMsgBoxThread As New Thread(Sub() MsgBox(excpt.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.ApplicationModal, Me.Text))
                        MyMsgBoxThread.Start()
                    End Try
                Else '---- CTRL key is not pressed. Enable the output ----

                    Try
                        Main.TSP_Enable_Output()
                        If Main.TSP_Instrument_in_Use Then
                            Main.TSP_Stat_PictureBox.Image = My.Resources.Green_Led_1
                            Main.TSP_Stat_PictureBox.Tag = "Green"
                        Else
                            Main.TSP_Stat_PictureBox.Image = My.Resources.Yellow_Led_1
                            Main.TSP_Stat_PictureBox.Tag = "Yellow"
                        End If
                        Main.TSP_Instrument_is_ON = True
                    Catch excpt As Exception
                        Dim MyMsgBoxThread As New Thread(Sub() MsgBox(excpt.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.ApplicationModal, Me.Text))
                        MyMsgBoxThread.Start()
                    End Try
                End If
            End If
        End If

    End Sub

#End Region

#Region "TSP Charge Cycle-Tab Measurement Display"

    ''' <summary>
    ''' Keeps `Main.TSP_Meas_Panel` and the INI entry in step with the checkbox, storing "YES" or
    ''' "NO" so the choice lasts across runs. Checking it shows the group box only when the
    ''' table-view tab is selected and the instrument is in use. Unchecking it always hides the box.
    ''' </summary>
    Private Sub Display_TSP_Values_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Display_TSP_Values.CheckedChanged
        If Display_TSP_Values.Checked Then
            Main.TSP_Meas_Panel = True
            Main.WriteINI("TSP_Series_Instrument", "TSP_Measurement_Panel", "YES")
            If Main.DataViewTabControl.SelectedTab.Name = "TableViewTabPage" And Main.TSP_Instrument_in_Use Then
                Main.TSP_Instrument_GroupBox.Visible = True
            End If
        Else
            Main.TSP_Meas_Panel = False
            Main.WriteINI("TSP_Series_Instrument", "TSP_Measurement_Panel", "NO")
            Main.TSP_Instrument_GroupBox.Visible = False
        End If
    End Sub

#End Region

#Region " TSP Configuration File - Import/Export "

    ''' <summary>
    ''' Loads a configuration file chosen by the user into both the screen controls and the matching
    ''' `Main` settings, one row at a time.
    ''' </summary>
    Private Sub Import_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Import_Button.Click

        Dim FileToRead As String = ""

        '------------------------------------------------
        '---- Prompt user to select the configuration file to open
        Try
            With TSP_odlgTextFile
                .CheckFileExists = True
                .CheckPathExists = True
                .DefaultExt = "tsp.cfg"
                .DereferenceLinks = True
                .Filter = "TSP Cfg files (*.tsp.cfg)|*.tsp.cfg|All files|*.*"
                .Multiselect = False
                .RestoreDirectory = True
                .ShowHelp = False
                .ShowReadOnly = False
                .ReadOnlyChecked = False
                .Title = "Select Data Flash file to open"
                .ValidateNames = True

                ' Cancelling the dialog leaves everything unchanged.
                If .ShowDialog = DialogResult.OK Then
                    FileToRead = .FileName
                Else
                    Exit Sub
                End If
            End With

        Catch excpt As Exception
            Dim MyMsgBoxThread As New Thread(Sub() MsgBox(excpt.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.ApplicationModal, Me.Text))
            MyMsgBoxThread.Start()
            ' Only an exception whose first 34 characters say the file is locked stops the import.
            ' Any other exception is shown and the code goes on with whatever `FileToRead` holds,
            ' which stays "" if no name was taken.
            If Microsoft.VisualBasic.Left(excpt.Message, 34) = "The process cannot access the file" Then
                Exit Sub
            End If
        End Try

        ' `Config` is indexed (column, row): column 0 holds the field name and column 1 its value.
        ' `FileToRead` is tested after the `IOError` check, so an empty name never fills any
        ' control.
        Dim Config(,) As String = NewGauges_Data_Flash.SplitCSV(FileToRead, 2, ","c)
        If Not NewGauges_Data_Flash.IOError Then
            If FileToRead <> "" Then
                ' The upper bound is inclusive, so rows 0 through `GGTotalRows` are all checked.
                ' Every row is compared with every known name. Rows whose name matches none, such
                ' as the "*" header lines, are ignored. Row order does not matter, and if a name
                ' appears twice the later row wins.
                For RowCount As Integer = 0 To NewGauges_Data_Flash.GGTotalRows
                    If Config(0, RowCount) = "COM_Identification_Query" Then
                        COM_Check_Command_TextBox.Text = Config(1, RowCount)
                        Main.COMIdentificationQuery = Config(1, RowCount)
                    End If
                    If Config(0, RowCount) = "USB_Identification_Query" Then
                        USB_Check_Command_TextBox.Text = Config(1, RowCount)
                        Main.USBIdentificationQuery = Config(1, RowCount)
                    End If
                    If Config(0, RowCount) = "VISA_Resource_String" Then
                        VISAResourceStringTextBox.Text = Config(1, RowCount)
                        Main.VISAResourceString = Config(1, RowCount)
                    End If
                    If Config(0, RowCount) = "TSP_Init_Delay" Then
                        TSP_Init_Delay_TextBox.Text = Config(1, RowCount)
                        Main.S_TSP_Init_Delay = Config(1, RowCount)
                    End If
                    If Config(0, RowCount) = "TSP_En_Dis_Delay" Then
                        TSP_En_Dis_Delay_TextBox.Text = Config(1, RowCount)
                        Main.S_TSP_En_Dis_Delay = Config(1, RowCount)
                    End If
                    If Config(0, RowCount) = "TSP_Charge_Commands_Delay" Then
                        TSP_Charge_Commands_Delay_TextBox.Text = Config(1, RowCount)
                        Main.S_TSP_Charge_Commands_Delay = Config(1, RowCount)
                    End If
                    If Config(0, RowCount) = "TSP_Charge2_Commands_Delay" Then
                        TSP_Charge2_Commands_Delay_TextBox.Text = Config(1, RowCount)
                        Main.S_TSP_Charge2_Commands_Delay = Config(1, RowCount)
                    End If
                    If Config(0, RowCount) = "TSP_Discharge_Commands_Delay" Then
                        TSP_Discharge_Commands_Delay_TextBox.Text = Config(1, RowCount)
                        Main.S_TSP_Discharge_Commands_Delay = Config(1, RowCount)
                    End If
                    If Config(0, RowCount) = "TSP_Discharge2_Commands_Delay" Then
                        TSP_Discharge2_Commands_Delay_TextBox.Text = Config(1, RowCount)
                        Main.S_TSP_Discharge2_Commands_Delay = Config(1, RowCount)
                    End If
                    If Config(0, RowCount) = "TSP_V_Commands_Delay" Then
                        TSP_V_Commands_Delay_TextBox.Text = Config(1, RowCount)
                        Main.S_TSP_V_Commands_Delay = Config(1, RowCount)
                    End If
                    If Config(0, RowCount) = "TSP_V_Responce_Delay" Then
                        TSP_V_Responce_Delay_TextBox.Text = Config(1, RowCount)
                        Main.S_TSP_V_Responce_Delay = Config(1, RowCount)
                    End If
                    If Config(0, RowCount) = "TSP_I_Commands_Delay" Then
                        TSP_I_Commands_Delay_TextBox.Text = Config(1, RowCount)
                        Main.S_TSP_I_Commands_Delay = Config(1, RowCount)
                    End If
                    If Config(0, RowCount) = "TSP_I_Responce_Delay" Then
                        TSP_I_Responce_Delay_TextBox.Text = Config(1, RowCount)
                        Main.S_TSP_I_Responce_Delay = Config(1, RowCount)
                    End If
                    ' Numbered fields map suffix N to the control named with the same N and to
                    ' array slot N-1. For example, "TSP_V_Field_3" fills `TSP_V_TextBox_3` and
                    ' `Main.S_TSP_V(2)`. This loop covers the groups that have five fields.
                    For ColCont As Integer = 1 To 5
                        If Config(0, RowCount) = "TSP_Charge2_Field_" & ColCont.ToString Then
                            Start_Charge2_GroupBox.Controls("TSP_Charge2_TextBox_" & ColCont.ToString).Text = Config(1, RowCount)
                            Main.S_TSP_Charge2(ColCont - 1) = Config(1, RowCount)
                        End If
                        If Config(0, RowCount) = "TSP_Discharge2_Field_" & ColCont.ToString Then
                            Start_DisCharge2_GroupBox.Controls("TSP_Discharge2_TextBox_" & ColCont.ToString).Text = Config(1, RowCount)
                            Main.S_TSP_Discharge2(ColCont - 1) = Config(1, RowCount)
                        End If
                        If Config(0, RowCount) = "TSP_V_Field_" & ColCont.ToString Then
                            TSP_V_Read_GroupBox.Controls("TSP_V_TextBox_" & ColCont.ToString).Text = Config(1, RowCount)
                            Main.S_TSP_V(ColCont - 1) = Config(1, RowCount)
                        End If
                        If Config(0, RowCount) = "TSP_I_Field_" & ColCont.ToString Then
                            TSP_I_Read_GroupBox.Controls("TSP_I_TextBox_" & ColCont.ToString).Text = Config(1, RowCount)
                            Main.S_TSP_I(ColCont - 1) = Config(1, RowCount)
                        End If
                    Next
                    ' The init group has eight numbered fields, so suffixes 1 to 8 fill
                    ' `S_TSP_Init(0)` to `S_TSP_Init(7)`.
                    For ColCont As Integer = 1 To 8
                        If Config(0, RowCount) = "TSP_Init_Field_" & ColCont.ToString Then
                            TSP_Init_GroupBox.Controls("TSP_Init_TextBox_" & ColCont.ToString).Text = Config(1, RowCount)
                            Main.S_TSP_Init(ColCont - 1) = Config(1, RowCount)
                        End If
                    Next
                    ' Enable and disable each have two fields, looked up by name in the same group
                    ' box.
                    For ColCont As Integer = 1 To 2
                        If Config(0, RowCount) = "TSP_Enable_Field_" & ColCont.ToString Then
                            Enable_Disable_Output_GroupBox.Controls("TSP_Enable_Output_TextBox_" & ColCont.ToString).Text = Config(1, RowCount)
                            Main.S_TSP_Enable_Output(ColCont - 1) = Config(1, RowCount)
                        End If
                        If Config(0, RowCount) = "TSP_Disable_Field_" & ColCont.ToString Then
                            Enable_Disable_Output_GroupBox.Controls("TSP_Disable_Output_TextBox_" & ColCont.ToString).Text = Config(1, RowCount)
                            Main.S_TSP_Disable_Output(ColCont - 1) = Config(1, RowCount)
                        End If
                    Next
                    ' Charge and discharge have ten fields each. The 1-to-10 range must match the
                    ' loop sizes in `PrepareSetingFile`, or exported rows would not be read back.
                    For ColCont As Integer = 1 To 10
                        If Config(0, RowCount) = "TSP_Charge_Field_" & ColCont.ToString Then
                            Start_Charge_GroupBox.Controls("TSP_Charge_TextBox_" & ColCont.ToString).Text = Config(1, RowCount)
                            Main.S_TSP_Charge(ColCont - 1) = Config(1, RowCount)
                        End If
                        If Config(0, RowCount) = "TSP_Discharge_Field_" & ColCont.ToString Then
                            Start_DisCharge_GroupBox.Controls("TSP_Discharge_TextBox_" & ColCont.ToString).Text = Config(1, RowCount)
                            Main.S_TSP_Discharge(ColCont - 1) = Config(1, RowCount)
                        End If
                    Next
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Asks for a target file, prompting before overwriting one that exists. It then writes the
    ''' text built by `PrepareSetingFile`, keeping a copy in `ExportSettings`.
    ''' </summary>
    Private Sub Export_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Export_Button.Click

        '-------------------------------------------------------------------------------------
        '---- Write TSP Config file with information from the TSP setup screen ----
        Try

            With TSP_ExportTextFile
                .AddExtension = True
                .CheckPathExists = True
                .CreatePrompt = False
                .OverwritePrompt = True
                .ValidateNames = True
                .ShowHelp = False
                .DefaultExt = "tsp.cfg"
                .FileName = ""
                .Filter = "TSP Cfg files (*.tsp.cfg)|*.tsp.cfg|All files|*.*"
                .FilterIndex = 1
                ' `WriteAllText` with append False replaces the file's contents rather than adding
                ' to them.
                If .ShowDialog = DialogResult.OK Then
                    ExportSettings = PrepareSetingFile()
                    My.Computer.FileSystem.WriteAllText(.FileName, ExportSettings, False)
                Else
                    Exit Sub
                End If
            End With

        Catch excpt As Exception
            Dim MyMsgBoxThread As New Thread(Sub() MsgBox(excpt.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.ApplicationModal, Me.Text))
            MyMsgBoxThread.Start()
        End Try
        '-------------------------------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Builds the configuration text from the current screen controls, not from the `Main` arrays,
    ''' so unsaved edits on the form are what get exported.
    ''' </summary>
    Function PrepareSetingFile() As String

        Dim OutString As String

        ' Each header line starts with "*". No import name begins with "*", so these lines are
        ' skipped on import.
        OutString = "* " & Main.AppName & vbCrLf
        OutString = OutString & "* " & About_Box.Decrypt(Main.My_name) & vbCrLf
        ' The date pattern gives a day name, month name, day, 24-hour time and four-digit year.
        OutString = OutString & "* File created " & Format(Now, "ddd MMM dd HH:mm:ss yyyy") & vbCrLf
        OutString = OutString & "*" & vbCrLf
        OutString = OutString & "*" & vbCrLf
        OutString = OutString & "* TSP Configuration File" & vbCrLf
        OutString = OutString & "*" & vbCrLf
        OutString = OutString & "*" & vbCrLf
        OutString = OutString & "* Field Order: Field Name, Field Value" & vbCrLf & vbCrLf

        ' Every setting is written as a quoted name, a comma and a quoted value. The names are
        ' exactly the strings `Import_Button_Click` compares against. The channel strings and
        ' delay boxes are written as typed, while the numbered fields below are trimmed first.
        OutString = OutString & """COM_Identification_Query"",""" & COM_Check_Command_TextBox.Text & """" & vbCrLf
        OutString = OutString & """USB_Identification_Query"",""" & USB_Check_Command_TextBox.Text & """" & vbCrLf
        OutString = OutString & """VISA_Resource_String"",""" & VISAResourceStringTextBox.Text & """" & vbCrLf & vbCrLf

        '-----------------------------------------------------
        '---- TSP initialization Fields ----
        For ColCont As Integer = 1 To 8
            ' Suffixes run 1 to N, so N lines come out per group, such as
            ' `"TSP_Init_Field_1","<text>"` through `"TSP_Init_Field_8",...`. Blank lines between
            ' groups only aid reading, since import ignores rows with no matching name.
            OutString = OutString & """TSP_Init_Field_" & ColCont.ToString & """,""" & TSP_Init_GroupBox.Controls("TSP_Init_TextBox_" & ColCont.ToString).Text.Trim & """" & vbCrLf
        Next
        OutString = OutString & """TSP_Init_Delay"",""" & TSP_Init_Delay_TextBox.Text & """" & vbCrLf
        '---- TSP Enable & Disable Fields ----
        OutString = OutString & vbCrLf
        For ColCont As Integer = 1 To 2
            OutString = OutString & """TSP_Enable_Field_" & ColCont.ToString & """,""" & Enable_Disable_Output_GroupBox.Controls("TSP_Enable_Output_TextBox_" & ColCont.ToString).Text.Trim & """" & vbCrLf
        Next
        For ColCont As Integer = 1 To 2
            OutString = OutString & """TSP_Disable_Field_" & ColCont.ToString & """,""" & Enable_Disable_Output_GroupBox.Controls("TSP_Disable_Output_TextBox_" & ColCont.ToString).Text.Trim & """" & vbCrLf
        Next
        OutString = OutString & """TSP_En_Dis_Delay"",""" & TSP_En_Dis_Delay_TextBox.Text & """" & vbCrLf
        '-----------------------------------------------------
        '---- TSP Charge Step Fields ----
        OutString = OutString & vbCrLf
        For ColCont As Integer = 1 To 10
            OutString = OutString & """TSP_Charge_Field_" & ColCont.ToString & """,""" & Start_Charge_GroupBox.Controls("TSP_Charge_TextBox_" & ColCont.ToString).Text.Trim & """" & vbCrLf
        Next
        OutString = OutString & """TSP_Charge_Commands_Delay"",""" & TSP_Charge_Commands_Delay_TextBox.Text & """" & vbCrLf
        '---- TSP Secondary Charge Step Fields ----
        OutString = OutString & vbCrLf
        For ColCont As Integer = 1 To 5
            OutString = OutString & """TSP_Charge2_Field_" & ColCont.ToString & """,""" & Start_Charge2_GroupBox.Controls("TSP_Charge2_TextBox_" & ColCont.ToString).Text.Trim & """" & vbCrLf
        Next
        OutString = OutString & """TSP_Charge2_Commands_Delay"",""" & TSP_Charge2_Commands_Delay_TextBox.Text & """" & vbCrLf
        '---- TSP Discharge Step Fields ----
        OutString = OutString & vbCrLf
        For ColCont As Integer = 1 To 10
            OutString = OutString & """TSP_Discharge_Field_" & ColCont.ToString & """,""" & Start_DisCharge_GroupBox.Controls("TSP_Discharge_TextBox_" & ColCont.ToString).Text.Trim & """" & vbCrLf
        Next
        OutString = OutString & """TSP_Discharge_Commands_Delay"",""" & TSP_Discharge_Commands_Delay_TextBox.Text & """" & vbCrLf
        '---- TSP Secondary Discharge Step Fields ----
        OutString = OutString & vbCrLf
        For ColCont As Integer = 1 To 5
            OutString = OutString & """TSP_Discharge2_Field_" & ColCont.ToString & """,""" & Start_DisCharge2_GroupBox.Controls("TSP_Discharge2_TextBox_" & ColCont.ToString).Text.Trim & """" & vbCrLf
        Next
        OutString = OutString & """TSP_Discharge2_Commands_Delay"",""" & TSP_Discharge2_Commands_Delay_TextBox.Text & """" & vbCrLf
        '---- TSP read V Fields ----
        OutString = OutString & vbCrLf
        For ColCont As Integer = 1 To 5
            OutString = OutString & """TSP_V_Field_" & ColCont.ToString & """,""" & TSP_V_Read_GroupBox.Controls("TSP_V_TextBox_" & ColCont.ToString).Text.Trim & """" & vbCrLf
        Next
        OutString = OutString & """TSP_V_Commands_Delay"",""" & TSP_V_Commands_Delay_TextBox.Text & """" & vbCrLf
        OutString = OutString & """TSP_V_Responce_Delay"",""" & TSP_V_Responce_Delay_TextBox.Text & """" & vbCrLf
        '---- TSP read I Fields ----
        OutString = OutString & vbCrLf
        For ColCont As Integer = 1 To 5
            OutString = OutString & """TSP_I_Field_" & ColCont.ToString & """,""" & TSP_I_Read_GroupBox.Controls("TSP_I_TextBox_" & ColCont.ToString).Text.Trim & """" & vbCrLf
        Next
        OutString = OutString & """TSP_I_Commands_Delay"",""" & TSP_I_Commands_Delay_TextBox.Text & """" & vbCrLf
        OutString = OutString & """TSP_I_Responce_Delay"",""" & TSP_I_Responce_Delay_TextBox.Text & """" & vbCrLf
        '-----------------------------------------------------

        PrepareSetingFile = OutString

    End Function


#End Region

#Region " Communication to selected COM Port "

    ''' <summary>
    ''' A plain click does nothing. A Ctrl+click closes the serial port if it is open, clears the
    ''' COM LED and unchecks the option to use the instrument.
    ''' </summary>
    Private Sub COM_Stat_PictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COM_Stat_PictureBox.Click
        If Main.GetKeyState(Main.VK_CONTROL) < 0 Then
            If Main.SMU_Port.IsOpen Then Main.SMU_Port.Close()
            COM_Stat_PictureBox.Image = My.Resources.Empty_Led
            Use_TSP_Instrument_Setup.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Runs on both check and uncheck. Choosing USB closes the serial port so it is not left held,
    ''' and choosing COM clears the USB LED. Each choice is saved to the INI and brings its own tab
    ''' to the front: index 1 for USB, 0 for COM.
    ''' </summary>
    Private Sub USBPortRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USBPortRadioButton.CheckedChanged
        If USBPortRadioButton.Checked Then
            Main.ChannelnUse = "USB"
            Main.WriteINI("TSP_Series_Instrument", "TSP_Instrument_Communication_Channel", "USB")
            If Main.SMU_Port.IsOpen Then Main.SMU_Port.Close()
            COM_Stat_PictureBox.Image = My.Resources.Empty_Led
            CommunicationChannelTabControl.SelectedIndex = 1
        Else
            Main.ChannelnUse = "COM"
            Main.WriteINI("TSP_Series_Instrument", "TSP_Instrument_Communication_Channel", "COM")
            USB_Stat_PictureBox.Image = My.Resources.Empty_Led
            CommunicationChannelTabControl.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' A Ctrl+click closes the VISA session for the current resource string and clears the USB LED.
    ''' A plain click does nothing.
    ''' </summary>
    Private Sub USB_Stat_PictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USB_Stat_PictureBox.Click
        If Main.GetKeyState(Main.VK_CONTROL) < 0 Then
            VISAUSB.VISAClose(Main.VISAResourceString)
            USB_Stat_PictureBox.Image = My.Resources.Empty_Led
        End If
    End Sub

#End Region

End Class '------------------------------------------ End Of Class
