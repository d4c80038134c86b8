<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Aardvark_Connections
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
        Me.AardvarkListBox = New System.Windows.Forms.ListBox()
        Me.ConnectButton = New System.Windows.Forms.Button()
        Me.DisconnectButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'AardvarkListBox
        '
        Me.AardvarkListBox.FormattingEnabled = True
        Me.AardvarkListBox.ItemHeight = 16
        Me.AardvarkListBox.Location = New System.Drawing.Point(16, 15)
        Me.AardvarkListBox.Margin = New System.Windows.Forms.Padding(4)
        Me.AardvarkListBox.Name = "AardvarkListBox"
        Me.AardvarkListBox.Size = New System.Drawing.Size(340, 84)
        Me.AardvarkListBox.TabIndex = 0
        '
        'ConnectButton
        '
        Me.ConnectButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConnectButton.Location = New System.Drawing.Point(372, 15)
        Me.ConnectButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ConnectButton.Name = "ConnectButton"
        Me.ConnectButton.Size = New System.Drawing.Size(100, 28)
        Me.ConnectButton.TabIndex = 1
        Me.ConnectButton.Text = "Connect"
        Me.ConnectButton.UseVisualStyleBackColor = True
        '
        'DisconnectButton
        '
        Me.DisconnectButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisconnectButton.Location = New System.Drawing.Point(372, 55)
        Me.DisconnectButton.Margin = New System.Windows.Forms.Padding(4)
        Me.DisconnectButton.Name = "DisconnectButton"
        Me.DisconnectButton.Size = New System.Drawing.Size(100, 28)
        Me.DisconnectButton.TabIndex = 2
        Me.DisconnectButton.Text = "Disconnect"
        Me.DisconnectButton.UseVisualStyleBackColor = True
        '
        'Aardvark_Connections
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(488, 114)
        Me.Controls.Add(Me.DisconnectButton)
        Me.Controls.Add(Me.ConnectButton)
        Me.Controls.Add(Me.AardvarkListBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Aardvark_Connections"
        Me.Text = "Aardvark Connections"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AardvarkListBox As System.Windows.Forms.ListBox
    Friend WithEvents ConnectButton As System.Windows.Forms.Button
    Friend WithEvents DisconnectButton As System.Windows.Forms.Button

End Class
