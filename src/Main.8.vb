' Reacts to user toggles of many check boxes on the Main form by passing each box's new state to
' WriteINI. The section is always "CheckBoxes", the key is the box's own name, and the value is
' "1" or "0". Checking a box numbered 225 to 270 also checks its partner numbered 100 higher, and
' checking any lifetime log box also checks the scan box of its block. Unchecking a scan box
' builds control names from an index, unchecks each log box and blanks each value label, so the
' log boxes' own handlers run nested inside it. Each handler ends by asking a panel for focus:
' Bq27z561R1_Panel for the 225 to 270 group and Bq40z50_Panel for the lifetime blocks.
Imports Microsoft.Win32
Imports System.Management

Partial Public Class Main
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Checking 225 forces 325 on. Setting Checked on a box that was off raises that box's own
    ''' CheckedChanged synchronously, so its handler runs before the "1" for 225 is recorded below.
    ''' Unchecking 225 leaves 325 as it is, so the link only ever turns the partner on.
    ''' </summary>
    Private Sub CheckBox225_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox225.CheckedChanged
        If CheckBox225.Checked Then
            CheckBox325.Checked = True
            WriteINI("CheckBoxes", "CheckBox225", "1")
        Else
            ' Only the state of 225 is recorded here, and nothing in this branch touches 325, so
            ' the pair can end up with 225 off and 325 on.
            WriteINI("CheckBoxes", "CheckBox225", "0")
        End If
        ' Runs on both branches, after the state is recorded, so focus is requested whichever way
        ' the box was toggled.
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 226 pairs with 326, following the same offset of 100. If 326 is already checked, the
    ''' assignment below changes nothing and raises no event.
    ''' </summary>
    Private Sub CheckBox226_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox226.CheckedChanged
        If CheckBox226.Checked Then
            CheckBox326.Checked = True
            WriteINI("CheckBoxes", "CheckBox226", "1")
        Else
            ' The key is the literal text "CheckBox226". Renaming the control without editing both
            ' strings would keep recording under the old name.
            WriteINI("CheckBoxes", "CheckBox226", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 227 drives 327. The partner is reached by its field name rather than computed, so the offset
    ''' of 100 exists only in the text of each handler.
    ''' </summary>
    Private Sub CheckBox227_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox227.CheckedChanged
        If CheckBox227.Checked Then
            CheckBox327.Checked = True
            WriteINI("CheckBoxes", "CheckBox227", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox227", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 228 drives 328. The Handles clause binds the event itself, so the handler fires for
    ''' programmatic changes to CheckBox228.Checked as well as for clicks.
    ''' </summary>
    Private Sub CheckBox228_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox228.CheckedChanged
        If CheckBox228.Checked Then
            CheckBox328.Checked = True
            WriteINI("CheckBoxes", "CheckBox228", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox228", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 229 drives 329. Any code that sets CheckBox229.Checked to True, not only a click, also
    ''' checks 329 and records "1".
    ''' </summary>
    Private Sub CheckBox229_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox229.CheckedChanged
        If CheckBox229.Checked Then
            CheckBox329.Checked = True
            WriteINI("CheckBoxes", "CheckBox229", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox229", "0")
        End If
        ' Focus goes to Bq27z561R1_Panel here, not to the Bq40z50_Panel used by the lifetime
        ' handlers further down.
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 230 drives 330. The state string is "1" for checked and "0" for unchecked, and no other
    ''' value is written by these handlers.
    ''' </summary>
    Private Sub CheckBox230_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox230.CheckedChanged
        If CheckBox230.Checked Then
            CheckBox330.Checked = True
            WriteINI("CheckBoxes", "CheckBox230", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox230", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 231 drives 331. With 331 off, checking 231 first runs 331's handler, then records "1" for
    ''' 231, then requests focus. With 331 already on, only the last two steps happen.
    ''' </summary>
    Private Sub CheckBox231_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox231.CheckedChanged
        If CheckBox231.Checked Then
            CheckBox331.Checked = True
            WriteINI("CheckBoxes", "CheckBox231", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox231", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 232 drives 332. The handler never reads the partner's state, so a 332 cleared later stays
    ''' cleared until 232 is turned off and on again.
    ''' </summary>
    Private Sub CheckBox232_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox232.CheckedChanged
        If CheckBox232.Checked Then
            CheckBox332.Checked = True
            WriteINI("CheckBoxes", "CheckBox232", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox232", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 233 drives 333. Within this handler the link runs one way only, from the 2xx box to the 3xx
    ''' box.
    ''' </summary>
    Private Sub CheckBox233_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox233.CheckedChanged
        If CheckBox233.Checked Then
            CheckBox333.Checked = True
            WriteINI("CheckBoxes", "CheckBox233", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox233", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 234 drives 334. Every call in this file uses the section "CheckBoxes", so each key must be
    ''' unique across all these check boxes.
    ''' </summary>
    Private Sub CheckBox234_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox234.CheckedChanged
        If CheckBox234.Checked Then
            CheckBox334.Checked = True
            WriteINI("CheckBoxes", "CheckBox234", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox234", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 235 drives 335. The number in the key must match this control; a key naming another box
    ''' would overwrite that box's saved state.
    ''' </summary>
    Private Sub CheckBox235_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox235.CheckedChanged
        If CheckBox235.Checked Then
            CheckBox335.Checked = True
            WriteINI("CheckBoxes", "CheckBox235", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox235", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 236 drives 336. The partner number is this box's number plus 100, here 236 + 100 = 336.
    ''' </summary>
    Private Sub CheckBox236_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox236.CheckedChanged
        If CheckBox236.Checked Then
            CheckBox336.Checked = True
            WriteINI("CheckBoxes", "CheckBox236", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox236", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    Private Sub CheckBox237_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox237.CheckedChanged
        If CheckBox237.Checked Then
            CheckBox337.Checked = True
            WriteINI("CheckBoxes", "CheckBox237", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox237", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 238 drives 338. The write happens after the partner is set, so if the partner's handler
    ''' throws, no "1" is recorded for 238.
    ''' </summary>
    Private Sub CheckBox238_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox238.CheckedChanged
        If CheckBox238.Checked Then
            CheckBox338.Checked = True
            WriteINI("CheckBoxes", "CheckBox238", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox238", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    Private Sub CheckBox239_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox239.CheckedChanged
        If CheckBox239.Checked Then
            CheckBox339.Checked = True
            WriteINI("CheckBoxes", "CheckBox239", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox239", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 240 drives 340. The If tests only Checked; unlike the LT3 boxes further down, visibility
    ''' plays no part in this group.
    ''' </summary>
    Private Sub CheckBox240_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox240.CheckedChanged
        If CheckBox240.Checked Then
            CheckBox340.Checked = True
            WriteINI("CheckBoxes", "CheckBox240", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox240", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    Private Sub CheckBox241_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox241.CheckedChanged
        If CheckBox241.Checked Then
            CheckBox341.Checked = True
            WriteINI("CheckBoxes", "CheckBox241", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox241", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 242 drives 342. Both branches reach the same Focus call, which sits outside the If.
    ''' </summary>
    Private Sub CheckBox242_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox242.CheckedChanged
        If CheckBox242.Checked Then
            CheckBox342.Checked = True
            WriteINI("CheckBoxes", "CheckBox242", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox242", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    Private Sub CheckBox243_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox243.CheckedChanged
        If CheckBox243.Checked Then
            CheckBox343.Checked = True
            WriteINI("CheckBoxes", "CheckBox243", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox243", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 244 drives 344. Setting 344 to True again changes nothing, so repeated checks of 244 leave
    ''' 344 checked and raise no further event on it.
    ''' </summary>
    Private Sub CheckBox244_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox244.CheckedChanged
        If CheckBox244.Checked Then
            CheckBox344.Checked = True
            WriteINI("CheckBoxes", "CheckBox244", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox244", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    Private Sub CheckBox245_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox245.CheckedChanged
        If CheckBox245.Checked Then
            CheckBox345.Checked = True
            WriteINI("CheckBoxes", "CheckBox245", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox245", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 246 drives 346. Checked is a Boolean, so a box in the indeterminate state would also take
    ''' this branch and be recorded as "1".
    ''' </summary>
    Private Sub CheckBox246_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox246.CheckedChanged
        If CheckBox246.Checked Then
            CheckBox346.Checked = True
            WriteINI("CheckBoxes", "CheckBox246", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox246", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    Private Sub CheckBox247_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox247.CheckedChanged
        If CheckBox247.Checked Then
            CheckBox347.Checked = True
            WriteINI("CheckBoxes", "CheckBox247", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox247", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 248 drives 348. CheckedChanged fires after Checked already holds the new value, so the
    ''' record for 248 reflects its state after the change.
    ''' </summary>
    Private Sub CheckBox248_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox248.CheckedChanged
        If CheckBox248.Checked Then
            CheckBox348.Checked = True
            WriteINI("CheckBoxes", "CheckBox248", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox248", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    Private Sub CheckBox249_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox249.CheckedChanged
        If CheckBox249.Checked Then
            CheckBox349.Checked = True
            WriteINI("CheckBoxes", "CheckBox249", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox249", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 250 drives 350. This group spans 225 to 270, and the partners span 325 to 370.
    ''' </summary>
    Private Sub CheckBox250_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox250.CheckedChanged
        If CheckBox250.Checked Then
            CheckBox350.Checked = True
            WriteINI("CheckBoxes", "CheckBox250", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox250", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    Private Sub CheckBox251_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox251.CheckedChanged
        If CheckBox251.Checked Then
            CheckBox351.Checked = True
            WriteINI("CheckBoxes", "CheckBox251", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox251", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 252 drives 352. The value written depends only on 252's own state, never on whether 352 was
    ''' already checked.
    ''' </summary>
    Private Sub CheckBox252_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox252.CheckedChanged
        If CheckBox252.Checked Then
            CheckBox352.Checked = True
            WriteINI("CheckBoxes", "CheckBox252", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox252", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    Private Sub CheckBox253_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox253.CheckedChanged
        If CheckBox253.Checked Then
            CheckBox353.Checked = True
            WriteINI("CheckBoxes", "CheckBox253", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox253", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 254 drives 354. Clearing 254 writes "0" for 254 alone; 354 keeps whatever state it had, and
    ''' nothing is written for it here.
    ''' </summary>
    Private Sub CheckBox254_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox254.CheckedChanged
        If CheckBox254.Checked Then
            CheckBox354.Checked = True
            WriteINI("CheckBoxes", "CheckBox254", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox254", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    Private Sub CheckBox255_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox255.CheckedChanged
        If CheckBox255.Checked Then
            CheckBox355.Checked = True
            WriteINI("CheckBoxes", "CheckBox255", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox255", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 256 drives 356. Neither sender nor e is read, because each box has its own handler, so the
    ''' target control is fixed in the code rather than found from sender.
    ''' </summary>
    Private Sub CheckBox256_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox256.CheckedChanged
        If CheckBox256.Checked Then
            CheckBox356.Checked = True
            WriteINI("CheckBoxes", "CheckBox256", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox256", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    Private Sub CheckBox257_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox257.CheckedChanged
        If CheckBox257.Checked Then
            CheckBox357.Checked = True
            WriteINI("CheckBoxes", "CheckBox257", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox257", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 258 drives 358. Focus is requested after the write, so an exception from WriteINI skips the
    ''' focus call.
    ''' </summary>
    Private Sub CheckBox258_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox258.CheckedChanged
        If CheckBox258.Checked Then
            CheckBox358.Checked = True
            WriteINI("CheckBoxes", "CheckBox258", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox258", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    Private Sub CheckBox259_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox259.CheckedChanged
        If CheckBox259.Checked Then
            CheckBox359.Checked = True
            WriteINI("CheckBoxes", "CheckBox259", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox259", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 260 drives 360. Toggling 260 on, off and on again records "1", "0", "1", and 360 stays
    ''' checked from the first check onward.
    ''' </summary>
    Private Sub CheckBox260_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox260.CheckedChanged
        If CheckBox260.Checked Then
            CheckBox360.Checked = True
            WriteINI("CheckBoxes", "CheckBox260", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox260", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    Private Sub CheckBox261_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox261.CheckedChanged
        If CheckBox261.Checked Then
            CheckBox361.Checked = True
            WriteINI("CheckBoxes", "CheckBox261", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox261", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 262 drives 362. Adding a new pair means adding a handler like this one, with both control
    ''' names and both key strings updated.
    ''' </summary>
    Private Sub CheckBox262_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox262.CheckedChanged
        If CheckBox262.Checked Then
            CheckBox362.Checked = True
            WriteINI("CheckBoxes", "CheckBox262", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox262", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    Private Sub CheckBox263_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox263.CheckedChanged
        If CheckBox263.Checked Then
            CheckBox363.Checked = True
            WriteINI("CheckBoxes", "CheckBox263", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox263", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 264 drives 364. Both string literals must match each other and the control name so that "1"
    ''' and "0" land under the same key.
    ''' </summary>
    Private Sub CheckBox264_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox264.CheckedChanged
        If CheckBox264.Checked Then
            CheckBox364.Checked = True
            WriteINI("CheckBoxes", "CheckBox264", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox264", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    Private Sub CheckBox265_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox265.CheckedChanged
        If CheckBox265.Checked Then
            CheckBox365.Checked = True
            WriteINI("CheckBoxes", "CheckBox265", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox265", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 266 drives 366. If both are cleared, re-checking 266 alone turns 366 back on.
    ''' </summary>
    Private Sub CheckBox266_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox266.CheckedChanged
        If CheckBox266.Checked Then
            CheckBox366.Checked = True
            WriteINI("CheckBoxes", "CheckBox266", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox266", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    Private Sub CheckBox267_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox267.CheckedChanged
        If CheckBox267.Checked Then
            CheckBox367.Checked = True
            WriteINI("CheckBoxes", "CheckBox267", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox267", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 268 drives 368. The partner assignment is inside the checked branch, so a programmatic
    ''' uncheck of 268 runs only the "0" write and the focus call.
    ''' </summary>
    Private Sub CheckBox268_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox268.CheckedChanged
        If CheckBox268.Checked Then
            CheckBox368.Checked = True
            WriteINI("CheckBoxes", "CheckBox268", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox268", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    Private Sub CheckBox269_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox269.CheckedChanged
        If CheckBox269.Checked Then
            CheckBox369.Checked = True
            WriteINI("CheckBoxes", "CheckBox269", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox269", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' 270 drives 370, the last pair in this group. The lifetime handlers that follow use a
    ''' different rule, tying many log boxes to one scan box.
    ''' </summary>
    Private Sub CheckBox270_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox270.CheckedChanged
        If CheckBox270.Checked Then
            CheckBox370.Checked = True
            WriteINI("CheckBoxes", "CheckBox270", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox270", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Checking any of the 19 LT1 log boxes turns on CheckBox_Scan_LT1. If the scan box was off,
    ''' its handler runs first and records "1" for the scan box before this box's "1" is written.
    ''' </summary>
    Private Sub CheckBox_LT1_Log_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_1.CheckedChanged
        If CheckBox_LT1_Log_1.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_1", "1")
        Else
            ' Unchecking a log box leaves the scan box checked, so the scan box can stay on with
            ' none of its 19 log boxes selected.
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_1", "0")

        End If
        ' Focus goes to Bq40z50_Panel for every lifetime block. When this handler runs inside the
        ' scan box's clearing loop, focus is requested once for each log box that actually
        ' changes.
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' When the scan box is already checked, the assignment below has no effect and only this box's
    ''' key is written.
    ''' </summary>
    Private Sub CheckBox_LT1_Log_2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_2.CheckedChanged
        If CheckBox_LT1_Log_2.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_2", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_2", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT1_Log_3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_3.CheckedChanged
        If CheckBox_LT1_Log_3.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_3", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_3", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' This handler also runs when CheckBox_Scan_LT1 is unchecked and its loop clears Log_4; it
    ''' then takes the else branch and writes "0".
    ''' </summary>
    Private Sub CheckBox_LT1_Log_4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_4.CheckedChanged
        If CheckBox_LT1_Log_4.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_4", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_4", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT1_Log_5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_5.CheckedChanged
        If CheckBox_LT1_Log_5.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_5", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_5", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' No path here unchecks the scan box. Setting it to True sends the scan handler down its
    ''' checked branch, so this handler never starts the clearing loop and the two cannot recurse.
    ''' </summary>
    Private Sub CheckBox_LT1_Log_6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_6.CheckedChanged
        If CheckBox_LT1_Log_6.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_6", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_6", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT1_Log_7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_7.CheckedChanged
        If CheckBox_LT1_Log_7.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_7", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_7", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' This control's Name must equal the string the scan handler builds for i = 8,
    ''' "CheckBox_LT1_Log_8", or the loop will not find it.
    ''' </summary>
    Private Sub CheckBox_LT1_Log_8_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_8.CheckedChanged
        If CheckBox_LT1_Log_8.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_8", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_8", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT1_Log_9_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_9.CheckedChanged
        If CheckBox_LT1_Log_9.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_9", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_9", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' The loop builds "CheckBox_LT1_Log_10" with i.ToString, so lookups depend on a plain decimal
    ''' suffix with no zero padding.
    ''' </summary>
    Private Sub CheckBox_LT1_Log_10_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_10.CheckedChanged
        If CheckBox_LT1_Log_10.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_10", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_10", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT1_Log_11_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_11.CheckedChanged
        If CheckBox_LT1_Log_11.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_11", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_11", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT1_Log_12_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_12.CheckedChanged
        If CheckBox_LT1_Log_12.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_12", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_12", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT1_Log_13_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_13.CheckedChanged
        If CheckBox_LT1_Log_13.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_13", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_13", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT1_Log_14_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_14.CheckedChanged
        If CheckBox_LT1_Log_14.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_14", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_14", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT1_Log_15_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_15.CheckedChanged
        If CheckBox_LT1_Log_15.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_15", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_15", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT1_Log_16_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_16.CheckedChanged
        If CheckBox_LT1_Log_16.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_16", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_16", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT1_Log_17_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_17.CheckedChanged
        If CheckBox_LT1_Log_17.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_17", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_17", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Label_LT1_Val_18 is not touched here; only the scan box's handler blanks the value labels.
    ''' </summary>
    Private Sub CheckBox_LT1_Log_18_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_18.CheckedChanged
        If CheckBox_LT1_Log_18.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_18", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_18", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Log_19 is the highest index, and the scan handler loops 1 To 19, so a 20th box would need
    ''' both its own handler and a larger loop bound.
    ''' </summary>
    Private Sub CheckBox_LT1_Log_19_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT1_Log_19.CheckedChanged
        If CheckBox_LT1_Log_19.Checked Then
            CheckBox_Scan_LT1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_19", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT1_Log_19", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Switches the whole LT1 block. Turning it on only records "1", while turning it off also
    ''' clears every log box and value label in LifetimeDataBlock1_GroupBox.
    ''' </summary>
    Private Sub CheckBox_Scan_LT1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_Scan_LT1.CheckedChanged
        If CheckBox_Scan_LT1.Checked Then
            WriteINI("CheckBoxes", "CheckBox_Scan_LT1", "1")
        Else
            ' The scan box's "0" is written before the loop, so it is recorded ahead of the "0"s
            ' the log boxes' handlers write as they are cleared.
            WriteINI("CheckBoxes", "CheckBox_Scan_LT1", "0")
            ' Example: with Log_3 and Log_7 checked, the loop assigns False to all 19 boxes, but
            ' only Log_3 and Log_7 change, so only their handlers run and write "0"; all 19 labels
            ' are still blanked.
            For i = 1 To 19
                ' Controls(name) searches only the group box's direct children. A missing name
                ' returns Nothing, and reading .Checked then throws NullReferenceException, so
                ' every box from Log_1 to Log_19 must sit directly in this group box.
                CType(LifetimeDataBlock1_GroupBox.Controls("CheckBox_LT1_Log_" + i.ToString), CheckBox).Checked = False
                ' The same lookup rule applies to Label_LT1_Val_1 through Label_LT1_Val_19. The
                ' text is cleared for every index, whether or not its log box was checked.
                LifetimeDataBlock1_GroupBox.Controls("Label_LT1_Val_" + i.ToString).Text = ""
            Next
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' The LT2 block repeats the LT1 rule with eight log boxes, each of which turns on
    ''' CheckBox_Scan_LT2 when checked.
    ''' </summary>
    Private Sub CheckBox_LT2_Log_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT2_Log_1.CheckedChanged
        If CheckBox_LT2_Log_1.Checked Then
            CheckBox_Scan_LT2.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT2_Log_1", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT2_Log_1", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT2_Log_2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT2_Log_2.CheckedChanged
        If CheckBox_LT2_Log_2.Checked Then
            CheckBox_Scan_LT2.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT2_Log_2", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT2_Log_2", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' If CheckBox_Scan_LT2 was off, its handler records "1" before the "1" for Log_3 is written
    ''' below.
    ''' </summary>
    Private Sub CheckBox_LT2_Log_3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT2_Log_3.CheckedChanged
        If CheckBox_LT2_Log_3.Checked Then
            CheckBox_Scan_LT2.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT2_Log_3", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT2_Log_3", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT2_Log_4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT2_Log_4.CheckedChanged
        If CheckBox_LT2_Log_4.Checked Then
            CheckBox_Scan_LT2.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT2_Log_4", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT2_Log_4", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT2_Log_5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT2_Log_5.CheckedChanged
        If CheckBox_LT2_Log_5.Checked Then
            CheckBox_Scan_LT2.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT2_Log_5", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT2_Log_5", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT2_Log_6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT2_Log_6.CheckedChanged
        If CheckBox_LT2_Log_6.Checked Then
            CheckBox_Scan_LT2.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT2_Log_6", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT2_Log_6", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT2_Log_7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT2_Log_7.CheckedChanged
        If CheckBox_LT2_Log_7.Checked Then
            CheckBox_Scan_LT2.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT2_Log_7", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT2_Log_7", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Log_8 is the last LT2 box and matches the loop bound of 8 in
    ''' CheckBox_Scan_LT2_CheckedChanged.
    ''' </summary>
    Private Sub CheckBox_LT2_Log_8_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT2_Log_8.CheckedChanged
        If CheckBox_LT2_Log_8.Checked Then
            CheckBox_Scan_LT2.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT2_Log_8", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT2_Log_8", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Unchecking the LT2 scan box records "0", then clears Log_1 to Log_8 and their value labels
    ''' in LifetimeDataBlock2_GroupBox; checking it only records "1".
    ''' </summary>
    Private Sub CheckBox_Scan_LT2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_Scan_LT2.CheckedChanged
        If CheckBox_Scan_LT2.Checked Then
            WriteINI("CheckBoxes", "CheckBox_Scan_LT2", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_Scan_LT2", "0")
            ' Eight iterations. For example, i = 5 builds "CheckBox_LT2_Log_5" and
            ' "Label_LT2_Val_5". Names are looked up only among the group box's direct children,
            ' and a missing one makes the Checked access throw.
            For i = 1 To 8
                CType(LifetimeDataBlock2_GroupBox.Controls("CheckBox_LT2_Log_" + i.ToString), CheckBox).Checked = False
                ' Labels are blanked on every pass, so old values disappear even for boxes that
                ' were already off.
                LifetimeDataBlock2_GroupBox.Controls("Label_LT2_Val_" + i.ToString).Text = ""
            Next
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' In the LT3 block, Log_1 tests only Checked, while Log_2 and Log_3 below also require the box
    ''' to be visible.
    ''' </summary>
    Private Sub CheckBox_LT3_Log_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT3_Log_1.CheckedChanged
        If CheckBox_LT3_Log_1.Checked Then
            CheckBox_Scan_LT3.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT3_Log_1", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT3_Log_1", "0")

        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT3_Log_2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT3_Log_2.CheckedChanged
        ' Both Checked and Visible must be true to check CheckBox_Scan_LT3 and record "1". Visible
        ' is false when the box or any parent container is hidden, so a checked but hidden box
        ' records "0" and leaves the scan box alone. And evaluates both operands.
        If CheckBox_LT3_Log_2.Checked = True And CheckBox_LT3_Log_2.Visible Then
            CheckBox_Scan_LT3.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT3_Log_2", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT3_Log_2", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT3_Log_3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_LT3_Log_3.CheckedChanged

        ' Same visibility rule as Log_2. For instance, Checked = True with Visible = False takes
        ' the else branch, so the saved value is "0" even though Checked stays True.
        If CheckBox_LT3_Log_3.Checked = True And CheckBox_LT3_Log_3.Visible Then
            CheckBox_Scan_LT3.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT3_Log_3", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT3_Log_3", "0")
        End If
        ' Focus is requested on both branches, including when a hidden, checked box falls through
        ' to the "0" write.
        Bq40z50_Panel.Focus()
    End Sub

End Class
