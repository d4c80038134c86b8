' Holds the Main window, a Windows Forms form, with typed references to labels, check boxes and
' group boxes in numbered groups LT2, LT3 and LT4. Each field is Friend WithEvents, so code
' anywhere in the same assembly can reach it, and handlers written with a Handles clause on the
' field attach to whatever control the field holds. Until a control is assigned, each field is
' Nothing and using its members throws a NullReferenceException.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' As WithEvents fields, assigning a different control later moves any Handles-clause handlers
    ''' to the new control and detaches them from the old one. Renaming a field breaks every Handles
    ''' clause that names it.
    ''' </summary>
    Friend WithEvents Label_LT4_Name_2 As System.Windows.Forms.Label
    Friend WithEvents Label_LT4_Val_2 As System.Windows.Forms.Label
    Friend WithEvents Label_LT4_Val_4 As System.Windows.Forms.Label
    Friend WithEvents Label_LT1_Name_15 As System.Windows.Forms.Label
    Friend WithEvents Label_LT1_Val_17 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaring a group box field does not place any control inside it; parenting happens only
    ''' through a container's Controls collection.
    ''' </summary>
    Friend WithEvents LifetimeDataBlock2_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label_LT2_Name_5 As System.Windows.Forms.Label
    Friend WithEvents LifetimeDataBlock3_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label_LT3_Name_5 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Val_7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Group LT3 is declared in full for slots 1 to 8, each with a Name, Val and Unit label and a
    ''' Log check box. The declarations are out of slot order, so find a slot by its suffix, not its
    ''' position.
    ''' </summary>
    Friend WithEvents CheckBox_LT3_Log_5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_LT3_Name_7 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Val_5 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Unit_7 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Unit_5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_LT3_Log_7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_LT3_Log_8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_LT3_Log_6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_LT3_Unit_6 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Unit_8 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Name_8 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Name_6 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Val_6 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Val_8 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Name_1 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Val_3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_LT3_Log_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_LT3_Name_3 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Val_1 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Unit_3 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Unit_1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_LT3_Log_3 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Unlike the Log boxes, this Scan box has no slot number and is the only one of its kind here.
    ''' </summary>
    Friend WithEvents CheckBox_Scan_LT3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_LT3_Log_4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_LT3_Log_2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_LT3_Unit_2 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Unit_4 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Name_4 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Name_2 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Val_2 As System.Windows.Forms.Label
    Friend WithEvents Label_LT3_Val_4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Within LT2, slots 5 to 8 have all four controls, while slot 1 has only its Name label and
    ''' slot 3 only its Val label.
    ''' </summary>
    Friend WithEvents Label_LT2_Val_7 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_LT2_Log_5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_LT2_Name_7 As System.Windows.Forms.Label
    Friend WithEvents Label_LT2_Val_5 As System.Windows.Forms.Label
    Friend WithEvents Label_LT2_Unit_7 As System.Windows.Forms.Label
    Friend WithEvents Label_LT2_Unit_5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_LT2_Log_7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_LT2_Log_8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_LT2_Log_6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_LT2_Unit_6 As System.Windows.Forms.Label
    Friend WithEvents Label_LT2_Unit_8 As System.Windows.Forms.Label
    Friend WithEvents Label_LT2_Name_8 As System.Windows.Forms.Label
    Friend WithEvents Label_LT2_Name_6 As System.Windows.Forms.Label
    Friend WithEvents Label_LT2_Val_6 As System.Windows.Forms.Label
    Friend WithEvents Label_LT2_Val_8 As System.Windows.Forms.Label
    Friend WithEvents Label_LT2_Name_1 As System.Windows.Forms.Label
    Friend WithEvents Label_LT2_Val_3 As System.Windows.Forms.Label
End Class
