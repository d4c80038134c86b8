Imports System.Management


Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "CheckBoxes"


    ''' <summary>
    ''' Each handler here saves one display choice to the "CheckBoxes" section of the settings file,
    ''' keyed by the box's own name, with "1" for on and "0" for off. CheckedChanged also fires when
    ''' Checked is set from code. Any code that sets these boxes also rewrites the file, and setting
    ''' one to False also clears its display.
    ''' </summary>
    Private Sub CheckBox187_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox187.CheckedChanged

        ' Only the off branch touches other controls. Turning a reading back on leaves its linked
        ' box unchecked and its value blank until they are set again.
        If CheckBox187.Checked = True Then
            ' The key is a literal copy of the control name, so renaming the control does not
            ' rename the stored key.
            WriteINI("CheckBoxes", "CheckBox187", "1")
        Else
            ' Writing "0" comes first in this branch, so the stored choice is already off when the
            ' resets below run, even if one of them throws.
            WriteINI("CheckBoxes", "CheckBox187", "0")
            ' The linked box is numbered 100 lower than this one. Setting Checked raises that
            ' box's own CheckedChanged when its state actually changes, so its handler runs before
            ' the text below is cleared. If the box is already unchecked, no event is raised.
            CheckBox87.Checked = False
            ' Blanks the label so the switched-off reading does not keep showing its last value.
            FETTestValue.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Same shape as the CheckBox187 handler: it stores its own key and, only when cleared, resets
    ''' CheckBox88 and blanks ProtectorStateValue. It neither calls Focus nor touches a tooltip.
    ''' </summary>
    Private Sub CheckBox188_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox188.CheckedChanged

        ' Checked reads True for both the Checked and the Indeterminate CheckState, so an
        ' indeterminate box is stored as "1" here, the same as a fully ticked one.
        If CheckBox188.Checked = True Then
            ' Only the on value is stored on this path. No other control is read or changed, and
            ' the handler ends right after this write.
            WriteINI("CheckBoxes", "CheckBox188", "1")
        Else
            ' The key repeats the literal used in the on branch. The two must stay equal, or the
            ' on and off states end up under different keys.
            WriteINI("CheckBoxes", "CheckBox188", "0")
            ' CheckBox88 is reset whether or not it was ticked, so once this line has run both
            ' boxes of the pair are off.
            CheckBox88.Checked = False
            ' Only Text is cleared. The label stays in place with its other properties unchanged,
            ' showing nothing until a value is written to it again.
            ProtectorStateValue.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Besides the text value, this reading drives sixteen indicators in the status group box, and
    ''' those are reset here as well.
    ''' </summary>
    Private Sub CheckBox189_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox189.CheckedChanged

        ' Pairs with CheckBox89 and FlagsValue, and also owns the sixteen Flags indicators. The on
        ' path matches the other handlers.
        If CheckBox189.Checked = True Then
            ' On this path the indicators keep whatever colours they already have, because nothing
            ' here recolours them.
            WriteINI("CheckBoxes", "CheckBox189", "1")
        Else
            ' Unlike the other handlers, this one resets the linked box and the display before
            ' writing "0". If any reset step throws, the stored setting is left as it was.
            CheckBox89.Checked = False
            ' Because the text is blanked before the loop, a failing lookup leaves mixed state.
            ' For example, if Flags7 is missing, FlagsValue is empty, Flags0 to Flags6 are
            ' LightGray, Flags8 to Flags15 keep their colours, and "0" is never written.
            FlagsValue.Text = ""
            ' The indicators Flags0 to Flags15 are looked up by name among the group box's direct
            ' children. Each of the sixteen names must exist there: a lookup that finds nothing
            ' returns Nothing, and setting BackColor on it throws.
            For k As Integer = 0 To 15
                ' Every indicator goes back to LightGray, whatever colour it showed before.
                Bq27742G1StatusGroupBox.Controls("Flags" & k).BackColor = Color.LightGray
            Next
            ' This write comes last, so it runs only after all sixteen indicators were found and
            ' recoloured without error.
            WriteINI("CheckBoxes", "CheckBox189", "0")

        End If

    End Sub

    ''' <summary>
    ''' First handler of the Bq27z561 block. Its off path matches the earlier handlers except that
    ''' the write comes before the reset, and the trailing Focus call adds a step that both paths
    ''' share.
    ''' </summary>
    Private Sub CheckBox300_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox300.CheckedChanged

        ' From here on, boxes 300 to 369 each pair with the box numbered 100 lower and with one
        ' Bq27z561_ value label. Each handler ends by calling Focus on Bq27z561R1_Panel.
        If CheckBox300.Checked = True Then
            ' After this write the handler still falls through to the Focus call below. The 187 to
            ' 189 handlers, by contrast, end right after their write.
            WriteINI("CheckBoxes", "CheckBox300", "1")
        Else
            ' Here "0" is written before the linked box is reset, so the stored setting changes
            ' even if the linked box's own handler throws.
            WriteINI("CheckBoxes", "CheckBox300", "0")
            ' Any CheckedChanged handler of CheckBox200 runs during this assignment. Whatever it
            ' writes to Bq27z561_Man_Acc_Value is then overwritten by the blanking on the next
            ' line.
            CheckBox200.Checked = False
            ' The label ends up holding an empty string, not Nothing, so code that reads its Text
            ' afterwards gets "" back.
            Bq27z561_Man_Acc_Value.Text = ""
        End If
        ' This runs after both branches, so focus is sent to the panel whether the box was checked
        ' or cleared.
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox301 with CheckBox201 and the Bq27z561_At_Rate_Value label, using the same
    ''' branch layout as CheckBox300.
    ''' </summary>
    Private Sub CheckBox301_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox301.CheckedChanged

        If CheckBox301.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox301", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox301", "0")
            CheckBox201.Checked = False
            Bq27z561_At_Rate_Value.Text = ""
        End If
        ' Control.Focus returns False and does nothing when the panel is hidden or disabled. The
        ' result is discarded here, so the handler finishes either way.
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox302 with CheckBox202 and Bq27z561_At_Rate_TtE_Value. Turning it off writes
    ''' "0", clears CheckBox202, then blanks the label.
    ''' </summary>
    Private Sub CheckBox302_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox302.CheckedChanged

        If CheckBox302.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox302", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox302", "0")
            CheckBox202.Checked = False
            Bq27z561_At_Rate_TtE_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox303 with CheckBox203 and Bq27z561_Temp_Value. It is the first handler in this
    ''' block that clears a tooltip as well as text.
    ''' </summary>
    Private Sub CheckBox303_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox303.CheckedChanged

        If CheckBox303.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox303", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox303", "0")
            CheckBox203.Checked = False
            ' Text is blanked before the tooltip, so the label is empty even if the SetToolTip
            ' call that follows fails.
            Bq27z561_Temp_Value.Text = ""
            ' Temperature labels also carry a tooltip. It is emptied along with the text so
            ' hovering over the blank label shows nothing left from the last reading.
            ToolTip.SetToolTip(Bq27z561_Temp_Value, "")
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox304 with CheckBox204 and Bq27z561_Volt_Value. Only the label text is cleared.
    ''' </summary>
    Private Sub CheckBox304_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox304.CheckedChanged

        If CheckBox304.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox304", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox304", "0")
            CheckBox204.Checked = False
            Bq27z561_Volt_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox305 with CheckBox205 and Bq27z561_Curr_Value, following the write, reset,
    ''' blank order.
    ''' </summary>
    Private Sub CheckBox305_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox305.CheckedChanged

        If CheckBox305.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox305", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox305", "0")
            CheckBox205.Checked = False
            Bq27z561_Curr_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox306 with CheckBox206 and Bq27z561_Av_Curr_Value. The key written is
    ''' "CheckBox306" in both branches.
    ''' </summary>
    Private Sub CheckBox306_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox306.CheckedChanged

        If CheckBox306.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox306", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox306", "0")
            CheckBox206.Checked = False
            Bq27z561_Av_Curr_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox307 with CheckBox207 and Bq27z561_Av_Pow_Value. The on branch only stores "1".
    ''' </summary>
    Private Sub CheckBox307_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox307.CheckedChanged

        If CheckBox307.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox307", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox307", "0")
            CheckBox207.Checked = False
            Bq27z561_Av_Pow_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox308 with CheckBox208 and Bq27z561_RSOC_Value. Clearing stores "0" before the
    ''' linked box is reset.
    ''' </summary>
    Private Sub CheckBox308_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox308.CheckedChanged

        If CheckBox308.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox308", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox308", "0")
            CheckBox208.Checked = False
            Bq27z561_RSOC_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox309 with CheckBox209 and Bq27z561_RemCap_Value. The blank line inside the
    ''' branch has no effect on the flow.
    ''' </summary>
    Private Sub CheckBox309_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox309.CheckedChanged

        If CheckBox309.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox309", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox309", "0")
            CheckBox209.Checked = False
            Bq27z561_RemCap_Value.Text = ""

        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    ''' <summary>
    ''' Links CheckBox310 with CheckBox210 and Bq27z561_FCC_Value, then sends focus to the panel on
    ''' both paths.
    ''' </summary>
    Private Sub CheckBox310_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox310.CheckedChanged

        If CheckBox310.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox310", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox310", "0")
            CheckBox210.Checked = False
            Bq27z561_FCC_Value.Text = ""

        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox311 with CheckBox211 and Bq27z561_Av_TtE_Value. The label is cleared only when
    ''' this box goes off.
    ''' </summary>
    Private Sub CheckBox311_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox311.CheckedChanged

        If CheckBox311.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox311", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox311", "0")
            CheckBox211.Checked = False
            Bq27z561_Av_TtE_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox312 with CheckBox212 and Bq27z561_Av_TtF_Value, in the same order as its
    ''' neighbours.
    ''' </summary>
    Private Sub CheckBox312_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox312.CheckedChanged

        If CheckBox312.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox312", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox312", "0")
            CheckBox212.Checked = False
            Bq27z561_Av_TtF_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox313 with CheckBox213 and Bq27z561_Max_LC_Value. Switching it on leaves the
    ''' label untouched.
    ''' </summary>
    Private Sub CheckBox313_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox313.CheckedChanged

        If CheckBox313.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox313", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox313", "0")
            CheckBox213.Checked = False
            Bq27z561_Max_LC_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox314 with CheckBox214 and Bq27z561_Max_LTtE_Value. The key is the literal
    ''' "CheckBox314".
    ''' </summary>
    Private Sub CheckBox314_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox314.CheckedChanged

        If CheckBox314.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox314", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox314", "0")
            CheckBox214.Checked = False
            Bq27z561_Max_LTtE_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox315 with CheckBox215 and Bq27z561_Volt_Hi_Set_Value. It starts a run of four
    ''' voltage threshold handlers, 315 to 318.
    ''' </summary>
    Private Sub CheckBox315_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox315.CheckedChanged

        If CheckBox315.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox315", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox315", "0")
            CheckBox215.Checked = False
            Bq27z561_Volt_Hi_Set_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox316 with CheckBox216 and Bq27z561_Volt_Hi_Cl_Value. Off writes "0", resets the
    ''' linked box and blanks the text.
    ''' </summary>
    Private Sub CheckBox316_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox316.CheckedChanged

        If CheckBox316.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox316", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox316", "0")
            CheckBox216.Checked = False
            Bq27z561_Volt_Hi_Cl_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox317 with CheckBox217 and Bq27z561_Volt_Lo_Set_Value, following the same
    ''' pattern.
    ''' </summary>
    Private Sub CheckBox317_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox317.CheckedChanged

        If CheckBox317.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox317", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox317", "0")
            CheckBox217.Checked = False
            Bq27z561_Volt_Lo_Set_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox318 with CheckBox218 and Bq27z561_Volt_Lo_Cl_Value, the last of the voltage
    ''' threshold run.
    ''' </summary>
    Private Sub CheckBox318_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox318.CheckedChanged

        If CheckBox318.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox318", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox318", "0")
            CheckBox218.Checked = False
            Bq27z561_Volt_Lo_Cl_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox319 with CheckBox219 and Bq27z561_Temp_Hi_Set_Value. It starts a run of four
    ''' handlers, 319 to 322, that each clear a tooltip too.
    ''' </summary>
    Private Sub CheckBox319_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox319.CheckedChanged

        If CheckBox319.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox319", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox319", "0")
            CheckBox219.Checked = False
            Bq27z561_Temp_Hi_Set_Value.Text = ""
            ' Temperature threshold labels carry a tooltip too and are cleared the same way as the
            ' reading labels.
            ToolTip.SetToolTip(Bq27z561_Temp_Hi_Set_Value, "")
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox320 with CheckBox220 and Bq27z561_Temp_Hi_Cl_Value, clearing both its text and
    ''' its tooltip when switched off.
    ''' </summary>
    Private Sub CheckBox320_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox320.CheckedChanged

        If CheckBox320.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox320", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox320", "0")
            CheckBox220.Checked = False
            Bq27z561_Temp_Hi_Cl_Value.Text = ""
            ' The tooltip is cleared on the same label whose text was just blanked, keeping the
            ' two in step.
            ToolTip.SetToolTip(Bq27z561_Temp_Hi_Cl_Value, "")
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox321 with CheckBox221 and Bq27z561_Temp_Lo_Set_Value. When it goes off, text
    ''' and tooltip are both emptied.
    ''' </summary>
    Private Sub CheckBox321_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox321.CheckedChanged

        If CheckBox321.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox321", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox321", "0")
            CheckBox221.Checked = False
            Bq27z561_Temp_Lo_Set_Value.Text = ""
            ToolTip.SetToolTip(Bq27z561_Temp_Lo_Set_Value, "")
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox322 with CheckBox222 and Bq27z561_Temp_Lo_Cl_Value, the last of the four
    ''' threshold handlers that clear tooltips.
    ''' </summary>
    Private Sub CheckBox322_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox322.CheckedChanged

        If CheckBox322.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox322", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox322", "0")
            CheckBox222.Checked = False
            Bq27z561_Temp_Lo_Cl_Value.Text = ""
            ToolTip.SetToolTip(Bq27z561_Temp_Lo_Cl_Value, "")
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox323 with CheckBox223 and Bq27z561_SOC_d_Set_Value. Only the text is cleared
    ''' here.
    ''' </summary>
    Private Sub CheckBox323_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox323.CheckedChanged

        If CheckBox323.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox323", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox323", "0")
            CheckBox223.Checked = False
            Bq27z561_SOC_d_Set_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox324 with CheckBox224 and Bq27z561_BTP_Dsg_Set_Value, using the same write,
    ''' reset, blank order.
    ''' </summary>
    Private Sub CheckBox324_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox324.CheckedChanged

        If CheckBox324.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox324", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox324", "0")
            CheckBox224.Checked = False
            Bq27z561_BTP_Dsg_Set_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox325 with CheckBox225 and Bq27z561_BTP_Chg_Set_Value. The on path stores "1"
    ''' and nothing else.
    ''' </summary>
    Private Sub CheckBox325_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox325.CheckedChanged

        If CheckBox325.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox325", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox325", "0")
            CheckBox225.Checked = False
            Bq27z561_BTP_Chg_Set_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox326 with CheckBox226 and Bq27z561_Chg_Cur_Value. Clearing stores "0" first.
    ''' </summary>
    Private Sub CheckBox326_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox326.CheckedChanged

        If CheckBox326.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox326", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox326", "0")
            CheckBox226.Checked = False
            Bq27z561_Chg_Cur_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox327 with CheckBox227 and Bq27z561_Chg_Volt_Value, then focuses the panel on
    ''' both paths.
    ''' </summary>
    Private Sub CheckBox327_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox327.CheckedChanged

        If CheckBox327.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox327", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox327", "0")
            CheckBox227.Checked = False
            Bq27z561_Chg_Volt_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox328 with CheckBox228 and Bq27z561_Max_Cur_Value. The label is blanked only on
    ''' the off path.
    ''' </summary>
    Private Sub CheckBox328_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox328.CheckedChanged

        If CheckBox328.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox328", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox328", "0")
            CheckBox228.Checked = False
            Bq27z561_Max_Cur_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox329 with CheckBox229 and Bq27z561_Cycle_Cnt_Value, in the same order as the
    ''' neighbouring handlers.
    ''' </summary>
    Private Sub CheckBox329_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox329.CheckedChanged

        If CheckBox329.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox329", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox329", "0")
            CheckBox229.Checked = False
            Bq27z561_Cycle_Cnt_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox330 with CheckBox230 and Bq27z561_SoH_Value. The key is the literal
    ''' "CheckBox330".
    ''' </summary>
    Private Sub CheckBox330_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox330.CheckedChanged

        If CheckBox330.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox330", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox330", "0")
            CheckBox230.Checked = False
            Bq27z561_SoH_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox331 with CheckBox231 and Bq27z561_Cell1_Volt_Value, the first of three Cell1
    ''' handlers, 331 to 333.
    ''' </summary>
    Private Sub CheckBox331_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox331.CheckedChanged

        If CheckBox331.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox331", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox331", "0")
            CheckBox231.Checked = False
            Bq27z561_Cell1_Volt_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox332 with CheckBox232 and Bq27z561_Cell1_Cur_Value. Off writes "0", resets the
    ''' linked box and blanks the text.
    ''' </summary>
    Private Sub CheckBox332_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox332.CheckedChanged

        If CheckBox332.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox332", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox332", "0")
            CheckBox232.Checked = False
            Bq27z561_Cell1_Cur_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox333 with CheckBox233 and Bq27z561_Cell1_Pow_Value, following the same pattern.
    ''' </summary>
    Private Sub CheckBox333_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox333.CheckedChanged

        If CheckBox333.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox333", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox333", "0")
            CheckBox233.Checked = False
            Bq27z561_Cell1_Pow_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox334 with CheckBox234 and Bq27z561_Pow_Value. Only the label text is cleared.
    ''' </summary>
    Private Sub CheckBox334_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox334.CheckedChanged

        If CheckBox334.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox334", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox334", "0")
            CheckBox234.Checked = False
            Bq27z561_Pow_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox335 with CheckBox235 and Bq27z561_Int_Temp_Value. It starts a run of three
    ''' handlers, 335 to 337, that clear a tooltip too.
    ''' </summary>
    Private Sub CheckBox335_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox335.CheckedChanged

        If CheckBox335.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox335", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox335", "0")
            CheckBox235.Checked = False
            Bq27z561_Int_Temp_Value.Text = ""
            ' As with the other temperature labels, the tooltip is cleared together with the text.
            ToolTip.SetToolTip(Bq27z561_Int_Temp_Value, "")
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox336 with CheckBox236 and Bq27z561_TS1_Temp_Value, emptying text and then
    ''' tooltip when switched off.
    ''' </summary>
    Private Sub CheckBox336_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox336.CheckedChanged

        If CheckBox336.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox336", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox336", "0")
            CheckBox236.Checked = False
            Bq27z561_TS1_Temp_Value.Text = ""
            ToolTip.SetToolTip(Bq27z561_TS1_Temp_Value, "")
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox337 with CheckBox237 and Bq27z561_Cell_Temp_Value. Its label's tooltip is
    ''' cleared along with the text.
    ''' </summary>
    Private Sub CheckBox337_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox337.CheckedChanged

        If CheckBox337.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox337", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox337", "0")
            CheckBox237.Checked = False
            Bq27z561_Cell_Temp_Value.Text = ""
            ToolTip.SetToolTip(Bq27z561_Cell_Temp_Value, "")
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox338 with CheckBox238 and Bq27z561_Cell1_RawV_Value. From here on, only text is
    ''' cleared until the 350 and 351 handlers.
    ''' </summary>
    Private Sub CheckBox338_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox338.CheckedChanged

        If CheckBox338.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox338", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox338", "0")
            CheckBox238.Checked = False
            Bq27z561_Cell1_RawV_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox339 with CheckBox239 and Bq27z561_Wake_CompCurr_Value, in the same write,
    ''' reset, blank order.
    ''' </summary>
    Private Sub CheckBox339_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox339.CheckedChanged

        If CheckBox339.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox339", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox339", "0")
            CheckBox239.Checked = False
            Bq27z561_Wake_CompCurr_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox340 with CheckBox240 and Bq27z561_Flt_RemQ_Value. It is the first of four Flt
    ''' handlers, 340 to 343.
    ''' </summary>
    Private Sub CheckBox340_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox340.CheckedChanged

        If CheckBox340.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox340", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox340", "0")
            CheckBox240.Checked = False
            Bq27z561_Flt_RemQ_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox341 with CheckBox241 and Bq27z561_Flt_RemE_Value. Switching it on leaves the
    ''' label as it is.
    ''' </summary>
    Private Sub CheckBox341_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox341.CheckedChanged

        If CheckBox341.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox341", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox341", "0")
            CheckBox241.Checked = False
            Bq27z561_Flt_RemE_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox342 with CheckBox242 and Bq27z561_Flt_FCQ_Value. Clearing stores "0" before
    ''' anything else.
    ''' </summary>
    Private Sub CheckBox342_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox342.CheckedChanged

        If CheckBox342.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox342", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox342", "0")
            CheckBox242.Checked = False
            Bq27z561_Flt_FCQ_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox343 with CheckBox243 and Bq27z561_Flt_FCE_Value. The blank line before the
    ''' Focus call does not change the flow.
    ''' </summary>
    Private Sub CheckBox343_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox343.CheckedChanged

        If CheckBox343.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox343", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox343", "0")
            CheckBox243.Checked = False
            Bq27z561_Flt_FCE_Value.Text = ""
        End If

        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox344 with CheckBox244 and Bq27z561_True_RQ_Value. It is the first of the True
    ''' handlers, which resume at 348.
    ''' </summary>
    Private Sub CheckBox344_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox344.CheckedChanged

        If CheckBox344.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox344", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox344", "0")
            CheckBox244.Checked = False
            Bq27z561_True_RQ_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox345 with CheckBox245 and Bq27z561_True_RE_Value, using the same branch layout.
    ''' </summary>
    Private Sub CheckBox345_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox345.CheckedChanged

        If CheckBox345.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox345", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox345", "0")
            CheckBox245.Checked = False
            Bq27z561_True_RE_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox346 with CheckBox246 and Bq27z561_InitQ_Value. Only the text is blanked when
    ''' it goes off.
    ''' </summary>
    Private Sub CheckBox346_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox346.CheckedChanged

        If CheckBox346.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox346", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox346", "0")
            CheckBox246.Checked = False
            Bq27z561_InitQ_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox347 with CheckBox247 and Bq27z561_InitE_Value. The key is the literal
    ''' "CheckBox347".
    ''' </summary>
    Private Sub CheckBox347_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox347.CheckedChanged

        If CheckBox347.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox347", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox347", "0")
            CheckBox247.Checked = False
            Bq27z561_InitE_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox348 with CheckBox248 and Bq27z561_True_FCQ_Value, following the same order.
    ''' </summary>
    Private Sub CheckBox348_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox348.CheckedChanged

        If CheckBox348.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox348", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox348", "0")
            CheckBox248.Checked = False
            Bq27z561_True_FCQ_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox349 with CheckBox249 and Bq27z561_True_FCE_Value. The on path stores "1" and
    ''' goes straight to Focus.
    ''' </summary>
    Private Sub CheckBox349_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox349.CheckedChanged

        If CheckBox349.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox349", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox349", "0")
            CheckBox249.Checked = False
            Bq27z561_True_FCE_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox350 with CheckBox250 and Bq27z561_T_sim_Value. Its label's tooltip is emptied
    ''' together with the text.
    ''' </summary>
    Private Sub CheckBox350_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox350.CheckedChanged

        If CheckBox350.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox350", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox350", "0")
            CheckBox250.Checked = False
            Bq27z561_T_sim_Value.Text = ""
            ToolTip.SetToolTip(Bq27z561_T_sim_Value, "")
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox351 with CheckBox251 and Bq27z561_T_amb_Value, the last handler here that also
    ''' clears a tooltip.
    ''' </summary>
    Private Sub CheckBox351_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox351.CheckedChanged

        If CheckBox351.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox351", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox351", "0")
            CheckBox251.Checked = False
            Bq27z561_T_amb_Value.Text = ""
            ToolTip.SetToolTip(Bq27z561_T_amb_Value, "")
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox352 with CheckBox252 and Bq27z561_Cell1_RaScal_Value. Only the text is
    ''' cleared.
    ''' </summary>
    Private Sub CheckBox352_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox352.CheckedChanged

        If CheckBox352.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox352", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox352", "0")
            CheckBox252.Checked = False
            Bq27z561_Cell1_RaScal_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox353 with CheckBox253 and Bq27z561_Cell1_CompRes_Value, in the usual write,
    ''' reset, blank order.
    ''' </summary>
    Private Sub CheckBox353_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox353.CheckedChanged

        If CheckBox353.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox353", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox353", "0")
            CheckBox253.Checked = False
            Bq27z561_Cell1_CompRes_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox354 with CheckBox254 and Bq27z561_PackGr_Value. Off writes "0" before
    ''' resetting CheckBox254.
    ''' </summary>
    Private Sub CheckBox354_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox354.CheckedChanged

        If CheckBox354.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox354", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox354", "0")
            CheckBox254.Checked = False
            Bq27z561_PackGr_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox355 with CheckBox255 and Bq27z561_Cell1Gr_Value. Both paths end by focusing
    ''' the panel.
    ''' </summary>
    Private Sub CheckBox355_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox355.CheckedChanged

        If CheckBox355.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox355", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox355", "0")
            CheckBox255.Checked = False
            Bq27z561_Cell1Gr_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox356 with CheckBox256 and Bq27z561_State_Time_Value, using the same pattern as
    ''' its neighbours.
    ''' </summary>
    Private Sub CheckBox356_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox356.CheckedChanged

        If CheckBox356.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox356", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox356", "0")
            CheckBox256.Checked = False
            Bq27z561_State_Time_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox357 with CheckBox257 and Bq27z561_Cell1DOD0_Value. It starts the DOD0 group,
    ''' which runs to 360.
    ''' </summary>
    Private Sub CheckBox357_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox357.CheckedChanged

        If CheckBox357.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox357", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox357", "0")
            CheckBox257.Checked = False
            Bq27z561_Cell1DOD0_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox358 with CheckBox258 and Bq27z561_DOD0_PQ_Value. Only the label text is
    ''' blanked.
    ''' </summary>
    Private Sub CheckBox358_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox358.CheckedChanged

        If CheckBox358.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox358", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox358", "0")
            CheckBox258.Checked = False
            Bq27z561_DOD0_PQ_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox359 with CheckBox259 and Bq27z561_DOD0_PE_Value, in the same order.
    ''' </summary>
    Private Sub CheckBox359_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox359.CheckedChanged

        If CheckBox359.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox359", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox359", "0")
            CheckBox259.Checked = False
            Bq27z561_DOD0_PE_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox360 with CheckBox260 and Bq27z561_DOD0_Time_Value. The key is the literal
    ''' "CheckBox360".
    ''' </summary>
    Private Sub CheckBox360_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox360.CheckedChanged

        If CheckBox360.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox360", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox360", "0")
            CheckBox260.Checked = False
            Bq27z561_DOD0_Time_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox361 with CheckBox261 and Bq27z561_Cell1_DODEOC_Value. Clearing stores "0"
    ''' first.
    ''' </summary>
    Private Sub CheckBox361_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox361.CheckedChanged

        If CheckBox361.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox361", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox361", "0")
            CheckBox261.Checked = False
            Bq27z561_Cell1_DODEOC_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox362 with CheckBox262 and Bq27z561_Cell1_QMax_Value. It is the first of four
    ''' QMax handlers, 362 to 365.
    ''' </summary>
    Private Sub CheckBox362_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox362.CheckedChanged

        If CheckBox362.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox362", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox362", "0")
            CheckBox262.Checked = False
            Bq27z561_Cell1_QMax_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox363 with CheckBox263 and Bq27z561_Cell1_QMaxDOD0_Value, following the same
    ''' branch layout.
    ''' </summary>
    Private Sub CheckBox363_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox363.CheckedChanged

        If CheckBox363.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox363", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox363", "0")
            CheckBox263.Checked = False
            Bq27z561_Cell1_QMaxDOD0_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox364 with CheckBox264 and Bq27z561_QMaxPQ_Value. Switching it on leaves the
    ''' label untouched.
    ''' </summary>
    Private Sub CheckBox364_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox364.CheckedChanged

        If CheckBox364.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox364", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox364", "0")
            CheckBox264.Checked = False
            Bq27z561_QMaxPQ_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox365 with CheckBox265 and Bq27z561_QMax_Time_Value. Off writes "0", resets the
    ''' linked box and blanks the text.
    ''' </summary>
    Private Sub CheckBox365_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox365.CheckedChanged

        If CheckBox365.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox365", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox365", "0")
            CheckBox265.Checked = False
            Bq27z561_QMax_Time_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox366 with CheckBox266 and Bq27z561_Temp_k_Value. This handler clears the
    ''' label's text only.
    ''' </summary>
    Private Sub CheckBox366_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox366.CheckedChanged

        If CheckBox366.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox366", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox366", "0")
            CheckBox266.Checked = False
            Bq27z561_Temp_k_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox367 with CheckBox267 and Bq27z561_Temp_a_Value, in the same order as
    ''' CheckBox366.
    ''' </summary>
    Private Sub CheckBox367_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox367.CheckedChanged

        If CheckBox367.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox367", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox367", "0")
            CheckBox267.Checked = False
            Bq27z561_Temp_a_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox368 with CheckBox268 and Bq27z561_Cell1_RawDOD_Value. Only the text is
    ''' cleared.
    ''' </summary>
    Private Sub CheckBox368_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox368.CheckedChanged

        If CheckBox368.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox368", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox368", "0")
            CheckBox268.Checked = False
            Bq27z561_Cell1_RawDOD_Value.Text = ""
        End If
        Bq27z561R1_Panel.Focus()

    End Sub

    ''' <summary>
    ''' Links CheckBox369 with CheckBox269 and Bq27z561_SoH_FC_25CQ_Value. It is the
    ''' highest-numbered handler in this region.
    ''' </summary>
    Private Sub CheckBox369_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox369.CheckedChanged

        If CheckBox369.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox369", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox369", "0")
            CheckBox269.Checked = False
            Bq27z561_SoH_FC_25CQ_Value.Text = ""
        End If
        ' As in every handler from CheckBox300 on, the panel Focus call runs after both branches,
        ' whichever way the box changed.
        Bq27z561R1_Panel.Focus()

    End Sub



#End Region

End Class
