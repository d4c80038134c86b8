' Builds the header block of a comma-separated log file and checks whether any logging column has
' been selected. Both methods branch on the gauge chosen in FuelGauge_ComboBox (index 0, 1 or 2).
' WriteHeader rebuilds the shared field txtFileContents from scratch: a few metadata lines taken
' from the form's value labels, then one line of column titles. That line holds three fixed titles
' plus one title per checked log checkbox. CountLogCheckedBoxes walks the same kind of checkboxes
' for the selected gauge and returns True as soon as it finds one that is checked. Both methods
' find many checkboxes and labels by building their names at run time, so those controls must
' exist under exactly those names in the stated containers.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.IO.Ports
Imports System.Drawing.Drawing2D
Imports System.Math
Imports System.Runtime.InteropServices


Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Assigns txtFileContents rather than appending to it, so anything the field held before is
    ''' replaced. When the combo box index is none of 0, 1 or 2 (for example -1 with nothing
    ''' selected), no branch runs and txtFileContents keeps its previous content. Within each branch
    ''' the order of the If statements fixes the left-to-right order of the column titles.
    ''' </summary>
    Public Sub WriteHeader()

        ' The index 0 header is the app name, the result of About_Box.Decrypt(My_name), a
        ' timestamp, then one "Name,value" line per device property read from the value labels.
        ' Each metadata line is therefore itself a two-field CSV row.
        If FuelGauge_ComboBox.SelectedIndex = 0 Then
            ' The "MM/dd/yyyy HH:mm:ss" format gives a month-first, 24-hour stamp of the moment
            ' the header is built. The last piece ends in a comma so every later title can simply
            ' append "Title,", and a single trim at the end removes the final comma.
            txtFileContents = AppName & vbNewLine _
                              & About_Box.Decrypt(My_name) & vbNewLine _
                              & Format(Now, "MM/dd/yyyy HH:mm:ss") & vbNewLine _
                              & "Design Capacity," & DesignCapacityValue.Text & vbNewLine _
                              & "Design Voltage," & DesignVoltageValue.Text & vbNewLine _
                              & "Specification Info," & SpecificationInfoValue.Text & vbNewLine _
                              & "Manufacturer Date," & ManufacturerDateValue.Text & vbNewLine _
                              & "Serial Number," & SerialNumberValue.Text & vbNewLine _
                              & "Manufacturer Name," & ManufacturerNameValue.Text & vbNewLine _
                              & "Device Name," & DeviceNameValue.Text & vbNewLine _
                              & "Device Chemistry," & DeviceChemistryValue.Text & vbNewLine _
                              & "Sample,Stamp,~Elapsed(s),"


            ' Each checked box from CheckBox1 to CheckBox27 adds one fixed title.
            ' CountLogCheckedBoxes scans this same numbered range by name inside Bq40z50_Panel.
            If CheckBox1.Checked = True Then txtFileContents = txtFileContents & "ManufAccess,"
            If CheckBox2.Checked = True Then txtFileContents = txtFileContents & "RemCapAlarm,"
            If CheckBox3.Checked = True Then txtFileContents = txtFileContents & "RemTimeAlarm,"
            ' CheckBox4 has two meanings: its title follows the current text of BatteryModeLabel,
            ' giving "BattMode," or "ManufStat,". If the label shows any other text, no title is
            ' added even though the box is checked.
            If CheckBox4.Checked = True And BatteryModeLabel.Text = "Battery Mode" Then txtFileContents = txtFileContents & "BattMode,"
            If CheckBox4.Checked = True And BatteryModeLabel.Text = "Manufacturing Status" Then txtFileContents = txtFileContents & "ManufStat,"
            If CheckBox5.Checked = True Then txtFileContents = txtFileContents & "At Rate,"
            If CheckBox6.Checked = True Then txtFileContents = txtFileContents & "At Time to Full,"
            If CheckBox7.Checked = True Then txtFileContents = txtFileContents & "At Time to Empty,"
            If CheckBox8.Checked = True Then txtFileContents = txtFileContents & "At Rate OK,"
            If CheckBox9.Checked = True Then txtFileContents = txtFileContents & "Temperature,"
            If CheckBox10.Checked = True Then txtFileContents = txtFileContents & "Voltage,"
            If CheckBox11.Checked = True Then txtFileContents = txtFileContents & "Current,"
            If CheckBox12.Checked = True Then txtFileContents = txtFileContents & "AvgCurr,"
            If CheckBox13.Checked = True Then txtFileContents = txtFileContents & "MaxErr,"
            If CheckBox14.Checked = True Then txtFileContents = txtFileContents & "RSOC,"
            If CheckBox15.Checked = True Then txtFileContents = txtFileContents & "ASOC,"
            If CheckBox16.Checked = True Then txtFileContents = txtFileContents & "RemCap,"
            If CheckBox17.Checked = True Then txtFileContents = txtFileContents & "FullChgCap,"
            If CheckBox18.Checked = True Then txtFileContents = txtFileContents & "RunTimeEmpty,"
            If CheckBox19.Checked = True Then txtFileContents = txtFileContents & "AvgTimeEmpty,"
            If CheckBox20.Checked = True Then txtFileContents = txtFileContents & "AvgTimeFull,"
            If CheckBox21.Checked = True Then txtFileContents = txtFileContents & "ChgCurr,"
            If CheckBox22.Checked = True Then txtFileContents = txtFileContents & "ChgVolt,"
            If CheckBox23.Checked = True Then txtFileContents = txtFileContents & "BattStat,"
            If CheckBox24.Checked = True Then txtFileContents = txtFileContents & "CycleCnt,"
            If CheckBox25.Checked = True Then txtFileContents = txtFileContents & "CellV1,"
            If CheckBox26.Checked = True Then txtFileContents = txtFileContents & "CellV2,"
            If CheckBox27.Checked = True Then txtFileContents = txtFileContents & "CellV3,"


            ' Adds the remaining index 0 columns: CellV4, the status words, then the titles from
            ' the lifetime, DAStatus and custom group boxes.
            If FuelGauge_ComboBox.SelectedIndex = 0 Then
                If CheckBox36.Checked = True Then txtFileContents = txtFileContents & "CellV4,"
                ' Like CheckBox4, CheckBox50 takes its title from the text of
                ' Bq40z50_ChargingStatusLabel, either "Charging Status" or "Gauging Status". Any
                ' other text adds nothing.
                If CheckBox50.Checked = True And Bq40z50_ChargingStatusLabel.Text = "Charging Status" Then txtFileContents = txtFileContents & "ChgStat,"
                If CheckBox50.Checked = True And Bq40z50_ChargingStatusLabel.Text = "Gauging Status" Then txtFileContents = txtFileContents & "GaugStat,"
                If CheckBox51.Checked = True Then txtFileContents = txtFileContents & "OpStat,"
                If CheckBox52.Checked = True Then txtFileContents = txtFileContents & "PFStat,"
                If CheckBox53.Checked = True Then txtFileContents = txtFileContents & "PFAlert,"
                If CheckBox54.Checked = True Then txtFileContents = txtFileContents & "SafetyStat,"
                If CheckBox55.Checked = True Then txtFileContents = txtFileContents & "SafetyAlert,"

                ' In these group-box loops the column title is the Text of the matching
                ' Label_..._Name_i control, not a fixed string, so changing a label's text changes
                ' the CSV header. Example: with CheckBox_LT1_Log_3 checked and Label_LT1_Name_3
                ' showing text T, the line gains "T,".
                For i = 1 To 19
                    ' Controls(name) looks up a direct child by name and yields Nothing when no
                    ' child has that name. In that case the CType(...).Checked test fails with a
                    ' NullReferenceException, so every index from 1 to 19 needs a checkbox in this
                    ' group box. The label is read only when its box is checked.
                    Dim box As Control = LifetimeDataBlock1_GroupBox.Controls("CheckBox_LT1_Log_" & i)
                    Dim label As Control = LifetimeDataBlock1_GroupBox.Controls("Label_LT1_Name_" & i)

                    If CType(box, CheckBox).Checked = True Then txtFileContents = txtFileContents & label.Text & ","
                Next

                For i = 1 To 8
                    Dim box As Control = LifetimeDataBlock2_GroupBox.Controls("CheckBox_LT2_Log_" & i)
                    Dim label As Control = LifetimeDataBlock2_GroupBox.Controls("Label_LT2_Name_" & i)

                    If CType(box, CheckBox).Checked = True Then txtFileContents = txtFileContents & label.Text & ","
                Next

                ' The number of LT3 entries depends on the first character of VerValue.Text. "3"
                ' scans only entry 1; any other first character, including an empty VerValue,
                ' scans entries 1 to 8. Example: "3.00" gives "3" and limit 1, while "2.10" gives
                ' "2" and limit 8.
                If Strings.Left(VerValue.Text, 1) = "3" Then
                    Dim limit As Integer = 1
                    For i = 1 To limit
                        Dim box As Control = LifetimeDataBlock3_GroupBox.Controls("CheckBox_LT3_Log_" & i)
                        Dim label As Control = LifetimeDataBlock3_GroupBox.Controls("Label_LT3_Name_" & i)

                        If CType(box, CheckBox).Checked = True Then txtFileContents = txtFileContents & label.Text & ","
                    Next
                Else
                    Dim limit As Integer = 8
                    For i = 1 To limit
                        Dim box As Control = LifetimeDataBlock3_GroupBox.Controls("CheckBox_LT3_Log_" & i)
                        Dim label As Control = LifetimeDataBlock3_GroupBox.Controls("Label_LT3_Name_" & i)

                        If CType(box, CheckBox).Checked = True Then txtFileContents = txtFileContents & label.Text & ","
                    Next
                End If

                ' LT4, LT5 and DAStatus1 each have 16 entries, with no dependence on the version
                ' text.
                For i = 1 To 16
                    Dim box As Control = LifetimeDataBlock4_GroupBox.Controls("CheckBox_LT4_Log_" & i)
                    Dim label As Control = LifetimeDataBlock4_GroupBox.Controls("Label_LT4_Name_" & i)

                    If CType(box, CheckBox).Checked = True Then txtFileContents = txtFileContents & label.Text & ","
                Next

                For i = 1 To 16
                    Dim box As Control = LifetimeDataBlock5_GroupBox.Controls("CheckBox_LT5_Log_" & i)
                    Dim label As Control = LifetimeDataBlock5_GroupBox.Controls("Label_LT5_Name_" & i)

                    If CType(box, CheckBox).Checked = True Then txtFileContents = txtFileContents & label.Text & ","
                Next

                For i = 1 To 16
                    Dim box As Control = DAStatus1_GroupBox.Controls("CheckBox_DAStat1_Log_" & i)
                    Dim label As Control = DAStatus1_GroupBox.Controls("Label_DAStat1_Name_" & i)

                    If CType(box, CheckBox).Checked = True Then txtFileContents = txtFileContents & label.Text & ","
                Next

                ' DAStatus2 uses the same first-character test with a different digit: "1" limits
                ' the scan to 7 entries, anything else to 8. Example: with VerValue "1.05" only
                ' CheckBox_DAStat2_Log_1 to 7 are read, so a checked eighth box adds no title.
                If Strings.Left(VerValue.Text, 1) = "1" Then
                    Dim limit As Integer = 7
                    For i = 1 To limit
                        Dim box As Control = DAStatus2_GroupBox.Controls("CheckBox_DAStat2_Log_" & i)
                        Dim label As Control = DAStatus2_GroupBox.Controls("Label_DAStat2_Name_" & i)

                        If CType(box, CheckBox).Checked = True Then txtFileContents = txtFileContents & label.Text & ","
                    Next
                Else
                    Dim limit As Integer = 8
                    For i = 1 To limit
                        Dim box As Control = DAStatus2_GroupBox.Controls("CheckBox_DAStat2_Log_" & i)
                        Dim label As Control = DAStatus2_GroupBox.Controls("Label_DAStat2_Name_" & i)

                        If CType(box, CheckBox).Checked = True Then txtFileContents = txtFileContents & label.Text & ","
                    Next
                End If

                ' Six custom columns follow the same naming scheme, each taking its title from
                ' Label_Custom_Name_i.
                For i = 1 To 6
                    Dim box As Control = Custom_GroupBox.Controls("CheckBox_Custom_Log_" & i)
                    Dim label As Control = Custom_GroupBox.Controls("Label_Custom_Name_" & i)

                    If CType(box, CheckBox).Checked = True Then
                        txtFileContents = txtFileContents & label.Text & ","
                    End If
                Next

            End If

            ' TSP columns are added only when both TSP_Instrument_in_Use and TSP_Meas_Panel are
            ' True. A checked TSP box with either flag False adds no column. VB And evaluates both
            ' operands here rather than short-circuiting.
            If TSP_Instrument_in_Use = True And TSP_Meas_Panel = True Then
                If TSP_Ins_CheckBox_1.Checked = True Then txtFileContents = txtFileContents & "TSP_Voltage,"
                If TSP_Ins_CheckBox_2.Checked = True Then txtFileContents = txtFileContents & "TSP_Current,"
            End If

            ' Drops the final character and ends the line. That character is always a comma,
            ' because the fixed part ends with "~Elapsed(s)," and every title is appended with a
            ' trailing comma. Example: with only CheckBox9 checked the line becomes
            ' "Sample,Stamp,~Elapsed(s),Temperature" plus a newline; with no box checked it is
            ' "Sample,Stamp,~Elapsed(s)".
            txtFileContents = Strings.Left(txtFileContents, Len(txtFileContents) - 1) & vbNewLine

        ElseIf FuelGauge_ComboBox.SelectedIndex = 1 Then
            ' The index 1 header puts Device Version and Firmware Version before the timestamp,
            ' unlike indexes 0 and 2, and has no design or manufacturer lines.
            txtFileContents = AppName & vbNewLine _
                              & About_Box.Decrypt(My_name) & vbNewLine _
                              & "Device Version," & DeviceValue.Text & vbNewLine _
                              & "Firmware Version," & VerValue.Text & vbNewLine _
                              & Format(Now, "MM/dd/yyyy HH:mm:ss") & vbNewLine _
                              & "Sample,Stamp,~Elapsed(s),"

            ' Column titles for index 1 come from CheckBox56 to CheckBox89 in number order. These
            ' are the same boxes CountLogCheckedBoxes scans for this index.
            If CheckBox56.Checked = True Then txtFileContents = txtFileContents & "Control,"
            If CheckBox57.Checked = True Then txtFileContents = txtFileContents & "Unfiltered SOC,"
            If CheckBox58.Checked = True Then txtFileContents = txtFileContents & "Temperature,"
            If CheckBox59.Checked = True Then txtFileContents = txtFileContents & "Voltage,"
            If CheckBox60.Checked = True Then txtFileContents = txtFileContents & "Nom Available Capacity,"
            If CheckBox61.Checked = True Then txtFileContents = txtFileContents & "Full Available Capacity,"
            If CheckBox62.Checked = True Then txtFileContents = txtFileContents & "Remaining Capacity,"
            If CheckBox63.Checked = True Then txtFileContents = txtFileContents & "Full Charge Capacity,"
            If CheckBox64.Checked = True Then txtFileContents = txtFileContents & "Average Current,"
            If CheckBox65.Checked = True Then txtFileContents = txtFileContents & "Time To Empty,"
            If CheckBox66.Checked = True Then txtFileContents = txtFileContents & "Filtered FCC,"
            If CheckBox67.Checked = True Then txtFileContents = txtFileContents & "Unfiltered FCC,"
            If CheckBox68.Checked = True Then txtFileContents = txtFileContents & "Max Current,"
            If CheckBox69.Checked = True Then txtFileContents = txtFileContents & "Unfiltered RM,"
            If CheckBox70.Checked = True Then txtFileContents = txtFileContents & "Filtered RM,"
            If CheckBox71.Checked = True Then txtFileContents = txtFileContents & "BTP SOC 1 Set,"
            If CheckBox72.Checked = True Then txtFileContents = txtFileContents & "BTP SOC 1 Clear,"
            If CheckBox73.Checked = True Then txtFileContents = txtFileContents & "Internal Temperature,"
            If CheckBox74.Checked = True Then txtFileContents = txtFileContents & "Cycle Count,"
            If CheckBox75.Checked = True Then txtFileContents = txtFileContents & "State Of Charge,"
            If CheckBox76.Checked = True Then txtFileContents = txtFileContents & "State Of Health,"
            If CheckBox77.Checked = True Then txtFileContents = txtFileContents & "Charging Voltage,"
            If CheckBox78.Checked = True Then txtFileContents = txtFileContents & "Charging Current,"
            If CheckBox79.Checked = True Then txtFileContents = txtFileContents & "Passed Charge,"
            If CheckBox80.Checked = True Then txtFileContents = txtFileContents & "DOD 0,"
            If CheckBox81.Checked = True Then txtFileContents = txtFileContents & "Self Discharge Current,"
            If CheckBox82.Checked = True Then txtFileContents = txtFileContents & "DOD at EOC,"
            If CheckBox83.Checked = True Then txtFileContents = txtFileContents & "Qstart,"
            If CheckBox84.Checked = True Then txtFileContents = txtFileContents & "Fast Qmax,"
            If CheckBox85.Checked = True Then txtFileContents = txtFileContents & "Protector Status,"
            If CheckBox86.Checked = True Then txtFileContents = txtFileContents & "Internal Status,"
            If CheckBox87.Checked = True Then txtFileContents = txtFileContents & "FET Test,"
            If CheckBox88.Checked = True Then txtFileContents = txtFileContents & "Protector State,"
            If CheckBox89.Checked = True Then txtFileContents = txtFileContents & "Flags,"

            ' Safety and PackConf are appended unconditionally, so every index 1 header has at
            ' least these two titles after the three fixed ones, even with no box checked.
            txtFileContents = txtFileContents & "Safety,"
            txtFileContents = txtFileContents & "PackConf,"

            If TSP_Instrument_in_Use = True And TSP_Meas_Panel = True Then
                If TSP_Ins_CheckBox_1.Checked = True Then txtFileContents = txtFileContents & "TSP_Voltage,"
                If TSP_Ins_CheckBox_2.Checked = True Then txtFileContents = txtFileContents & "TSP_Current,"
            End If

            ' Same trim as index 0; here the removed comma is the one after "PackConf" or after a
            ' TSP title.
            txtFileContents = Strings.Left(txtFileContents, Len(txtFileContents) - 1) & vbNewLine


        ElseIf FuelGauge_ComboBox.SelectedIndex = 2 Then
            ' The index 2 header combines the index 0 design and manufacturer lines, minus Design
            ' Voltage and Specification Info, with the index 1 version lines.
            txtFileContents = AppName & vbNewLine _
                              & About_Box.Decrypt(My_name) & vbNewLine _
                              & Format(Now, "MM/dd/yyyy HH:mm:ss") & vbNewLine _
                              & "Design Capacity," & DesignCapacityValue.Text & vbNewLine _
                              & "Manufacturer Date," & ManufacturerDateValue.Text & vbNewLine _
                              & "Serial Number," & SerialNumberValue.Text & vbNewLine _
                              & "Manufacturer Name," & ManufacturerNameValue.Text & vbNewLine _
                              & "Device Name," & DeviceNameValue.Text & vbNewLine _
                              & "Device Chemistry," & DeviceChemistryValue.Text & vbNewLine _
                              & "Device Version," & DeviceValue.Text & vbNewLine _
                              & "Firmware Version," & VerValue.Text & vbNewLine _
                              & "Sample,Stamp,~Elapsed(s),"

            ' Titles for index 2 follow CheckBox200 to CheckBox270 in number order, the range
            ' CountLogCheckedBoxes scans for this index. These are fixed strings, so each title is
            ' written exactly as spelled here, for example "RunTimeEmty".
            If CheckBox200.Checked = True Then txtFileContents = txtFileContents & "ManufAccess,"
            If CheckBox201.Checked = True Then txtFileContents = txtFileContents & "At Rate,"
            If CheckBox202.Checked = True Then txtFileContents = txtFileContents & "At Time to Empty,"
            If CheckBox203.Checked = True Then txtFileContents = txtFileContents & "Temperature,"
            If CheckBox204.Checked = True Then txtFileContents = txtFileContents & "Voltage,"
            If CheckBox205.Checked = True Then txtFileContents = txtFileContents & "Current,"
            If CheckBox206.Checked = True Then txtFileContents = txtFileContents & "AvgCurr,"
            If CheckBox207.Checked = True Then txtFileContents = txtFileContents & "AvgPow,"
            If CheckBox208.Checked = True Then txtFileContents = txtFileContents & "RSOC,"
            If CheckBox209.Checked = True Then txtFileContents = txtFileContents & "RemCap,"
            If CheckBox210.Checked = True Then txtFileContents = txtFileContents & "FullChgCap,"
            If CheckBox211.Checked = True Then txtFileContents = txtFileContents & "RunTimeEmty,"
            If CheckBox212.Checked = True Then txtFileContents = txtFileContents & "AvgTimeFull,"
            If CheckBox213.Checked = True Then txtFileContents = txtFileContents & "MaxLoadCurrent,"
            If CheckBox214.Checked = True Then txtFileContents = txtFileContents & "MaxLoadTimeEmty,"
            If CheckBox215.Checked = True Then txtFileContents = txtFileContents & "VoltHiSet,"
            If CheckBox216.Checked = True Then txtFileContents = txtFileContents & "VoltHiClear,"
            If CheckBox217.Checked = True Then txtFileContents = txtFileContents & "VoltLoSet,"
            If CheckBox218.Checked = True Then txtFileContents = txtFileContents & "VoltLoClear,"
            If CheckBox219.Checked = True Then txtFileContents = txtFileContents & "TempHiSet,"
            If CheckBox220.Checked = True Then txtFileContents = txtFileContents & "TempHiClear,"
            If CheckBox221.Checked = True Then txtFileContents = txtFileContents & "TempLoSet,"
            If CheckBox222.Checked = True Then txtFileContents = txtFileContents & "TempLoClear,"
            If CheckBox223.Checked = True Then txtFileContents = txtFileContents & "SOCDeltaSet,"
            If CheckBox224.Checked = True Then txtFileContents = txtFileContents & "BTPDsgSet,"
            If CheckBox225.Checked = True Then txtFileContents = txtFileContents & "BTPChgSet,"
            If CheckBox226.Checked = True Then txtFileContents = txtFileContents & "ChgCurr,"
            If CheckBox227.Checked = True Then txtFileContents = txtFileContents & "ChgVolt,"
            If CheckBox228.Checked = True Then txtFileContents = txtFileContents & "MaxCurr,"
            If CheckBox229.Checked = True Then txtFileContents = txtFileContents & "CycleCnt,"
            If CheckBox230.Checked = True Then txtFileContents = txtFileContents & "SoH,"
            If CheckBox231.Checked = True Then txtFileContents = txtFileContents & "CellVolt1,"
            If CheckBox232.Checked = True Then txtFileContents = txtFileContents & "CellCurr1,"
            If CheckBox233.Checked = True Then txtFileContents = txtFileContents & "CellPower1,"
            If CheckBox234.Checked = True Then txtFileContents = txtFileContents & "Power,"
            If CheckBox235.Checked = True Then txtFileContents = txtFileContents & "IntTemp,"
            If CheckBox236.Checked = True Then txtFileContents = txtFileContents & "TS1Temp,"
            If CheckBox237.Checked = True Then txtFileContents = txtFileContents & "CellTemp,"
            If CheckBox238.Checked = True Then txtFileContents = txtFileContents & "Cell1RawV,"
            If CheckBox239.Checked = True Then txtFileContents = txtFileContents & "WkCompI,"
            If CheckBox240.Checked = True Then txtFileContents = txtFileContents & "FltRemQ,"
            If CheckBox241.Checked = True Then txtFileContents = txtFileContents & "FltRemE,"
            If CheckBox242.Checked = True Then txtFileContents = txtFileContents & "FltFullChgQ,"
            If CheckBox243.Checked = True Then txtFileContents = txtFileContents & "FltFullChgE,"
            If CheckBox244.Checked = True Then txtFileContents = txtFileContents & "TrueRemQ,"
            If CheckBox245.Checked = True Then txtFileContents = txtFileContents & "TrueRemE,"
            If CheckBox246.Checked = True Then txtFileContents = txtFileContents & "InitialQ,"
            If CheckBox247.Checked = True Then txtFileContents = txtFileContents & "InitialE,"
            If CheckBox248.Checked = True Then txtFileContents = txtFileContents & "TrueFullChgQ,"
            If CheckBox249.Checked = True Then txtFileContents = txtFileContents & "TrueFullChgE,"
            If CheckBox250.Checked = True Then txtFileContents = txtFileContents & "T_sim,"
            If CheckBox251.Checked = True Then txtFileContents = txtFileContents & "T_ambient,"
            If CheckBox252.Checked = True Then txtFileContents = txtFileContents & "RaScale1,"
            If CheckBox253.Checked = True Then txtFileContents = txtFileContents & "CompRes1,"
            If CheckBox254.Checked = True Then txtFileContents = txtFileContents & "PackGrid,"
            If CheckBox255.Checked = True Then txtFileContents = txtFileContents & "CellGrid1,"
            If CheckBox256.Checked = True Then txtFileContents = txtFileContents & "StateTime,"
            If CheckBox257.Checked = True Then txtFileContents = txtFileContents & "DOD0_1,"
            If CheckBox258.Checked = True Then txtFileContents = txtFileContents & "DOD0 Passed Q,"
            If CheckBox259.Checked = True Then txtFileContents = txtFileContents & "DOD0 Passed E,"
            If CheckBox260.Checked = True Then txtFileContents = txtFileContents & "DOD0 Time,"
            If CheckBox261.Checked = True Then txtFileContents = txtFileContents & "DODEOC_1,"
            If CheckBox262.Checked = True Then txtFileContents = txtFileContents & "QMax1,"
            If CheckBox263.Checked = True Then txtFileContents = txtFileContents & "QMaxDOD0_1,"
            If CheckBox264.Checked = True Then txtFileContents = txtFileContents & "QMaxPassedQ,"
            If CheckBox265.Checked = True Then txtFileContents = txtFileContents & "QMaxTime,"
            If CheckBox266.Checked = True Then txtFileContents = txtFileContents & "Tk,"
            If CheckBox267.Checked = True Then txtFileContents = txtFileContents & "Ta,"
            If CheckBox268.Checked = True Then txtFileContents = txtFileContents & "RawDOD_1,"
            If CheckBox269.Checked = True Then txtFileContents = txtFileContents & "SOH_FC_Q,"
            If CheckBox270.Checked = True Then txtFileContents = txtFileContents & "SOH_FC_E,"

            ' Four status titles are always appended for index 2, whatever the checkbox states.
            txtFileContents = txtFileContents & "BattStat,"
            txtFileContents = txtFileContents & "OpStatA,"
            txtFileContents = txtFileContents & "OpStatB,"
            txtFileContents = txtFileContents & "ChgStat,"

            ' Same double-flag rule as the other branches: the TSP titles appear only when both
            ' flags are True.
            If TSP_Instrument_in_Use = True And TSP_Meas_Panel = True Then
                If TSP_Ins_CheckBox_1.Checked = True Then txtFileContents = txtFileContents & "TSP_Voltage,"
                If TSP_Ins_CheckBox_2.Checked = True Then txtFileContents = txtFileContents & "TSP_Current,"
            End If

            ' Same comma trim; the removed comma now belongs to "ChgStat" or to a TSP title.
            txtFileContents = Strings.Left(txtFileContents, Len(txtFileContents) - 1) & vbNewLine

        End If
    End Sub

    ''' <summary>
    ''' Answers whether at least one log checkbox for the selected gauge is checked. sum never goes
    ''' above 1, because every match either jumps to Done or leaves its loop. TSP checkboxes are not
    ''' consulted, and an index other than 0, 1 or 2 returns False.
    ''' </summary>
    Public Function CountLogCheckedBoxes() As Boolean
        Dim sum As Integer = 0

        ' Index 0 search order: CheckBox1 to 27, then CheckBox36, then CheckBox50 to 55, then
        ' CheckBox_Scan_LT1, then the group boxes. The first checked box found ends the search.
        If FuelGauge_ComboBox.SelectedIndex = 0 Then
            For i = 1 To 27
                ' CheckBox1 to 27 are found by name as direct children of Bq40z50_Panel. A box
                ' missing from that panel's own collection yields Nothing, and the Checked access
                ' on the next line then fails.
                Dim box As Control = Bq40z50_Panel.Controls("CheckBox" & i)
                If CType(box, CheckBox).Checked = True Then
                    sum += 1
                    ' GoTo Done leaves all the nested Ifs and loops at once and goes straight to
                    ' the return test, skipping the rest of the search.
                    GoTo Done
                End If
            Next

            If FuelGauge_ComboBox.SelectedIndex = 0 Then
                ' A checked CheckBox36 sets sum, and because it sits in the If part, every
                ' remaining check in the Else is skipped. Control then falls through to Done.
                If CheckBox36.Checked = True Then
                    sum += 1
                Else
                    For i = 50 To 55
                        Dim box As Control = Bq40z50_Panel.Controls("CheckBox" & i)
                        If CType(box, CheckBox).Checked = True Then
                            sum += 1
                            GoTo Done
                        End If
                    Next

                    ' When CheckBox_Scan_LT1 is checked, the method reports a selection without
                    ' looking at any lifetime, DAStatus or custom box. WriteHeader adds no column
                    ' for this box itself.
                    If CheckBox_Scan_LT1.Checked = True Then
                        sum += 1
                    Else
                        For i = 1 To 19
                            Dim box As Control = LifetimeDataBlock1_GroupBox.Controls("CheckBox_LT1_Log_" & i)
                            If CType(box, CheckBox).Checked = True Then
                                sum += 1
                                GoTo Done
                            End If
                        Next
                        For i = 1 To 8
                            Dim box As Control = LifetimeDataBlock2_GroupBox.Controls("CheckBox_LT2_Log_" & i)
                            If CType(box, CheckBox).Checked = True Then
                                sum += 1
                                GoTo Done
                            End If
                        Next

                        ' Uses the same version-dependent limits as WriteHeader: first character
                        ' "3" checks only LT3 entry 1, otherwise entries 1 to 8. This keeps the
                        ' boxes counted here the same as the ones WriteHeader gives titles to.
                        If Strings.Left(VerValue.Text, 1) = "3" Then
                            Dim limit As Integer = 1
                            For i = 1 To limit
                                Dim box As Control = LifetimeDataBlock3_GroupBox.Controls("CheckBox_LT3_Log_" & i)
                                If CType(box, CheckBox).Checked = True Then
                                    sum += 1
                                    GoTo Done
                                End If
                            Next
                        Else
                            Dim limit As Integer = 8
                            For i = 1 To limit
                                Dim box As Control = LifetimeDataBlock3_GroupBox.Controls("CheckBox_LT3_Log_" & i)
                                If CType(box, CheckBox).Checked = True Then
                                    sum += 1
                                    GoTo Done
                                End If
                            Next
                        End If

                        For i = 1 To 16
                            Dim box As Control = LifetimeDataBlock4_GroupBox.Controls("CheckBox_LT4_Log_" & i)
                            If CType(box, CheckBox).Checked = True Then
                                sum += 1
                                GoTo Done
                            End If
                        Next

                        For i = 1 To 16
                            Dim box As Control = LifetimeDataBlock5_GroupBox.Controls("CheckBox_LT5_Log_" & i)
                            If CType(box, CheckBox).Checked = True Then
                                sum += 1
                                GoTo Done
                            End If
                        Next

                        For i = 1 To 16
                            Dim box As Control = DAStatus1_GroupBox.Controls("CheckBox_DAStat1_Log_" & i)
                            If CType(box, CheckBox).Checked = True Then
                                sum += 1
                                GoTo Done
                            End If
                        Next

                        ' Same DAStatus2 limit as WriteHeader: first character "1" checks 7
                        ' entries, anything else 8.
                        If Strings.Left(VerValue.Text, 1) = "1" Then
                            Dim limit As Integer = 7
                            For i = 1 To limit
                                Dim box As Control = DAStatus2_GroupBox.Controls("CheckBox_DAStat2_Log_" & i)
                                If CType(box, CheckBox).Checked = True Then
                                    sum += 1
                                    GoTo Done
                                End If
                            Next
                        Else
                            Dim limit As Integer = 8
                            For i = 1 To limit
                                Dim box As Control = DAStatus2_GroupBox.Controls("CheckBox_DAStat2_Log_" & i)
                                If CType(box, CheckBox).Checked = True Then
                                    sum += 1
                                    GoTo Done
                                End If
                            Next
                        End If

                        For i = 1 To 6
                            Dim box As Control = Custom_GroupBox.Controls("CheckBox_Custom_Log_" & i)
                            If CType(box, CheckBox).Checked = True Then
                                sum += 1
                                ' Exit For is enough here, unlike the GoTo used elsewhere, because
                                ' this loop is the last check in the index 0 branch and the code
                                ' after it leads straight to Done.
                                Exit For
                            End If
                        Next
                    End If
                End If
            End If

        ElseIf FuelGauge_ComboBox.SelectedIndex = 1 Then
            ' Index 1 scans CheckBox56 to CheckBox89 as direct children of Bq27742G1_Panel, and
            ' the first checked one ends the loop. The Safety and PackConf titles that WriteHeader
            ' always adds for this index do not count here.
            For i = 56 To 89
                Dim box As Control = Bq27742G1_Panel.Controls("CheckBox" & i)
                If CType(box, CheckBox).Checked = True Then
                    sum += 1
                    Exit For
                End If
            Next

        ElseIf FuelGauge_ComboBox.SelectedIndex = 2 Then
            ' Index 2 scans CheckBox200 to CheckBox270 within Bq27z561R1_Panel. Any name in that
            ' range missing from the panel yields Nothing, and the Checked access then fails.
            For i = 200 To 270
                Dim box As Control = Bq27z561R1_Panel.Controls("CheckBox" & i)
                If CType(box, CheckBox).Checked = True Then
                    sum += 1
                    Exit For
                End If
            Next
        End If

' Reached both by the early GoTo jumps and by normal fall-through. sum is 1 when a checked box was
' found and 0 otherwise.
Done:
        If sum > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

End Class
