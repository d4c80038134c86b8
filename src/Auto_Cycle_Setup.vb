Partial Public Class Auto_Cycle_Setup
    Inherits System.Windows.Forms.Form

#Region " -- Form Handels -- "
    Private Sub AutoCycleSetup_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The window is only hidden, so that a running cycle still reads the values set in it.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Main.EnsureScaningOfAutoCycleItems()

        '---------------------------------------------------
        '-----  Check all fields for possible problems -----
        CheckValuesSaveFormChanges()

        ' Values are checked and saved before either early exit, so holding Control still saves; a
        ' wrong value keeps the dialog open for correction.
        If WrongValues = True Then Exit Sub
        ' A negative key state means Control is held down.
        If Main.GetKeyState(Keys.ControlKey) < 0 Then Exit Sub '-> Stay on Edit screen
        Me.Close()
    End Sub
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub
#End Region
End Class
