' Drives the main form's SHA and exit menu items and a progress bar drawn by resizing a label. The
' SHA item restores an already selectable authentication window, or sets it up and shows it,
' preselecting its gauge from this form's gauge choice. ProgBar keeps the last width in prog1 so
' growth can step up one pixel at a time.
Imports System.IO.Ports

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Private Sub SHAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SHAToolStripMenuItem.Click
        If SHA_Authentication.CanSelect = True Then
            SHA_Authentication.WindowState = FormWindowState.Normal
            SHA_Authentication.BringToFront()
            Exit Sub
        End If
        ' Index 0 is the default whenever neither 1 nor 2 is chosen here.
        SHA_Authentication.Authentication_FuelGauge_ComboBox.SelectedIndex = 0
        ' Index 1 preselects the same gauge, 2 warns about SHA-256.
        If Me.FuelGauge_ComboBox.SelectedIndex = 1 Then
            SHA_Authentication.Authentication_FuelGauge_ComboBox.SelectedIndex = 1
        ElseIf Me.FuelGauge_ComboBox.SelectedIndex = 2 Then
            MsgBox("Selected Gauge use SHA-256 Authentication!", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents()
        End If
        SHA_Authentication.Icon = Icon
        SHA_Authentication.Text += "    (" & RunInstance & " Instance)"
        SHA_Authentication.Authentication_FuelGauge_ComboBox.ContextMenu = New ContextMenu
        SHA_Authentication.Show()
    End Sub


    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub
    Private prog1 As Integer
    Public RunInstance As Integer
    Sub ProgBar(ByVal prog As Integer)
        If prog > prog1 Then
            ' Growing steps one pixel at a time, e.g. prog1=3, prog=6 gives widths 4, 5, 6;
            ' shrinking jumps straight to the new width.
            While prog1 <> prog
                prog1 += 1
                ProgBarLabel.Width = prog1
            End While
        Else
            ProgBarLabel.Width = prog
        End If
        ' Needed for the shrinking branch, which never updates prog1 itself.
        prog1 = prog
    End Sub
End Class
