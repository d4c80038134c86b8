Partial Class Main
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Friend WithEvents CheckBox_LT5_Log_9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_LT5_Name_11 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Val_9 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Unit_11 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Unit_9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_LT5_Log_11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_LT5_Log_12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_LT5_Log_10 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_LT5_Unit_10 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Unit_12 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Name_12 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Name_10 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Val_10 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Val_12 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Name_6 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Val_8 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_LT5_Log_6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_LT5_Name_8 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Val_6 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Unit_8 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Unit_6 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_LT5_Log_8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_LT5_Log_7 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_LT5_Unit_7 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Name_7 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Val_7 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_LT5_Log_5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_LT5_Unit_5 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Name_5 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Val_5 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Name_1 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Val_3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_LT5_Log_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_LT5_Name_3 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Val_1 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Unit_3 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Unit_1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_LT5_Log_3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Scan_LT5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_LT5_Log_4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_LT5_Log_2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_LT5_Unit_2 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Unit_4 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Name_4 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Name_2 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Val_2 As System.Windows.Forms.Label
    Friend WithEvents Label_LT5_Val_4 As System.Windows.Forms.Label
    Friend WithEvents LifetimeDataBlock1_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents LifetimeDataBlock4_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label_LT4_Name_14 As System.Windows.Forms.Label
    Friend WithEvents Label_LT4_Val_16 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_LT4_Log_14 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_LT4_Name_16 As System.Windows.Forms.Label
    Friend WithEvents Label_LT4_Val_14 As System.Windows.Forms.Label
    Friend WithEvents Label_LT4_Unit_16 As System.Windows.Forms.Label
    Friend WithEvents Label_LT4_Unit_14 As System.Windows.Forms.Label
#End Region

End Class
