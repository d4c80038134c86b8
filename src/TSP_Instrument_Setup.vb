' Designer-generated part of a Windows Forms form that holds the component container and declares
' the form's controls as Friend WithEvents fields, so that event handlers can bind to them through
' Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TSP_Instrument_Setup
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these controls, not only this form.
    ''' </summary>
    Friend WithEvents USBTestButton As Button
    Friend WithEvents COMPortTabPage As TabPage
    Friend WithEvents CommunicationChannelTabControl As TabControl
    Friend WithEvents COMPortRadioButton As RadioButton
    Friend WithEvents USBPortRadioButton As RadioButton
    Friend WithEvents TSP_En_Dis_Output_Label_3 As Label
    Friend WithEvents TSP_En_Dis_Delay_TextBox As TextBox
    Friend WithEvents TSP_Disable_Output_TextBox_2 As TextBox
    Friend WithEvents TSP_Disable_Output_TextBox_1 As TextBox

#Region " Variables "

    Private ExportSettings As String

#End Region
End Class
