' Declares part of the Main form's fields as Label and CheckBox controls, each held WithEvents so
' that a Handles clause on it stays wired when the field is reassigned. The labels are grouped by
' a Bq27z561 stem, such as RSOC or FCC, with a _Value label and one or two caption labels (_Label,
' _Label1), and numbered check boxes are interleaved among them. Because Main is Partial, these
' fields merge with every other Partial Main declaration into one Form type, so members declared
' there can read or replace them.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System
Imports System.Management
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend lets any code in the same assembly, not just the form, read or swap these controls;
    ''' assigning a new control to a WithEvents field detaches Handles-based handlers from the old
    ''' one and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Bq27z561_Cell1_RawV_Value As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBox numbers jump around (306, 207, 238) and carry no stem, so the name alone does not
    ''' say which reading a box belongs to.
    ''' </summary>
    Friend WithEvents CheckBox306 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_Cell1_RawV_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox207 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox238 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_Av_Pow_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox337 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_Av_Pow_Value As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaration order here has no effect on layout or tab order; those come from each control's
    ''' properties and the order it is added to a Controls collection.
    ''' </summary>
    Friend WithEvents Bq27z561_Cell_Temp_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_Av_Pow_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_Cell_Temp_Value As System.Windows.Forms.Label
    Friend WithEvents CheckBox307 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_Cell_Temp_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox208 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox237 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_RSOC_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox336 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_RSOC_Value As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_TS1_Temp_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_RSOC_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_TS1_Temp_Value As System.Windows.Forms.Label
    Friend WithEvents CheckBox308 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_TS1_Temp_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox209 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox236 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_RemCap_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox316 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_RemCap_Value As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_Volt_Hi_Cl_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_RemCap_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_Volt_Hi_Cl_Value As System.Windows.Forms.Label
    Friend WithEvents CheckBox309 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_Volt_Hi_Cl_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox210 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox216 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_FCC_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox315 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_FCC_Value As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_Volt_Hi_Set_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_FCC_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_Volt_Hi_Set_Value As System.Windows.Forms.Label
    Friend WithEvents CheckBox310 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_Volt_Hi_Set_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox211 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox215 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_Av_TtE_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox314 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_Av_TtE_Value As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_Max_LTtE_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_Av_TtE_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_Max_LTtE_Value As System.Windows.Forms.Label
    Friend WithEvents CheckBox311 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Max_LTtE has _Label1, _Value and _Label members, like most stems here; Cell1_RawV is the
    ''' exception with no _Label1.
    ''' </summary>
    Friend WithEvents Bq27z561_Max_LTtE_Label As System.Windows.Forms.Label
End Class
