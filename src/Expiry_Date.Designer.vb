<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Expiry_Date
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ExpLabel1 = New System.Windows.Forms.Label()
        Me.ExpLabel2 = New System.Windows.Forms.Label()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.SubmitButton = New System.Windows.Forms.Button()
        Me.MyEmailLabel = New System.Windows.Forms.Label()
        Me.KEYTextBox = New System.Windows.Forms.TextBox()
        Me.CodeLabel = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Battery_Reader.My.Resources.Resources.Expired
        Me.PictureBox1.Location = New System.Drawing.Point(14, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(260, 284)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ExpLabel1
        '
        Me.ExpLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ExpLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ExpLabel1.Location = New System.Drawing.Point(293, 12)
        Me.ExpLabel1.Name = "ExpLabel1"
        Me.ExpLabel1.Size = New System.Drawing.Size(238, 110)
        Me.ExpLabel1.TabIndex = 1
        Me.ExpLabel1.Text = "Warning!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Smart Battery Reader expired!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contact in E-mail below to get KEY!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If you have KEY already," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "enter it and press ""Submit"" button."
        '
        'ExpLabel2
        '
        Me.ExpLabel2.AutoSize = True
        Me.ExpLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ExpLabel2.Location = New System.Drawing.Point(292, 212)
        Me.ExpLabel2.Name = "ExpLabel2"
        Me.ExpLabel2.Size = New System.Drawing.Size(118, 17)
        Me.ExpLabel2.TabIndex = 2
        Me.ExpLabel2.Text = "Contact E-mail:"
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(443, 262)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(86, 35)
        Me.ExitButton.TabIndex = 3
        Me.ExitButton.Text = "OK"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'SubmitButton
        '
        Me.SubmitButton.Location = New System.Drawing.Point(443, 172)
        Me.SubmitButton.Name = "SubmitButton"
        Me.SubmitButton.Size = New System.Drawing.Size(86, 35)
        Me.SubmitButton.TabIndex = 3
        Me.SubmitButton.Text = "Submit"
        Me.SubmitButton.UseVisualStyleBackColor = True
        '
        'MyEmailLabel
        '
        Me.MyEmailLabel.AutoSize = True
        Me.MyEmailLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MyEmailLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyEmailLabel.ForeColor = System.Drawing.Color.RoyalBlue
        Me.MyEmailLabel.Location = New System.Drawing.Point(352, 234)
        Me.MyEmailLabel.Name = "MyEmailLabel"
        Me.MyEmailLabel.Size = New System.Drawing.Size(0, 17)
        Me.MyEmailLabel.TabIndex = 2
        '
        'KEYTextBox
        '
        Me.KEYTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KEYTextBox.Location = New System.Drawing.Point(296, 179)
        Me.KEYTextBox.Name = "KEYTextBox"
        Me.KEYTextBox.Size = New System.Drawing.Size(132, 23)
        Me.KEYTextBox.TabIndex = 16
        '
        'CodeLabel
        '
        Me.CodeLabel.BackColor = System.Drawing.SystemColors.Control
        Me.CodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CodeLabel.Location = New System.Drawing.Point(293, 138)
        Me.CodeLabel.Name = "CodeLabel"
        Me.CodeLabel.Size = New System.Drawing.Size(236, 16)
        Me.CodeLabel.TabIndex = 16
        '
        'Expiry_Date
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(542, 309)
        Me.Controls.Add(Me.CodeLabel)
        Me.Controls.Add(Me.KEYTextBox)
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.MyEmailLabel)
        Me.Controls.Add(Me.ExpLabel2)
        Me.Controls.Add(Me.ExpLabel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Expiry_Date"
        Me.ShowInTaskbar = False
        Me.Text = "  Warning!"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ExpLabel1 As System.Windows.Forms.Label
    Friend WithEvents ExpLabel2 As System.Windows.Forms.Label
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents SubmitButton As System.Windows.Forms.Button
    Friend WithEvents MyEmailLabel As System.Windows.Forms.Label
    Friend WithEvents KEYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeLabel As System.Windows.Forms.TextBox
End Class
