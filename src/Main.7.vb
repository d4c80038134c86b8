' Event handlers on the main form keep pairs of checkboxes in step and record each box's state.
' Each handler reacts to its own box's CheckedChanged event. Ticking a box also ticks a partner
' whose number is 100 higher, so CheckBox7 ticks CheckBox107 and CheckBox210 ticks CheckBox310,
' while clearing a box leaves its partner as it is. Every handler then calls WriteINI with section
' "CheckBoxes", the box's own name as key, and "1" or "0", so the value passed follows the box.
' Most handlers finish by moving focus to the panel of their group, and the handler for
' CheckBox370 links the other way, clearing CheckBox270 and a value label when it is cleared.
Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Management

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "   Function Manage Current Manger"

    'bq27z561
    Private Sub CheckBox370_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox370.CheckedChanged
        ' Only the cleared state reaches other controls here. Ticking CheckBox370 just passes "1",
        ' leaving CheckBox270 and the value label untouched.
        If CheckBox370.Checked = True Then
            ' The state goes to WriteINI as the text "1" or "0", not as a Boolean, under section
            ' CheckBoxes with the box's own name as key.
            WriteINI("CheckBoxes", "CheckBox370", "1")
        Else
            ' "0" for CheckBox370 is passed before CheckBox270 is cleared, so this write happens
            ' before any handler attached to CheckBox270 runs.
            WriteINI("CheckBoxes", "CheckBox370", "0")
            ' This link runs the other way from the pairs below: clearing CheckBox370 forces
            ' CheckBox270 off, while those handlers force a partner on. CheckedChanged is raised
            ' only on a real change, so if CheckBox270 is already clear nothing more fires from
            ' this line.
            CheckBox270.Checked = False
            ' Assigning an empty string leaves the label blank for as long as the box stays clear,
            ' and ticking the box again does not refill it here.
            Bq27z561_SoH_FC_25CE_Value.Text = ""
        End If
        ' This line is reached from both branches, so after every change focus leaves the checkbox
        ' for the bq27z561 panel.
        Bq27z561R1_Panel.Focus()
    End Sub

    'CheckBoxes For bq40z50
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' CheckedChanged fires for changes made in code as well as by the user. Any code that sets
        ' CheckBox1.Checked therefore also runs this handler, which writes the value and may tick
        ' CheckBox101.
        If CheckBox1.Checked = True Then
            ' Only ticking is passed on: clearing CheckBox1 later leaves CheckBox101 as it is.
            ' Assigning True to a box that is already ticked changes nothing and raises no event,
            ' so a repeated tick produces no extra work on the partner.
            CheckBox101.Checked = True
            ' The partner is set first, and its CheckedChanged runs inside that assignment.
            ' Anything attached to CheckBox101 therefore finishes before "1" for CheckBox1 is
            ' passed to WriteINI.
            WriteINI("CheckBoxes", "CheckBox1", "1")
        Else
            ' The clear branch touches no other box. Right after a tick both boxes of the pair are
            ' ticked, but after a clear the partner may still be ticked.
            WriteINI("CheckBoxes", "CheckBox1", "0")
        End If
        ' The Boolean that Focus returns is ignored. If the panel cannot take focus at that
        ' moment, for example while it is hidden, the call has no effect and the handler still
        ' ends normally.
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' The rule is the same as for CheckBox1, with the partner found by adding 100 to the number: 2
    ''' + 100 gives CheckBox102.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            CheckBox102.Checked = True
            ' If WriteINI throws, the Focus call below is skipped and the exception leaves this
            ' handler, while the tick already given to CheckBox102 stays in place.
            WriteINI("CheckBoxes", "CheckBox2", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox2", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' The Handles clause ties this handler to CheckBox3 alone. Since sender and e are never read,
    ''' the body names its boxes directly and cannot serve another checkbox without being rewritten.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            CheckBox103.Checked = True
            WriteINI("CheckBoxes", "CheckBox3", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox3", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox4 ticks CheckBox104. The key passed to WriteINI has to match the box name, so
    ''' copying one of these handlers for a new pair means changing the key text as well as both box
    ''' names.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            CheckBox104.Checked = True
            WriteINI("CheckBoxes", "CheckBox4", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox4", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox5 pairs with CheckBox105, found by the same +100 rule used throughout this group.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            CheckBox105.Checked = True
            WriteINI("CheckBoxes", "CheckBox5", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox5", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' Ticking CheckBox6 while CheckBox106 is clear raises CheckBox106's CheckedChanged before this
    ''' handler goes on to its own write.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            CheckBox106.Checked = True
            WriteINI("CheckBoxes", "CheckBox6", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox6", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox7 pairs with CheckBox107. The test against True picks the same branch as testing
    ''' Checked alone, because Checked is a Boolean.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked = True Then
            CheckBox107.Checked = True
            WriteINI("CheckBoxes", "CheckBox7", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox7", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox8 ticks CheckBox108. A user click toggles Checked once, so each click runs this
    ''' handler once and makes exactly one WriteINI call.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked = True Then
            CheckBox108.Checked = True
            WriteINI("CheckBoxes", "CheckBox8", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox8", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox9 pairs with CheckBox109, and both branches end at the bq40z50 panel focus call.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then
            CheckBox109.Checked = True
            WriteINI("CheckBoxes", "CheckBox9", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox9", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' From two digits on the rule is unchanged: 10 + 100 gives CheckBox110.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked = True Then
            CheckBox110.Checked = True
            WriteINI("CheckBoxes", "CheckBox10", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox10", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        If CheckBox11.Checked = True Then
            CheckBox111.Checked = True
            WriteINI("CheckBoxes", "CheckBox11", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox11", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox12 ticks CheckBox112. Nothing in this handler reads a stored value back; it only
    ''' passes the new state.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked = True Then
            CheckBox112.Checked = True
            WriteINI("CheckBoxes", "CheckBox12", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox12", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.Checked = True Then
            CheckBox113.Checked = True
            WriteINI("CheckBoxes", "CheckBox13", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox13", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox14 pairs with CheckBox114.
    ''' </summary>
    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.Checked = True Then
            CheckBox114.Checked = True
            WriteINI("CheckBoxes", "CheckBox14", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox14", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox15.Checked = True Then
            CheckBox115.Checked = True
            WriteINI("CheckBoxes", "CheckBox15", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox15", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox16 pairs with CheckBox116.
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox16.Checked = True Then
            CheckBox116.Checked = True
            WriteINI("CheckBoxes", "CheckBox16", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox16", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17.CheckedChanged
        If CheckBox17.Checked = True Then
            CheckBox117.Checked = True
            WriteINI("CheckBoxes", "CheckBox17", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox17", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox18 ticks CheckBox118.
    ''' </summary>
    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged
        If CheckBox18.Checked = True Then
            CheckBox118.Checked = True
            WriteINI("CheckBoxes", "CheckBox18", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox18", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.Checked = True Then
            CheckBox119.Checked = True
            WriteINI("CheckBoxes", "CheckBox19", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox19", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox20 ticks CheckBox120. As in every bq40z50 handler up to CheckBox55, focus then goes
    ''' to Bq40z50_Panel.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged
        If CheckBox20.Checked = True Then
            CheckBox120.Checked = True
            WriteINI("CheckBoxes", "CheckBox20", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox20", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    Private Sub CheckBox21_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox21.CheckedChanged
        If CheckBox21.Checked = True Then
            CheckBox121.Checked = True
            WriteINI("CheckBoxes", "CheckBox21", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox21", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox22 ticks CheckBox122 in a first If block of its own.
    ''' </summary>
    Private Sub CheckBox22_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox22.CheckedChanged
        If CheckBox22.Checked = True Then
            CheckBox122.Checked = True

        End If
        ' Checked is read again here rather than reused. The write therefore follows the box's
        ' state after CheckBox122 has been ticked, giving the same order as the single-block
        ' handlers: partner first, then "1", or just "0".
        If CheckBox22.Checked = True Then
            WriteINI("CheckBoxes", "CheckBox22", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox22", "0")
        End If
        ' Focus moves after both If blocks, on either outcome.
        Bq40z50_Panel.Focus()
    End Sub

    Private Sub CheckBox23_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox23.CheckedChanged
        If CheckBox23.Checked = True Then
            CheckBox123.Checked = True
            WriteINI("CheckBoxes", "CheckBox23", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox23", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    Private Sub CheckBox24_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox24.CheckedChanged
        If CheckBox24.Checked = True Then
            CheckBox124.Checked = True
            WriteINI("CheckBoxes", "CheckBox24", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox24", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox25 ticks CheckBox125.
    ''' </summary>
    Private Sub CheckBox25_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox25.CheckedChanged
        If CheckBox25.Checked = True Then
            CheckBox125.Checked = True
            WriteINI("CheckBoxes", "CheckBox25", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox25", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    Private Sub CheckBox26_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox26.CheckedChanged
        If CheckBox26.Checked = True Then
            CheckBox126.Checked = True
            WriteINI("CheckBoxes", "CheckBox26", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox26", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox27 ticks CheckBox127 and is the last of the unbroken run that starts at CheckBox1.
    ''' </summary>
    Private Sub CheckBox27_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox27.CheckedChanged
        If CheckBox27.Checked = True Then
            CheckBox127.Checked = True
            WriteINI("CheckBoxes", "CheckBox27", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox27", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' The numbering jumps from CheckBox27 to CheckBox36 and then to CheckBox50, but the +100 rule
    ''' still holds: CheckBox36 ticks CheckBox136.
    ''' </summary>
    Private Sub CheckBox36_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox36.CheckedChanged
        If CheckBox36.Checked = True Then
            CheckBox136.Checked = True
            WriteINI("CheckBoxes", "CheckBox36", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox36", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox50 ticks CheckBox150, starting a second run that continues up to CheckBox89.
    ''' </summary>
    Private Sub CheckBox50_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox50.CheckedChanged
        If CheckBox50.Checked = True Then
            CheckBox150.Checked = True
            WriteINI("CheckBoxes", "CheckBox50", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox50", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    Private Sub CheckBox51_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox51.CheckedChanged
        If CheckBox51.Checked = True Then
            CheckBox151.Checked = True
            WriteINI("CheckBoxes", "CheckBox51", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox51", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    Private Sub CheckBox52_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox52.CheckedChanged
        If CheckBox52.Checked = True Then
            CheckBox152.Checked = True
            WriteINI("CheckBoxes", "CheckBox52", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox52", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    Private Sub CheckBox53_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox53.CheckedChanged
        If CheckBox53.Checked = True Then
            CheckBox153.Checked = True
            WriteINI("CheckBoxes", "CheckBox53", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox53", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub


    ''' <summary>
    ''' CheckBox54 ticks CheckBox154.
    ''' </summary>
    Private Sub CheckBox54_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox54.CheckedChanged
        If CheckBox54.Checked = True Then
            CheckBox154.Checked = True
            WriteINI("CheckBoxes", "CheckBox54", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox54", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox55 is the last handler that moves focus to Bq40z50_Panel; the bq40z50 handlers that
    ''' follow end right after their write.
    ''' </summary>
    Private Sub CheckBox55_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox55.CheckedChanged
        If CheckBox55.Checked = True Then
            CheckBox155.Checked = True
            WriteINI("CheckBoxes", "CheckBox55", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox55", "0")
        End If
        Bq40z50_Panel.Focus()
    End Sub

    ''' <summary>
    ''' From CheckBox56 on there is no Focus call, so after a click focus stays on the box itself.
    ''' The pairing, here with CheckBox156, and the write work as above.
    ''' </summary>
    Private Sub CheckBox56_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox56.CheckedChanged
        If CheckBox56.Checked = True Then
            CheckBox156.Checked = True
            ' The write is the last step here, so an exception from WriteINI leaves the handler
            ' with CheckBox156 already ticked and nothing left undone.
            WriteINI("CheckBoxes", "CheckBox56", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox56", "0")
        End If
    End Sub

    Private Sub CheckBox57_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox57.CheckedChanged
        If CheckBox57.Checked = True Then
            CheckBox157.Checked = True
            WriteINI("CheckBoxes", "CheckBox57", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox57", "0")
        End If
    End Sub

    ''' <summary>
    ''' CheckBox58 ticks CheckBox158.
    ''' </summary>
    Private Sub CheckBox58_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox58.CheckedChanged
        If CheckBox58.Checked = True Then
            CheckBox158.Checked = True
            WriteINI("CheckBoxes", "CheckBox58", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox58", "0")
        End If
    End Sub

    Private Sub CheckBox59_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox59.CheckedChanged
        If CheckBox59.Checked = True Then
            CheckBox159.Checked = True
            WriteINI("CheckBoxes", "CheckBox59", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox59", "0")
        End If
    End Sub

    ''' <summary>
    ''' CheckBox60 ticks CheckBox160.
    ''' </summary>
    Private Sub CheckBox60_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox60.CheckedChanged
        If CheckBox60.Checked = True Then
            CheckBox160.Checked = True
            WriteINI("CheckBoxes", "CheckBox60", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox60", "0")
        End If
    End Sub

    Private Sub CheckBox61_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox61.CheckedChanged
        If CheckBox61.Checked = True Then
            CheckBox161.Checked = True
            WriteINI("CheckBoxes", "CheckBox61", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox61", "0")
        End If
    End Sub

    ''' <summary>
    ''' CheckBox62 ticks CheckBox162.
    ''' </summary>
    Private Sub CheckBox62_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox62.CheckedChanged
        If CheckBox62.Checked = True Then
            CheckBox162.Checked = True
            WriteINI("CheckBoxes", "CheckBox62", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox62", "0")
        End If
    End Sub

    Private Sub CheckBox63_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox63.CheckedChanged
        If CheckBox63.Checked = True Then
            CheckBox163.Checked = True
            WriteINI("CheckBoxes", "CheckBox63", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox63", "0")
        End If
    End Sub

    ''' <summary>
    ''' CheckBox64 ticks CheckBox164.
    ''' </summary>
    Private Sub CheckBox64_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox64.CheckedChanged
        If CheckBox64.Checked = True Then
            CheckBox164.Checked = True
            WriteINI("CheckBoxes", "CheckBox64", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox64", "0")
        End If
    End Sub

    Private Sub CheckBox65_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox65.CheckedChanged
        If CheckBox65.Checked = True Then
            CheckBox165.Checked = True
            WriteINI("CheckBoxes", "CheckBox65", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox65", "0")
        End If
    End Sub

    Private Sub CheckBox66_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox66.CheckedChanged
        If CheckBox66.Checked = True Then
            CheckBox166.Checked = True
            WriteINI("CheckBoxes", "CheckBox66", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox66", "0")
        End If
    End Sub

    ''' <summary>
    ''' CheckBox67 ticks CheckBox167.
    ''' </summary>
    Private Sub CheckBox67_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox67.CheckedChanged
        If CheckBox67.Checked = True Then
            CheckBox167.Checked = True
            WriteINI("CheckBoxes", "CheckBox67", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox67", "0")
        End If
    End Sub

    Private Sub CheckBox68_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox68.CheckedChanged
        If CheckBox68.Checked = True Then
            CheckBox168.Checked = True
            WriteINI("CheckBoxes", "CheckBox68", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox68", "0")
        End If
    End Sub

    Private Sub CheckBox69_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox69.CheckedChanged
        If CheckBox69.Checked = True Then
            CheckBox169.Checked = True
            WriteINI("CheckBoxes", "CheckBox69", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox69", "0")
        End If
    End Sub

    ''' <summary>
    ''' CheckBox70 ticks CheckBox170.
    ''' </summary>
    Private Sub CheckBox70_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox70.CheckedChanged
        If CheckBox70.Checked = True Then
            CheckBox170.Checked = True
            WriteINI("CheckBoxes", "CheckBox70", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox70", "0")
        End If
    End Sub

    Private Sub CheckBox71_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox71.CheckedChanged
        If CheckBox71.Checked = True Then
            CheckBox171.Checked = True
            WriteINI("CheckBoxes", "CheckBox71", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox71", "0")
        End If
    End Sub

    ''' <summary>
    ''' CheckBox72 ticks CheckBox172.
    ''' </summary>
    Private Sub CheckBox72_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox72.CheckedChanged
        If CheckBox72.Checked = True Then
            CheckBox172.Checked = True
            WriteINI("CheckBoxes", "CheckBox72", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox72", "0")
        End If
    End Sub

    Private Sub CheckBox73_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox73.CheckedChanged
        If CheckBox73.Checked = True Then
            CheckBox173.Checked = True
            WriteINI("CheckBoxes", "CheckBox73", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox73", "0")
        End If
    End Sub

    Private Sub CheckBox74_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox74.CheckedChanged
        If CheckBox74.Checked = True Then
            CheckBox174.Checked = True
            WriteINI("CheckBoxes", "CheckBox74", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox74", "0")
        End If
    End Sub

    ''' <summary>
    ''' CheckBox75 ticks CheckBox175.
    ''' </summary>
    Private Sub CheckBox75_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox75.CheckedChanged
        If CheckBox75.Checked = True Then
            CheckBox175.Checked = True
            WriteINI("CheckBoxes", "CheckBox75", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox75", "0")
        End If
    End Sub

    Private Sub CheckBox76_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox76.CheckedChanged
        If CheckBox76.Checked = True Then
            CheckBox176.Checked = True
            WriteINI("CheckBoxes", "CheckBox76", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox76", "0")
        End If
    End Sub

    ''' <summary>
    ''' CheckBox77 ticks CheckBox177.
    ''' </summary>
    Private Sub CheckBox77_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox77.CheckedChanged
        If CheckBox77.Checked = True Then
            CheckBox177.Checked = True
            WriteINI("CheckBoxes", "CheckBox77", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox77", "0")
        End If
    End Sub

    Private Sub CheckBox78_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox78.CheckedChanged
        If CheckBox78.Checked = True Then
            CheckBox178.Checked = True
            WriteINI("CheckBoxes", "CheckBox78", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox78", "0")
        End If
    End Sub

    Private Sub CheckBox79_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox79.CheckedChanged
        If CheckBox79.Checked = True Then
            CheckBox179.Checked = True
            WriteINI("CheckBoxes", "CheckBox79", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox79", "0")
        End If
    End Sub

    ''' <summary>
    ''' CheckBox80 ticks CheckBox180.
    ''' </summary>
    Private Sub CheckBox80_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox80.CheckedChanged
        If CheckBox80.Checked = True Then
            CheckBox180.Checked = True
            WriteINI("CheckBoxes", "CheckBox80", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox80", "0")
        End If
    End Sub

    Private Sub CheckBox81_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox81.CheckedChanged
        If CheckBox81.Checked = True Then
            CheckBox181.Checked = True
            WriteINI("CheckBoxes", "CheckBox81", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox81", "0")
        End If
    End Sub

    ''' <summary>
    ''' CheckBox82 ticks CheckBox182.
    ''' </summary>
    Private Sub CheckBox82_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox82.CheckedChanged
        If CheckBox82.Checked = True Then
            CheckBox182.Checked = True
            WriteINI("CheckBoxes", "CheckBox82", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox82", "0")
        End If
    End Sub

    Private Sub CheckBox83_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox83.CheckedChanged
        If CheckBox83.Checked = True Then
            CheckBox183.Checked = True
            WriteINI("CheckBoxes", "CheckBox83", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox83", "0")
        End If
    End Sub

    Private Sub CheckBox84_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox84.CheckedChanged
        If CheckBox84.Checked = True Then
            CheckBox184.Checked = True
            WriteINI("CheckBoxes", "CheckBox84", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox84", "0")
        End If
    End Sub

    ''' <summary>
    ''' CheckBox85 ticks CheckBox185.
    ''' </summary>
    Private Sub CheckBox85_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox85.CheckedChanged
        If CheckBox85.Checked = True Then
            CheckBox185.Checked = True
            WriteINI("CheckBoxes", "CheckBox85", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox85", "0")
        End If
    End Sub

    Private Sub CheckBox86_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox86.CheckedChanged
        If CheckBox86.Checked = True Then
            CheckBox186.Checked = True
            WriteINI("CheckBoxes", "CheckBox86", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox86", "0")
        End If
    End Sub

    ''' <summary>
    ''' CheckBox87 ticks CheckBox187.
    ''' </summary>
    Private Sub CheckBox87_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox87.CheckedChanged
        If CheckBox87.Checked = True Then
            CheckBox187.Checked = True
            WriteINI("CheckBoxes", "CheckBox87", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox87", "0")
        End If
    End Sub

    Private Sub CheckBox88_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox88.CheckedChanged
        If CheckBox88.Checked = True Then
            CheckBox188.Checked = True
            WriteINI("CheckBoxes", "CheckBox88", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox88", "0")
        End If
    End Sub

    ''' <summary>
    ''' CheckBox89 ticks CheckBox189 and closes the bq40z50 handlers, which run from CheckBox1 to
    ''' CheckBox89 with gaps and have partners CheckBox101 to CheckBox189.
    ''' </summary>
    Private Sub CheckBox89_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox89.CheckedChanged
        If CheckBox89.Checked = True Then
            CheckBox189.Checked = True
            WriteINI("CheckBoxes", "CheckBox89", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox89", "0")
        End If
    End Sub

    'Checkboxes for bq27z561

    Private Sub CheckBox200_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox200.CheckedChanged
        ' The bq27z561 boxes keep the +100 rule in a higher range: CheckBox200 ticks CheckBox300,
        ' and at the end CheckBox224 ticks CheckBox324.
        If CheckBox200.Checked = True Then
            CheckBox300.Checked = True
            ' As in the bq40z50 group, CheckBox300 is ticked before "1" for CheckBox200 is passed,
            ' so the partner's own CheckedChanged has already run.
            WriteINI("CheckBoxes", "CheckBox200", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox200", "0")
        End If
        ' These handlers focus Bq27z561R1_Panel, the same panel the CheckBox370 handler uses, not
        ' the bq40z50 panel.
        Bq27z561R1_Panel.Focus()
    End Sub

    Private Sub CheckBox201_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox201.CheckedChanged
        If CheckBox201.Checked = True Then
            CheckBox301.Checked = True
            WriteINI("CheckBoxes", "CheckBox201", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox201", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox202 pairs with CheckBox302.
    ''' </summary>
    Private Sub CheckBox202_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox202.CheckedChanged
        If CheckBox202.Checked = True Then
            CheckBox302.Checked = True
            WriteINI("CheckBoxes", "CheckBox202", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox202", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    Private Sub CheckBox203_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox203.CheckedChanged
        If CheckBox203.Checked = True Then
            CheckBox303.Checked = True
            WriteINI("CheckBoxes", "CheckBox203", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox203", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox204 ticks CheckBox304.
    ''' </summary>
    Private Sub CheckBox204_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox204.CheckedChanged
        If CheckBox204.Checked = True Then
            CheckBox304.Checked = True
            WriteINI("CheckBoxes", "CheckBox204", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox204", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    Private Sub CheckBox205_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox205.CheckedChanged
        If CheckBox205.Checked = True Then
            CheckBox305.Checked = True
            WriteINI("CheckBoxes", "CheckBox205", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox205", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox206 ticks CheckBox306.
    ''' </summary>
    Private Sub CheckBox206_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox206.CheckedChanged
        If CheckBox206.Checked = True Then
            CheckBox306.Checked = True
            WriteINI("CheckBoxes", "CheckBox206", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox206", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    Private Sub CheckBox207_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox207.CheckedChanged
        If CheckBox207.Checked = True Then
            CheckBox307.Checked = True
            WriteINI("CheckBoxes", "CheckBox207", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox207", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox208 ticks CheckBox308.
    ''' </summary>
    Private Sub CheckBox208_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox208.CheckedChanged
        If CheckBox208.Checked = True Then
            CheckBox308.Checked = True
            WriteINI("CheckBoxes", "CheckBox208", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox208", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    Private Sub CheckBox209_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox209.CheckedChanged
        If CheckBox209.Checked = True Then
            CheckBox309.Checked = True
            WriteINI("CheckBoxes", "CheckBox209", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox209", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox210 ticks CheckBox310.
    ''' </summary>
    Private Sub CheckBox210_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox210.CheckedChanged
        If CheckBox210.Checked = True Then
            CheckBox310.Checked = True
            WriteINI("CheckBoxes", "CheckBox210", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox210", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    Private Sub CheckBox211_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox211.CheckedChanged
        If CheckBox211.Checked = True Then
            CheckBox311.Checked = True
            WriteINI("CheckBoxes", "CheckBox211", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox211", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox212 ticks CheckBox312.
    ''' </summary>
    Private Sub CheckBox212_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox212.CheckedChanged
        If CheckBox212.Checked = True Then
            CheckBox312.Checked = True
            WriteINI("CheckBoxes", "CheckBox212", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox212", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    Private Sub CheckBox213_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox213.CheckedChanged
        If CheckBox213.Checked = True Then
            CheckBox313.Checked = True
            WriteINI("CheckBoxes", "CheckBox213", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox213", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox214 ticks CheckBox314.
    ''' </summary>
    Private Sub CheckBox214_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox214.CheckedChanged
        If CheckBox214.Checked = True Then
            CheckBox314.Checked = True
            WriteINI("CheckBoxes", "CheckBox214", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox214", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    Private Sub CheckBox215_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox215.CheckedChanged
        If CheckBox215.Checked = True Then
            CheckBox315.Checked = True
            WriteINI("CheckBoxes", "CheckBox215", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox215", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox216 ticks CheckBox316.
    ''' </summary>
    Private Sub CheckBox216_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox216.CheckedChanged
        If CheckBox216.Checked = True Then
            CheckBox316.Checked = True
            WriteINI("CheckBoxes", "CheckBox216", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox216", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    Private Sub CheckBox217_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox217.CheckedChanged
        If CheckBox217.Checked = True Then
            CheckBox317.Checked = True
            WriteINI("CheckBoxes", "CheckBox217", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox217", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox218 ticks CheckBox318.
    ''' </summary>
    Private Sub CheckBox218_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox218.CheckedChanged
        If CheckBox218.Checked = True Then
            CheckBox318.Checked = True
            WriteINI("CheckBoxes", "CheckBox218", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox218", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    Private Sub CheckBox219_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox219.CheckedChanged
        If CheckBox219.Checked = True Then
            CheckBox319.Checked = True
            WriteINI("CheckBoxes", "CheckBox219", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox219", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox220 ticks CheckBox320.
    ''' </summary>
    Private Sub CheckBox220_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox220.CheckedChanged
        If CheckBox220.Checked = True Then
            CheckBox320.Checked = True
            WriteINI("CheckBoxes", "CheckBox220", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox220", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    Private Sub CheckBox221_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox221.CheckedChanged
        If CheckBox221.Checked = True Then
            CheckBox321.Checked = True
            WriteINI("CheckBoxes", "CheckBox221", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox221", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox222 ticks CheckBox322.
    ''' </summary>
    Private Sub CheckBox222_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox222.CheckedChanged
        If CheckBox222.Checked = True Then
            CheckBox322.Checked = True
            WriteINI("CheckBoxes", "CheckBox222", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox222", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    Private Sub CheckBox223_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox223.CheckedChanged
        If CheckBox223.Checked = True Then
            CheckBox323.Checked = True
            WriteINI("CheckBoxes", "CheckBox223", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox223", "0")
        End If
        Bq27z561R1_Panel.Focus()
    End Sub

    ''' <summary>
    ''' CheckBox224 ticks CheckBox324 and is the last handler in the bq27z561 range.
    ''' </summary>
    Private Sub CheckBox224_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox224.CheckedChanged
        If CheckBox224.Checked = True Then
            CheckBox324.Checked = True
            WriteINI("CheckBoxes", "CheckBox224", "1")
        Else
            WriteINI("CheckBoxes", "CheckBox224", "0")
        End If
        ' Focus moves whichever branch ran, so the last bq27z561 handler ends like the rest of its
        ' group.
        Bq27z561R1_Panel.Focus()
    End Sub

#End Region

End Class
