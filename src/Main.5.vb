' Saves and applies the on/off state of a bank of check boxes on the main form, one CheckedChanged
' handler per box. Each handler writes "1" or "0" under the CheckBoxes section through WriteINI,
' keyed by a string literal that matches the box's name. Turning a box off also forces off a
' companion box whose number is 100 lower (CheckBox106 turns off CheckBox6) and blanks the
' matching value field. For status-register boxes it also greys every bit indicator and restores
' the group caption, and four handlers add or remove a named series on VoltageChart. Handlers up
' to CheckBox155 finish by moving focus to Bq40z50_Panel; the handlers from CheckBox156 on leave
' focus where it is.
Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Checking only records "1" and leaves CheckBox6 as it was. Unchecking records "0", forces
    ''' CheckBox6 off and blanks AtRateTimetoFullValue. Within this file, then, the companion can be
    ''' turned off by this box but never turned on by it.
    ''' </summary>
    Private Sub CheckBox106_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox106.CheckedChanged
        If CheckBox106.Checked = True Then
            ' The key is a string literal, not something read from the control. Code that reads
            ' the setting back must use the same literal, and renaming the control in the designer
            ' does not change it.
            WriteINI("CheckBoxes", "CheckBox106", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox106", "0")
            ' Setting Checked from code raises CheckBox6's own CheckedChanged event only if the
            ' value actually changes, so this line does nothing extra when CheckBox6 is already
            ' off.
            CheckBox6.Checked = False
            ' An empty string is written so that no stale reading stays visible once the box is
            ' off.
            AtRateTimetoFullValue.Text = ""
        End If
        ' This runs on both branches, so focus leaves the check box after every toggle, whichever
        ' way it went.
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Follows the CheckBox106 pattern: the companion is CheckBox7 and the field cleared on uncheck
    ''' is AtRateTimetoEmptyValue.
    ''' </summary>
    Private Sub CheckBox107_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox107.CheckedChanged
        If CheckBox107.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox107", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox107", "0")
            CheckBox7.Checked = False
            AtRateTimetoEmptyValue.Text = ""
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Follows the same pattern with companion CheckBox8 and field AtRateOKValue.
    ''' </summary>
    Private Sub CheckBox108_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox108.CheckedChanged
        If CheckBox108.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox108", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox108", "0")
            CheckBox8.Checked = False
            AtRateOKValue.Text = ""
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Follows the same pattern with companion CheckBox9 and field TemperatureValue.
    ''' </summary>
    Private Sub CheckBox109_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox109.CheckedChanged
        If CheckBox109.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox109", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox109", "0")
            CheckBox9.Checked = False
            TemperatureValue.Text = ""
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Follows the same pattern with companion CheckBox10 and field VoltageValue.
    ''' </summary>
    Private Sub CheckBox110_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox110.CheckedChanged
        If CheckBox110.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox110", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox110", "0")
            CheckBox10.Checked = False
            VoltageValue.Text = ""
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Follows the same pattern with companion CheckBox11 and field CurrentValue.
    ''' </summary>
    Private Sub CheckBox111_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox111.CheckedChanged
        If CheckBox111.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox111", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox111", "0")
            CheckBox11.Checked = False
            CurrentValue.Text = ""
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Follows the same pattern with companion CheckBox12 and field AverageCurrentValue.
    ''' </summary>
    Private Sub CheckBox112_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox112.CheckedChanged
        If CheckBox112.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox112", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox112", "0")
            CheckBox12.Checked = False
            AverageCurrentValue.Text = ""
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Follows the same pattern with companion CheckBox13 and field MaxErrorValue.
    ''' </summary>
    Private Sub CheckBox113_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox113.CheckedChanged
        If CheckBox113.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox113", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox113", "0")
            CheckBox13.Checked = False
            MaxErrorValue.Text = ""
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Follows the same pattern with companion CheckBox14 and field RSOCValue.
    ''' </summary>
    Private Sub CheckBox114_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox114.CheckedChanged
        If CheckBox114.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox114", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox114", "0")
            CheckBox14.Checked = False
            RSOCValue.Text = ""
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Follows the same pattern with companion CheckBox15 and field ASOCValue.
    ''' </summary>
    Private Sub CheckBox115_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox115.CheckedChanged
        If CheckBox115.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox115", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox115", "0")
            CheckBox15.Checked = False
            ASOCValue.Text = ""
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Follows the same pattern with companion CheckBox16 and field RemainingCapacityValue.
    ''' </summary>
    Private Sub CheckBox116_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox116.CheckedChanged
        If CheckBox116.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox116", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox116", "0")
            CheckBox16.Checked = False
            RemainingCapacityValue.Text = ""
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Follows the same pattern with companion CheckBox17 and field FullChargeCapacityValue.
    ''' </summary>
    Private Sub CheckBox117_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox117.CheckedChanged
        If CheckBox117.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox117", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox117", "0")
            CheckBox17.Checked = False
            FullChargeCapacityValue.Text = ""
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Follows the same pattern with companion CheckBox18 and field RunTimetoEmptyValue.
    ''' </summary>
    Private Sub CheckBox118_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox118.CheckedChanged
        If CheckBox118.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox118", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox118", "0")
            CheckBox18.Checked = False
            RunTimetoEmptyValue.Text = ""
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Follows the same pattern with companion CheckBox19 and field AverageTimetoEmptyValue.
    ''' </summary>
    Private Sub CheckBox119_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox119.CheckedChanged
        If CheckBox119.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox119", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox119", "0")
            CheckBox19.Checked = False
            AverageTimetoEmptyValue.Text = ""
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Follows the same pattern with companion CheckBox20 and field AverageTimetoFullValue.
    ''' </summary>
    Private Sub CheckBox120_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox120.CheckedChanged
        If CheckBox120.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox120", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox120", "0")
            CheckBox20.Checked = False
            AverageTimetoFullValue.Text = ""
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Follows the same pattern with companion CheckBox21 and field ChargingCurrentValue.
    ''' </summary>
    Private Sub CheckBox121_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox121.CheckedChanged
        If CheckBox121.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox121", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox121", "0")
            CheckBox21.Checked = False
            ChargingCurrentValue.Text = ""
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Follows the same pattern with companion CheckBox22 and field ChargingVoltageValue.
    ''' </summary>
    Private Sub CheckBox122_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox122.CheckedChanged
        If CheckBox122.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox122", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox122", "0")
            CheckBox22.Checked = False
            ChargingVoltageValue.Text = ""
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' This is a status-register variant. Unchecking resets the whole indicator row as well as the
    ''' value field, and "0" is written only after the reset is complete.
    ''' </summary>
    Private Sub CheckBox123_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox123.CheckedChanged
        If CheckBox123.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox123", "1")
        Else
            CheckBox23.Checked = False
            BatteryStatusValue.Text = ""
            ' This restores the fixed caption, since other code may have changed the label's text
            ' while the register was being shown.
            BatStatLabel.Text = "Battery Status"
            ' There are 16 indicators, one per bit, numbered 0 to 15. Each is found by name: for i
            ' = 7 the lookup key is "BatStat7". Every name from BatStat0 to BatStat15 must be a
            ' direct child of RegStatusPanel, because the lookup result is used immediately
            ' without a null check.
            For i = 0 To 15
                RegStatusPanel.Controls.Item("BatStat" & i).BackColor = Color.LightGray
            Next
            ' Because this write comes after the loop, a lookup that throws partway through leaves
            ' the stored value at its previous setting.
            WriteINI("CheckBoxes", "CheckBox123", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Follows the basic pattern with companion CheckBox24 and field CycleCountValue.
    ''' </summary>
    Private Sub CheckBox124_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox124.CheckedChanged
        If CheckBox124.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox124", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox124", "0")
            CheckBox24.Checked = False
            CycleCountValue.Text = ""
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Besides saving the state, this handler owns the "Cell 1 Voltage" series on VoltageChart.
    ''' Checking creates the series if it is missing. Unchecking removes it, so plotted history for
    ''' this cell is discarded along with the series.
    ''' </summary>
    Private Sub CheckBox125_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox125.CheckedChanged
        If CheckBox125.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox125", "1")
            ' IndexOf returns -1 when no series has this name. The guard stops a second Add with
            ' the same name, which the chart's series collection rejects.
            If VoltageChart.Series.IndexOf("Cell 1 Voltage") < 0 Then
                VoltageChart.Series.Add("Cell 1 Voltage")
                ' Each property is set by looking the series up again by name rather than holding
                ' a reference. The name string therefore has to match exactly in every line.
                VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 1 Voltage")).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 1 Voltage")).Color = Color.Green
                ' DateTime X values let the points be placed by timestamp, which the "HH:mm" axis
                ' format below depends on.
                VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 1 Voltage")).XValueType = DataVisualization.Charting.ChartValueType.DateTime
                ' These formats apply to the shared first chart area, not to this series, so every
                ' cell series added resets the same axis settings.
                VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
                ' The format gives three decimals with thousands grouping; for example, 3.7 shows
                ' as 3.700 and 4123.5 as 4,123.500.
                VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
            End If
        Else
            WriteINI("CheckBoxes", "CheckBox125", "0")
            CheckBox25.Checked = False
            CellVoltage1Value.Text = ""
            ' The index is checked for -1 first because RemoveAt(-1) would throw when the series
            ' was never added. Removing deletes every point plotted for this cell.
            If VoltageChart.Series.IndexOf("Cell 1 Voltage") <> -1 Then VoltageChart.Series.RemoveAt(VoltageChart.Series.IndexOf("Cell 1 Voltage"))
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Mirrors the CheckBox125 handler for "Cell 2 Voltage", drawn in a brown tone. The companion
    ''' is CheckBox26 and the field is CellVoltage2Value.
    ''' </summary>
    Private Sub CheckBox126_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox126.CheckedChanged
        If CheckBox126.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox126", "1")
            If VoltageChart.Series.IndexOf("Cell 2 Voltage") < 0 Then
                VoltageChart.Series.Add("Cell 2 Voltage")
                VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 2 Voltage")).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                ' Each cell series gets its own fixed colour so the lines can be told apart on the
                ' shared chart.
                VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 2 Voltage")).Color = Color.FromArgb(128, 64, 0)
                VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 2 Voltage")).XValueType = DataVisualization.Charting.ChartValueType.DateTime
                VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
                VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
            End If
        Else
            WriteINI("CheckBoxes", "CheckBox126", "0")
            CheckBox26.Checked = False
            CellVoltage2Value.Text = ""
            If VoltageChart.Series.IndexOf("Cell 2 Voltage") <> -1 Then VoltageChart.Series.RemoveAt(VoltageChart.Series.IndexOf("Cell 2 Voltage"))
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Mirrors the CheckBox125 handler for "Cell 3 Voltage", drawn in orange. The companion is
    ''' CheckBox27 and the field is CellVoltage3Value.
    ''' </summary>
    Private Sub CheckBox127_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox127.CheckedChanged
        If CheckBox127.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox127", "1")
            If VoltageChart.Series.IndexOf("Cell 3 Voltage") < 0 Then
                VoltageChart.Series.Add("Cell 3 Voltage")
                VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 3 Voltage")).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 3 Voltage")).Color = Color.FromArgb(255, 128, 0)
                VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 3 Voltage")).XValueType = DataVisualization.Charting.ChartValueType.DateTime
                VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
                VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
            End If
        Else
            WriteINI("CheckBoxes", "CheckBox127", "0")
            CheckBox27.Checked = False
            CellVoltage3Value.Text = ""
            If VoltageChart.Series.IndexOf("Cell 3 Voltage") <> -1 Then VoltageChart.Series.RemoveAt(VoltageChart.Series.IndexOf("Cell 3 Voltage"))
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Mirrors the cell-series pattern for "Cell 4 Voltage". The companion is CheckBox36 (still 100
    ''' lower) and the cleared field is Cell4Voltage_Value.
    ''' </summary>
    Private Sub CheckBox136_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox136.CheckedChanged
        If CheckBox136.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox136", "1")
            If VoltageChart.Series.IndexOf("Cell 4 Voltage") < 0 Then
                VoltageChart.Series.Add("Cell 4 Voltage")
                VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 4 Voltage")).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 4 Voltage")).Color = Color.FromArgb(192, 0, 192)
                VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 4 Voltage")).XValueType = DataVisualization.Charting.ChartValueType.DateTime
                VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
                VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
            End If
        Else
            WriteINI("CheckBoxes", "CheckBox136", "0")
            CheckBox36.Checked = False
            Cell4Voltage_Value.Text = ""
            If VoltageChart.Series.IndexOf("Cell 4 Voltage") <> -1 Then VoltageChart.Series.RemoveAt(VoltageChart.Series.IndexOf("Cell 4 Voltage"))
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' This register variant covers 32 bits. Unchecking clears companion CheckBox50 and the value
    ''' field, restores the caption and greys the indicators Bq40z50_ChStat0 through
    ''' Bq40z50_ChStat31.
    ''' </summary>
    Private Sub CheckBox150_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox150.CheckedChanged
        If CheckBox150.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox150", "1")
        Else
            CheckBox50.Checked = False
            Bq40z50_Charging_Gauging_Status_Value.Text = ""
            ' Label66's reset caption is not fixed. It copies whichever mode
            ' Bq40z50_ChargingStatusLabel currently shows. Any text other than exactly "Charging
            ' Status" falls through to "Gauging Status".
            If Bq40z50_ChargingStatusLabel.Text = "Charging Status" Then
                Label66.Text = "Charging Status"
            Else
                Label66.Text = "Gauging Status"
            End If
            ' For i = 31 the key is "Bq40z50_ChStat31". All 32 names must be direct children of
            ' Bq40z50_Ext_Reg_Panel, because a missing one makes the BackColor assignment fail.
            For i = 0 To 31
                Bq40z50_Ext_Reg_Panel.Controls.Item("Bq40z50_ChStat" & i).BackColor = Color.LightGray
            Next
            ' As with the other register handlers, "0" is saved only after the reset finishes.
            WriteINI("CheckBoxes", "CheckBox150", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' This 32-bit register variant clears companion CheckBox51 and Bq40z50_OperationStatus_Value.
    ''' It sets Label151 back to "Operation Status" and greys the Bq40z50_OPStat0–31 indicators.
    ''' </summary>
    Private Sub CheckBox151_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox151.CheckedChanged
        If CheckBox151.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox151", "1")
        Else
            CheckBox51.Checked = False
            Bq40z50_OperationStatus_Value.Text = ""
            Label151.Text = "Operation Status"
            For i = 0 To 31
                Bq40z50_Ext_Reg_Panel.Controls.Item("Bq40z50_OPStat" & i).BackColor = Color.LightGray
            Next
            WriteINI("CheckBoxes", "CheckBox151", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' This 32-bit register variant clears companion CheckBox52 and
    ''' Bq40z50_PermFailureStatus_Value. It sets Label202 back to "PF Status" and greys the
    ''' Bq40z50_PFStat0–31 indicators.
    ''' </summary>
    Private Sub CheckBox152_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox152.CheckedChanged
        If CheckBox152.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox152", "1")
        Else
            CheckBox52.Checked = False
            Bq40z50_PermFailureStatus_Value.Text = ""
            Label202.Text = "PF Status"
            For i = 0 To 31
                Bq40z50_Ext_Reg_Panel.Controls.Item("Bq40z50_PFStat" & i).BackColor = Color.LightGray
            Next
            WriteINI("CheckBoxes", "CheckBox152", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' This 32-bit register variant clears companion CheckBox53 and Bq40z50_PFAlert_Value. It sets
    ''' Label263 back to "PF Alert" and greys the Bq40z50_PFAlert0–31 indicators.
    ''' </summary>
    Private Sub CheckBox153_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox153.CheckedChanged
        If CheckBox153.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox153", "1")
        Else
            CheckBox53.Checked = False
            Bq40z50_PFAlert_Value.Text = ""
            Label263.Text = "PF Alert"
            For i = 0 To 31
                ' The indicator prefix here is the same text as the value field's suffix, but the
                ' lookup only searches the panel's own child controls by name.
                Bq40z50_Ext_Reg_Panel.Controls.Item("Bq40z50_PFAlert" & i).BackColor = Color.LightGray
            Next
            WriteINI("CheckBoxes", "CheckBox153", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' This 32-bit register variant clears companion CheckBox54 and Bq40z50_SafetyStatus_Value. It
    ''' sets Label319 back to "Safety Status" and greys the Bq40z50_SfStat0–31 indicators.
    ''' </summary>
    Private Sub CheckBox154_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox154.CheckedChanged
        If CheckBox154.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox154", "1")
        Else
            CheckBox54.Checked = False
            Bq40z50_SafetyStatus_Value.Text = ""
            Label319.Text = "Safety Status"
            For i = 0 To 31
                Bq40z50_Ext_Reg_Panel.Controls.Item("Bq40z50_SfStat" & i).BackColor = Color.LightGray
            Next
            WriteINI("CheckBoxes", "CheckBox154", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' This 32-bit register variant clears companion CheckBox55 and Bq40z50_SafetyAlert_Value. It
    ''' sets Label354 back to "Safety Alert" and greys the Bq40z50_SfAlert0–31 indicators.
    ''' </summary>
    Private Sub CheckBox155_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox155.CheckedChanged
        If CheckBox155.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox155", "1")
        Else
            CheckBox55.Checked = False
            Bq40z50_SafetyAlert_Value.Text = ""
            Label354.Text = "Safety Alert"
            For i = 0 To 31
                Bq40z50_Ext_Reg_Panel.Controls.Item("Bq40z50_SfAlert" & i).BackColor = Color.LightGray
            Next
            WriteINI("CheckBoxes", "CheckBox155", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' This 16-bit register variant uses Bq27742G1StatusGroupBox instead of a Bq40z50 panel. It
    ''' resets no caption and does not move focus to Bq40z50_Panel afterwards. The indicators
    ''' Control0 to Control15 are looked up directly in the group box.
    ''' </summary>
    Private Sub CheckBox156_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox156.CheckedChanged
        If CheckBox156.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox156", "1")
        Else
            CheckBox56.Checked = False
            ControlValue.Text = ""
            For i = 0 To 15
                Bq27742G1StatusGroupBox.Controls.Item("Control" & i).BackColor = Color.LightGray
            Next
            ' The "0" is written after all 16 indicators are greyed, the same order the other
            ' register handlers use.
            WriteINI("CheckBoxes", "CheckBox156", "0")
        End If
    End Sub
    ''' <summary>
    ''' This handler and every one after it follows the basic pattern without the focus call. Here
    ''' the companion is CheckBox57 and the field is UnfilteredSOCValue.
    ''' </summary>
    Private Sub CheckBox157_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox157.CheckedChanged
        If CheckBox157.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox157", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox157", "0")
            CheckBox57.Checked = False
            UnfilteredSOCValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox58; on uncheck, Temperature1Value is blanked.
    ''' </summary>
    Private Sub CheckBox158_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox158.CheckedChanged
        If CheckBox158.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox158", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox158", "0")
            CheckBox58.Checked = False
            Temperature1Value.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox59; on uncheck, Voltage1Value is blanked.
    ''' </summary>
    Private Sub CheckBox159_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox159.CheckedChanged
        If CheckBox159.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox159", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox159", "0")
            CheckBox59.Checked = False
            Voltage1Value.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox60; on uncheck, NomAvailableCapacityValue is blanked.
    ''' </summary>
    Private Sub CheckBox160_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox160.CheckedChanged
        If CheckBox160.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox160", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox160", "0")
            CheckBox60.Checked = False
            NomAvailableCapacityValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox61; on uncheck, FullAvailableCapacityValue is blanked.
    ''' </summary>
    Private Sub CheckBox161_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox161.CheckedChanged
        If CheckBox161.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox161", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox161", "0")
            CheckBox61.Checked = False
            FullAvailableCapacityValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox62; on uncheck, RemainingCapacity1Value is blanked.
    ''' </summary>
    Private Sub CheckBox162_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox162.CheckedChanged
        If CheckBox162.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox162", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox162", "0")
            CheckBox62.Checked = False
            RemainingCapacity1Value.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox63; on uncheck, FullChargeCapacity1Value is blanked.
    ''' </summary>
    Private Sub CheckBox163_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox163.CheckedChanged
        If CheckBox163.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox163", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox163", "0")
            CheckBox63.Checked = False
            FullChargeCapacity1Value.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox64; on uncheck, AverageCurrent1Value is blanked.
    ''' </summary>
    Private Sub CheckBox164_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox164.CheckedChanged
        If CheckBox164.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox164", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox164", "0")
            CheckBox64.Checked = False
            AverageCurrent1Value.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox65; on uncheck, TimeToEmptyValue is blanked.
    ''' </summary>
    Private Sub CheckBox165_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox165.CheckedChanged
        If CheckBox165.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox165", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox165", "0")
            CheckBox65.Checked = False
            TimeToEmptyValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox66; on uncheck, FilteredFCCValue is blanked.
    ''' </summary>
    Private Sub CheckBox166_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox166.CheckedChanged
        If CheckBox166.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox166", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox166", "0")
            CheckBox66.Checked = False
            FilteredFCCValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox67; on uncheck, UnfilteredFCCValue is blanked.
    ''' </summary>
    Private Sub CheckBox167_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox167.CheckedChanged
        If CheckBox167.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox167", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox167", "0")
            CheckBox67.Checked = False
            UnfilteredFCCValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox68; on uncheck, ImaxValue is blanked.
    ''' </summary>
    Private Sub CheckBox168_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox168.CheckedChanged
        If CheckBox168.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox168", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox168", "0")
            CheckBox68.Checked = False
            ImaxValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox69; on uncheck, UnfilteredRMValue is blanked.
    ''' </summary>
    Private Sub CheckBox169_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox169.CheckedChanged
        If CheckBox169.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox169", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox169", "0")
            CheckBox69.Checked = False
            UnfilteredRMValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox70; on uncheck, FilteredRMValue is blanked.
    ''' </summary>
    Private Sub CheckBox170_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox170.CheckedChanged
        If CheckBox170.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox170", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox170", "0")
            CheckBox70.Checked = False
            FilteredRMValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox71; on uncheck, BTPSOC1SetValue is blanked.
    ''' </summary>
    Private Sub CheckBox171_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox171.CheckedChanged
        If CheckBox171.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox171", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox171", "0")
            CheckBox71.Checked = False
            BTPSOC1SetValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox72; on uncheck, BTPSOC1ClearValue is blanked.
    ''' </summary>
    Private Sub CheckBox172_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox172.CheckedChanged
        If CheckBox172.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox172", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox172", "0")
            CheckBox72.Checked = False
            BTPSOC1ClearValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox73; on uncheck, InternalTemperatureValue is blanked.
    ''' </summary>
    Private Sub CheckBox173_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox173.CheckedChanged
        If CheckBox173.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox173", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox173", "0")
            CheckBox73.Checked = False
            InternalTemperatureValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox74; on uncheck, CycleCount1Value is blanked.
    ''' </summary>
    Private Sub CheckBox174_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox174.CheckedChanged
        If CheckBox174.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox174", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox174", "0")
            CheckBox74.Checked = False
            CycleCount1Value.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox75; on uncheck, StateOfChargeValue is blanked.
    ''' </summary>
    Private Sub CheckBox175_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox175.CheckedChanged
        If CheckBox175.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox175", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox175", "0")
            CheckBox75.Checked = False
            StateOfChargeValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox76; on uncheck, StateOfHealthValue is blanked.
    ''' </summary>
    Private Sub CheckBox176_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox176.CheckedChanged
        If CheckBox176.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox176", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox176", "0")
            CheckBox76.Checked = False
            StateOfHealthValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox77; on uncheck, ChargingVoltage1Value is blanked.
    ''' </summary>
    Private Sub CheckBox177_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox177.CheckedChanged
        If CheckBox177.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox177", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox177", "0")
            CheckBox77.Checked = False
            ChargingVoltage1Value.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox78; on uncheck, ChargingCurrent1Value is blanked.
    ''' </summary>
    Private Sub CheckBox178_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox178.CheckedChanged
        If CheckBox178.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox178", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox178", "0")
            CheckBox78.Checked = False
            ChargingCurrent1Value.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox79; on uncheck, PassedChargeValue is blanked.
    ''' </summary>
    Private Sub CheckBox179_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox179.CheckedChanged
        If CheckBox179.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox179", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox179", "0")
            CheckBox79.Checked = False
            PassedChargeValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox80; on uncheck, DOD0Value is blanked.
    ''' </summary>
    Private Sub CheckBox180_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox180.CheckedChanged
        If CheckBox180.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox180", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox180", "0")
            CheckBox80.Checked = False
            DOD0Value.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox81; on uncheck, SelfDischargeCurrentValue is blanked.
    ''' </summary>
    Private Sub CheckBox181_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox181.CheckedChanged
        If CheckBox181.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox181", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox181", "0")
            CheckBox81.Checked = False
            SelfDischargeCurrentValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox82; on uncheck, DODatEOCValue is blanked.
    ''' </summary>
    Private Sub CheckBox182_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox182.CheckedChanged
        If CheckBox182.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox182", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox182", "0")
            CheckBox82.Checked = False
            DODatEOCValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox83; on uncheck, QstartValue is blanked.
    ''' </summary>
    Private Sub CheckBox183_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox183.CheckedChanged
        If CheckBox183.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox183", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox183", "0")
            CheckBox83.Checked = False
            QstartValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox84; on uncheck, FastQmaxValue is blanked.
    ''' </summary>
    Private Sub CheckBox184_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox184.CheckedChanged
        If CheckBox184.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox184", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox184", "0")
            CheckBox84.Checked = False
            FastQmaxValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Companion CheckBox85; on uncheck, ProtectorStatusValue is blanked. Unlike CheckBox156, this
    ''' handler clears only the value text and touches no indicators.
    ''' </summary>
    Private Sub CheckBox185_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox185.CheckedChanged
        If CheckBox185.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox185", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox185", "0")
            CheckBox85.Checked = False
            ProtectorStatusValue.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' This is the last handler in the bank. It uses companion CheckBox86 and blanks
    ''' InternalStatusValue on uncheck, again leaving focus unchanged.
    ''' </summary>
    Private Sub CheckBox186_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox186.CheckedChanged
        If CheckBox186.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox186", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox186", "0")
            CheckBox86.Checked = False
            InternalStatusValue.Text = ""
        End If
    End Sub
End Class
