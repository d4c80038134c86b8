' Holds the main form's shared state for the instrument, relay board, charts and run control, and
' provides helpers for Settings.ini in the startup folder and for serial port setup. GetINIString
' is Shared because a field initializer (Address) calls it before the constructor body runs.
' GetSerialPortNames fills the COM port combo box on TSP_Instrument_Setup, and Set_Com_Port then
' copies that form's selections into SMU_Port, so the combo boxes must be filled and selected
' first.
Imports System.Threading
Imports System.IO.Ports
Imports System.Management
Partial Public Class Main
    Inherits System.Windows.Forms.Form
#Region "Global Variables"
    Public My_name As String = "1E591F1628262826163865685F69164A57695E5B6C"
    Public My_email As String = "5865685F69556A57695E5B6C366F575E656524596563"
    Public StExDate As String = "26272526272528262828162626302626302626"
    'USB Arduino device
    Private WithEvents deviceArrival As ManagementEventWatcher
    Private WithEvents deviceRemoval As ManagementEventWatcher
    Private deviceArrivalQuery, deviceRemovalQuery As WqlEventQuery


    Private PrintList As New List(Of String)() 'String List to show Loading Files.
    Private VoltageFZoomLevel As Integer = 0
    Private CurrentFZoomLevel As Integer = 0
    Private TemperatureFZoomLevel As Integer = 0
    Public ErrorinProcess As Boolean = False


    'Aardvark
    Public Aardvark_Port As Integer = 65535
    ''' <summary>
    ''' VB array bounds are upper indexes, so each of these arrays holds four entries, 0 to 3.
    ''' </summary>
    Public devices(3) As Integer
    Public SerNum(3) As Integer
    ' Adapters found by the last search, and by the last arrival or removal event.
    Public num As Integer
    Private LastNumberOfPorts As Integer
    ' Serial number of the adapter in use.
    Public Aa_SN As Integer
    Public pullUps As Boolean

    Public usbinuse As Boolean = False
    Public I2C_Speed As Integer = 200

    Public ExpDateOK As Boolean = False
    ' Where the expiry date is kept: the same names Expiry_Date saves a key under.
    Private Const m_LORVIVEX_ADDIN_APPNAME As String = "SBR"
    Private Const m_LORVIVEX_ADDIN_APPSECTION As String = "Usage"
    Private Const m_LORVIVEX_ADDIN_APPKEY As String = "Expiry"
    Public vntRegItem As Object
    Public PressedButton As Boolean = False
    Public AutoCycleConditionIsChecked As Boolean = False
    Public AsocForCharge As Boolean = False
    Public AsocForDischarge As Boolean = False
    Public AsocForPulsingStart As Boolean = False
    Public AsocForPulsingStop As Boolean = False
    Public RTA_CheckStat As Boolean = False
    Public OTA_CheckStat As Boolean = False
    Public OCA_CheckStat As Boolean = False
    Public AppName As String = My.Application.Info.Title & " v4.00"
    Public CalcValue As String = ""
    Public CycleStopCond As String = ""
    ''' <summary>
    ''' Runs during field initialization, before InitializeComponent. Prefixing "&amp;h" makes Val
    ''' read the ini text as hexadecimal, so a stored value of "20" gives &amp;H20, which is 32.
    ''' </summary>
    Public Address As Integer = CInt(Val("&h" & GetINIString("RelayBoard", "Address")))
    Public RepeatCointer1 As Integer = 0
    Public PulseCounter As Integer = 0
    Public ShowErrFlag As Boolean = True
    Public MessageAllowed As Boolean = True
    Public Current As Integer
    Public ErrorinLOGCount As Integer = 0
    Public ErrorinLOG As Boolean = False
    Public PulsingIsStarted As Boolean = False
    Public DataisSaved As Boolean = True
    Public ScaningIntervalChanged As Boolean = False

    ''' <summary>
    ''' Each of these four arrays has six slots, indexes 0 to 5.
    ''' </summary>
    Private CystomCommandType(5) As String
    Private CustomType(5) As String
    Private CustomCommand(5) As Byte
    Private CustomData(5) As Integer
    Private Commands_Values_String As String = "Cmd: 0x13,Cmd: 0x1E,Cmd: 0x1F,Cmd: 0x20,Cmd: 0x21,Cmd: 0x22,Cmd: 0x23,Cmd: 0x28,Cmd: 0x2E,Cmd: 0x2F,Cmd: 0x24,Cmd: 0x29,Cmd: 0x25,Cmd: 0x2A,Cmd: 0x26,Cmd: 0x27,Cmd: 0x2B,Cmd: 0x2C,Cmd: 0x2D,Cmd: 0x41,Cmd: 0x30,Cmd: 0x10"

    Public LookNewGaugeFlashDFSelector As Boolean = False
#End Region

#Region "TSP Instrument Variables"
    Public WithEvents SMU_Port As New SerialPort
    Public SenderChart As String = ""
    Public COM_Buffer As String = ""
    Public USB_Buffer As String = ""
    Public VISAResourceString As String = ""
    ' The last VISA error text, and how long (ms) a VISA call or an error box may take.
    Public VISA_message As String = ""
    Public GetTimeout As Integer = 2000
    Public TSP_Instrument_is_ON As Boolean
    Public COMIdentificationQuery As String = ""
    Public USBIdentificationQuery As String = ""
    ''' <summary>
    ''' These are positions in the setup form's combo boxes, not port settings. Set_Com_Port reads
    ''' the matching combo boxes, not these fields.
    ''' </summary>
    Public BaudRateIndex As Integer = 8
    Public DataBitsIndex As Integer = 3
    Public StopBitsIndex As Integer = 1
    Public ParityIndex As Integer = 0
    Public FlowContIndex As Integer = 0
    ''' <summary>
    ''' A list index, not a port name; GetSerialPortNames resets it to 0 when it no longer fits the
    ''' list.
    ''' </summary>
    Public PortName As Integer = 0

    ''' <summary>
    ''' Sizes are upper bounds, so for example S_TSP_Init has eight slots and S_TSP_Charge has ten.
    ''' </summary>
    Public S_TSP_Charge2(4) As String
    Public S_TSP_Discharge2(4) As String
    Public S_TSP_V(4) As String
    Public S_TSP_I(4) As String
    Public S_TSP_Init(7) As String
    Public S_TSP_Charge(9) As String
    Public S_TSP_Discharge(9) As String
    Public S_TSP_Enable_Output(1) As String
    Public S_TSP_Disable_Output(1) As String

#End Region
    ' Chart that will be used to draw all the data preliminary
    Private oChart As DataVisualization.Charting.Chart = Nothing

    Private PrintPagesCounter As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The ANSI API writes into the caller's string buffer and returns the number of characters
    ''' copied, not counting the terminating null.
    ''' </summary>
    Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' Passes a buffer of 256 spaces and keeps only the first rc characters. For a stored "20", rc
    ''' is 2 and the result is "20". A missing file or key returns "". Values longer than 255
    ''' characters are cut, because nSize counts the null.
    ''' </summary>
    Public Shared Function GetINIString(ByVal sApp As String, ByVal sKey As String) As String
        Dim rc As Integer
        Dim sData As String
        Dim sDefault As String
        Dim nLen As Integer
        Dim sININame As String
        Const nBuffSize As Integer = 256

        sData = Space$(nBuffSize)
        ' Dir$ returns an empty string when the file does not exist, so the API call is skipped.
        If Not Dir$(Application.StartupPath & "\Settings.ini") = "" Then
            sDefault = ""
            nLen = Len(sData)
            sININame = Application.StartupPath & "\Settings.ini"
            rc = GetPrivateProfileString(sApp, sKey, sDefault, sData, nLen, sININame)
            GetINIString = Strings.Left(sData, rc)
        Else
            GetINIString = ""
        End If
    End Function

    ' Needed to set ini files
    ' ini writing code 
    Declare Function WritePrivateProfileString& Lib "kernel32" Alias "WritePrivateProfileStringA" _
    (ByVal lpApplicationName$, ByVal lpKeyName$, ByVal lpString$, ByVal lpFileName$)

    ' ini writing code 
    Public Shared Sub WriteINI(ByVal sApp As String, ByVal sKey As String, ByVal sValue As String)
        Dim sININame As String

        sININame = Application.StartupPath & "\Settings.ini"
        WritePrivateProfileString(sApp, sKey, sValue, sININame)
    End Sub

    ''' <summary>
    ''' Adds each port name to the existing items without clearing the list first. If no port
    ''' exists, it adds a "None" placeholder, so index 0 can always be selected.
    ''' </summary>
    Public Sub GetSerialPortNames()
        Dim Port_Name As String
        For Each Port_Name In My.Computer.Ports.SerialPortNames
            TSP_Instrument_Setup.COM_Port_ComboBox.Items.Add(Port_Name)
        Next
        If TSP_Instrument_Setup.COM_Port_ComboBox.Items.Count = 0 Then
            TSP_Instrument_Setup.COM_Port_ComboBox.Items.Add("None")
            PortName = 0
        End If
        ' For example, if a saved PortName of 3 and only two ports are listed, the index falls
        ' back to 0.
        If PortName >= TSP_Instrument_Setup.COM_Port_ComboBox.Items.Count Then
            PortName = 0
        End If
    End Sub

    ''' <summary>
    ''' Parity, StopBits and Handshake are cast from combo box positions, so the item order must
    ''' match the enum values. For example, Stop_Bits index 1 becomes StopBits.One, and index 0
    ''' becomes StopBits.None, which SerialPort rejects with an exception. A combo box with no
    ''' selection also throws here, when ToString is called on Nothing.
    ''' </summary>
    Public Sub Set_Com_Port()
        Try
            With SMU_Port
                .BaudRate = CInt(TSP_Instrument_Setup.Baud_Rate_ComboBox.SelectedItem.ToString)
                .Parity = CType(TSP_Instrument_Setup.Parity_ComboBox.SelectedIndex, Parity)
                .StopBits = CType(TSP_Instrument_Setup.Stop_Bits_ComboBox.SelectedIndex, StopBits)
                .DataBits = CInt(TSP_Instrument_Setup.Data_Bits_ComboBox.SelectedItem.ToString)
                .PortName = TSP_Instrument_Setup.COM_Port_ComboBox.SelectedItem.ToString
                .Handshake = CType(TSP_Instrument_Setup.Flow_Control_ComboBox.SelectedIndex, Handshake)
                ' ReadLine and WriteLine use a line feed as the message terminator.
                .NewLine = vbLf
                ' A read or write that takes longer than 500 ms raises a TimeoutException.
                .WriteTimeout = 500
                .ReadTimeout = 500
            End With
        Catch ex As Exception
            TSP_Instrument_Setup.COM_Test_Label.Text = "Not connected to instrument ..."
            ' Runs SaveErrorsfunc on its own thread, so the UI thread is not held up.
            Dim T As New Thread(AddressOf SaveErrorsfunc)
            T.Start()
            ' Leaves the port closed after a failed setup, so a partly applied configuration is
            ' not left open.
            If SMU_Port.IsOpen Then SMU_Port.Close()
            Exit Sub
        End Try
    End Sub

End Class
