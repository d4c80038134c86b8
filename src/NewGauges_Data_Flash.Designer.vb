<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewGauges_Data_Flash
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
        Me.components = New System.ComponentModel.Container()
        Me.DF_FuelGauge_ComboBox = New System.Windows.Forms.ComboBox()
        Me.DF_LockStatusPictureBox = New System.Windows.Forms.PictureBox()
        Me.NewGauges_Data_Flash_LockStatusLabel = New System.Windows.Forms.Label()
        Me.FuelgaugeInfoLabel = New System.Windows.Forms.Label()
        Me.NewGaugesDataFlashToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.DF_LockStatusPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DF_FuelGauge_ComboBox
        '
        Me.DF_FuelGauge_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DF_FuelGauge_ComboBox.FormattingEnabled = True
        Me.DF_FuelGauge_ComboBox.Items.AddRange(New Object() {"bq20z80", "bq30z55", "bq30z55-G1", "bq296200", "bq34z100-R2"})
        Me.DF_FuelGauge_ComboBox.Location = New System.Drawing.Point(16, 15)
        Me.DF_FuelGauge_ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DF_FuelGauge_ComboBox.Name = "DF_FuelGauge_ComboBox"
        Me.DF_FuelGauge_ComboBox.Size = New System.Drawing.Size(160, 24)
        Me.DF_FuelGauge_ComboBox.TabIndex = 0
        '
        'DF_LockStatusPictureBox
        '
        Me.DF_LockStatusPictureBox.Location = New System.Drawing.Point(16, 55)
        Me.DF_LockStatusPictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DF_LockStatusPictureBox.Name = "DF_LockStatusPictureBox"
        Me.DF_LockStatusPictureBox.Size = New System.Drawing.Size(32, 32)
        Me.DF_LockStatusPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DF_LockStatusPictureBox.TabIndex = 1
        Me.DF_LockStatusPictureBox.TabStop = False
        '
        'NewGauges_Data_Flash_LockStatusLabel
        '
        Me.NewGauges_Data_Flash_LockStatusLabel.AutoSize = True
        Me.NewGauges_Data_Flash_LockStatusLabel.Location = New System.Drawing.Point(56, 63)
        Me.NewGauges_Data_Flash_LockStatusLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NewGauges_Data_Flash_LockStatusLabel.Name = "NewGauges_Data_Flash_LockStatusLabel"
        Me.NewGauges_Data_Flash_LockStatusLabel.Size = New System.Drawing.Size(0, 17)
        Me.NewGauges_Data_Flash_LockStatusLabel.TabIndex = 2
        '
        'FuelgaugeInfoLabel
        '
        Me.FuelgaugeInfoLabel.AutoSize = True
        Me.FuelgaugeInfoLabel.ForeColor = System.Drawing.Color.Blue
        Me.FuelgaugeInfoLabel.Location = New System.Drawing.Point(192, 19)
        Me.FuelgaugeInfoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FuelgaugeInfoLabel.Name = "FuelgaugeInfoLabel"
        Me.FuelgaugeInfoLabel.Size = New System.Drawing.Size(0, 17)
        Me.FuelgaugeInfoLabel.TabIndex = 3
        '
        'NewGauges_Data_Flash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 110)
        Me.Controls.Add(Me.FuelgaugeInfoLabel)
        Me.Controls.Add(Me.NewGauges_Data_Flash_LockStatusLabel)
        Me.Controls.Add(Me.DF_LockStatusPictureBox)
        Me.Controls.Add(Me.DF_FuelGauge_ComboBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "NewGauges_Data_Flash"
        Me.Text = "Data Flash"
        CType(Me.DF_LockStatusPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DF_FuelGauge_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DF_LockStatusPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents NewGauges_Data_Flash_LockStatusLabel As System.Windows.Forms.Label
    Friend WithEvents FuelgaugeInfoLabel As System.Windows.Forms.Label
    Friend WithEvents NewGaugesDataFlashToolTip As System.Windows.Forms.ToolTip

End Class
