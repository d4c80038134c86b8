' Builds a printed battery report by copying what the main form currently displays onto each page
' that PrintDocument.PrintPage raises. The handler reads only control Text values and a few string
' members, so the paper shows the same readings as the screen at the moment of printing. The
' fuel-gauge combo box's selected index chooses one of three fixed-coordinate layouts, each made
' of name, value and unit columns. The class-level PrintPagesCounter is the only state that links
' one call to the next. The index-0 layout raises it and asks for another page, and the next call,
' finding it equal to 1, draws the second page.
Imports System.IO.Ports
Imports Microsoft.Win32
Imports System.Drawing.Printing

Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' The PrintDocument calls this once per page until a call leaves HasMorePages False. Each call
    ''' starts from an empty page and a new PrintPosition, so what is drawn depends only on
    ''' PrintPagesCounter, the combo box selection, the first character of VerValue and the current
    ''' control texts. A counter value of 1 draws the second page of the index-0 report, and any
    ''' other value draws a first page. This method never sets the counter back, so the code that
    ''' starts a job must leave it at a value other than 1 for the first call to draw page one.
    ''' </summary>
    Private Sub PrintDocument_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument.PrintPage
        ' PrintPosition acts as a cursor. X picks the origin of the current block, 0 for the left
        ' half and 380 for the right, and Y is the top of the current row. Every row is placed
        ' relative to it, with the value at X + 160 and the unit at X + 250, so moving a whole
        ' table only needs its starting X and Y changed. Point holds integers, which DrawString
        ' widens to Single.
        Dim PrintPosition As New Point(0, 0)
        ' Static locals keep their value between calls, so these four fonts are built the first
        ' time this form instance prints and are reused for every later page and job. Sizes are
        ' given with GraphicsUnit.Pixel. RegularFont.Height is the single line step used for every
        ' row below, so changing this font's size also changes the vertical spacing of every
        ' table, and with it whether the fixed-position regions still fit between each other.
        Static RegularFont As New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        ' Or combines two FontStyle flags, giving text that is both bold and underlined. It is
        ' used only for column headings and group captions. The step after a heading still comes
        ' from RegularFont, so a heading row advances the cursor by the same amount as a data row.
        Static BoldFont As New Font("Arial", 12, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        Static TitleFont As New Font("Arial", 18, FontStyle.Bold, GraphicsUnit.Pixel)
        ' TitleFont is used only for the report title and BottomlineFont only for the caption in
        ' the top-left corner of the first page. Both footers use RegularFont in a blue brush
        ' instead.
        Static BottomlineFont As New Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Pixel)


        ' The test runs the opposite way to the page comments. Every counter value except 1 enters
        ' this first-page branch, and only 1 reaches the Else branch that draws page two. For
        ' example, with the counter at 0 and index 0 selected, the first call draws page one and
        ' raises the counter to 1, so the second call lands in the Else branch.
        If (PrintPagesCounter <> 1) Then     'page 1

            'print page 1
            PrintPosition.X = 0
            PrintPosition.Y = 0
            ' The form's title bar text goes in the top-left corner, cut by Left to at most 44
            ' characters. A shorter caption prints whole and an empty one prints nothing. The
            ' title then sits 200 to the right and 40 down from the cursor, and the logo 570 to
            ' the right on the top edge, so the three items share the top band of the page.
            e.Graphics.DrawString(Microsoft.VisualBasic.Left(Me.Text, 44), BottomlineFont, Brushes.Blue, PrintPosition.X, PrintPosition.Y)
            e.Graphics.DrawString("BATTERY REPORT", TitleFont, Brushes.Black, PrintPosition.X + 200, PrintPosition.Y + 40)
            ' The logo comes from the picture box's current Image and is drawn at the image's own
            ' size, because no width or height is passed. A larger image therefore reaches further
            ' right and down, and none of the layouts below moves to make room for it.
            e.Graphics.DrawImage(Main_Logo_PictureBox.Image, PrintPosition.X + 570, PrintPosition.Y)
            ' X is reset to 0 before the layout choice because the index-1 layout sets only Y
            ' before its first rows and relies on X already being 0.
            PrintPosition.X = 0
            PrintPosition.Y = 200

            ' Three layouts follow, keyed on SelectedIndex 0, 1 and 2. Only index 0 spans two
            ' pages. Indexes 1 and 2 fall through to the single-page footer after End If. Any
            ' other value, including -1 when nothing is selected, draws only the top band and the
            ' 'Page 1 of 1' footer.
            If FuelGauge_ComboBox.SelectedIndex = 0 Then
                ' The index-0 first page has five regions: device identity at top left and top
                ' right from y 150, two register columns from y 350, and lifetime blocks from y
                ' 630 across the full width. Each region sets its own X and Y instead of
                ' continuing from where the previous one stopped. A region that gains rows
                ' therefore overlaps the next one rather than pushing it down.
                PrintPosition.Y = 150
                ' The texts of Label1, Label2 and Label3 are drawn at the same x offsets as the
                ' name, value and unit of each row, so they head those three columns. Every table
                ' in this method repeats this heading row at its own origin.
                e.Graphics.DrawString(Label1.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Label2.Text, BoldFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label3.Text, BoldFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                ' Two line steps after the heading leave one blank line before the first row. With
                ' line height H, the serial number row sits at 150 + 2H, design capacity at 150 +
                ' 3H, design voltage at 150 + 4H and specification info at 150 + 5H.
                PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height
                ' Every row adds a colon to the name text at print time, so name labels whose Text
                ' already ends in a colon would print two. Values are printed exactly as their
                ' labels show them, with no formatting or rounding here.
                e.Graphics.DrawString(Me.SerialNumberLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.SerialNumberValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                ' The unit column comes from separate numbered labels paired with each value, not
                ' from the value label itself. Changing the unit shown on paper therefore means
                ' changing that partner label, and a partner with empty text simply leaves the
                ' unit cell blank.
                e.Graphics.DrawString(Label64.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.DesignCapacityLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.DesignCapacityValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label116.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.DesignVoltageLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.DesignVoltageValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label119.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.SpecificationInfoLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.SpecificationInfoValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label122.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                ' The double step leaves a blank line between the specification row and the
                ' manufacturer rows. The manufacturer name, date, device name and chemistry rows
                ' have no unit column, so only the X and X + 160 positions are used. With line
                ' height H they fall at 150 + 7H, 150 + 8H, 150 + 9H and 150 + 10H.
                PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.ManufacturerNameLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.ManufacturerNameValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.ManufacturerDateLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.ManufacturerDateValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.DeviceNameLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.DeviceNameValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.DeviceChemistryLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.DeviceChemistryValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height


                'Right side of page 1
                PrintPosition.X = 380
                ' The right half restarts at y 150, so its caption lines up with the left heading
                ' row. The group box's own caption serves as this block's heading, drawn in
                ' BoldFont, and a double step leaves a blank line under it.
                PrintPosition.Y = 150
                e.Graphics.DrawString(BattFuelgaugeInfoGroupBox.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height

                ' The four names come from DevInfoLabel1 to DevInfoLabel4 and get no added colon,
                ' unlike the register rows. They are matched to DeviceValue, VerValue, RevValue
                ' and BuildValue only by their order here, so reordering one list without the
                ' other puts names beside the wrong values.
                e.Graphics.DrawString(Me.DevInfoLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.DeviceValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.DevInfoLabel2.Text, RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.VerValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.DevInfoLabel3.Text, RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.RevValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.DevInfoLabel4.Text, RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.BuildValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height

                '----------------------------------------------------
                'Left side of page 1
                PrintPosition.X = 0
                ' The register tables start at a fixed y 350 below the identity block. With line
                ' height H the left identity block's last row is drawn at 150 + 10H, so the fixed
                ' start stays clear only while 150 + 11H is at most 350.
                PrintPosition.Y = 350
                e.Graphics.DrawString(Label1.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Label2.Text, BoldFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label3.Text, BoldFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height

                'Print left side
                e.Graphics.DrawString(Me.ManufacturerAccessLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.ManufacturerAccessValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label11.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.RemainingCapAlarmLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.RemainingCapAlarmValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label14.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.RemainingTimeAlarmLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.RemainingTimeAlarmValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label20.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                ' The battery mode row prints BatMod_ManStaus_Value, whose name does not follow
                ' the ...Label/...Value pattern of its row label. The pairing rests on this line
                ' alone, not on any naming rule.
                e.Graphics.DrawString(Me.BatteryModeLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.BatMod_ManStaus_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label17.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.AtRateLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.AtRateValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label32.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.AtRateTimetoFullLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.AtRateTimetoFullValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label29.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.AtRateTimetoEmptyLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.AtRateTimetoEmptyValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label26.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.AtRateOKLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.AtRateOKValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label23.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                ' The temperature, voltage and current rows read this layout's ...Value labels,
                ' not the Temperature1Value or Voltage1Value labels that the index-1 layout
                ' prints. Each layout prints its own set of controls, even where the quantities
                ' look alike.
                e.Graphics.DrawString(Me.TemperatureLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.TemperatureValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label56.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.VoltageLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.VoltageValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label53.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.CurrentLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.CurrentValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label50.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.AverageCurrentLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.AverageCurrentValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label47.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.MaxErrorLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.MaxErrorValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label44.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                ' With line height H, the RSOC and ASOC rows fall at 350 + 15H and 350 + 16H. Each
                ' has its own unit label, Label41 and Label38, and their values print exactly as
                ' the on-screen labels show them.
                e.Graphics.DrawString(Me.RSOCLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.RSOCValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label41.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.ASOCLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.ASOCValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label38.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.RemainingCapacityLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.RemainingCapacityValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label35.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                ' The last row of this column is not followed by a line step, because the right
                ' column below resets Y to 350. Adding a row after it requires adding a line step
                ' first, or the new row would overprint this one.
                e.Graphics.DrawString(Me.FullChargeCapacityLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.FullChargeCapacityValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label59.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                '----------------------------------------------------

                'Right side of page 1
                PrintPosition.X = 380
                ' The right register column mirrors the left at X 380 with the same start y 350.
                ' Both advance by RegularFont.Height, so rows line up across the page row for row,
                ' and the heading again takes two steps to leave a blank line.
                PrintPosition.Y = 350
                e.Graphics.DrawString(Label1.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Label2.Text, BoldFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label3.Text, BoldFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                PrintPosition.Y += RegularFont.Height


                'Print right side
                e.Graphics.DrawString(Me.RunTimetoEmptyLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.RunTimetoEmptyValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label110.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.AverageTimetoEmptyLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.AverageTimetoEmptyValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label107.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.AverageTimetoFullLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.AverageTimetoFullValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label104.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.ChargingCurrentLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.ChargingCurrentValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label101.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.ChargingVoltageLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.ChargingVoltageValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label98.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.BatteryStatusLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.BatteryStatusValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label95.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.CycleCountLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.CycleCountValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label92.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                ' Cell voltages 1 to 3 use the CellVoltageNLabel/CellVoltageNValue names, while
                ' the fourth cell's row uses Cell4Voltage and Cell4Voltage_Value. Each row names
                ' its controls directly, so the different naming has no effect on the printout.
                e.Graphics.DrawString(Me.CellVoltage1Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.CellVoltage1Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label89.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.CellVoltage2Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.CellVoltage2Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label86.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.CellVoltage3Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.CellVoltage3Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label83.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height


                e.Graphics.DrawString(Me.Cell4Voltage.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.Cell4Voltage_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label76.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                ' The status and alert rows of this column read controls prefixed Bq40z50_, with
                ' units from the shared numbered labels. As everywhere in this method, a value
                ' appears on paper only if a row for it is written out here, whatever the screen
                ' shows.
                e.Graphics.DrawString(Me.Bq40z50_ChargingStatusLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.Bq40z50_Charging_Gauging_Status_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label70.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.Bq40z50_OperationStatusLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.Bq40z50_OperationStatus_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label81.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.Bq40z50_PermFailureStatusLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.Bq40z50_PermFailureStatus_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label105.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.Bq40z50_PFAlertLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.Bq40z50_PFAlert_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label100.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.Bq40z50_SafetyStatusLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.Bq40z50_SafetyStatus_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label123.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.Bq40z50_SafetyAlertLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.Bq40z50_SafetyAlert_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label117.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)

                '-----------------------------------------------------------
                'Lifetime Data block 1
                PrintPosition.X = 0
                ' The lifetime section spans the full width at a fixed y 630. With line height H,
                ' block 1's caption is at 630, its nine paired rows run from 630 + 2H to 630 +
                ' 10H, entry 19 sits at 630 + 11H, block 2's caption at 630 + 13H and its last row
                ' at 630 + 18H. All of this must stay above the footer at y 930.
                PrintPosition.Y = 630
                e.Graphics.DrawString(LifetimeDataBlock1_GroupBox.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height
                ' Nineteen entries are laid out in two columns. For i from 1 to 9, entry i goes on
                ' the left and entry i + 9 on the right, so entries 1 to 9 fill the left column
                ' and 10 to 18 the right, and entry 19 gets its own row below. In Visual Basic +
                ' binds tighter than &, so with i = 3 the key is 'Label_LT1_Name_12', not
                ' 'Label_LT1_Name_39'.
                For i = 1 To 9
                    ' Controls(name) looks up a direct child of the group box by its Name and
                    ' returns Nothing when no child has that name. Reading Text from Nothing
                    ' throws, so every Name, Val and Unit label from 1 to 18 must be a direct
                    ' child of LifetimeDataBlock1_GroupBox under exactly these names.
                    e.Graphics.DrawString(LifetimeDataBlock1_GroupBox.Controls("Label_LT1_Name_" & i).Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)       'print left Label
                    e.Graphics.DrawString(LifetimeDataBlock1_GroupBox.Controls("Label_LT1_Val_" & i).Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)  'print left value
                    e.Graphics.DrawString(LifetimeDataBlock1_GroupBox.Controls("Label_LT1_Unit_" & i).Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y) 'print left units
                    ' The right-hand copy adds 380 to each of the three offsets, placing its name,
                    ' value and unit at x 380, 540 and 630. These are the same positions the right
                    ' register column uses above.
                    e.Graphics.DrawString(LifetimeDataBlock1_GroupBox.Controls("Label_LT1_Name_" & i + 9).Text & ":", RegularFont, Brushes.Black, PrintPosition.X + 380, PrintPosition.Y)   'print right Label
                    e.Graphics.DrawString(LifetimeDataBlock1_GroupBox.Controls("Label_LT1_Val_" & i + 9).Text, RegularFont, Brushes.Black, PrintPosition.X + 160 + 380, PrintPosition.Y)  'print right value
                    e.Graphics.DrawString(LifetimeDataBlock1_GroupBox.Controls("Label_LT1_Unit_" & i + 9).Text, RegularFont, Brushes.Black, PrintPosition.X + 250 + 380, PrintPosition.Y) 'print right units
                    PrintPosition.Y += RegularFont.Height
                Next
                'print last line
                e.Graphics.DrawString(Label_LT1_Name_19.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)                                                                                                                                             'print left Label
                e.Graphics.DrawString(Label_LT1_Val_19.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)                                                                                                                                                'print left value
                e.Graphics.DrawString(Label_LT1_Unit_19.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)                                                                                                                                               'print left units
                ' Two line steps leave a blank line before block 2's caption, which is drawn at
                ' the same left x as block 1's.
                PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height

                'Lifetime Data block 2
                e.Graphics.DrawString(LifetimeDataBlock2_GroupBox.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height
                ' Block 2 holds eight entries, split 1 to 4 on the left and 5 to 8 on the right by
                ' the same pairing. With i = 2, the right column shows entry 6 beside entry 2.
                For i = 1 To 4
                    e.Graphics.DrawString(LifetimeDataBlock2_GroupBox.Controls("Label_LT2_Name_" & i).Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)      'print left Label
                    e.Graphics.DrawString(LifetimeDataBlock2_GroupBox.Controls("Label_LT2_Val_" & i).Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)       'print left value
                    e.Graphics.DrawString(LifetimeDataBlock2_GroupBox.Controls("Label_LT2_Unit_" & i).Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)      'print left units
                    e.Graphics.DrawString(LifetimeDataBlock2_GroupBox.Controls("Label_LT2_Name_" & i + 4).Text & ":", RegularFont, Brushes.Black, PrintPosition.X + 380, PrintPosition.Y)  'print right Label
                    e.Graphics.DrawString(LifetimeDataBlock2_GroupBox.Controls("Label_LT2_Val_" & i + 4).Text, RegularFont, Brushes.Black, PrintPosition.X + 160 + 380, PrintPosition.Y) 'print right value
                    e.Graphics.DrawString(LifetimeDataBlock2_GroupBox.Controls("Label_LT2_Unit_" & i + 4).Text, RegularFont, Brushes.Black, PrintPosition.X + 250 + 380, PrintPosition.Y) 'print right units
                    PrintPosition.Y += RegularFont.Height
                Next
                '-----------------------------------------------------------

                'Print out
                e.Graphics.DrawString("Page 1 of 2", RegularFont, Brushes.Blue, 250, 930)
                ' lblClock's text is printed as it reads at the moment of printing, on the same
                ' line as the page label and 220 further right.
                e.Graphics.DrawString(Me.lblClock.Text, RegularFont, Brushes.Blue, 470, 930)
                ' Setting HasMorePages to True makes the PrintDocument raise PrintPage again.
                ' Raising the counter is what sends that next call into the page-two branch. With
                ' the counter starting at 0 and no increment, each call would draw page one again
                ' and ask for yet another page.
                e.HasMorePages = True
                PrintPagesCounter += 1
                ' Exit Sub skips the 'Page 1 of 1' footer at the end of the method, which would
                ' otherwise be drawn over this page's own footer.
                Exit Sub

            ElseIf (FuelGauge_ComboBox.SelectedIndex = 1) Then
                ' The index-1 layout keeps X at 0 from before the layout choice and starts with
                ' two identity rows at y 120 and 120 + H. Their names are literal strings rather
                ' than label text, so renaming the on-screen labels does not change them.
                PrintPosition.Y = 120
                e.Graphics.DrawString("Device Version:", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(DeviceValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString("Firmware Version:", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(VerValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)

                ' Both register columns of this layout start at y 200, with the two version rows
                ' as the only content between the top band and the tables.
                PrintPosition.Y = 200
                e.Graphics.DrawString(Label1.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Label2.Text, BoldFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label3.Text, BoldFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height
                ' Each left-column row here reads three controls built on one stem: stem + 'Label'
                ' for the name, stem + 'Value' for the value and stem + 'Label1' for the unit.
                ' Adding a register means adding all three controls to the form and a matching
                ' block of three calls plus a line step here.
                e.Graphics.DrawString(ControlLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(ControlValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(ControlLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(UnfilteredSOCLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(UnfilteredSOCValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(UnfilteredSOCLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Temperature1Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Temperature1Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Temperature1Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Voltage1Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Voltage1Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Voltage1Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(NomAvailableCapacityLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(NomAvailableCapacityValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(NomAvailableCapacityLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(FullAvailableCapacityLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(FullAvailableCapacityValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(FullAvailableCapacityLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(RemainingCapacity1Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(RemainingCapacity1Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(RemainingCapacity1Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(FullChargeCapacity1Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(FullChargeCapacity1Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(FullChargeCapacity1Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(AverageCurrent1Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(AverageCurrent1Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(AverageCurrent1Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(TimeToEmptyLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(TimeToEmptyValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(TimeToEmptyLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(FilteredFCCLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(FilteredFCCValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(FilteredFCCLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(UnfilteredFCCLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(UnfilteredFCCValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(UnfilteredFCCLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(ImaxLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(ImaxValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(ImaxLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(UnfilteredRMLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(UnfilteredRMValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(UnfilteredRMLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(FilteredRMLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(FilteredRMValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(FilteredRMLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(BTPSOC1SetLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(BTPSOC1SetValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(BTPSOC1SetLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(BTPSOC1ClearLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(BTPSOC1ClearValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(BTPSOC1ClearLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(InternalTemperatureLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(InternalTemperatureValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                ' The last left row is not followed by a line step, because the right column
                ' resets Y to 200.
                e.Graphics.DrawString(InternalTemperatureLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)


                'Right side
                PrintPosition.X = 380
                ' The right column starts at the same y 200 as the left, so rows line up across
                ' the page.
                PrintPosition.Y = 200
                e.Graphics.DrawString(Label1.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Label2.Text, BoldFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label3.Text, BoldFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height
                ' Both columns of this layout hold eighteen rows, running from 200 + 2H to 200 +
                ' 19H for line height H, so they end on the same line. The status image at y 630
                ' stays clear of them only while 200 + 20H is at most 630.
                e.Graphics.DrawString(CycleCount1Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(CycleCount1Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(CycleCount1Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(StateOfChargeLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(StateOfChargeValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(StateOfChargeLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(StateOfHealthLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(StateOfHealthValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(StateOfHealthLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(ChargingVoltage1Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(ChargingVoltage1Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(ChargingVoltage1Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(ChargingCurrent1Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(ChargingCurrent1Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(ChargingCurrent1Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(PassedChargeLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(PassedChargeValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(PassedChargeLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(DOD0Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(DOD0Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(DOD0Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(SelfDischargeCurrentLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(SelfDischargeCurrentValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(SelfDischargeCurrentLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(DODatEOCLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(DODatEOCValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(DODatEOCLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(QstartLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(QstartValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(QstartLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(FastQmaxLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(FastQmaxValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(FastQmaxLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(ProtectorStatusLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(ProtectorStatusValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(ProtectorStatusLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(InternalStatusLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(InternalStatusValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(InternalStatusLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(FETTestLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(FETTestValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(FETTestLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(ProtectorStateLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(ProtectorStateValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(ProtectorStateLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(FlagsLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(FlagsValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(FlagsLabel1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                ' Safety and PackConf are members of the form read directly, not control texts, so
                ' whatever code last assigned them decides what prints. Their names and the unit
                ' 'Hex' are literals, printed even if the content is not in that form.
                e.Graphics.DrawString("Safety:", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Safety, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString("Hex", RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString("Pack Configuration:", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(PackConf, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString("Hex", RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)


                'Bq27742G1 status group box capture
                PrintPosition.X = 70
                PrintPosition.Y = 630
                ' The status group box is copied as a picture rather than as text. A bitmap the
                ' size of the box is created, DrawToBitmap renders the box into it as it currently
                ' looks on screen, and the image is drawn at x 70, y 630. The Using block disposes
                ' the bitmap once drawn, so each print makes a fresh capture.
                Using Bq27742G1StatusGroupBoxBitmap = New Drawing.Bitmap(Bq27742G1StatusGroupBox.Width, Bq27742G1StatusGroupBox.Height)
                Bq27742G1StatusGroupBox.DrawToBitmap(Bq27742G1StatusGroupBoxBitmap, New Drawing.Rectangle(0, 0, Bq27742G1StatusGroupBoxBitmap.Width, Bq27742G1StatusGroupBoxBitmap.Height))
                e.Graphics.DrawImage(Bq27742G1StatusGroupBoxBitmap, PrintPosition.X, PrintPosition.Y)
                End Using


            ElseIf (FuelGauge_ComboBox.SelectedIndex = 2) Then

                'Print out left half of page 1
                PrintPosition.X = 0
                ' The index-2 layout repeats the index-0 identity block at y 150 with fewer rows:
                ' serial number and design capacity, a blank line, then manufacturer name, date,
                ' device name and chemistry. With line height H the chemistry row falls at 150 +
                ' 8H. Design voltage and specification info are not printed in this layout.
                PrintPosition.Y = 150
                e.Graphics.DrawString(Label1.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Label2.Text, BoldFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label3.Text, BoldFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.SerialNumberLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.SerialNumberValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label64.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.DesignCapacityLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.DesignCapacityValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label116.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.ManufacturerNameLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.ManufacturerNameValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.ManufacturerDateLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.ManufacturerDateValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.DeviceNameLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.DeviceNameValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Me.DeviceChemistryLabel.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Me.DeviceChemistryValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height

                'Print out right half of page 1
                PrintPosition.X = 380
                PrintPosition.Y = 150
                ' The right half repeats the group box caption as its heading. The two version
                ' rows below it use literal names, as in the index-1 layout, at 150 + 2H and 150 +
                ' 3H.
                e.Graphics.DrawString(BattFuelgaugeInfoGroupBox.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString("Device Version:", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(DeviceValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString("Firmware Version:", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(VerValue.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)

                'Left column of register values
                PrintPosition.X = 0
                ' Register tables here start at y 320 rather than 350. The left identity block's
                ' last row sits at 150 + 8H, so the tables clear it while 150 + 9H is at most 320.
                PrintPosition.Y = 320
                e.Graphics.DrawString(Label1.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Label2.Text, BoldFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label3.Text, BoldFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height
                ' Each row uses the Bq27z561_ stem with _Label, _Value and _Label1 suffixes for
                ' name, value and unit. The column runs down the page with no check against the
                ' footer, so the number of rows alone decides how far down it reaches:
                ' thirty-eight rows, the last at 320 + 39H.
                e.Graphics.DrawString(Bq27z561_Man_Acc_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Man_Acc_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Man_Acc_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_At_Rate_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_At_Rate_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_At_Rate_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_At_Rate_TtE_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_At_Rate_TtE_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_At_Rate_TtE_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                ' Temperature, voltage and current for this layout come from the Bq27z561_
                ' controls, not the index-0 TemperatureValue or VoltageValue labels. Those labels
                ' are never printed when index 2 is selected.
                e.Graphics.DrawString(Bq27z561_Temp_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Temp_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Temp_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Volt_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Volt_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Volt_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Curr_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Curr_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Curr_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Av_Curr_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Av_Curr_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Av_Curr_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Av_Pow_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Av_Pow_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Av_Pow_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_RSOC_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_RSOC_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_RSOC_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_RemCap_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_RemCap_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_RemCap_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_FCC_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_FCC_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_FCC_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Av_TtE_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Av_TtE_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Av_TtE_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Av_TtF_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Av_TtF_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Av_TtF_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Max_LC_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Max_LC_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Max_LC_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Max_LTtE_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Max_LTtE_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Max_LTtE_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                ' The voltage, temperature and state-of-charge threshold rows follow in pairs
                ' where the names show one: a Set row followed by its Cl row. Each is a separate
                ' label trio, so removing one row of a pair leaves the other printed.
                e.Graphics.DrawString(Bq27z561_Volt_Hi_Set_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Volt_Hi_Set_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Volt_Hi_Set_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Volt_Hi_Cl_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Volt_Hi_Cl_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Volt_Hi_Cl_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Volt_Lo_Set_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Volt_Lo_Set_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Volt_Lo_Set_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Volt_Lo_Cl_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Volt_Lo_Cl_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Volt_Lo_Cl_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Temp_Hi_Set_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Temp_Hi_Set_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Temp_Hi_Set_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Temp_Hi_Cl_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Temp_Hi_Cl_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Temp_Hi_Cl_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Temp_Lo_Set_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Temp_Lo_Set_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Temp_Lo_Set_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Temp_Lo_Cl_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Temp_Lo_Cl_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Temp_Lo_Cl_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_SOC_d_Set_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_SOC_d_Set_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_SOC_d_Set_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_BTP_Dsg_Set_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_BTP_Dsg_Set_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_BTP_Dsg_Set_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_BTP_Chg_Set_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_BTP_Chg_Set_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_BTP_Chg_Set_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Chg_Cur_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Chg_Cur_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Chg_Cur_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Chg_Volt_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Chg_Volt_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Chg_Volt_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Max_Cur_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Max_Cur_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Max_Cur_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Cycle_Cnt_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cycle_Cnt_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cycle_Cnt_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_SoH_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_SoH_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_SoH_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                ' The per-cell rows read Cell1 controls only. Further cells would need their own
                ' label trios on the form and their own rows here.
                e.Graphics.DrawString(Bq27z561_Cell1_Volt_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_Volt_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_Volt_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Cell1_Cur_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_Cur_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_Cur_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Cell1_Pow_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_Pow_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_Pow_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Pow_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Pow_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Pow_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Int_Temp_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Int_Temp_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Int_Temp_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_TS1_Temp_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_TS1_Temp_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_TS1_Temp_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Cell_Temp_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell_Temp_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell_Temp_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)

                'Right column of register values
                PrintPosition.X = 380
                PrintPosition.Y = 320
                ' The right column starts at the same y 320, so its rows align with the left
                ' column's.
                e.Graphics.DrawString(Label1.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Label2.Text, BoldFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Label3.Text, BoldFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height
                ' This column holds thirty-seven rows, one fewer than the left, so with line
                ' height H it ends at 320 + 38H while the left ends at 320 + 39H. The left
                ' column's last row is the one that must stay above the footer at y 930.
                e.Graphics.DrawString(Bq27z561_Cell1_RawV_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_RawV_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_RawV_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Wake_CompCurr_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Wake_CompCurr_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Wake_CompCurr_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Flt_RemQ_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Flt_RemQ_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Flt_RemQ_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Flt_RemE_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Flt_RemE_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Flt_RemE_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Flt_FCQ_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Flt_FCQ_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Flt_FCQ_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Flt_FCE_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Flt_FCE_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Flt_FCE_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_True_RQ_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_True_RQ_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_True_RQ_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_True_RE_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_True_RE_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_True_RE_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_InitQ_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_InitQ_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_InitQ_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_InitE_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_InitE_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_InitE_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_True_FCQ_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_True_FCQ_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_True_FCQ_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_True_FCE_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_True_FCE_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_True_FCE_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_T_sim_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_T_sim_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_T_sim_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_T_amb_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_T_amb_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_T_amb_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Cell1_RaScal_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_RaScal_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_RaScal_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Cell1_CompRes_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_CompRes_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_CompRes_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_PackGr_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_PackGr_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_PackGr_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Cell1Gr_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1Gr_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1Gr_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_State_Time_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_State_Time_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_State_Time_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Cell1DOD0_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1DOD0_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1DOD0_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_DOD0_PQ_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_DOD0_PQ_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_DOD0_PQ_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_DOD0_PE_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_DOD0_PE_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_DOD0_PE_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_DOD0_Time_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_DOD0_Time_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_DOD0_Time_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Cell1_DODEOC_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_DODEOC_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_DODEOC_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Cell1_QMax_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_QMax_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_QMax_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Cell1_QMaxDOD0_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_QMaxDOD0_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_QMaxDOD0_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_QMaxPQ_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_QMaxPQ_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_QMaxPQ_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_QMax_Time_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_QMax_Time_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_QMax_Time_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Temp_k_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Temp_k_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Temp_k_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Temp_a_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Temp_a_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Temp_a_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_Cell1_RawDOD_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_RawDOD_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_Cell1_RawDOD_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_SoH_FC_25CQ_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_SoH_FC_25CQ_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_SoH_FC_25CQ_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString(Bq27z561_SoH_FC_25CE_Label.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_SoH_FC_25CE_Value.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_SoH_FC_25CE_Label1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                ' The last four rows print string members of the form instead of control texts.
                ' Each has a literal name and the literal unit 'Hex', printed whatever the string
                ' holds.
                e.Graphics.DrawString("Battery Status:", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Bq27z561_BatStat, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString("Hex", RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString("Operation Status A:", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                ' Operation Status A and B are both cut from the single Bq27z561_OpStat string: A
                ' is its last four characters and B its first four. For an eight-character value
                ' such as '0123ABCD', A prints 'ABCD' and B prints '0123'. A string of four
                ' characters or fewer prints whole on both rows, since Left and Right return the
                ' entire string when asked for more than it holds.
                e.Graphics.DrawString(Microsoft.VisualBasic.Right(Bq27z561_OpStat, 4), RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString("Hex", RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString("Operation Status B:", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                e.Graphics.DrawString(Microsoft.VisualBasic.Left(Bq27z561_OpStat, 4), RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString("Hex", RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
                PrintPosition.Y += RegularFont.Height
                e.Graphics.DrawString("Charging Status:", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
                ' Only the first four characters of Bq27z561_ChgStat are printed. Any characters
                ' after them are left off the page.
                e.Graphics.DrawString(Microsoft.VisualBasic.Left(Bq27z561_ChgStat, 4), RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
                e.Graphics.DrawString("Hex", RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)

            End If

        Else     'page 2

            'Page 2 print
            PrintPosition.X = 0
            ' Page two starts at the top edge with no title, caption or logo. The column headings
            ' are drawn twice, at x 0 and x 380, over the two side-by-side halves that every table
            ' on this page uses.
            PrintPosition.Y = 0
            e.Graphics.DrawString(Label1.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
            e.Graphics.DrawString(Label2.Text, BoldFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
            e.Graphics.DrawString(Label3.Text, BoldFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)

            'Right side of page 2
            PrintPosition.X = 380
            e.Graphics.DrawString(Label1.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
            e.Graphics.DrawString(Label2.Text, BoldFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)
            e.Graphics.DrawString(Label3.Text, BoldFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)

            PrintPosition.X = 0
            ' X returns to 0 and each block adds its offsets to it, so the right-hand entries land
            ' at 380, 540 and 630, under the second set of headings. With line height H, block 3's
            ' caption sits at 2H and its first row at 4H.
            PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height
            e.Graphics.DrawString(LifetimeDataBlock3_GroupBox.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
            PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height

            ' The first character of the firmware-version text decides block 3's shape. '3' prints
            ' only entry 1 on the left, and anything else, an empty VerValue included, prints
            ' eight entries paired 1 to 4 with 5 to 8. The '3' path does not step Y after its
            ' single row, so the next caption follows 2H below it. The loop path leaves 3H between
            ' its last row and that caption.
            If (Microsoft.VisualBasic.Left(VerValue.Text, 1) = "3") Then
                e.Graphics.DrawString(Label_LT3_Name_1.Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)                                                     'print left Label
                e.Graphics.DrawString(Label_LT3_Val_1.Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)                                                      'print left value
                e.Graphics.DrawString(Label_LT3_Unit_1.Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)
            Else
                'Lifetime Data block 3
                For i = 1 To 4
                    ' With i = 4, the left half shows entry 4 and the right half entry 8. Every
                    ' Label_LT3_ name from 1 to 8 must be a direct child of
                    ' LifetimeDataBlock3_GroupBox, or the lookup returns Nothing and reading Text
                    ' throws.
                    e.Graphics.DrawString(LifetimeDataBlock3_GroupBox.Controls("Label_LT3_Name_" & i).Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)         'print left Label
                    e.Graphics.DrawString(LifetimeDataBlock3_GroupBox.Controls("Label_LT3_Val_" & i).Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)           'print left value
                    e.Graphics.DrawString(LifetimeDataBlock3_GroupBox.Controls("Label_LT3_Unit_" & i).Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)          'print left units
                    e.Graphics.DrawString(LifetimeDataBlock3_GroupBox.Controls("Label_LT3_Name_" & i + 4).Text & ":", RegularFont, Brushes.Black, PrintPosition.X + 380, PrintPosition.Y)      'print right Label
                    e.Graphics.DrawString(LifetimeDataBlock3_GroupBox.Controls("Label_LT3_Val_" & i + 4).Text, RegularFont, Brushes.Black, PrintPosition.X + 160 + 380, PrintPosition.Y)       'print right value
                    e.Graphics.DrawString(LifetimeDataBlock3_GroupBox.Controls("Label_LT3_Unit_" & i + 4).Text, RegularFont, Brushes.Black, PrintPosition.X + 250 + 380, PrintPosition.Y)      'print right units
                    PrintPosition.Y += RegularFont.Height
                Next
            End If
            ' Two line steps leave a blank line before block 4's caption. On the loop path, with
            ' line height H, block 4's caption lands at 10H from the top and its first row at 12H.
            PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height

            'Lifetime Data block 4
            e.Graphics.DrawString(LifetimeDataBlock4_GroupBox.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
            PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height
            ' Blocks 4 and 5 each hold sixteen entries, 1 to 8 on the left and 9 to 16 on the
            ' right. With i = 5 the right half shows entry 13, because i + 8 is evaluated before
            ' the concatenation.
            For i = 1 To 8
                e.Graphics.DrawString(LifetimeDataBlock4_GroupBox.Controls("Label_LT4_Name_" & i).Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)         'print left Label
                e.Graphics.DrawString(LifetimeDataBlock4_GroupBox.Controls("Label_LT4_Val_" & i).Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)           'print left vallue
                e.Graphics.DrawString(LifetimeDataBlock4_GroupBox.Controls("Label_LT4_Unit_" & i).Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)          'print left units
                e.Graphics.DrawString(LifetimeDataBlock4_GroupBox.Controls("Label_LT4_Name_" & i + 8).Text & ":", RegularFont, Brushes.Black, PrintPosition.X + 380, PrintPosition.Y)      'print right Label
                e.Graphics.DrawString(LifetimeDataBlock4_GroupBox.Controls("Label_LT4_Val_" & i + 8).Text, RegularFont, Brushes.Black, PrintPosition.X + 160 + 380, PrintPosition.Y)       'print right value
                e.Graphics.DrawString(LifetimeDataBlock4_GroupBox.Controls("Label_LT4_Unit_" & i + 8).Text, RegularFont, Brushes.Black, PrintPosition.X + 250 + 380, PrintPosition.Y)      'print right units
                PrintPosition.Y += RegularFont.Height
            Next
            PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height

            'Lifetime Data block 5
            e.Graphics.DrawString(LifetimeDataBlock5_GroupBox.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
            PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height
            ' Block 5 uses the same pairing as block 4, looked up inside
            ' LifetimeDataBlock5_GroupBox. Each Label_LT5_ label must be a direct child of that
            ' group box under its exact Name.
            For i = 1 To 8
                e.Graphics.DrawString(LifetimeDataBlock5_GroupBox.Controls("Label_LT5_Name_" & i).Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)      'print left Label
                e.Graphics.DrawString(LifetimeDataBlock5_GroupBox.Controls("Label_LT5_Val_" & i).Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)       'print left vallue
                e.Graphics.DrawString(LifetimeDataBlock5_GroupBox.Controls("Label_LT5_Unit_" & i).Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)      'print left units
                e.Graphics.DrawString(LifetimeDataBlock5_GroupBox.Controls("Label_LT5_Name_" & i + 8).Text & ":", RegularFont, Brushes.Black, PrintPosition.X + 380, PrintPosition.Y)  'print right Label
                e.Graphics.DrawString(LifetimeDataBlock5_GroupBox.Controls("Label_LT5_Val_" & i + 8).Text, RegularFont, Brushes.Black, PrintPosition.X + 160 + 380, PrintPosition.Y)   'print right value
                e.Graphics.DrawString(LifetimeDataBlock5_GroupBox.Controls("Label_LT5_Unit_" & i + 8).Text, RegularFont, Brushes.Black, PrintPosition.X + 250 + 380, PrintPosition.Y)  'print right units
                PrintPosition.Y += RegularFont.Height
            Next
            ' On the loop path of block 3, block 5's rows end at 31H and the DA Status 1 caption
            ' follows at 34H, for line height H.
            PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height

            'DA Status 1
            e.Graphics.DrawString(DAStatus1_GroupBox.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
            PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height
            ' DA Status 1 uses the same sixteen-entry pairing as blocks 4 and 5, under the
            ' Label_DAStat1_ name stem inside DAStatus1_GroupBox.
            For i = 1 To 8
                e.Graphics.DrawString(DAStatus1_GroupBox.Controls("Label_DAStat1_Name_" & i).Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)     'print left Label
                e.Graphics.DrawString(DAStatus1_GroupBox.Controls("Label_DAStat1_Val_" & i).Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)      'print left value
                e.Graphics.DrawString(DAStatus1_GroupBox.Controls("Label_DAStat1_Unit_" & i).Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)     'print left units
                e.Graphics.DrawString(DAStatus1_GroupBox.Controls("Label_DAStat1_Name_" & i + 8).Text & ":", RegularFont, Brushes.Black, PrintPosition.X + 380, PrintPosition.Y) 'print right Label
                e.Graphics.DrawString(DAStatus1_GroupBox.Controls("Label_DAStat1_Val_" & i + 8).Text, RegularFont, Brushes.Black, PrintPosition.X + 160 + 380, PrintPosition.Y)  'print right value
                e.Graphics.DrawString(DAStatus1_GroupBox.Controls("Label_DAStat1_Unit_" & i + 8).Text, RegularFont, Brushes.Black, PrintPosition.X + 250 + 380, PrintPosition.Y) 'print right units
                PrintPosition.Y += RegularFont.Height
            Next
            PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height
            'DA Status 2
            e.Graphics.DrawString(DAStatus2_GroupBox.Text, BoldFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)
            PrintPosition.Y += RegularFont.Height : PrintPosition.Y += RegularFont.Height
            ' A firmware version whose text starts with '1' selects a seven-entry layout. The loop
            ' prints entries 1 to 3 on the left beside 5 to 7 on the right, and entry 4 is then
            ' drawn alone on a final left row. Any other first character prints entries 1 to 4
            ' beside 5 to 8.
            If (Microsoft.VisualBasic.Left(VerValue.Text, 1) = "1") Then
                For i = 1 To 3
                    e.Graphics.DrawString(DAStatus2_GroupBox.Controls("Label_DAStat2_Name_" & i).Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)     ' print left Label
                    e.Graphics.DrawString(DAStatus2_GroupBox.Controls("Label_DAStat2_Val_" & i).Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)      'print left value
                    e.Graphics.DrawString(DAStatus2_GroupBox.Controls("Label_DAStat2_Unit_" & i).Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)     'print left units
                    e.Graphics.DrawString(DAStatus2_GroupBox.Controls("Label_DAStat2_Name_" & i + 4).Text & ":", RegularFont, Brushes.Black, PrintPosition.X + 380, PrintPosition.Y) 'print right Label
                    e.Graphics.DrawString(DAStatus2_GroupBox.Controls("Label_DAStat2_Val_" & i + 4).Text, RegularFont, Brushes.Black, PrintPosition.X + 160 + 380, PrintPosition.Y)  'print right value
                    e.Graphics.DrawString(DAStatus2_GroupBox.Controls("Label_DAStat2_Unit_" & i + 4).Text, RegularFont, Brushes.Black, PrintPosition.X + 250 + 380, PrintPosition.Y) 'print right units
                    PrintPosition.Y += RegularFont.Height
                Next

                'print last line
                e.Graphics.DrawString(DAStatus2_GroupBox.Controls("Label_DAStat2_Name_" & 4).Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)                             'print left Label
                e.Graphics.DrawString(DAStatus2_GroupBox.Controls("Label_DAStat2_Val_" & 4).Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)                              'print left value
                e.Graphics.DrawString(DAStatus2_GroupBox.Controls("Label_DAStat2_Unit_" & 4).Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)                             'print left units
                ' Both DA Status 2 paths print four rows, so the page below is laid out the same
                ' either way. With neither special version case, the last row sits at 51H from the
                ' top for line height H and must stay above the footer at y 930.
                PrintPosition.Y += RegularFont.Height

            Else
                For i = 1 To 4
                    e.Graphics.DrawString(DAStatus2_GroupBox.Controls("Label_DAStat2_Name_" & i).Text & ":", RegularFont, Brushes.Black, PrintPosition.X, PrintPosition.Y)             ' print left Label
                    e.Graphics.DrawString(DAStatus2_GroupBox.Controls("Label_DAStat2_Val_" & i).Text, RegularFont, Brushes.Black, PrintPosition.X + 160, PrintPosition.Y)              'print left value
                    e.Graphics.DrawString(DAStatus2_GroupBox.Controls("Label_DAStat2_Unit_" & i).Text, RegularFont, Brushes.Black, PrintPosition.X + 250, PrintPosition.Y)             'print left units
                    e.Graphics.DrawString(DAStatus2_GroupBox.Controls("Label_DAStat2_Name_" & i + 4).Text & ":", RegularFont, Brushes.Black, PrintPosition.X + 380, PrintPosition.Y)     'print right Label
                    e.Graphics.DrawString(DAStatus2_GroupBox.Controls("Label_DAStat2_Val_" & i + 4).Text, RegularFont, Brushes.Black, PrintPosition.X + 160 + 380, PrintPosition.Y)      'print right value
                    e.Graphics.DrawString(DAStatus2_GroupBox.Controls("Label_DAStat2_Unit_" & i + 4).Text, RegularFont, Brushes.Black, PrintPosition.X + 250 + 380, PrintPosition.Y)     'print right units
                    PrintPosition.Y += RegularFont.Height
                Next

            End If

            ' The page-two footer sits at the same fixed coordinates as page one's. HasMorePages
            ' False ends the job after this page, and Exit Sub keeps the 'Page 1 of 1' footer
            ' below from being drawn over it. The counter is left at 1 on this path.
            e.Graphics.DrawString("Page 2 of 2", RegularFont, Brushes.Blue, 250, 930)
            e.Graphics.DrawString(Me.lblClock.Text, RegularFont, Brushes.Blue, 470, 930)
            e.HasMorePages = False
            Exit Sub

        End If

        'Print out
        e.Graphics.DrawString("Page 1 of 1", RegularFont, Brushes.Blue, 250, 930)
        e.Graphics.DrawString(Me.lblClock.Text, RegularFont, Brushes.Blue, 470, 930)
        e.HasMorePages = False

    End Sub


End Class
