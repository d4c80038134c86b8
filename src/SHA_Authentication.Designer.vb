<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SHA_Authentication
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
        Me.Authentication_FuelGauge_ComboBox = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'Authentication_FuelGauge_ComboBox
        '
        Me.Authentication_FuelGauge_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Authentication_FuelGauge_ComboBox.FormattingEnabled = True
        Me.Authentication_FuelGauge_ComboBox.Items.AddRange(New Object() {"Bq40z50", "Bq27742-G1"})
        Me.Authentication_FuelGauge_ComboBox.Location = New System.Drawing.Point(16, 15)
        Me.Authentication_FuelGauge_ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Authentication_FuelGauge_ComboBox.Name = "Authentication_FuelGauge_ComboBox"
        Me.Authentication_FuelGauge_ComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Authentication_FuelGauge_ComboBox.TabIndex = 0
        '
        'SHA_Authentication
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 60)
        Me.Controls.Add(Me.Authentication_FuelGauge_ComboBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "SHA_Authentication"
        Me.Text = "SHA-1/HMAC Authentication"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Authentication_FuelGauge_ComboBox As System.Windows.Forms.ComboBox

End Class
