' Declares, as one part of the partial Main form class, form-level fields for check boxes and
' labels. The labels are grouped by name stems such as Bq27z561_T_amb, with _Label, _Value and
' _Label1 suffixes, and most stems sit next to two check boxes. Because every field is Friend
' WithEvents, any code in the same assembly can reach these controls. Methods with Handles clauses
' on a field are hooked up whenever a control instance is assigned to it. Each field stays Nothing
' until that assignment, so code that uses a field must run after the controls are created.
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.IO.Ports
Imports System.Math
Imports Microsoft.Win32
Imports System.Management

Partial Public Class Main

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Assigning a different CheckBox to a WithEvents field detaches Handles-bound methods from the
    ''' old instance and attaches them to the new one, so replacing a control at run time keeps its
    ''' handlers wired.
    ''' </summary>
    Friend WithEvents CheckBox230 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox352 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Renaming any of these fields breaks every Handles clause and other reference that uses the
    ''' old name, and this shows up at compile time.
    ''' </summary>
    Friend WithEvents Bq27z561_Cell1_RaScal_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_Cell1_RaScal_Value As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_Cell1_RaScal_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox252 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox351 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_T_amb_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_T_amb_Value As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_T_amb_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox251 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox350 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_T_sim_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_T_sim_Value As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_T_sim_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox250 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox349 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_True_FCE_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_True_FCE_Value As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_True_FCE_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox249 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox348 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_True_FCQ_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_True_FCQ_Value As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_True_FCQ_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox248 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox347 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_InitE_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_InitE_Value As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_InitE_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox247 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox346 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_InitQ_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_InitQ_Value As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_InitQ_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox246 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox345 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Man_Acc fields are interleaved with the True_RQ ones here; declaration order has no effect
    ''' on screen position or tab order, which come from each control's own properties.
    ''' </summary>
    Friend WithEvents Bq27z561_Man_Acc_Label As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_True_RE_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_True_RE_Value As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_True_RE_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox245 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox200 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox344 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_Man_Acc_Value As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_True_RQ_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_Man_Acc_Label1 As System.Windows.Forms.Label
    Friend WithEvents Bq27z561_True_RQ_Value As System.Windows.Forms.Label
    Friend WithEvents CheckBox300 As System.Windows.Forms.CheckBox
    Friend WithEvents Bq27z561_True_RQ_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox201 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox244 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Reading a property of this label before an instance is assigned throws
    ''' NullReferenceException, as with every field above.
    ''' </summary>
    Friend WithEvents Bq27z561_At_Rate_Label As System.Windows.Forms.Label

End Class
