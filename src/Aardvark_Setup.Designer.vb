<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Aardvark_Setup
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CancelButtonIntervalsForm = New System.Windows.Forms.Button()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.I2C_SpeedBox = New System.Windows.Forms.TextBox()
        Me.PullUpONRadioButton = New System.Windows.Forms.RadioButton()
        Me.PullUpOFFRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(12, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(154, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Default speed is 200 kHz."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(184, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "I2C Speed [kHz]"
        '
        'CancelButtonIntervalsForm
        '
        Me.CancelButtonIntervalsForm.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButtonIntervalsForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButtonIntervalsForm.Location = New System.Drawing.Point(235, 100)
        Me.CancelButtonIntervalsForm.Name = "CancelButtonIntervalsForm"
        Me.CancelButtonIntervalsForm.Size = New System.Drawing.Size(75, 23)
        Me.CancelButtonIntervalsForm.TabIndex = 10
        Me.CancelButtonIntervalsForm.Text = "Cancel"
        Me.CancelButtonIntervalsForm.UseVisualStyleBackColor = True
        '
        'OKButton
        '
        Me.OKButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKButton.Location = New System.Drawing.Point(235, 66)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.TabIndex = 9
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = True
        '
        'I2C_SpeedBox
        '
        Me.I2C_SpeedBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.I2C_SpeedBox.Location = New System.Drawing.Point(275, 16)
        Me.I2C_SpeedBox.Name = "I2C_SpeedBox"
        Me.I2C_SpeedBox.Size = New System.Drawing.Size(35, 20)
        Me.I2C_SpeedBox.TabIndex = 7
        Me.I2C_SpeedBox.Text = "200"
        '
        'PullUpONRadioButton
        '
        Me.PullUpONRadioButton.AutoSize = True
        Me.PullUpONRadioButton.Location = New System.Drawing.Point(15, 32)
        Me.PullUpONRadioButton.Name = "PullUpONRadioButton"
        Me.PullUpONRadioButton.Size = New System.Drawing.Size(58, 17)
        Me.PullUpONRadioButton.TabIndex = 14
        Me.PullUpONRadioButton.Text = "Enable"
        Me.PullUpONRadioButton.UseVisualStyleBackColor = True
        '
        'PullUpOFFRadioButton
        '
        Me.PullUpOFFRadioButton.AutoSize = True
        Me.PullUpOFFRadioButton.Checked = True
        Me.PullUpOFFRadioButton.Location = New System.Drawing.Point(15, 53)
        Me.PullUpOFFRadioButton.Name = "PullUpOFFRadioButton"
        Me.PullUpOFFRadioButton.Size = New System.Drawing.Size(60, 17)
        Me.PullUpOFFRadioButton.TabIndex = 14
        Me.PullUpOFFRadioButton.TabStop = True
        Me.PullUpOFFRadioButton.Text = "Disable"
        Me.PullUpOFFRadioButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Aardvark Pull Up's"
        '
        'Aardvark_Setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(327, 138)
        Me.Controls.Add(Me.PullUpOFFRadioButton)
        Me.Controls.Add(Me.PullUpONRadioButton)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CancelButtonIntervalsForm)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.I2C_SpeedBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Aardvark_Setup"
        Me.ShowInTaskbar = False
        Me.Text = "Aardvark Setup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CancelButtonIntervalsForm As System.Windows.Forms.Button
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents I2C_SpeedBox As System.Windows.Forms.TextBox
    Friend WithEvents PullUpONRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PullUpOFFRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
