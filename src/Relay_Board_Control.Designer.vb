<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Relay_Board_Control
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relay_Board_Control))
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.AddressLabel = New System.Windows.Forms.Label()
        Me.Relay1 = New System.Windows.Forms.Label()
        Me.Relay2 = New System.Windows.Forms.Label()
        Me.Relay3 = New System.Windows.Forms.Label()
        Me.AddressTextLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RelayBoardToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.A2PictureBox = New System.Windows.Forms.PictureBox()
        Me.A1PictureBox = New System.Windows.Forms.PictureBox()
        Me.A0PictureBox = New System.Windows.Forms.PictureBox()
        Me.CN3_Label = New System.Windows.Forms.Label()
        Me.CN2_Label = New System.Windows.Forms.Label()
        Me.White_Terminal_Label = New System.Windows.Forms.Label()
        Me.Green_Terminal_Label = New System.Windows.Forms.Label()
        Me.Red_Terminal_Label = New System.Windows.Forms.Label()
        Me.Black_Terminal_Label = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LevelPictureBox = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        CType(Me.A2PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A1PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A0PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LevelPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK_Button.ImageKey = "(none)"
        Me.OK_Button.Location = New System.Drawing.Point(276, 245)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 3
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'AddressLabel
        '
        Me.AddressLabel.AutoSize = True
        Me.AddressLabel.BackColor = System.Drawing.Color.Transparent
        Me.AddressLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLabel.Location = New System.Drawing.Point(211, 12)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(129, 13)
        Me.AddressLabel.TabIndex = 4
        Me.AddressLabel.Text = "Relay Board Address:"
        Me.AddressLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay1
        '
        Me.Relay1.BackColor = System.Drawing.Color.Yellow
        Me.Relay1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Relay1.ForeColor = System.Drawing.Color.Black
        Me.Relay1.Location = New System.Drawing.Point(24, 149)
        Me.Relay1.Name = "Relay1"
        Me.Relay1.Size = New System.Drawing.Size(37, 68)
        Me.Relay1.TabIndex = 7
        Me.Relay1.Text = "Relay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Here"
        Me.Relay1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RelayBoardToolTip.SetToolTip(Me.Relay1, resources.GetString("Relay1.ToolTip"))
        '
        'Relay2
        '
        Me.Relay2.BackColor = System.Drawing.Color.Yellow
        Me.Relay2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Relay2.Location = New System.Drawing.Point(81, 149)
        Me.Relay2.Name = "Relay2"
        Me.Relay2.Size = New System.Drawing.Size(37, 68)
        Me.Relay2.TabIndex = 8
        Me.Relay2.Text = "Relay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Here"
        Me.Relay2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RelayBoardToolTip.SetToolTip(Me.Relay2, resources.GetString("Relay2.ToolTip"))
        '
        'Relay3
        '
        Me.Relay3.BackColor = System.Drawing.Color.Yellow
        Me.Relay3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Relay3.Location = New System.Drawing.Point(139, 149)
        Me.Relay3.Name = "Relay3"
        Me.Relay3.Size = New System.Drawing.Size(37, 68)
        Me.Relay3.TabIndex = 9
        Me.Relay3.Text = "Relay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Here"
        Me.Relay3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RelayBoardToolTip.SetToolTip(Me.Relay3, resources.GetString("Relay3.ToolTip"))
        '
        'AddressTextLabel
        '
        Me.AddressTextLabel.BackColor = System.Drawing.Color.Transparent
        Me.AddressTextLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AddressTextLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressTextLabel.ForeColor = System.Drawing.Color.Blue
        Me.AddressTextLabel.Location = New System.Drawing.Point(252, 35)
        Me.AddressTextLabel.Name = "AddressTextLabel"
        Me.AddressTextLabel.Size = New System.Drawing.Size(48, 27)
        Me.AddressTextLabel.TabIndex = 14
        Me.AddressTextLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(198, 149)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(157, 52)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "By clicking on the address" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "jumpers make the same" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "configuration as in your" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Relay board!"
        '
        'A2PictureBox
        '
        Me.A2PictureBox.BackColor = System.Drawing.Color.Transparent
        Me.A2PictureBox.Image = My.Resources.Resources.No_Jumper
        Me.A2PictureBox.Location = New System.Drawing.Point(47, 47)
        Me.A2PictureBox.Name = "A2PictureBox"
        Me.A2PictureBox.Size = New System.Drawing.Size(7, 15)
        Me.A2PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.A2PictureBox.TabIndex = 13
        Me.A2PictureBox.TabStop = False
        Me.RelayBoardToolTip.SetToolTip(Me.A2PictureBox, "Click here to Set/Reset A2.")
        '
        'A1PictureBox
        '
        Me.A1PictureBox.BackColor = System.Drawing.Color.Transparent
        Me.A1PictureBox.Image = My.Resources.Resources.No_Jumper
        Me.A1PictureBox.Location = New System.Drawing.Point(58, 47)
        Me.A1PictureBox.Name = "A1PictureBox"
        Me.A1PictureBox.Size = New System.Drawing.Size(7, 15)
        Me.A1PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.A1PictureBox.TabIndex = 12
        Me.A1PictureBox.TabStop = False
        Me.RelayBoardToolTip.SetToolTip(Me.A1PictureBox, "Click here to Set/Reset A1.")
        '
        'A0PictureBox
        '
        Me.A0PictureBox.BackColor = System.Drawing.Color.Transparent
        Me.A0PictureBox.Image = My.Resources.Resources.No_Jumper
        Me.A0PictureBox.Location = New System.Drawing.Point(70, 47)
        Me.A0PictureBox.Name = "A0PictureBox"
        Me.A0PictureBox.Size = New System.Drawing.Size(7, 15)
        Me.A0PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.A0PictureBox.TabIndex = 11
        Me.A0PictureBox.TabStop = False
        Me.RelayBoardToolTip.SetToolTip(Me.A0PictureBox, "Click here to Set/Reset A0.")
        '
        'CN3_Label
        '
        Me.CN3_Label.BackColor = System.Drawing.Color.Transparent
        Me.CN3_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CN3_Label.ForeColor = System.Drawing.Color.Black
        Me.CN3_Label.Location = New System.Drawing.Point(4, 47)
        Me.CN3_Label.Name = "CN3_Label"
        Me.CN3_Label.Size = New System.Drawing.Size(20, 38)
        Me.CN3_Label.TabIndex = 16
        Me.RelayBoardToolTip.SetToolTip(Me.CN3_Label, "Pin 4 - GND" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pin 3 - SCL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pin 2 - SDA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pin 1 - N/A")
        '
        'CN2_Label
        '
        Me.CN2_Label.BackColor = System.Drawing.Color.Transparent
        Me.CN2_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CN2_Label.ForeColor = System.Drawing.Color.Black
        Me.CN2_Label.Location = New System.Drawing.Point(4, 93)
        Me.CN2_Label.Name = "CN2_Label"
        Me.CN2_Label.Size = New System.Drawing.Size(20, 38)
        Me.CN2_Label.TabIndex = 17
        Me.RelayBoardToolTip.SetToolTip(Me.CN2_Label, "Pin 4 - N/A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pin 3 - N/A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pin 2 - N/A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pin 1 - 3.3 V")
        '
        'White_Terminal_Label
        '
        Me.White_Terminal_Label.BackColor = System.Drawing.Color.Transparent
        Me.White_Terminal_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.White_Terminal_Label.ForeColor = System.Drawing.Color.Black
        Me.White_Terminal_Label.Location = New System.Drawing.Point(12, 228)
        Me.White_Terminal_Label.Name = "White_Terminal_Label"
        Me.White_Terminal_Label.Size = New System.Drawing.Size(31, 26)
        Me.White_Terminal_Label.TabIndex = 18
        Me.RelayBoardToolTip.SetToolTip(Me.White_Terminal_Label, "Connect Batt. ""+"" terminal here.")
        '
        'Green_Terminal_Label
        '
        Me.Green_Terminal_Label.BackColor = System.Drawing.Color.Transparent
        Me.Green_Terminal_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Green_Terminal_Label.ForeColor = System.Drawing.Color.Black
        Me.Green_Terminal_Label.Location = New System.Drawing.Point(54, 228)
        Me.Green_Terminal_Label.Name = "Green_Terminal_Label"
        Me.Green_Terminal_Label.Size = New System.Drawing.Size(31, 26)
        Me.Green_Terminal_Label.TabIndex = 19
        Me.RelayBoardToolTip.SetToolTip(Me.Green_Terminal_Label, "Connect PS ""+"" terminal here.")
        '
        'Red_Terminal_Label
        '
        Me.Red_Terminal_Label.BackColor = System.Drawing.Color.Transparent
        Me.Red_Terminal_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Red_Terminal_Label.ForeColor = System.Drawing.Color.Black
        Me.Red_Terminal_Label.Location = New System.Drawing.Point(96, 228)
        Me.Red_Terminal_Label.Name = "Red_Terminal_Label"
        Me.Red_Terminal_Label.Size = New System.Drawing.Size(31, 26)
        Me.Red_Terminal_Label.TabIndex = 20
        Me.RelayBoardToolTip.SetToolTip(Me.Red_Terminal_Label, "Connect main load ""+"" terminal here.")
        '
        'Black_Terminal_Label
        '
        Me.Black_Terminal_Label.BackColor = System.Drawing.Color.Transparent
        Me.Black_Terminal_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Black_Terminal_Label.ForeColor = System.Drawing.Color.Black
        Me.Black_Terminal_Label.Location = New System.Drawing.Point(139, 228)
        Me.Black_Terminal_Label.Name = "Black_Terminal_Label"
        Me.Black_Terminal_Label.Size = New System.Drawing.Size(31, 26)
        Me.Black_Terminal_Label.TabIndex = 21
        Me.RelayBoardToolTip.SetToolTip(Me.Black_Terminal_Label, "Connect extra load ""+"" terminal here.")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(198, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "5.0V I2C levels."
        '
        'LevelPictureBox
        '
        Me.LevelPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.LevelPictureBox.Image = My.Resources.Resources.Dowble_Jump_1
        Me.LevelPictureBox.Location = New System.Drawing.Point(83, 47)
        Me.LevelPictureBox.Name = "LevelPictureBox"
        Me.LevelPictureBox.Size = New System.Drawing.Size(27, 15)
        Me.LevelPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LevelPictureBox.TabIndex = 13
        Me.LevelPictureBox.TabStop = False
        Me.LevelPictureBox.Tag = "0"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Empty_Led_1
        Me.PictureBox3.Location = New System.Drawing.Point(166, 125)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(8, 20)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Empty_Led_1
        Me.PictureBox2.Location = New System.Drawing.Point(108, 125)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(8, 20)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Empty_Led_1
        Me.PictureBox1.Location = New System.Drawing.Point(52, 125)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(8, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = My.Resources.Resources.Relay_Board
        Me.PictureBox4.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(178, 256)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 10
        Me.PictureBox4.TabStop = False
        '
        'Relay_Board_Control
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(363, 281)
        Me.Controls.Add(Me.Black_Terminal_Label)
        Me.Controls.Add(Me.Red_Terminal_Label)
        Me.Controls.Add(Me.Green_Terminal_Label)
        Me.Controls.Add(Me.White_Terminal_Label)
        Me.Controls.Add(Me.CN2_Label)
        Me.Controls.Add(Me.CN3_Label)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AddressTextLabel)
        Me.Controls.Add(Me.LevelPictureBox)
        Me.Controls.Add(Me.A2PictureBox)
        Me.Controls.Add(Me.A1PictureBox)
        Me.Controls.Add(Me.A0PictureBox)
        Me.Controls.Add(Me.Relay1)
        Me.Controls.Add(Me.Relay3)
        Me.Controls.Add(Me.Relay2)
        Me.Controls.Add(Me.AddressLabel)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Relay_Board_Control"
        Me.Text = "Relay's control panel"
        CType(Me.A2PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A1PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A0PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LevelPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents Relay1 As System.Windows.Forms.Label
    Friend WithEvents Relay2 As System.Windows.Forms.Label
    Friend WithEvents Relay3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents A0PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents A1PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents A2PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents AddressTextLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RelayBoardToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents LevelPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CN3_Label As System.Windows.Forms.Label
    Friend WithEvents CN2_Label As System.Windows.Forms.Label
    Friend WithEvents White_Terminal_Label As System.Windows.Forms.Label
    Friend WithEvents Green_Terminal_Label As System.Windows.Forms.Label
    Friend WithEvents Red_Terminal_Label As System.Windows.Forms.Label
    Friend WithEvents Black_Terminal_Label As System.Windows.Forms.Label
End Class
