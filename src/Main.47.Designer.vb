Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents AutoCycleCheckTimer As System.Windows.Forms.Timer
    Friend WithEvents ErrorTimer As System.Windows.Forms.Timer
    Friend WithEvents CRC_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Custom_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_Scan_Custom_2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Scan_Custom_5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Scan_Custom_6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Scan_Custom_4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Scan_Custom_3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Custom_Val_5 As System.Windows.Forms.Label
    Friend WithEvents Label_Custom_Name_5 As System.Windows.Forms.Label
    Friend WithEvents Label_Custom_Unit_5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Custom_Log_5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Custom_Log_6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Custom_Unit_6 As System.Windows.Forms.Label
    Friend WithEvents Label_Custom_Name_6 As System.Windows.Forms.Label
    Friend WithEvents Label_Custom_Val_6 As System.Windows.Forms.Label
    Friend WithEvents Min_Max_Button_Custom As System.Windows.Forms.Button
    Friend WithEvents Label_Custom_Name_1 As System.Windows.Forms.Label
    Friend WithEvents Label_Custom_Val_3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Custom_Log_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Custom_Name_3 As System.Windows.Forms.Label
    Friend WithEvents Label_Custom_Val_1 As System.Windows.Forms.Label
    Friend WithEvents Label_Custom_Unit_3 As System.Windows.Forms.Label
    Friend WithEvents Label_Custom_Unit_1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Custom_Log_3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Scan_Custom_1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Custom_Log_4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Custom_Log_2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Custom_Unit_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Custom_Unit_4 As System.Windows.Forms.Label
    Friend WithEvents Label_Custom_Name_4 As System.Windows.Forms.Label
    Friend WithEvents Label_Custom_Name_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Custom_Val_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Custom_Val_4 As System.Windows.Forms.Label
    Friend WithEvents Help_Develop_Label As System.Windows.Forms.Label
    Friend WithEvents Custom_Set_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Set_Button As System.Windows.Forms.Button
    Friend WithEvents Label_Custom_1 As System.Windows.Forms.Label
    Friend WithEvents Custom_Legend_RtbNoZoom As Battery_Reader.RTBNoZoom
    Friend WithEvents Set_Result_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents CSV_Export_Progres_Label As System.Windows.Forms.Label
    Friend WithEvents CustomLengthCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CustomLengthTextBox As System.Windows.Forms.TextBox
End Class
