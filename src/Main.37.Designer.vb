Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox_DAStat1_Log_9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_DAStat1_Unit_9 As System.Windows.Forms.Label
    Friend WithEvents Label_DAStat1_Name_9 As System.Windows.Forms.Label
    Friend WithEvents Label_DAStat1_Val_9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_DAStat1_Log_7 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_DAStat1_Unit_7 As System.Windows.Forms.Label
    Friend WithEvents Label_DAStat1_Name_7 As System.Windows.Forms.Label
    Friend WithEvents Label_DAStat1_Val_7 As System.Windows.Forms.Label
    Friend WithEvents Label_DAStat1_Name_1 As System.Windows.Forms.Label
    Friend WithEvents Label_DAStat1_Val_3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_DAStat1_Log_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_DAStat1_Name_3 As System.Windows.Forms.Label
    Friend WithEvents Label_DAStat1_Val_1 As System.Windows.Forms.Label
    Friend WithEvents Label_DAStat1_Unit_3 As System.Windows.Forms.Label
    Friend WithEvents Label_DAStat1_Unit_1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_DAStat1_Log_3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Scan_DAStat1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_DAStat1_Log_4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_DAStat1_Log_2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_DAStat1_Unit_2 As System.Windows.Forms.Label
    Friend WithEvents Label_DAStat1_Unit_4 As System.Windows.Forms.Label
    Friend WithEvents Label_DAStat1_Name_4 As System.Windows.Forms.Label
    Friend WithEvents Label_DAStat1_Name_2 As System.Windows.Forms.Label
    Friend WithEvents Label_DAStat1_Val_2 As System.Windows.Forms.Label
    Friend WithEvents Label_DAStat1_Val_4 As System.Windows.Forms.Label

    Friend WithEvents Min_Max_Button_LDB1 As System.Windows.Forms.Button
    Friend WithEvents Min_Max_Button_LDB2 As System.Windows.Forms.Button
    Friend WithEvents Min_Max_Button_LDB3 As System.Windows.Forms.Button
    Friend WithEvents Min_Max_Button_LDB4 As System.Windows.Forms.Button
    Friend WithEvents Min_Max_Button_LDB5 As System.Windows.Forms.Button
    Friend WithEvents Min_Max_Button_DAS1 As System.Windows.Forms.Button
    Friend WithEvents Min_Max_Button_DAS2 As System.Windows.Forms.Button
    Friend WithEvents FuelGauge_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Bq27742G1_Panel As System.Windows.Forms.Panel
    Friend WithEvents CheckBox182 As System.Windows.Forms.CheckBox
    Friend WithEvents ControlLabel As System.Windows.Forms.Label
    Friend WithEvents DODatEOCLabel1 As System.Windows.Forms.Label
    Friend WithEvents DODatEOCValue As System.Windows.Forms.Label
    Friend WithEvents DODatEOCLabel As System.Windows.Forms.Label
    Friend WithEvents CheckBox82 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox181 As System.Windows.Forms.CheckBox
    Friend WithEvents ControlValue As System.Windows.Forms.Label
    Friend WithEvents SelfDischargeCurrentLabel1 As System.Windows.Forms.Label
    Friend WithEvents ControlLabel1 As System.Windows.Forms.Label
    Friend WithEvents SelfDischargeCurrentValue As System.Windows.Forms.Label
    Friend WithEvents CheckBox156 As System.Windows.Forms.CheckBox
    Friend WithEvents SelfDischargeCurrentLabel As System.Windows.Forms.Label
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox81 As System.Windows.Forms.CheckBox
    Friend WithEvents UnfilteredSOCLabel As System.Windows.Forms.Label
End Class
