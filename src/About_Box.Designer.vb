<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About_Box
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
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.CopyRightLabel = New System.Windows.Forms.Label()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.AboutPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.AboutPictureBox = New System.Windows.Forms.PictureBox()
        CType(Me.AboutPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AboutPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.BackColor = System.Drawing.Color.Transparent
        Me.NameLabel.Location = New System.Drawing.Point(190, 12)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(108, 13)
        Me.NameLabel.TabIndex = 1
        Me.NameLabel.Text = "Smart Battery Reader"
        Me.NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VersionLabel
        '
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.BackColor = System.Drawing.Color.Transparent
        Me.VersionLabel.Location = New System.Drawing.Point(190, 42)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(44, 13)
        Me.VersionLabel.TabIndex = 1
        Me.VersionLabel.Text = "Ver. 4.0"
        Me.VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CopyRightLabel
        '
        Me.CopyRightLabel.AutoSize = True
        Me.CopyRightLabel.BackColor = System.Drawing.Color.Transparent
        Me.CopyRightLabel.Location = New System.Drawing.Point(190, 72)
        Me.CopyRightLabel.Name = "CopyRightLabel"
        Me.CopyRightLabel.Size = New System.Drawing.Size(0, 13)
        Me.CopyRightLabel.TabIndex = 1
        Me.CopyRightLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.BackColor = System.Drawing.Color.Transparent
        Me.EmailLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EmailLabel.ForeColor = System.Drawing.Color.Blue
        Me.EmailLabel.Location = New System.Drawing.Point(190, 102)
        Me.EmailLabel.Name = "EmailLabel"
        Me.EmailLabel.Size = New System.Drawing.Size(0, 13)
        Me.EmailLabel.TabIndex = 1
        Me.EmailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(292, 153)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'AboutPictureBox1
        '
        Me.AboutPictureBox1.Image = My.Resources.Resources.About1
        Me.AboutPictureBox1.Location = New System.Drawing.Point(12, 153)
        Me.AboutPictureBox1.Name = "AboutPictureBox1"
        Me.AboutPictureBox1.Size = New System.Drawing.Size(160, 23)
        Me.AboutPictureBox1.TabIndex = 0
        Me.AboutPictureBox1.TabStop = False
        '
        'AboutPictureBox
        '
        Me.AboutPictureBox.Image = My.Resources.Resources.About
        Me.AboutPictureBox.Location = New System.Drawing.Point(12, 12)
        Me.AboutPictureBox.Name = "AboutPictureBox"
        Me.AboutPictureBox.Size = New System.Drawing.Size(160, 135)
        Me.AboutPictureBox.TabIndex = 0
        Me.AboutPictureBox.TabStop = False
        '
        'About_Box
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(379, 189)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CopyRightLabel)
        Me.Controls.Add(Me.EmailLabel)
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.AboutPictureBox1)
        Me.Controls.Add(Me.AboutPictureBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About_Box"
        Me.Padding = New System.Windows.Forms.Padding(9, 9, 9, 9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About Smart Battery Reader"
        CType(Me.AboutPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AboutPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AboutPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents CopyRightLabel As System.Windows.Forms.Label
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents AboutPictureBox1 As System.Windows.Forms.PictureBox

End Class
