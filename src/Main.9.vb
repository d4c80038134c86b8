' Keeps the per-value logging checkboxes on the bq40z50 panel in step with each group's scan
' checkbox and with stored settings. When an item box becomes checked (for some items, only while
' visible), its handler forces the group's Scan box on and passes WriteINI the section
' "CheckBoxes", the control's own name as key, and "1". When the box is cleared, the handler
' passes "0" instead. Each Scan handler stores its own state. When a Scan box is cleared, its
' handler unchecks every item of its group by constructed name and blanks the matching value
' labels, which re-enters the item handlers. Every handler ends by calling Focus on Bq40z50_Panel.
Imports System
Imports System.Drawing.Color
Imports System.Drawing.Brushes
Imports System.IO.Ports

Imports System.Management
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Bq40z50 Tab Checkboxes"

#Region "Lifetime Data Block 3 Tab"

    ''' <summary>
    ''' Writes "1" and forces scanning only when the box is both checked and visible. Visible reads
    ''' False when this box or any parent container is hidden. A check made while the group is off
    ''' screen therefore falls to the Else branch: "0" is stored even though Checked is True, and
    ''' CheckBox_Scan_LT3 is left alone. VB's And evaluates both operands here, but with two
    ''' Booleans the result equals AndAlso.
    ''' </summary>
    Private Sub CheckBox_LT3_Log_4_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT3_Log_4.CheckedChanged
        If CheckBox_LT3_Log_4.Checked And (CheckBox_LT3_Log_4.Visible = True) Then
            ' Setting Scan to True raises its CheckedChanged only when it was False. In that case
            ' CheckBox_Scan_LT3_CheckedChanged runs first and stores "1" for the scan key, and
            ' only then does this handler store its own key. The scan key is therefore written
            ' before the item key.
            CheckBox_Scan_LT3.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT3_Log_4", "1")
        Else
            ' This branch also runs when CheckBox_Scan_LT3_CheckedChanged clears the box in its
            ' loop, so turning scanning off stores "0" for every item that was checked.
            WriteINI("CheckBoxes", "CheckBox_LT3_Log_4", "0")
        End If
        ' Focus moves to the panel on every change, including changes made from code such as the
        ' scan loop, not only on user clicks.
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Same visibility gate as item 4. Checked while visible turns Scan on and stores
    ''' CheckBox_LT3_Log_5 = "1". Checked while hidden stores CheckBox_LT3_Log_5 = "0" and leaves
    ''' Scan unchanged.
    ''' </summary>
    Private Sub CheckBox_LT3_Log_5_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT3_Log_5.CheckedChanged
        If CheckBox_LT3_Log_5.Checked And (CheckBox_LT3_Log_5.Visible = True) Then
            CheckBox_Scan_LT3.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT3_Log_5", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT3_Log_5", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' The key string must match the name the scan loop builds from the index, "CheckBox_LT3_Log_"
    ''' &amp; 6, because the same name is used both to find the control and to store its state.
    ''' </summary>
    Private Sub CheckBox_LT3_Log_6_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT3_Log_6.CheckedChanged
        If CheckBox_LT3_Log_6.Checked And (CheckBox_LT3_Log_6.Visible = True) Then
            CheckBox_Scan_LT3.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT3_Log_6", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT3_Log_6", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Unchecking never touches CheckBox_Scan_LT3, so scanning stays on after the last item is
    ''' cleared. Only the Scan box itself turns the group off.
    ''' </summary>
    Private Sub CheckBox_LT3_Log_7_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT3_Log_7.CheckedChanged
        If CheckBox_LT3_Log_7.Checked And (CheckBox_LT3_Log_7.Visible = True) Then
            CheckBox_Scan_LT3.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT3_Log_7", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT3_Log_7", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Item 8 is the upper end of the scan loop's range 1 To 8. A box with a higher index would not
    ''' be cleared when scanning stops.
    ''' </summary>
    Private Sub CheckBox_LT3_Log_8_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT3_Log_8.CheckedChanged
        If CheckBox_LT3_Log_8.Checked And (CheckBox_LT3_Log_8.Visible = True) Then
            CheckBox_Scan_LT3.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT3_Log_8", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT3_Log_8", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Turning scanning on stores "1" and changes no item box, so items keep whatever state they
    ''' had. Turning it off stores "0" and then walks indices 1 to 8. For each index it builds names
    ''' such as "CheckBox_LT3_Log_3" and "Label_LT3_Val_3" and looks them up among the group box's
    ''' direct children.
    ''' </summary>
    Private Sub CheckBox_Scan_LT3_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_Scan_LT3.CheckedChanged 'Scan LT3 Disable All Checkboxes
        If CheckBox_Scan_LT3.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox_Scan_LT3", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_Scan_LT3", "0")
            ' Each assignment of False raises the item's CheckedChanged synchronously, but only if
            ' the box was checked; boxes already clear raise nothing. The item's key becomes "0"
            ' before its label is cleared. Example: with items 2 and 6 checked, the loop adds two
            ' "0" writes and two focus calls. The item handlers cannot turn Scan back on from this
            ' path because they do that only when checked.
            For Index As Integer = 1 To 8
                ' Controls.Item with a string key returns Nothing when no direct child has that
                ' name, and the .Checked access then throws. DirectCast throws if the control is
                ' not a CheckBox. All eight checkboxes must therefore sit directly in
                ' LifetimeDataBlock3_GroupBox under exactly these names.
                DirectCast(LifetimeDataBlock3_GroupBox.Controls.Item("CheckBox_LT3_Log_" & Index), CheckBox).Checked = False
                ' Labels are blanked for every index, whether or not the box was checked. The same
                ' naming rule applies, so a missing Label_LT3_Val_n throws here.
                LifetimeDataBlock3_GroupBox.Controls("Label_LT3_Val_" & Index).Text = ""
            Next Index 'Clear all LT3 labels
        End If
        Bq40z50_Panel.Focus()
    End Sub
#End Region

#Region "Lifetime Data Block 4 Tab"
    ''' <summary>
    ''' Unlike items 4 to 8 of block 3, block 4 items have no visibility test. A check made while
    ''' the group is hidden still stores "1" and turns CheckBox_Scan_LT4 on.
    ''' </summary>
    Private Sub CheckBox_LT4_Log_1_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT4_Log_1.CheckedChanged
        If CheckBox_LT4_Log_1.Checked Then
            ' If CheckBox_Scan_LT4 was off, this line runs its handler first, which stores "1"
            ' under CheckBox_Scan_LT4 and focuses the panel; this handler then stores
            ' CheckBox_LT4_Log_1. If Scan was already on, no event fires and only the item key is
            ' written.
            CheckBox_Scan_LT4.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_1", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_1", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT4_Log_2_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT4_Log_2.CheckedChanged
        If CheckBox_LT4_Log_2.Checked Then
            CheckBox_Scan_LT4.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_2", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_2", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT4_Log_3_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT4_Log_3.CheckedChanged
        If CheckBox_LT4_Log_3.Checked Then
            CheckBox_Scan_LT4.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_3", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_3", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT4_Log_4_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT4_Log_4.CheckedChanged
        If CheckBox_LT4_Log_4.Checked Then
            CheckBox_Scan_LT4.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_4", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_4", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT4_Log_5_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT4_Log_5.CheckedChanged
        If CheckBox_LT4_Log_5.Checked Then
            CheckBox_Scan_LT4.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_5", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_5", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Checking several items in a row turns scanning on only once. For the second and later items
    ''' Scan is already True, so each of those changes writes just its own key.
    ''' </summary>
    Private Sub CheckBox_LT4_Log_6_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT4_Log_6.CheckedChanged
        If CheckBox_LT4_Log_6.Checked Then
            CheckBox_Scan_LT4.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_6", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_6", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT4_Log_7_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT4_Log_7.CheckedChanged
        If CheckBox_LT4_Log_7.Checked Then
            CheckBox_Scan_LT4.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_7", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_7", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Each handler names its own control directly instead of using sender. Adding an item by
    ''' copying one therefore means changing the name in the Handles clause, the If test, and both
    ''' key strings.
    ''' </summary>
    Private Sub CheckBox_LT4_Log_8_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT4_Log_8.CheckedChanged
        If CheckBox_LT4_Log_8.Checked Then
            CheckBox_Scan_LT4.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_8", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_8", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT4_Log_9_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT4_Log_9.CheckedChanged
        If CheckBox_LT4_Log_9.Checked Then
            CheckBox_Scan_LT4.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_9", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_9", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Item keys for this block run from CheckBox_LT4_Log_1 to CheckBox_LT4_Log_16, one per
    ''' handler, matching the scan loop's range 1 To 16.
    ''' </summary>
    Private Sub CheckBox_LT4_Log_10_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT4_Log_10.CheckedChanged
        If CheckBox_LT4_Log_10.Checked Then
            CheckBox_Scan_LT4.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_10", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_10", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT4_Log_11_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT4_Log_11.CheckedChanged
        If CheckBox_LT4_Log_11.Checked Then
            CheckBox_Scan_LT4.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_11", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_11", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Unchecking only stores "0". Scanning for the block stays on even when no item remains
    ''' checked.
    ''' </summary>
    Private Sub CheckBox_LT4_Log_12_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT4_Log_12.CheckedChanged
        If CheckBox_LT4_Log_12.Checked Then
            CheckBox_Scan_LT4.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_12", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_12", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT4_Log_13_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT4_Log_13.CheckedChanged
        If CheckBox_LT4_Log_13.Checked Then
            CheckBox_Scan_LT4.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_13", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_13", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Assigning Checked from code to the value it already holds raises no event, so the key is not
    ''' rewritten in that case.
    ''' </summary>
    Private Sub CheckBox_LT4_Log_14_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT4_Log_14.CheckedChanged
        If CheckBox_LT4_Log_14.Checked Then
            CheckBox_Scan_LT4.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_14", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_14", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT4_Log_15_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT4_Log_15.CheckedChanged
        If CheckBox_LT4_Log_15.Checked Then
            CheckBox_Scan_LT4.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_15", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_15", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Item 16 is the last index the LT4 scan loop visits.
    ''' </summary>
    Private Sub CheckBox_LT4_Log_16_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT4_Log_16.CheckedChanged
        If CheckBox_LT4_Log_16.Checked Then
            CheckBox_Scan_LT4.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_16", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT4_Log_16", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Same on/off rule as the LT3 scan box, but over 16 items inside LifetimeDataBlock4_GroupBox.
    ''' Example: clearing it with items 1, 9 and 16 checked first stores CheckBox_Scan_LT4 = "0". It
    ''' then stores "0" for CheckBox_LT4_Log_1, _9 and _16 in index order and blanks all sixteen
    ''' Label_LT4_Val labels.
    ''' </summary>
    Private Sub CheckBox_Scan_LT4_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_Scan_LT4.CheckedChanged 'Scan LT4
        If CheckBox_Scan_LT4.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox_Scan_LT4", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_Scan_LT4", "0")
            ' Within each pass the checkbox is cleared before its label, so item n's handler runs
            ' while Label_LT4_Val_n still shows its last value.
            For Index As Integer = 1 To 16
                ' If the child named CheckBox_LT4_Log_n is missing or is not a CheckBox, this line
                ' throws (NullReferenceException or InvalidCastException). The loop stops there,
                ' leaving later items checked while the scan key is already "0".
                DirectCast(LifetimeDataBlock4_GroupBox.Controls.Item("CheckBox_LT4_Log_" & Index), CheckBox).Checked = False
                LifetimeDataBlock4_GroupBox.Controls("Label_LT4_Val_" & Index).Text = ""
            Next Index 'Clear all LT4 labels
        End If
        Bq40z50_Panel.Focus()
    End Sub
#End Region

#Region "Lifetime Data Block 5 Tab"
    ''' <summary>
    ''' Block 5 items behave like block 4 items. There is no visibility test, a check forces
    ''' CheckBox_Scan_LT5 on, and the key is the control's own name.
    ''' </summary>
    Private Sub CheckBox_LT5_Log_1_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT5_Log_1.CheckedChanged
        If CheckBox_LT5_Log_1.Checked Then
            ' When this line turns scanning on, the nested CheckBox_Scan_LT5 handler takes its
            ' True branch and leaves every other LT5 item untouched.
            CheckBox_Scan_LT5.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_1", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_1", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT5_Log_2_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT5_Log_2.CheckedChanged
        If CheckBox_LT5_Log_2.Checked Then
            CheckBox_Scan_LT5.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_2", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_2", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT5_Log_3_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT5_Log_3.CheckedChanged
        If CheckBox_LT5_Log_3.Checked Then
            CheckBox_Scan_LT5.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_3", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_3", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' The item-to-scan link is one way. Checking an item sets the scan box, unchecking leaves it
    ''' alone, and only clearing the scan box clears items.
    ''' </summary>
    Private Sub CheckBox_LT5_Log_4_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT5_Log_4.CheckedChanged
        If CheckBox_LT5_Log_4.Checked Then
            CheckBox_Scan_LT5.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_4", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_4", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT5_Log_5_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT5_Log_5.CheckedChanged
        If CheckBox_LT5_Log_5.Checked Then
            CheckBox_Scan_LT5.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_5", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_5", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT5_Log_6_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT5_Log_6.CheckedChanged
        If CheckBox_LT5_Log_6.Checked Then
            CheckBox_Scan_LT5.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_6", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_6", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT5_Log_7_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT5_Log_7.CheckedChanged
        If CheckBox_LT5_Log_7.Checked Then
            CheckBox_Scan_LT5.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_7", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_7", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT5_Log_8_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT5_Log_8.CheckedChanged
        If CheckBox_LT5_Log_8.Checked Then
            CheckBox_Scan_LT5.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_8", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_8", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT5_Log_9_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT5_Log_9.CheckedChanged
        If CheckBox_LT5_Log_9.Checked Then
            CheckBox_Scan_LT5.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_9", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_9", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Key strings use the decimal index with no padding, "CheckBox_LT5_Log_10" here, matching the
    ''' names built by "CheckBox_LT5_Log_" &amp; Index in the scan loop.
    ''' </summary>
    Private Sub CheckBox_LT5_Log_10_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT5_Log_10.CheckedChanged
        If CheckBox_LT5_Log_10.Checked Then
            CheckBox_Scan_LT5.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_10", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_10", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT5_Log_11_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT5_Log_11.CheckedChanged
        If CheckBox_LT5_Log_11.Checked Then
            CheckBox_Scan_LT5.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_11", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_11", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT5_Log_12_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT5_Log_12.CheckedChanged
        If CheckBox_LT5_Log_12.Checked Then
            CheckBox_Scan_LT5.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_12", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_12", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' The If tests Checked alone, so this handler stores the box's real state whether or not it is
    ''' on screen.
    ''' </summary>
    Private Sub CheckBox_LT5_Log_13_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT5_Log_13.CheckedChanged
        If CheckBox_LT5_Log_13.Checked Then
            CheckBox_Scan_LT5.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_13", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_13", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT5_Log_14_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT5_Log_14.CheckedChanged
        If CheckBox_LT5_Log_14.Checked Then
            CheckBox_Scan_LT5.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_14", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_14", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_LT5_Log_15_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT5_Log_15.CheckedChanged
        If CheckBox_LT5_Log_15.Checked Then
            CheckBox_Scan_LT5.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_15", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_15", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Item 16 is the last box cleared by the LT5 scan loop.
    ''' </summary>
    Private Sub CheckBox_LT5_Log_16_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_LT5_Log_16.CheckedChanged
        If CheckBox_LT5_Log_16.Checked Then
            CheckBox_Scan_LT5.Checked = True
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_16", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_LT5_Log_16", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Checking this box stores "1" only. Clearing it stores "0" and walks indices 1 to 16 in
    ''' LifetimeDataBlock5_GroupBox.
    ''' </summary>
    Private Sub CheckBox_Scan_LT5_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_Scan_LT5.CheckedChanged 'Scan LT5
        If CheckBox_Scan_LT5.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox_Scan_LT5", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_Scan_LT5", "0")
            For Index As Integer = 1 To 16
                ' Only boxes that were checked raise an event here. The number of extra item-key
                ' writes therefore equals the number of items checked when scanning stopped, from
                ' 0 to 16.
                DirectCast(LifetimeDataBlock5_GroupBox.Controls.Item("CheckBox_LT5_Log_" & Index), CheckBox).Checked = False
                LifetimeDataBlock5_GroupBox.Controls("Label_LT5_Val_" & Index).Text = ""
            Next Index 'Clear all LT5 labels
        End If
        Bq40z50_Panel.Focus()
    End Sub
#End Region

#Region "DA Status 1 Tab"
    ''' <summary>
    ''' DA Status 1 items follow the block 4 pattern, with CheckBox_Scan_DAStat1 as the group switch
    ''' and no visibility test.
    ''' </summary>
    Private Sub CheckBox_DAStat1_Log_1_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat1_Log_1.CheckedChanged
        If CheckBox_DAStat1_Log_1.Checked Then
            ' Re-entry is bounded. The scan handler's True branch never touches items, so checking
            ' an item cannot loop back into this handler.
            CheckBox_Scan_DAStat1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_1", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_1", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_DAStat1_Log_2_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat1_Log_2.CheckedChanged
        If CheckBox_DAStat1_Log_2.Checked Then
            CheckBox_Scan_DAStat1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_2", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_2", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_DAStat1_Log_3_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat1_Log_3.CheckedChanged
        If CheckBox_DAStat1_Log_3.Checked Then
            CheckBox_Scan_DAStat1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_3", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_3", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_DAStat1_Log_4_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat1_Log_4.CheckedChanged
        If CheckBox_DAStat1_Log_4.Checked Then
            CheckBox_Scan_DAStat1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_4", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_4", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Because the scan box is only ever set True here, a scan key of "1" can remain stored with
    ''' every DAStat1 item key at "0".
    ''' </summary>
    Private Sub CheckBox_DAStat1_Log_5_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat1_Log_5.CheckedChanged
        If CheckBox_DAStat1_Log_5.Checked Then
            CheckBox_Scan_DAStat1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_5", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_5", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_DAStat1_Log_6_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat1_Log_6.CheckedChanged
        If CheckBox_DAStat1_Log_6.Checked Then
            CheckBox_Scan_DAStat1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_6", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_6", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_DAStat1_Log_7_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat1_Log_7.CheckedChanged
        If CheckBox_DAStat1_Log_7.Checked Then
            CheckBox_Scan_DAStat1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_7", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_7", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_DAStat1_Log_8_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat1_Log_8.CheckedChanged
        If CheckBox_DAStat1_Log_8.Checked Then
            CheckBox_Scan_DAStat1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_8", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_8", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Items 9 to 16 are handled the same way as 1 to 8. Each handler writes one key and sets the
    ''' scan box at most once per change.
    ''' </summary>
    Private Sub CheckBox_DAStat1_Log_9_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat1_Log_9.CheckedChanged
        If CheckBox_DAStat1_Log_9.Checked Then
            CheckBox_Scan_DAStat1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_9", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_9", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_DAStat1_Log_10_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat1_Log_10.CheckedChanged
        If CheckBox_DAStat1_Log_10.Checked Then
            CheckBox_Scan_DAStat1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_10", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_10", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_DAStat1_Log_11_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat1_Log_11.CheckedChanged
        If CheckBox_DAStat1_Log_11.Checked Then
            CheckBox_Scan_DAStat1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_11", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_11", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_DAStat1_Log_12_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat1_Log_12.CheckedChanged
        If CheckBox_DAStat1_Log_12.Checked Then
            CheckBox_Scan_DAStat1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_12", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_12", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' During a scan-off cascade this handler runs inside the scan handler's loop, so its focus
    ''' call happens before the loop reaches items 14 to 16.
    ''' </summary>
    Private Sub CheckBox_DAStat1_Log_13_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat1_Log_13.CheckedChanged
        If CheckBox_DAStat1_Log_13.Checked Then
            CheckBox_Scan_DAStat1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_13", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_13", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_DAStat1_Log_14_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat1_Log_14.CheckedChanged
        If CheckBox_DAStat1_Log_14.Checked Then
            CheckBox_Scan_DAStat1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_14", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_14", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_DAStat1_Log_15_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat1_Log_15.CheckedChanged
        If CheckBox_DAStat1_Log_15.Checked Then
            CheckBox_Scan_DAStat1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_15", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_15", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Item 16 is the last index that CheckBox_Scan_DAStat1_CheckedChanged clears.
    ''' </summary>
    Private Sub CheckBox_DAStat1_Log_16_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat1_Log_16.CheckedChanged
        If CheckBox_DAStat1_Log_16.Checked Then
            CheckBox_Scan_DAStat1.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_16", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat1_Log_16", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Clearing this box unchecks sixteen item boxes and blanks sixteen Label_DAStat1_Val labels in
    ''' DAStatus1_GroupBox. Checking it stores "1" and changes nothing else.
    ''' </summary>
    Private Sub CheckBox_Scan_DAStat1_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_Scan_DAStat1.CheckedChanged 'Scan DAStat1
        If CheckBox_Scan_DAStat1.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox_Scan_DAStat1", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_Scan_DAStat1", "0")
            ' Every item and label name from 1 to 16 must exist as a direct child of
            ' DAStatus1_GroupBox, or the loop throws at the first missing one.
            For Index As Integer = 1 To 16
                DirectCast(DAStatus1_GroupBox.Controls.Item("CheckBox_DAStat1_Log_" & Index), CheckBox).Checked = False
                ' Label text becomes the empty string for all sixteen indices, even where no value
                ' was ever shown.
                DAStatus1_GroupBox.Controls("Label_DAStat1_Val_" & Index).Text = ""
            Next Index 'Clear all DAStat1 labels
        End If
        Bq40z50_Panel.Focus()
    End Sub
#End Region

#Region "DA Status 2 Tab"
    ''' <summary>
    ''' Checking forces CheckBox_Scan_DAStat2 on and stores "1" under this box's name. Items 1 to 7
    ''' have no visibility test.
    ''' </summary>
    Private Sub CheckBox_DAStat2_Log_1_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat2_Log_1.CheckedChanged
        If CheckBox_DAStat2_Log_1.Checked Then
            CheckBox_Scan_DAStat2.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat2_Log_1", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat2_Log_1", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_DAStat2_Log_2_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat2_Log_2.CheckedChanged
        If CheckBox_DAStat2_Log_2.Checked Then
            CheckBox_Scan_DAStat2.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat2_Log_2", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat2_Log_2", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_DAStat2_Log_3_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat2_Log_3.CheckedChanged
        If CheckBox_DAStat2_Log_3.Checked Then
            CheckBox_Scan_DAStat2.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat2_Log_3", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat2_Log_3", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' As in the other groups, unchecking stores "0" but leaves CheckBox_Scan_DAStat2 as it is.
    ''' </summary>
    Private Sub CheckBox_DAStat2_Log_4_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat2_Log_4.CheckedChanged
        If CheckBox_DAStat2_Log_4.Checked Then
            CheckBox_Scan_DAStat2.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat2_Log_4", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat2_Log_4", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_DAStat2_Log_5_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat2_Log_5.CheckedChanged
        If CheckBox_DAStat2_Log_5.Checked Then
            CheckBox_Scan_DAStat2.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat2_Log_5", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat2_Log_5", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    Private Sub CheckBox_DAStat2_Log_6_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat2_Log_6.CheckedChanged
        If CheckBox_DAStat2_Log_6.Checked Then
            CheckBox_Scan_DAStat2.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat2_Log_6", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat2_Log_6", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Item 7 is the last DA Status 2 item without a visibility gate.
    ''' </summary>
    Private Sub CheckBox_DAStat2_Log_7_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat2_Log_7.CheckedChanged
        If CheckBox_DAStat2_Log_7.Checked Then
            CheckBox_Scan_DAStat2.Checked = True
            WriteINI("CheckBoxes", "CheckBox_DAStat2_Log_7", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox_DAStat2_Log_7", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub
    ''' <summary>
    ''' Item 8 gates the whole body on Visible, not only the checked branch. While the box or a
    ''' parent is hidden, neither "1" nor "0" is stored and Scan is not touched, so the previously
    ''' stored value survives. Example: with "1" stored, a hidden box unchecked from code keeps the
    ''' key at "1". By contrast, CheckBox_LT3_Log_4 stores "0" when hidden.
    ''' </summary>
    Private Sub CheckBox_DAStat2_Log_8_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CheckBox_DAStat2_Log_8.CheckedChanged
        If CheckBox_DAStat2_Log_8.Visible Then
            If CheckBox_DAStat2_Log_8.Checked Then
                CheckBox_Scan_DAStat2.Checked = True
                WriteINI("CheckBoxes", "CheckBox_DAStat2_Log_8", "1")
            Else
                WriteINI("CheckBoxes", "CheckBox_DAStat2_Log_8", "0")
            End If
        End If
        ' This focus call runs whether or not the visibility gate passed.
        Bq40z50_Panel.Focus()
    End Sub
#End Region

#End Region

End Class
