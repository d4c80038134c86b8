<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Interval_Set
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ScanIntervalBox = New System.Windows.Forms.TextBox()
        Me.LogIntervalBox = New System.Windows.Forms.TextBox()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.CancelButtonIntervalsForm = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ScanIntervalBox
        '
        Me.ScanIntervalBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ScanIntervalBox.Location = New System.Drawing.Point(20, 53)
        Me.ScanIntervalBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ScanIntervalBox.Name = "ScanIntervalBox"
        Me.ScanIntervalBox.Size = New System.Drawing.Size(200, 22)
        Me.ScanIntervalBox.TabIndex = 0
        Me.ScanIntervalBox.Text = "2000"
        '
        'LogIntervalBox
        '
        Me.LogIntervalBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LogIntervalBox.Location = New System.Drawing.Point(20, 158)
        Me.LogIntervalBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LogIntervalBox.Name = "LogIntervalBox"
        Me.LogIntervalBox.Size = New System.Drawing.Size(200, 22)
        Me.LogIntervalBox.TabIndex = 1
        Me.LogIntervalBox.Text = "5000"
        '
        'OKButton
        '
        Me.OKButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKButton.Location = New System.Drawing.Point(273, 106)
        Me.OKButton.Margin = New System.Windows.Forms.Padding(4)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(100, 28)
        Me.OKButton.TabIndex = 2
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = True
        '
        'CancelButtonIntervalsForm
        '
        Me.CancelButtonIntervalsForm.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButtonIntervalsForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButtonIntervalsForm.Location = New System.Drawing.Point(273, 154)
        Me.CancelButtonIntervalsForm.Margin = New System.Windows.Forms.Padding(4)
        Me.CancelButtonIntervalsForm.Name = "CancelButtonIntervalsForm"
        Me.CancelButtonIntervalsForm.Size = New System.Drawing.Size(100, 28)
        Me.CancelButtonIntervalsForm.TabIndex = 3
        Me.CancelButtonIntervalsForm.Text = "Cancel"
        Me.CancelButtonIntervalsForm.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(16, 17)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(205, 34)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Scanning interval [milliseconds]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Between 1000 and 1800000"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(16, 122)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(197, 34)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Logging interval [milliseconds]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Between 1000 and 1800000"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(16, 207)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(309, 51)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "If scanning interval is bigger than logging" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "interval it wi" & _
    "ll be automatically reduced" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the logging interval!"
        '
        'IntervalSet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(389, 266)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CancelButtonIntervalsForm)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.LogIntervalBox)
        Me.Controls.Add(Me.ScanIntervalBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IntervalSet"
        Me.ShowInTaskbar = False
        Me.Text = "Set Scan/Log Intervals"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ScanIntervalBox As System.Windows.Forms.TextBox
    Friend WithEvents LogIntervalBox As System.Windows.Forms.TextBox
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents CancelButtonIntervalsForm As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
