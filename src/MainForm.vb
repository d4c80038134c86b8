' Declares part of the Main window form as a block of label, check box and menu item fields for
' the rest of the class to read and update. Because the class is Partial, these fields merge with
' Main's other declarations into one type, so no field name may be repeated in another part. Each
' field holds Nothing until other code assigns a control to it, and touching it earlier raises a
' NullReferenceException.
Imports Microsoft.Win32
Imports System.IO.Ports
Imports System.Net.Mail
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Variables"
    ''' <summary>
    ''' WithEvents lets any method in Main attach to this control's events with a Handles clause,
    ''' and assigning a new control to the field moves those handlers to it. Friend keeps the field
    ''' reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents ImaxLabel1 As System.Windows.Forms.Label
    Friend WithEvents UnfilteredRMValue As System.Windows.Forms.Label
    ''' <summary>
    ''' Check boxes are interleaved with the label groups and their numbers do not run in sequence,
    ''' so find one by name rather than by position.
    ''' </summary>
    Friend WithEvents CheckBox168 As System.Windows.Forms.CheckBox
    Friend WithEvents UnfilteredRMLabel As System.Windows.Forms.Label
    Friend WithEvents CheckBox69 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox188 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The labels mostly come in sets of three sharing a stem: one name ending in Label1, one in
    ''' Value and one in Label.
    ''' </summary>
    Friend WithEvents ProtectorStateLabel1 As System.Windows.Forms.Label
    Friend WithEvents ProtectorStateValue As System.Windows.Forms.Label
    Friend WithEvents ProtectorStateLabel As System.Windows.Forms.Label
    Friend WithEvents CheckBox88 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox187 As System.Windows.Forms.CheckBox
    Friend WithEvents FETTestLabel1 As System.Windows.Forms.Label
    Friend WithEvents FETTestValue As System.Windows.Forms.Label
    Friend WithEvents FETTestLabel As System.Windows.Forms.Label
    Friend WithEvents CheckBox87 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox186 As System.Windows.Forms.CheckBox
    Friend WithEvents InternalStatusLabel1 As System.Windows.Forms.Label
    Friend WithEvents InternalStatusValue As System.Windows.Forms.Label
    Friend WithEvents InternalStatusLabel As System.Windows.Forms.Label
    Friend WithEvents CheckBox86 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox185 As System.Windows.Forms.CheckBox
    Friend WithEvents ProtectorStatusLabel1 As System.Windows.Forms.Label
    Friend WithEvents ProtectorStatusValue As System.Windows.Forms.Label
    Friend WithEvents ProtectorStatusLabel As System.Windows.Forms.Label
    Friend WithEvents CheckBox85 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox184 As System.Windows.Forms.CheckBox
    Friend WithEvents FastQmaxLabel1 As System.Windows.Forms.Label
    Friend WithEvents FastQmaxValue As System.Windows.Forms.Label
    Friend WithEvents FastQmaxLabel As System.Windows.Forms.Label
    Friend WithEvents CheckBox84 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox183 As System.Windows.Forms.CheckBox
    Friend WithEvents QstartLabel1 As System.Windows.Forms.Label
    Friend WithEvents QstartValue As System.Windows.Forms.Label
    Friend WithEvents QstartLabel As System.Windows.Forms.Label
    Friend WithEvents CheckBox83 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' As a WithEvents field, this menu item's Click event can be bound with a Handles clause.
    ''' </summary>
    Friend WithEvents Bq27742G1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlagsStatus As System.Windows.Forms.Label
    Friend WithEvents ControlStatus As System.Windows.Forms.Label
    Friend WithEvents PackConfStatus As System.Windows.Forms.Label
    Friend WithEvents SafetyStatus As System.Windows.Forms.Label
    ''' <summary>
    ''' Sixteen labels numbered 0 through 15 are declared out of numeric order, which does not
    ''' matter to code that refers to them by name.
    ''' </summary>
    Friend WithEvents PCon0 As System.Windows.Forms.Label
    Friend WithEvents PCon6 As System.Windows.Forms.Label
    Friend WithEvents PCon5 As System.Windows.Forms.Label
    Friend WithEvents PCon4 As System.Windows.Forms.Label
    Friend WithEvents PCon3 As System.Windows.Forms.Label
    Friend WithEvents PCon2 As System.Windows.Forms.Label
    Friend WithEvents PCon1 As System.Windows.Forms.Label
    Friend WithEvents PCon8 As System.Windows.Forms.Label
    Friend WithEvents PCon7 As System.Windows.Forms.Label
    Friend WithEvents PCon14 As System.Windows.Forms.Label
    Friend WithEvents PCon13 As System.Windows.Forms.Label
    Friend WithEvents PCon12 As System.Windows.Forms.Label
    Friend WithEvents PCon11 As System.Windows.Forms.Label
    Friend WithEvents PCon10 As System.Windows.Forms.Label
    Friend WithEvents PCon9 As System.Windows.Forms.Label
    Friend WithEvents PCon15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only Safety0 and Safety6 are declared in this block.
    ''' </summary>
    Friend WithEvents Safety0 As System.Windows.Forms.Label
    Friend WithEvents Safety6 As System.Windows.Forms.Label
#End Region

End Class
