' Reconfigures the main form and the Auto_Cycle_Setup form whenever a fuel gauge is picked in
' FuelGauge_ComboBox, where index 0, 1 and 2 are marked as Bq40z50, Bq27742G1 and Bq27z561R1. The
' handler first resets readings and voltage limits, then rebuilds the voltage chart series, then
' applies settings shared by every index except 1, and finally uses a Select Case for the settings
' of each gauge. Two pieces of state carry over between selections. tabPageSave keeps the Status
' View tab while index 1 has it removed, and AlarmChecksCleared with RTA/OTA/OCA_CheckStat lets
' index 2 stash the alarm checkbox states for a later selection to restore. The selection is then
' saved with WriteINI, and the voltage tooltips are rebuilt from limits that must already be
' final.
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Math
Imports System.Windows.Forms
Imports System.Runtime.CompilerServices
Imports System.Management
Imports Microsoft.Win32
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True from the moment index 2 saves, unchecks and hides the RTA, OTA and OCA boxes until the
    ''' shared non-1 block writes the saved states back. This stops stale values in the *_CheckStat
    ''' fields from overwriting checks the user has made since.
    ''' </summary>
    Private AlarmChecksCleared As Boolean = False

    ' The Status View page while it is taken out for the Bq27742-G1.
    Private tabPageSave As TabPage

#Region "Events"

#Region "Form Events"


#Region "GUI Events"

    ''' <summary>
    ''' Runs on every change of selection, including a change to -1, which matches no Case. In that
    ''' case only the reset, the chart cleanup and the shared non-1 block take effect.
    ''' </summary>
    Private Sub FuelGauge_ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuelGauge_ComboBox.SelectedIndexChanged

        ' Defaults reapplied on every switch: Current is zeroed, the charging LED goes blank and
        ' the voltage range is 8000 to 17000 mV. Only index 0 keeps this range, because the cases
        ' for 1 and 2 narrow it.
        Current = 0
        ChargingPictureBox.Image = My.Resources.Empty_Led
        Auto_Cycle_Setup.Min_V_Val = 8000
        Auto_Cycle_Setup.Max_V_Val = 17000

        ' Clears the displayed values before any layout change, so readings from the previously
        ' selected gauge are not left showing.
        ClearValueFields()

        ' Only index 0 shows per-cell voltage series. Series for unchecked cells are removed
        ' first, then Pack Voltage is ensured, then series for checked cells are added.
        If FuelGauge_ComboBox.SelectedIndex = 0 Then

            If CheckBox125.Checked = False Then
                ' IndexOf returns -1 for an absent name, so RemoveAt runs only when the series
                ' exists. RemoveAt(-1) would throw.
                If VoltageChart.Series.IndexOf("Cell 1 Voltage") <> -1 Then
                    VoltageChart.Series.RemoveAt(VoltageChart.Series.IndexOf("Cell 1 Voltage"))
                End If
            End If

            If CheckBox126.Checked = False Then
                If VoltageChart.Series.IndexOf("Cell 2 Voltage") <> -1 Then
                    VoltageChart.Series.RemoveAt(VoltageChart.Series.IndexOf("Cell 2 Voltage"))
                End If
            End If

            If CheckBox127.Checked = False Then
                If VoltageChart.Series.IndexOf("Cell 3 Voltage") <> -1 Then
                    VoltageChart.Series.RemoveAt(VoltageChart.Series.IndexOf("Cell 3 Voltage"))
                End If
            End If

            If CheckBox136.Checked = False Then
                If VoltageChart.Series.IndexOf("Cell 4 Voltage") <> -1 Then
                    VoltageChart.Series.RemoveAt(VoltageChart.Series.IndexOf("Cell 4 Voltage"))
                End If
            End If

            ' Pack Voltage is created only when missing and is never removed in this handler. It
            ' therefore survives every gauge switch, and only the cell series come and go.
            If VoltageChart.Series.IndexOf("Pack Voltage") < 0 Then
                VoltageChart.Series.Add("Pack Voltage")
                ' Styling goes through position 0, which is the newly added Pack Voltage series
                ' when the chart held no other series at that point.
                VoltageChart.Series.Item(0).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                VoltageChart.Series.Item(0).Color = Color.Blue
                VoltageChart.Series.Item(0).XValueType = DataVisualization.Charting.ChartValueType.DateTime
                ' X values are DateTime and are labelled as hours:minutes. The Y format gives
                ' grouped thousands and three decimals, so 12345.6789 shows as 12,345.679.
                VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
                VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
            End If

            ' The IndexOf check keeps exactly one series per name, so reselecting index 0 with a
            ' box still ticked does not add a second Cell 1 series.
            If CheckBox125.Checked = True Then
                If VoltageChart.Series.IndexOf("Cell 1 Voltage") < 0 Then
                    VoltageChart.Series.Add("Cell 1 Voltage")
                    ' The new series is found again by name, because its position depends on how
                    ' many series already exist.
                    VoltageChart.Series.Item(VoltageChart.Series.IndexOf("Cell 1 Voltage")).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                    VoltageChart.Series.Item(VoltageChart.Series.IndexOf("Cell 1 Voltage")).Color = Color.Green
                    VoltageChart.Series.Item(VoltageChart.Series.IndexOf("Cell 1 Voltage")).XValueType = DataVisualization.Charting.ChartValueType.DateTime
                    VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
                    VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
                End If
            End If

            If CheckBox126.Checked = True Then
                If VoltageChart.Series.IndexOf("Cell 2 Voltage") < 0 Then
                    VoltageChart.Series.Add("Cell 2 Voltage")
                    VoltageChart.Series.Item(VoltageChart.Series.IndexOf("Cell 2 Voltage")).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                    VoltageChart.Series.Item(VoltageChart.Series.IndexOf("Cell 2 Voltage")).Color = Color.FromArgb(128, 64, 0)
                    VoltageChart.Series.Item(VoltageChart.Series.IndexOf("Cell 2 Voltage")).XValueType = DataVisualization.Charting.ChartValueType.DateTime
                    VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
                    VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
                End If
            End If

            If CheckBox127.Checked = True Then
                If VoltageChart.Series.IndexOf("Cell 3 Voltage") < 0 Then
                    VoltageChart.Series.Add("Cell 3 Voltage")
                    VoltageChart.Series.Item(VoltageChart.Series.IndexOf("Cell 3 Voltage")).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                    VoltageChart.Series.Item(VoltageChart.Series.IndexOf("Cell 3 Voltage")).Color = Color.FromArgb(255, 128, 0)
                    VoltageChart.Series.Item(VoltageChart.Series.IndexOf("Cell 3 Voltage")).XValueType = DataVisualization.Charting.ChartValueType.DateTime
                    VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
                    VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
                End If
            End If

            If CheckBox136.Checked = True Then
                If VoltageChart.Series.IndexOf("Cell 4 Voltage") < 0 Then
                    VoltageChart.Series.Add("Cell 4 Voltage")
                    VoltageChart.Series.Item(VoltageChart.Series.IndexOf("Cell 4 Voltage")).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                    VoltageChart.Series.Item(VoltageChart.Series.IndexOf("Cell 4 Voltage")).Color = Color.FromArgb(192, 0, 192)
                    VoltageChart.Series.Item(VoltageChart.Series.IndexOf("Cell 4 Voltage")).XValueType = DataVisualization.Charting.ChartValueType.DateTime
                    VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
                    VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
                End If
            End If

        Else
            ' For every index other than 0, all four cell series are removed whatever the
            ' checkboxes say. Only Pack Voltage remains.
            If VoltageChart.Series.IndexOf("Cell 1 Voltage") <> -1 Then
                VoltageChart.Series.RemoveAt(VoltageChart.Series.IndexOf("Cell 1 Voltage"))
            End If

            If VoltageChart.Series.IndexOf("Cell 2 Voltage") <> -1 Then
                VoltageChart.Series.RemoveAt(VoltageChart.Series.IndexOf("Cell 2 Voltage"))
            End If

            If VoltageChart.Series.IndexOf("Cell 3 Voltage") <> -1 Then
                VoltageChart.Series.RemoveAt(VoltageChart.Series.IndexOf("Cell 3 Voltage"))
            End If

            If VoltageChart.Series.IndexOf("Cell 4 Voltage") <> -1 Then
                VoltageChart.Series.RemoveAt(VoltageChart.Series.IndexOf("Cell 4 Voltage"))
            End If
        End If

        ' Shared block for index 0, index 2 and -1. It must run before the Select Case, because
        ' the case for index 2 then blanks the RSOC/ASOC tooltips set here.
        If FuelGauge_ComboBox.SelectedIndex <> 1 Then
            Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.CheckBox1_RSOC_ASOC, "Switch between RSOC and ASOC" & vbCr & "when 'Keep Scanning' is Not Active" & vbCr & "(Ctrl. + mouse click here)")
            Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.CheckBox14_RSOC_ASOC, "Switch between RSOC and ASOC" & vbCr & "when 'Keep Scanning' is Not Active" & vbCr & "(Ctrl. + mouse click here)")
            Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox, "Switch between RSOC and ASOC" & vbCr & "when 'Keep Scanning' is Not Active" & vbCr & "(Ctrl. + mouse click here)")
            Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox, "Switch between RSOC and ASOC" & vbCr & "when 'Keep Scanning' is Not Active" & vbCr & "(Ctrl. + mouse click here)")
            ' Swaps the Auto_Cycle_Setup stop and pulsing panels from the Bq27742G1 set to the
            ' Bq40z50_etc set.
            Auto_Cycle_Setup.Bq27742G1_Stop_DSCH_Panel.Visible = False
            Auto_Cycle_Setup.Bq27742G1_Stop_CH_Panel.Visible = False
            Auto_Cycle_Setup.Bq27742G1_PulsingStartPanel.Visible = False
            Auto_Cycle_Setup.Bq27742G1_PulsingStopPanel.Visible = False
            Auto_Cycle_Setup.Bq40z50_etc_Stop_DSCH_Panel.Visible = True
            Auto_Cycle_Setup.Bq40z50_etc_Stop_CH_Panel.Visible = True
            Auto_Cycle_Setup.Bq40z50_etc_PulsingStartPanel.Visible = True
            Auto_Cycle_Setup.Bq40z50_etc_PulsingStopPanel.Visible = True

            If FuelGauge_ComboBox.SelectedIndex = 0 Then
                ' Redundant with the Case 0 branch, which hides UnlockGroupBox again.
                UnlockGroupBox.Visible = False
            End If

            ' 99 is the full height. Cases 1 and 2 shrink the box to 57.
            BattFuelgaugeInfoGroupBox.Height = 99

            ' TabPages("StatusViewTabPage") is Nothing only after Case 1 has removed the page, and
            ' at that point tabPageSave holds it. The page goes back at position 2.
            If IsNothing(DataViewTabControl.TabPages("StatusViewTabPage")) = True Then
                DataViewTabControl.TabPages.Insert(2, tabPageSave)
            End If

            ' Restores the RTA/OTA/OCA states saved by Case 2 before it cleared and hid these
            ' boxes, only when Case 2 has cleared them since the last restore.
            If AlarmChecksCleared = True Then
                Auto_Cycle_Setup.CheckBox6_RTA.Checked = RTA_CheckStat
                Auto_Cycle_Setup.CheckBox19_OTA.Checked = OTA_CheckStat
                Auto_Cycle_Setup.CheckBox17_OCA.Checked = OCA_CheckStat
                AlarmChecksCleared = False
            End If
            ' Shows RTA, OTA and OCA again after Case 2 has hidden them. This runs whether or not
            ' a restore happened.
            Auto_Cycle_Setup.CheckBox6_RTA.Visible = True

            Auto_Cycle_Setup.CheckBox19_OTA.Visible = True
            Auto_Cycle_Setup.CheckBox17_OCA.Visible = True

            ' For the non-1 gauges the Li-Ion static data box is brought forward. Index 1 raises
            ' its own status box instead.
            LiIonStaticDataBox.BringToFront()

            ' Makes the full set of discharge and pulsing-start controls in Auto_Cycle_Setup
            ' visible, whatever an earlier selection left.
            Auto_Cycle_Setup.CheckBox3_FD.Visible = True
            Auto_Cycle_Setup.CheckBox4_TDA.Visible = True
            Auto_Cycle_Setup.CheckBox5_RCA.Visible = True
            Auto_Cycle_Setup.CheckBox6_RTA.Visible = True
            Auto_Cycle_Setup.CheckBox7_Rem_Cap.Visible = True
            Auto_Cycle_Setup.RemCap_DSCH_TextBox.Visible = True
            Auto_Cycle_Setup.Label25.Visible = True
            Auto_Cycle_Setup.RemCapPulsingStartCheckBox.Visible = True
            Auto_Cycle_Setup.RemCapStartPulsingTextBox.Visible = True
            Auto_Cycle_Setup.StartStopLabel3.Visible = True

            ' Same for the charge and pulsing-stop controls.
            Auto_Cycle_Setup.CheckBox16_FC.Visible = True
            Auto_Cycle_Setup.CheckBox17_OCA.Visible = True
            Auto_Cycle_Setup.CheckBox18_TCA.Visible = True
            Auto_Cycle_Setup.CheckBox19_OTA.Visible = True
            Auto_Cycle_Setup.CheckBox20_Rem_Cap.Visible = True
            Auto_Cycle_Setup.RemCap_CH_TextBox.Visible = True
            Auto_Cycle_Setup.Label26.Visible = True
            Auto_Cycle_Setup.RemCapPulsingStopCheckBox.Visible = True
            Auto_Cycle_Setup.RemCapStopPulsingTextBox.Visible = True
            Auto_Cycle_Setup.StartStopLabel8.Visible = True

        Else
            ' Index 1 skips the whole shared block, so its Auto_Cycle_Setup panels and tooltips
            ' are set only in its own Case.
            Bq27742G1StatusGroupBox.BringToFront()
        End If


        ' Select Case True runs the first Case whose expression is True. Index -1 or any index
        ' above 2 matches none.
        Select Case True
            Case FuelGauge_ComboBox.SelectedIndex = 0 ' Bq40z50

                UnlockGroupBox.Visible = False
                CommandsGroupBox.Visible = True


                ' Index 0 shows the Bq40z50 panel, lifetime and DA status blocks and the register
                ' panels, and hides the panels of the other two gauges.
                Bq40z50_Panel.Visible = True
                Bq40z50_Panel.BringToFront()
                LifetimeDataBlock1_GroupBox.Visible = True
                LifetimeDataBlock2_GroupBox.Visible = True
                LifetimeDataBlock3_GroupBox.Visible = True
                LifetimeDataBlock4_GroupBox.Visible = True
                LifetimeDataBlock5_GroupBox.Visible = True
                DAStatus1_GroupBox.Visible = True
                DAStatus2_GroupBox.Visible = True
                Custom_GroupBox.Visible = True

                Bq27742G1_Panel.Visible = False
                Bq27z561R1_Panel.Visible = False
                Bq27z561Status.Visible = False
                RegStatusPanel.Visible = True
                RegStatusPanel.BringToFront()
                Bq40z50_Ext_Reg_Panel.Visible = True

                BattFuelgaugeInfoGroupBox.Visible = True

                ' This tooltip is set only here. It names the Bq40z50 and describes the Ctrl-click
                ' toggle between Battery Mode and Manufacturing Status.
                ToolTip.SetToolTip(BatteryModeLabel, "Switch between Battery Mode and Manufacturing Status" & vbCr _
                    & "when Bq40z50 is selected and 'Keep Scanning' is Not Active" & vbCr _
                    & "(Ctrl. + mouse click here)")
                ToolTip.SetToolTip(ManufacturerAccessValue, "")

                FuelGuageBox.Visible = True

                ' In each case the menu item of the current gauge is disabled, so the menu offers
                ' only the two other gauges.
                Bq40z50ToolStripMenuItem.Enabled = False
                Bq27742G1ToolStripMenuItem.Enabled = True
                Bq27z561R1ToolStripMenuItem.Enabled = True

            Case FuelGauge_ComboBox.SelectedIndex = 1 ' Bq27742G1

                Bq40z50_Panel.Visible = False
                Bq27z561R1_Panel.Visible = False
                ' Narrows the range to 2000 to 5000 mV. The tooltips at the end of the handler
                ' show this range.
                Auto_Cycle_Setup.Min_V_Val = 2000
                Auto_Cycle_Setup.Max_V_Val = 5000

                CommandsGroupBox.Visible = False
                UnlockGroupBox.Visible = True


                ' Shrinks the info box from the 99 set for the other gauges.
                BattFuelgaugeInfoGroupBox.Height = 57
                BattFuelgaugeInfoGroupBox.Visible = True


                Bq27742G1_Panel.Visible = True
                Bq27742G1_Panel.BringToFront()



                ' Index 1 swaps the Auto_Cycle_Setup panels to the Bq27742G1 set, the reverse of
                ' what the shared block does.
                Auto_Cycle_Setup.Bq40z50_etc_Stop_DSCH_Panel.Visible = False
                Auto_Cycle_Setup.Bq40z50_etc_Stop_CH_Panel.Visible = False
                Auto_Cycle_Setup.Bq40z50_etc_PulsingStartPanel.Visible = False
                Auto_Cycle_Setup.Bq40z50_etc_PulsingStopPanel.Visible = False


                Auto_Cycle_Setup.Bq27742G1_Stop_DSCH_Panel.Visible = True
                Auto_Cycle_Setup.Bq27742G1_Stop_CH_Panel.Visible = True
                Auto_Cycle_Setup.Bq27742G1_PulsingStartPanel.Visible = True
                Auto_Cycle_Setup.Bq27742G1_PulsingStopPanel.Visible = True


                ' The page is saved before removal so the shared block can reinsert it later.
                ' Without the guard, a repeat would store Nothing in tabPageSave and lose the
                ' page.
                If IsNothing(DataViewTabControl.TabPages("StatusViewTabPage")) = False Then
                    tabPageSave = DataViewTabControl.TabPages("StatusViewTabPage")
                    DataViewTabControl.TabPages.Remove(DataViewTabControl.TabPages("StatusViewTabPage"))
                End If

                Bq40z50ToolStripMenuItem.Enabled = True
                Bq27742G1ToolStripMenuItem.Enabled = False
                Bq27z561R1ToolStripMenuItem.Enabled = True

            Case FuelGauge_ComboBox.SelectedIndex = 2 ' Bq27z561R1
                ' Same 2000 to 5000 mV range as index 1.
                Auto_Cycle_Setup.Min_V_Val = 2000
                Auto_Cycle_Setup.Max_V_Val = 5000

                CommandsGroupBox.Visible = False

                Bq40z50_Panel.Visible = False
                ' The extended register panel is shown only by Case 0 and hidden here.
                Bq40z50_Ext_Reg_Panel.Visible = False
                UnlockGroupBox.Visible = True


                BattFuelgaugeInfoGroupBox.Height = 57
                BattFuelgaugeInfoGroupBox.Visible = True


                Bq27z561Status.Visible = True
                Bq27z561Status.BringToFront()
                Bq27742G1_Panel.Visible = False

                Bq27z561R1_Panel.Visible = True
                Bq27z561R1_Panel.BringToFront()

                ' Index 2 forces all four condition boxes to Relative State Of Charge, clears the
                ' matching Asoc flags and blanks the Ctrl-click tooltips the shared block just
                ' set. Their texts are restored only by code outside this handler.
                Auto_Cycle_Setup.CheckBox1_RSOC_ASOC.Text = "Relative State Of Charge drops below"
                AsocForDischarge = False
                Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.CheckBox1_RSOC_ASOC, "")


                Auto_Cycle_Setup.CheckBox14_RSOC_ASOC.Text = "Relative State Of Charge rises above"
                AsocForCharge = False
                Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.CheckBox14_RSOC_ASOC, "")


                Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox.Text = "Relative State Of Charge drops below"
                AsocForPulsingStart = False
                Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox, "")


                Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox.Text = "Relative State Of Charge drops below"
                AsocForPulsingStop = False
                Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox, "")

                ' Records the current RTA, OTA and OCA checks before they are cleared, for the
                ' shared block to restore on the next selection other than 1.
                If Auto_Cycle_Setup.CheckBox6_RTA.Checked = True Then
                    RTA_CheckStat = True
                Else
                    RTA_CheckStat = False
                End If

                If Auto_Cycle_Setup.CheckBox19_OTA.Checked = True Then
                    OTA_CheckStat = True
                Else
                    OTA_CheckStat = False
                End If

                If Auto_Cycle_Setup.CheckBox17_OCA.Checked = True Then
                    OCA_CheckStat = True
                Else
                    OCA_CheckStat = False
                End If


                ' Unchecks and hides the three alarm boxes, then sets AlarmChecksCleared so the
                ' saved states are written back only once.
                Auto_Cycle_Setup.CheckBox6_RTA.Checked = False
                Auto_Cycle_Setup.CheckBox6_RTA.Visible = False


                Auto_Cycle_Setup.CheckBox19_OTA.Checked = False
                Auto_Cycle_Setup.CheckBox19_OTA.Visible = False
                Auto_Cycle_Setup.CheckBox17_OCA.Checked = False
                Auto_Cycle_Setup.CheckBox17_OCA.Visible = False
                AlarmChecksCleared = True


                ' Index 2 uses the Bq40z50_etc stop panels. The Bq40z50_etc pulsing panels stay
                ' visible as the shared block left them.
                Auto_Cycle_Setup.Bq40z50_etc_Stop_DSCH_Panel.Visible = True
                Auto_Cycle_Setup.Bq40z50_etc_Stop_CH_Panel.Visible = True

                Auto_Cycle_Setup.Bq27742G1_Stop_DSCH_Panel.Visible = False
                Auto_Cycle_Setup.Bq27742G1_Stop_CH_Panel.Visible = False
                Auto_Cycle_Setup.Bq27742G1_PulsingStartPanel.Visible = False
                Auto_Cycle_Setup.Bq27742G1_PulsingStopPanel.Visible = False


                Bq40z50ToolStripMenuItem.Enabled = True
                Bq27742G1ToolStripMenuItem.Enabled = True
                Bq27z561R1ToolStripMenuItem.Enabled = False

        End Select

        ' Moves focus to RefreshButton after the switch.
        RefreshButton.Focus()

        ' Saves the index as text, for example "2", under LastUsedFuelgauge/SelectedIndex. An
        ' empty selection is saved as "-1".
        WriteINI("LastUsedFuelgauge", "SelectedIndex", CStr(FuelGauge_ComboBox.SelectedIndex))
        ' Built after the Select Case so the text shows the final limits: "Value from 8000mV to
        ' 17000 mV." for index 0 and "Value from 2000mV to 5000 mV." for indices 1 and 2.
        Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.Voltage_DSCH_TextBox, "Value from " & Auto_Cycle_Setup.Min_V_Val & "mV to " & Auto_Cycle_Setup.Max_V_Val & " mV.")
        Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.Voltage_CH_TextBox, "Value from " & Auto_Cycle_Setup.Min_V_Val & "mV to " & Auto_Cycle_Setup.Max_V_Val & " mV.")
        Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.VoltageStartPulsingTextBox, "Value from " & Auto_Cycle_Setup.Min_V_Val & "mV to " & Auto_Cycle_Setup.Max_V_Val & " mV.")
        Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.VoltageStopPulsingTextBox, "Value from " & Auto_Cycle_Setup.Min_V_Val & "mV to " & Auto_Cycle_Setup.Max_V_Val & " mV.")
        Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.Voltage_PulsingStartTextBox, "Value from " & Auto_Cycle_Setup.Min_V_Val & "mV to " & Auto_Cycle_Setup.Max_V_Val & " mV.")
        Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.Voltage_PulsingStopTextBox, "Value from " & Auto_Cycle_Setup.Min_V_Val & "mV to " & Auto_Cycle_Setup.Max_V_Val & " mV.")

    End Sub

#End Region

#End Region

#End Region

End Class
