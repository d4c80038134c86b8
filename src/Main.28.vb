' Prints two one-page reports from the main form and switches the meaning of a bank of status bit
' indicators. Each print button opens a print dialog, builds a PrintDocument for the chosen
' printer, attaches its own page handler and prints. Each page handler draws the form caption, a
' heading, the logo, a block of battery text and bitmap snapshots of on-screen controls.
' FuelGauge_ComboBox.SelectedIndex chooses the layout. The handlers only read the current Text and
' appearance of controls, so a report shows exactly what the screen shows at print time. The
' Ctrl-click handler rewrites the captions and tooltips of the Bq40z50_ChStat indicators and
' resets their colors.
Imports Microsoft.Win32
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Partial Public Class Main
    Inherits Form

    'This module handles the user interface and main execution
    '*********************************************************************************************

    Private Sub PrintStatusButton_Click(sender As System.Object, e As System.EventArgs) Handles PrintStatusButton.Click
        ' Nothing is created or printed unless the user closes this dialog with OK; a cancel
        ' simply returns.
        Dim PDoc As New PrintDialog

        If PDoc.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim PD As New PrintDocument
            ' Copying the dialog's PrinterSettings sends the job to the printer and options the
            ' user picked, not to the system default printer.
            PD.PrinterSettings = PDoc.PrinterSettings
            ' With OriginAtMargins set, coordinate (0,0) in the page handler is the top-left
            ' corner of the margin area, not the paper edge, so every fixed position in
            ' PrintDocument2_PrintPage is an offset from the margin.
            PD.OriginAtMargins = True
            ' The page handler is attached to this new document. It never sets e.HasMorePages, so
            ' Print raises PrintPage once and exactly one page comes out.
            AddHandler PD.PrintPage, AddressOf PrintDocument2_PrintPage
            PD.Print()
            ' Dispose runs only after Print has returned, when the single page has already been
            ' rendered.
            PD.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Builds the status page. The layout is fixed-position, with StandardFont.Height used as the
    ''' row step, and it branches on the fuel gauge selection both for the text block and for which
    ''' control snapshot is printed.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument.PrintPage
        Dim startpoint As Point
        startpoint.X = 0
        startpoint.Y = 0
        ' Four fonts are created for each page and disposed at the end of the handler. They are
        ' sized in pixel units, and StandardFont.Height also serves as the vertical spacing for
        ' every text row.
        Dim StandardFont As New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        Dim UnderlineFont As New Font("Arial", 12, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
        Dim BoldFont As New Font("Arial", 18, FontStyle.Bold, GraphicsUnit.Pixel)
        ' TitleFont prints the form caption, cut by Left to its first 44 characters; a shorter
        ' caption prints whole.
        Dim TitleFont As New Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Pixel)

        'Print the title
        e.Graphics.DrawString(Microsoft.VisualBasic.Left(Me.Text, 44), TitleFont, Brushes.Blue, 0, 0)
        ' The heading and the logo are drawn at fixed margin offsets. The logo uses the image's
        ' own size at x 570, so its width decides how far right it reaches.
        e.Graphics.DrawString("BATTERY STATUS", BoldFont, Brushes.Black, 200, 40)
        e.Graphics.DrawImage(Me.Main_Logo_PictureBox.Image, 570, 0)

        'Print the general battery info

        Dim posX As Integer = 0
        ' The text block starts 120 units below the margin origin, leaving room for the caption,
        ' heading and logo above it.
        Dim posY As Integer = 120

        ' Select Case True runs only the first Case whose condition is True. Index 0 prints the
        ' full three-column table and index 2 prints a shorter table plus the fuel gauge details.
        ' Any other index, including 1 or -1 when nothing is selected, prints no text block here.
        Select Case True
            Case FuelGauge_ComboBox.SelectedIndex() = 0
                ' Three columns sit at posX, posX+160 and posX+250. Their header texts come from
                ' Label1 to Label3, and the rows below follow the same column positions.
                e.Graphics.DrawString(Me.Label1.Text, UnderlineFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.Label2.Text, UnderlineFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                e.Graphics.DrawString(Me.Label3.Text, UnderlineFont, Brushes.Black, CSng(posX + 250), CSng(posY))
                ' Two Height steps leave one blank row under the underlined header. If
                ' StandardFont.Height were 14, the header would sit at y 120, serial number at 148
                ' and design capacity at 162.
                posY += StandardFont.Height
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.SerialNumberLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.SerialNumberValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                e.Graphics.DrawString(Me.Label64.Text, StandardFont, Brushes.Black, CSng(posX + 250), CSng(posY))
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.DesignCapacityLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.DesignCapacityValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                e.Graphics.DrawString(Me.Label116.Text, StandardFont, Brushes.Black, CSng(posX + 250), CSng(posY))
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.DesignVoltageLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.DesignVoltageValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                e.Graphics.DrawString(Me.Label119.Text, StandardFont, Brushes.Black, CSng(posX + 250), CSng(posY))
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.SpecificationInfoLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.SpecificationInfoValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                e.Graphics.DrawString(Me.Label122.Text, StandardFont, Brushes.Black, CSng(posX + 250), CSng(posY))
                ' A second double step separates the design rows from the manufacturer rows. The
                ' four rows that follow print only two columns.
                posY += StandardFont.Height
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.ManufacturerNameLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.ManufacturerNameValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.ManufacturerDateLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.ManufacturerDateValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.DeviceNameLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.DeviceNameValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.DeviceChemistryLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.DeviceChemistryValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                posY += StandardFont.Height
            ' Index 2 omits the design voltage and specification rows and starts lower, at y 150.
            ' posX and posY are reset here rather than carried over, because this branch lays out
            ' its own page.
            Case FuelGauge_ComboBox.SelectedIndex = 2
                posX = 0
                posY = 150
                e.Graphics.DrawString(Me.Label1.Text, UnderlineFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.Label2.Text, UnderlineFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                e.Graphics.DrawString(Me.Label3.Text, UnderlineFont, Brushes.Black, CSng(posX + 250), CSng(posY))
                posY += StandardFont.Height
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.SerialNumberLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.SerialNumberValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                e.Graphics.DrawString(Me.Label64.Text, StandardFont, Brushes.Black, CSng(posX + 250), CSng(posY))
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.DesignCapacityLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.DesignCapacityValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                e.Graphics.DrawString(Me.Label116.Text, StandardFont, Brushes.Black, CSng(posX + 250), CSng(posY))
                posY += StandardFont.Height
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.ManufacturerNameLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.ManufacturerNameValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.ManufacturerDateLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.ManufacturerDateValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.DeviceNameLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.DeviceNameValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.DeviceChemistryLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.DeviceChemistryValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                posY += StandardFont.Height

                'Print the BQ27z561 Fuel Gauge Info
                posX = 380
                ' The second block starts at x 380 and at the same y 150 as the table, so both
                ' blocks top-align. posY must be reset because the table rows above advanced it.
                posY = 150
                e.Graphics.DrawString(Me.BattFuelgaugeInfoGroupBox.Text, UnderlineFont, Brushes.Black, CSng(posX), CSng(posY))
                posY += StandardFont.Height
                posY += StandardFont.Height
                ' Device and firmware versions are printed from the text DeviceValue and VerValue
                ' currently display, under fixed captions rather than label texts.
                e.Graphics.DrawString("Device Version:", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.DeviceValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))

                posY += StandardFont.Height
                e.Graphics.DrawString("Firmware Version:", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.VerValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))

                'Print the BQ27z561 Status
                posX = 20 : posY = 350

                ' DrawToBitmap renders Bq27z561Status into an off-screen bitmap of the control's
                ' own size. The printout is therefore a picture of the control as it looks now,
                ' placed unscaled at (20,350) from the margin.
                Dim bmp3 As New Bitmap(Me.Bq27z561Status.Width, Me.Bq27z561Status.Height)
                Me.Bq27z561Status.DrawToBitmap(bmp3, New Rectangle(0, 0, bmp3.Width, bmp3.Height))
                e.Graphics.DrawImage(bmp3, posX, posY)
                ' The bitmap is disposed as soon as it has been drawn, so each printed page does
                ' not keep its GDI+ image alive.
                bmp3.Dispose()
        End Select

        'Print the StatusView page 
        'graphic images
        If FuelGauge_ComboBox.SelectedIndex = 0 Then

            ' This step sits outside the Select. For index 0 the StatusView tab page is printed as
            ' an unscaled image at y 300, shifted 70 units left of the margin origin. Index 2
            ' instead gets the Bq27z561Status snapshot above, and index 1 gets no image at all.
            Dim StatusViewOffsetX As Integer = 0
            Dim StatusViewOffsetY As Integer = 300
            Dim tempWidth As Integer = Me.StatusViewTabPage.Width
            Dim tempHeight As Integer = Me.StatusViewTabPage.Height

            Dim bmp3 As New Bitmap(tempWidth, tempHeight)
            Me.StatusViewTabPage.DrawToBitmap(bmp3, New Rectangle(0, 0, bmp3.Width, bmp3.Height))
            e.Graphics.DrawImage(bmp3, (StatusViewOffsetX - 70), StatusViewOffsetY)
            bmp3.Dispose()
        End If

        'Print the page number at the bottom of the page
        e.Graphics.DrawString("Page 1 of 1", StandardFont, Brushes.Blue, 250, 930)
        ' The footer sits at fixed y 930: a constant page label and whatever text lblClock shows
        ' when the page is drawn.
        e.Graphics.DrawString(lblClock.Text, StandardFont, Brushes.Blue, 470, 930)
        ' The fonts are disposed only after all drawing is finished; any use of them after this
        ' point would fail.
        StandardFont.Dispose()
        UnderlineFont.Dispose()
        BoldFont.Dispose()
        TitleFont.Dispose()

    End Sub

    ''' <summary>
    ''' Follows the same dialog, settings, margin-origin and dispose sequence as the status button,
    ''' but attaches PrintDocument3_PrintPage to produce the graphics page.
    ''' </summary>
    Private Sub PrintGraphicsButton_Click(sender As System.Object, e As System.EventArgs) Handles PrintGraphicsButton.Click
        Dim PDoc As New PrintDialog

        If PDoc.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim PD As New PrintDocument
            PD.PrinterSettings = PDoc.PrinterSettings
            PD.OriginAtMargins = True
            AddHandler PD.PrintPage, AddressOf PrintDocument3_PrintPage
            PD.Print()
            PD.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Builds the graphics page. It shares the header, text rows and footer of the status page, but
    ''' prints the GraphView tab page scaled to the full margin width instead of at its on-screen
    ''' size.
    ''' </summary>
    Private Sub PrintDocument3_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument.PrintPage
        'Different print orientation from the StatusView page that is designed for landscape print
        'The graphics page is designed for portrait print

        Dim startpoint As Point
        startpoint.X = 0
        startpoint.Y = 0
        Dim StandardFont As New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        Dim UnderlineFont As New Font("Arial", 12, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
        Dim BoldFont As New Font("Arial", 18, FontStyle.Bold, GraphicsUnit.Pixel)
        Dim TitleFont As New Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Pixel)

        'Print the title
        e.Graphics.DrawString(Microsoft.VisualBasic.Left(Me.Text, 44), TitleFont, Brushes.Blue, 0, 0)
        e.Graphics.DrawString("BATTERY CYCLING GRAPHICS", BoldFont, Brushes.Black, 150, 40)
        e.Graphics.DrawImage(Me.Main_Logo_PictureBox.Image, 570, 0)

        'Print the general battery info

        Dim posX As Integer = 0
        Dim posY As Integer = 120

        ' Index 0 prints the same general table as the status page. Index 1 or 2 prints only the
        ' device and firmware version lines. Any other index prints no text, and the graph image
        ' follows in every case.
        Select Case True
            Case FuelGauge_ComboBox.SelectedIndex() = 0
                e.Graphics.DrawString(Me.Label1.Text, UnderlineFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.Label2.Text, UnderlineFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                e.Graphics.DrawString(Me.Label3.Text, UnderlineFont, Brushes.Black, CSng(posX + 250), CSng(posY))
                posY += StandardFont.Height
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.SerialNumberLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.SerialNumberValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                e.Graphics.DrawString(Me.Label64.Text, StandardFont, Brushes.Black, CSng(posX + 250), CSng(posY))
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.DesignCapacityLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.DesignCapacityValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                e.Graphics.DrawString(Me.Label116.Text, StandardFont, Brushes.Black, CSng(posX + 250), CSng(posY))
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.DesignVoltageLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.DesignVoltageValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                e.Graphics.DrawString(Me.Label119.Text, StandardFont, Brushes.Black, CSng(posX + 250), CSng(posY))
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.SpecificationInfoLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.SpecificationInfoValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                e.Graphics.DrawString(Me.Label122.Text, StandardFont, Brushes.Black, CSng(posX + 250), CSng(posY))
                posY += StandardFont.Height
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.ManufacturerNameLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.ManufacturerNameValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.ManufacturerDateLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.ManufacturerDateValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.DeviceNameLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.DeviceNameValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                posY += StandardFont.Height
                e.Graphics.DrawString(Me.DeviceChemistryLabel.Text & ":", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.DeviceChemistryValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                posY += StandardFont.Height
            Case FuelGauge_ComboBox.SelectedIndex = 1 Or FuelGauge_ComboBox.SelectedIndex = 2
                ' For index 1 or 2 the two version lines start at y 250, keeping them in the space
                ' above the graph image, which starts at y 350.
                posY = 250
                e.Graphics.DrawString("Device Version:", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.DeviceValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
                posY += StandardFont.Height
                e.Graphics.DrawString("Firmware Version:", StandardFont, Brushes.Black, CSng(posX), CSng(posY))
                e.Graphics.DrawString(Me.VerValue.Text, StandardFont, Brushes.Black, CSng(posX + 160), CSng(posY))
        End Select

        'Print the GraphView page 
        'graphic images

        posX = 0 : posY = 350
        'First draw the GraphViewTab bitmap to a bitmap
        Dim bmp As New Bitmap(Me.GraphViewTabPage.Width, Me.GraphViewTabPage.Height)
        ' The graph tab page is captured at its on-screen size, then drawn at y 350 stretched to
        ' e.MarginBounds.Width, with its height divided by the width-to-height ratio to keep the
        ' proportions. For example, an 800x400 page gives a ratio of 2.0; with a 650-wide margin
        ' area it prints 650 wide and CInt(650/2) = 325 tall, ending at y 675, above the footer.
        GraphViewTabPage.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))

        ' Calculate the aspect ratio of the image
        Dim aspectRatio As Single = bmp.Width / bmp.Height

        ' Scale the image to fit the width of the page
        e.Graphics.DrawImage(bmp, posX, posY, e.MarginBounds.Width, CInt(e.MarginBounds.Width / aspectRatio))
        ' The captured bitmap is released right after it has been drawn onto the page.
        bmp.Dispose()

        'Print the page number at the bottom of the page
        e.Graphics.DrawString("Page 1 of 1", StandardFont, Brushes.Blue, 250, 930)
        ' This footer repeats the status page footer: a constant page label and the current
        ' lblClock text at y 930.
        e.Graphics.DrawString(lblClock.Text, StandardFont, Brushes.Blue, 470, 930)
        StandardFont.Dispose()
        UnderlineFont.Dispose()
        BoldFont.Dispose()
        TitleFont.Dispose()

    End Sub

    ''' <summary>
    ''' Switches the Bq40z50 indicator bank between a gauging-status layout and a charging-status
    ''' layout. It acts only when the Ctrl key is held (GetKeyState returns a negative value while a
    ''' key is down) and KeepScanning is unchecked; a plain click, or any click during scanning,
    ''' does nothing.
    ''' </summary>
    Private Sub Bq40z50_ChargingStatusLabel_Click(sender As System.Object, e As System.EventArgs) Handles Bq40z50_ChargingStatusLabel.Click
        'If the CONTROL key is down, toggle between charging and gauging status on the Bq40z50 Display FW
        If (GetKeyState(VK_CONTROL) < 0) AndAlso KeepScanning.Checked = False Then
            ' The layout is chosen from the label's current text. Exactly "Charging Status"
            ' switches to gauging, and any other text switches to charging, so this caption is the
            ' only record of which layout is active.
            If Bq40z50_ChargingStatusLabel.Text = "Charging Status" Then
                'Setup Bq40z50 Display FW Gauging Status
                Bq40z50_ChargingStatusLabel.Text = "Gauging Status"
                ' Label66 is set to the same caption, so both headings name the active layout.
                Label66.Text = "Gauging Status"

                ' Indicators 0 through 23 each get a short caption and a tooltip. vbCr breaks the
                ' tooltip into lines, which mostly read as a name followed by the meaning of 1 and
                ' of 0.
                Bq40z50_ChStat0.Text = "FD"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat0, "Fully Discharged" & vbCr & "1 = Detected" & vbCr & "0 = Not Detected")

                Bq40z50_ChStat1.Text = "FC"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat1, "Fully Charged" & vbCr & "1 = Detected" & vbCr & "0 = Not Detected")

                Bq40z50_ChStat2.Text = "TD"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat2, "Terminate Discharge" & vbCr & "1 = Detected" & vbCr & "0 = Not Detected")

                Bq40z50_ChStat3.Text = "TC"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat3, "Terminate Charge" & vbCr & "1 = Detected" & vbCr & "0 = Not Detected")

                Bq40z50_ChStat4.Text = "BAL"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat4, "BAL_EN: Cell Balancing" & vbCr & "1 = Cell balancing is possible if enabled." & vbCr & "0 = Cell balancing is not allowed.")

                Bq40z50_ChStat5.Text = "EDV"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat5, "End-of-Discharge Termination Voltage" & vbCr & "1 = Termination voltage reached during discharge" & vbCr & "0 = Termination voltage not reached, or not in DISCHARGE mode")

                Bq40z50_ChStat6.Text = "DSG"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat6, "Discharge/Relax" & vbCr & "1 = Charging Not Detected" & vbCr & "0 = Charging Detected")

                Bq40z50_ChStat7.Text = "CF"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat7, "Condition Flag" & vbCr & "1 = MaxError() > Max Error Limit (Condition Cycle Needed)" & vbCr & "0 = MaxError() < Max Error Limit (Condition Cycle Not Needed)")

                Bq40z50_ChStat8.Text = "REST"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat8, "Rest" & vbCr & "1 = OCV Reading Taken" & vbCr & "0 = OCV Reading Not Taken or Not in RELAX")

                ' Reserved positions still get the RSVD caption and a reserved tooltip, so no
                ' indicator keeps a caption from the other layout.
                Bq40z50_ChStat9.Text = "RSVD"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat9, "Reserved. Do not use.")

                Bq40z50_ChStat10.Text = "R_DIS"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat10, "Resistance Updates" & vbCr & "1 = Disabled" & vbCr & "0 = Enabled")

                Bq40z50_ChStat11.Text = "VOK"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat11, "Voltages are OK for QMax update." & vbCr & "This flag is updated at exit of the RELAX mode." & vbCr & "1 = A DOD is saved for next QMax update." & vbCr & "0 = No DOD saved and QMax update is not possible.")

                Bq40z50_ChStat12.Text = "QEN"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat12, "Impedance Track Gauging" & vbCr & "(Ra and QMax updates are enabled.)" & vbCr & "1 = Enabled" & vbCr & "0 = Disabled")

                Bq40z50_ChStat13.Text = "SLPQ"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat13, "SLPQMax: OCV update in SLEEP mode" & vbCr & "1 = Active. OCV reading in process" & vbCr & "0 = Inactive. Completed OCV reading")

                Bq40z50_ChStat14.Text = "RSVD"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat14, "Reserved. Do not use.")

                Bq40z50_ChStat15.Text = "NSFM"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat15, "Negative Scale Factor Mode" & vbCr & "1 = Negative Ra Scaling Factor Detected" & vbCr & "0 = Negative Ra Scaling Factor Not Detected")

                Bq40z50_ChStat16.Text = "VDQ"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat16, "Discharge Qualified for Learning" & vbCr & "(opposite of the R_DIS flag)" & vbCr & "1 = Detected" & vbCr & "0 = Not Detected")

                Bq40z50_ChStat17.Text = "QMAX"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat17, "QMax Update (toggles after every QMax update)")

                Bq40z50_ChStat18.Text = "RX"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat18, "Resistance Update (toggles after every resistance update)")

                Bq40z50_ChStat19.Text = "LDMD"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat19, "LOAD mode" & vbCr & "1 = Constant Power" & vbCr & "0 = Constant Current")

                Bq40z50_ChStat20.Text = "OCVfr"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat20, "Open Circuit Voltage in Flat Region (during RELAX)" & vbCr & "1 = Detected" & vbCr & "0 = Not Detected")

                Bq40z50_ChStat21.Text = "RSVD"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat21, "Reserved. Do not use.")

                Bq40z50_ChStat22.Text = "RSVD"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat22, "Reserved. Do not use.")

                Bq40z50_ChStat23.Text = "RSVD"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat23, "Reserved. Do not use.")
            Else
                'Setup Bq40z50 Display FW Charging Status
                Bq40z50_ChargingStatusLabel.Text = "Charging Status"
                ' The charging layout reuses the same 24 indicators, replacing every caption and
                ' tooltip, so switching back leaves no text behind from the gauging layout.
                Label66.Text = "Charging Status"

                Bq40z50_ChStat0.Text = "UT"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat0, "Undertemperature Region" & vbCr & "1 = Active" & vbCr & "0 = Inactive")

                Bq40z50_ChStat1.Text = "LT"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat1, "Low Temperature Region" & vbCr & "1 = Active" & vbCr & "0 = Inactive")

                Bq40z50_ChStat2.Text = "STL"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat2, "Standard Temperature Low Region" & vbCr & "1 = Active" & vbCr & "0 = Inactive")

                Bq40z50_ChStat3.Text = "RT"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat3, "Recommended Temperature Region" & vbCr & "1 = Active" & vbCr & "0 = Inactive")

                Bq40z50_ChStat4.Text = "STH"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat4, "Standard Temperature High Region" & vbCr & "1 = Active" & vbCr & "0 = Inactive")

                Bq40z50_ChStat5.Text = "HT"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat5, "High Temperature Region" & vbCr & "1 = Active" & vbCr & "0 = Inactive")

                Bq40z50_ChStat6.Text = "OT"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat6, "Overtemperature Region" & vbCr & "1 = Active" & vbCr & "0 = Inactive")

                Bq40z50_ChStat7.Text = "RSVD"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat7, "Reserved. Do not use.")

                Bq40z50_ChStat8.Text = "PV"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat8, "Precharge Voltage Region" & vbCr & "1 = Active" & vbCr & "0 = Inactive")

                Bq40z50_ChStat9.Text = "LV"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat9, "Low Voltage Region" & vbCr & "1 = Active" & vbCr & "0 = Inactive")

                Bq40z50_ChStat10.Text = "MV"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat10, "Mid Voltage Region" & vbCr & "1 = Disabled" & vbCr & "0 = Enabled")

                Bq40z50_ChStat11.Text = "HV"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat11, "High Voltage Region" & vbCr & "1 = Active" & vbCr & "0 = Inactive")

                Bq40z50_ChStat12.Text = "IN"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat12, "Charge Inhibit" & vbCr & "1 = Active" & vbCr & "0 = Inactive")

                Bq40z50_ChStat13.Text = "MCHG"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat13, "Maintenance Charge" & vbCr & "1 = Active" & vbCr & "0 = Inactive")

                Bq40z50_ChStat14.Text = "VCT"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat14, "Charge Termination" & vbCr & "1 = Active" & vbCr & "0 = Inactive")

                Bq40z50_ChStat15.Text = "CCR"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat15, "Charging Current Rate of Change" & vbCr & "1 = Active" & vbCr & "0 = Inactive")

                Bq40z50_ChStat16.Text = "CVR"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat16, "Charging Voltage Rate of Change" & vbCr & "1 = Active" & vbCr & "0 = Inactive")

                Bq40z50_ChStat17.Text = "CCC"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat17, "Charging Loss Compensation" & vbCr & "1 = Active" & vbCr & "0 = Inactive")

                Bq40z50_ChStat18.Text = "RSVD"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat18, "Reserved. Do not use.")

                Bq40z50_ChStat19.Text = "RSVD"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat19, "Reserved. Do not use.")

                Bq40z50_ChStat20.Text = "RSVD"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat20, "Reserved. Do not use.")

                Bq40z50_ChStat21.Text = "RSVD"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat21, "Reserved. Do not use.")

                Bq40z50_ChStat22.Text = "RSVD"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat22, "Reserved. Do not use.")

                Bq40z50_ChStat23.Text = "RSVD"
                ToolTip.SetToolTip(Me.Bq40z50_ChStat23, "Reserved. Do not use.")
            End If


            'Clear out the current status byte value
            Bq40z50_Charging_Gauging_Status_Value.Text = ""

            ' The value text is cleared and every indicator named Bq40z50_ChStat0 through
            ' Bq40z50_ChStat31 is turned LightGray, so no colors from the previous layout show
            ' under the new captions. The controls are looked up by name in Bq40z50_Ext_Reg_Panel,
            ' so all 32 names must exist there. Controls.Item returns Nothing for an unknown key,
            ' and setting BackColor on Nothing raises NullReferenceException.
            For Count = 0 To 31
                Bq40z50_Ext_Reg_Panel.Controls.Item("Bq40z50_ChStat" & CStr(Count)).BackColor = Color.LightGray
            Next
        End If
    End Sub

End Class
