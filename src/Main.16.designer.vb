Partial Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_k_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox216)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_k_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox210)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_k_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Volt_Hi_Cl_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox266)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox309)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox365)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Volt_Hi_Cl_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_QMax_Time_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_RemCap_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_QMax_Time_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Volt_Hi_Cl_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_QMax_Time_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_RemCap_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox265)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox316)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox364)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_RemCap_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_QMaxPQ_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox236)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_QMaxPQ_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox209)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_QMaxPQ_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_TS1_Temp_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox264)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox308)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox363)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_TS1_Temp_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_QMaxDOD0_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_RSOC_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_QMaxDOD0_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_TS1_Temp_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_QMaxDOD0_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_RSOC_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox263)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox336)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox362)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_RSOC_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Volt_Lo_Set_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox237)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_QMax_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox208)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_QMax_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell_Temp_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_QMax_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox307)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox262)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell_Temp_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox217)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Av_Pow_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox361)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell_Temp_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Volt_Lo_Set_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Av_Pow_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_DODEOC_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox337)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Volt_Lo_Set_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Av_Pow_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_DODEOC_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox238)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox317)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox207)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_DODEOC_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_RawV_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox218)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox306)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox261)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_RawV_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Volt_Lo_Cl_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Av_Curr_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox360)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_RawV_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Volt_Lo_Cl_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Av_Curr_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_DOD0_Time_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox338)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Volt_Lo_Cl_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Av_Curr_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_DOD0_Time_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox239)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox318)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox206)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_DOD0_Time_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Wake_CompCurr_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox219)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox305)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox260)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Wake_CompCurr_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_Hi_Set_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Curr_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox359)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Wake_CompCurr_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_Hi_Set_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Curr_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_DOD0_PE_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox339)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_Hi_Set_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Curr_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_DOD0_PE_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox240)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_DOD0_PE_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox205)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox220)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Flt_RemQ_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox259)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox304)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_Hi_Cl_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Flt_RemQ_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox358)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Volt_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_Hi_Cl_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Flt_RemQ_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_DOD0_PQ_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Volt_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_Hi_Cl_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox340)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_DOD0_PQ_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Volt_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox320)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox241)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_DOD0_PQ_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox204)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox221)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Flt_RemE_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox258)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox303)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_Lo_Set_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Flt_RemE_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox357)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_Lo_Set_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Flt_RemE_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1DOD0_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_Lo_Set_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox341)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1DOD0_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox321)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox242)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1DOD0_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox203)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox222)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Flt_FCQ_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox257)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox302)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_Lo_Cl_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Flt_FCQ_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox356)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_At_Rate_TtE_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_Lo_Cl_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Flt_FCQ_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_State_Time_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_At_Rate_TtE_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Temp_Lo_Cl_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox342)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_State_Time_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_At_Rate_TtE_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox322)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox243)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_State_Time_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox202)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox223)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Flt_FCE_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox256)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox301)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_SOC_d_Set_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Flt_FCE_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox355)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_At_Rate_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_SOC_d_Set_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Flt_FCE_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1Gr_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_At_Rate_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_SOC_d_Set_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox343)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1Gr_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_At_Rate_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox323)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox244)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1Gr_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox201)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox224)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_True_RQ_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox255)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox300)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_BTP_Dsg_Set_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_True_RQ_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox354)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Man_Acc_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_BTP_Dsg_Set_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_True_RQ_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_PackGr_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Man_Acc_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_BTP_Dsg_Set_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox344)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_PackGr_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox200)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox324)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox245)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_PackGr_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_True_RE_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox225)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_True_RE_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox254)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_True_RE_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_BTP_Chg_Set_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox345)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox353)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox246)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_BTP_Chg_Set_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_InitQ_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_CompRes_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_InitQ_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_BTP_Chg_Set_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_InitQ_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_CompRes_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox346)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox325)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox247)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_CompRes_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_InitE_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox226)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_InitE_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox253)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_InitE_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Chg_Cur_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox347)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox333)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox248)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Chg_Cur_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_True_FCQ_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_Pow_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_True_FCQ_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Chg_Cur_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_True_FCQ_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_Pow_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox348)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox326)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox249)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_Pow_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_True_FCE_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox227)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_True_FCE_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox233)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_True_FCE_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Chg_Volt_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox349)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox332)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox250)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Chg_Volt_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_T_sim_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_Cur_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_T_sim_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Chg_Volt_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_T_sim_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_Cur_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox350)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox327)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox251)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_Cur_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_T_amb_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox228)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_T_amb_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox232)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_T_amb_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Max_Cur_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox351)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox331)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox252)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Max_Cur_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_RaScal_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_Volt_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_RaScal_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Max_Cur_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_RaScal_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_Volt_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox352)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox328)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox230)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cell1_Volt_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_SoH_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox229)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox329)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox231)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_SoH_Value)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cycle_Cnt_Label)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cycle_Cnt_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.CheckBox330)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_SoH_Label1)
        Me.Bq27z561R1_Panel.Controls.Add(Me.Bq27z561_Cycle_Cnt_Value)
        Me.Bq27z561R1_Panel.Location = New System.Drawing.Point(4, 57)
        Me.Bq27z561R1_Panel.Margin = New System.Windows.Forms.Padding(4)
        Me.Bq27z561R1_Panel.Name = "Bq27z561R1_Panel"
        Me.Bq27z561R1_Panel.Size = New System.Drawing.Size(799, 473)
        Me.Bq27z561R1_Panel.TabIndex = 107
        Me.Bq27z561R1_Panel.Visible = False
        '
        'CheckBox370
        '
        Me.CheckBox370.AutoSize = True
        Me.CheckBox370.Location = New System.Drawing.Point(745, 940)
        Me.CheckBox370.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox370.Name = "CheckBox370"
        Me.CheckBox370.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox370.TabIndex = 371
        Me.CheckBox370.UseVisualStyleBackColor = True
        '
        'Bq27z561_Man_Acc_Label
        '
        Me.Bq27z561_Man_Acc_Label.AutoSize = True
        Me.Bq27z561_Man_Acc_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Man_Acc_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Man_Acc_Label.Location = New System.Drawing.Point(5, 6)
        Me.Bq27z561_Man_Acc_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Man_Acc_Label.Name = "Bq27z561_Man_Acc_Label"
        Me.Bq27z561_Man_Acc_Label.Size = New System.Drawing.Size(141, 17)
        Me.Bq27z561_Man_Acc_Label.TabIndex = 11
        Me.Bq27z561_Man_Acc_Label.Text = "Manufacturer Access"
        '
        'Bq27z561_SoH_FC_25CE_Label1
        '
        Me.Bq27z561_SoH_FC_25CE_Label1.AutoSize = True
        Me.Bq27z561_SoH_FC_25CE_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_SoH_FC_25CE_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_SoH_FC_25CE_Label1.Location = New System.Drawing.Point(648, 940)
        Me.Bq27z561_SoH_FC_25CE_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_SoH_FC_25CE_Label1.Name = "Bq27z561_SoH_FC_25CE_Label1"
        Me.Bq27z561_SoH_FC_25CE_Label1.Size = New System.Drawing.Size(38, 17)
        Me.Bq27z561_SoH_FC_25CE_Label1.TabIndex = 370
        Me.Bq27z561_SoH_FC_25CE_Label1.Text = "cWH"
        '
        'CheckBox319
        '
        Me.CheckBox319.AutoSize = True
        Me.CheckBox319.Location = New System.Drawing.Point(329, 528)
        Me.CheckBox319.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox319.Name = "CheckBox319"
        Me.CheckBox319.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox319.TabIndex = 195
        Me.CheckBox319.UseVisualStyleBackColor = True
        '
        'Bq27z561_SoH_FC_25CE_Value
        '
        Me.Bq27z561_SoH_FC_25CE_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_SoH_FC_25CE_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_SoH_FC_25CE_Value.Location = New System.Drawing.Point(591, 940)
        Me.Bq27z561_SoH_FC_25CE_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_SoH_FC_25CE_Value.Name = "Bq27z561_SoH_FC_25CE_Value"
        Me.Bq27z561_SoH_FC_25CE_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_SoH_FC_25CE_Value.TabIndex = 369
        Me.Bq27z561_SoH_FC_25CE_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox213
        '
        Me.CheckBox213.AutoSize = True
        Me.CheckBox213.Location = New System.Drawing.Point(284, 364)
        Me.CheckBox213.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox213.Name = "CheckBox213"
        Me.CheckBox213.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox213.TabIndex = 75
        Me.CheckBox213.UseVisualStyleBackColor = True
        '
        'Bq27z561_SoH_FC_25CE_Label
        '
        Me.Bq27z561_SoH_FC_25CE_Label.AutoSize = True
        Me.Bq27z561_SoH_FC_25CE_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_SoH_FC_25CE_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_SoH_FC_25CE_Label.Location = New System.Drawing.Point(421, 940)
        Me.Bq27z561_SoH_FC_25CE_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_SoH_FC_25CE_Label.Name = "Bq27z561_SoH_FC_25CE_Label"
        Me.Bq27z561_SoH_FC_25CE_Label.Size = New System.Drawing.Size(108, 17)
        Me.Bq27z561_SoH_FC_25CE_Label.TabIndex = 368
        Me.Bq27z561_SoH_FC_25CE_Label.Text = "SoH FC@25C E"
        '
        'Bq27z561_Max_LC_Label
        '
        Me.Bq27z561_Max_LC_Label.AutoSize = True
        Me.Bq27z561_Max_LC_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Max_LC_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Max_LC_Label.Location = New System.Drawing.Point(5, 364)
        Me.Bq27z561_Max_LC_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Max_LC_Label.Name = "Bq27z561_Max_LC_Label"
        Me.Bq27z561_Max_LC_Label.Size = New System.Drawing.Size(120, 17)
        Me.Bq27z561_Max_LC_Label.TabIndex = 76
        Me.Bq27z561_Max_LC_Label.Text = "Max Load Current"
        '
        'CheckBox270
        '
        Me.CheckBox270.AutoSize = True
        Me.CheckBox270.Location = New System.Drawing.Point(700, 940)
        Me.CheckBox270.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox270.Name = "CheckBox270"
        Me.CheckBox270.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox270.TabIndex = 367
        Me.CheckBox270.UseVisualStyleBackColor = True
        '
        'CheckBox312
        '
        Me.CheckBox312.AutoSize = True
        Me.CheckBox312.Location = New System.Drawing.Point(329, 337)
        Me.CheckBox312.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox312.Name = "CheckBox312"
        Me.CheckBox312.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox312.TabIndex = 74
        Me.CheckBox312.UseVisualStyleBackColor = True
        '
        'CheckBox335
        '
        Me.CheckBox335.AutoSize = True
        Me.CheckBox335.Location = New System.Drawing.Point(329, 967)
        Me.CheckBox335.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox335.Name = "CheckBox335"
        Me.CheckBox335.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox335.TabIndex = 366
        Me.CheckBox335.UseVisualStyleBackColor = True
        '
        'Bq27z561_Max_LC_Value
        '
        Me.Bq27z561_Max_LC_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Max_LC_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Max_LC_Value.Location = New System.Drawing.Point(175, 364)
        Me.Bq27z561_Max_LC_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Max_LC_Value.Name = "Bq27z561_Max_LC_Value"
        Me.Bq27z561_Max_LC_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Max_LC_Value.TabIndex = 77
        Me.Bq27z561_Max_LC_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Int_Temp_Label1
        '
        Me.Bq27z561_Int_Temp_Label1.AutoSize = True
        Me.Bq27z561_Int_Temp_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Int_Temp_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Int_Temp_Label1.Location = New System.Drawing.Point(232, 967)
        Me.Bq27z561_Int_Temp_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Int_Temp_Label1.Name = "Bq27z561_Int_Temp_Label1"
        Me.Bq27z561_Int_Temp_Label1.Size = New System.Drawing.Size(23, 17)
        Me.Bq27z561_Int_Temp_Label1.TabIndex = 365
        Me.Bq27z561_Int_Temp_Label1.Text = "°C"
        '
        'Bq27z561_Av_TtF_Label1
        '
        Me.Bq27z561_Av_TtF_Label1.AutoSize = True
        Me.Bq27z561_Av_TtF_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Av_TtF_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Av_TtF_Label1.Location = New System.Drawing.Point(232, 337)
        Me.Bq27z561_Av_TtF_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Av_TtF_Label1.Name = "Bq27z561_Av_TtF_Label1"
        Me.Bq27z561_Av_TtF_Label1.Size = New System.Drawing.Size(34, 17)
        Me.Bq27z561_Av_TtF_Label1.TabIndex = 73
        Me.Bq27z561_Av_TtF_Label1.Text = "min."
        '
        'Bq27z561_Int_Temp_Value
        '
        Me.Bq27z561_Int_Temp_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Int_Temp_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Int_Temp_Value.Location = New System.Drawing.Point(175, 967)
        Me.Bq27z561_Int_Temp_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Int_Temp_Value.Name = "Bq27z561_Int_Temp_Value"
        Me.Bq27z561_Int_Temp_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Int_Temp_Value.TabIndex = 364
        Me.Bq27z561_Int_Temp_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Max_LC_Label1
        '
        Me.Bq27z561_Max_LC_Label1.AutoSize = True
        Me.Bq27z561_Max_LC_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Max_LC_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Max_LC_Label1.Location = New System.Drawing.Point(232, 364)
        Me.Bq27z561_Max_LC_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Max_LC_Label1.Name = "Bq27z561_Max_LC_Label1"
        Me.Bq27z561_Max_LC_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Max_LC_Label1.TabIndex = 78
        Me.Bq27z561_Max_LC_Label1.Text = "mA"
        '
        'Bq27z561_Int_Temp_Label
        '
        Me.Bq27z561_Int_Temp_Label.AutoSize = True
        Me.Bq27z561_Int_Temp_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Int_Temp_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Int_Temp_Label.Location = New System.Drawing.Point(5, 967)
        Me.Bq27z561_Int_Temp_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Int_Temp_Label.Name = "Bq27z561_Int_Temp_Label"
        Me.Bq27z561_Int_Temp_Label.Size = New System.Drawing.Size(141, 17)
        Me.Bq27z561_Int_Temp_Label.TabIndex = 363
        Me.Bq27z561_Int_Temp_Label.Text = "Internal Temperature"
        '
        'Bq27z561_Av_TtF_Value
        '
        Me.Bq27z561_Av_TtF_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Av_TtF_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Av_TtF_Value.Location = New System.Drawing.Point(175, 337)
        Me.Bq27z561_Av_TtF_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Av_TtF_Value.Name = "Bq27z561_Av_TtF_Value"
        Me.Bq27z561_Av_TtF_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Av_TtF_Value.TabIndex = 72
        Me.Bq27z561_Av_TtF_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox235
        '
        Me.CheckBox235.AutoSize = True
        Me.CheckBox235.Location = New System.Drawing.Point(284, 967)
        Me.CheckBox235.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox235.Name = "CheckBox235"
        Me.CheckBox235.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox235.TabIndex = 362
        Me.CheckBox235.UseVisualStyleBackColor = True
        '
        'CheckBox313
        '
        Me.CheckBox313.AutoSize = True
        Me.CheckBox313.Location = New System.Drawing.Point(329, 364)
        Me.CheckBox313.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox313.Name = "CheckBox313"
        Me.CheckBox313.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox313.TabIndex = 79
        Me.CheckBox313.UseVisualStyleBackColor = True
        '
        'CheckBox334
        '
        Me.CheckBox334.AutoSize = True
        Me.CheckBox334.Location = New System.Drawing.Point(329, 940)
        Me.CheckBox334.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox334.Name = "CheckBox334"
        Me.CheckBox334.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox334.TabIndex = 361
        Me.CheckBox334.UseVisualStyleBackColor = True
        '
        'Bq27z561_Av_TtF_Label
        '
        Me.Bq27z561_Av_TtF_Label.AutoSize = True
        Me.Bq27z561_Av_TtF_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Av_TtF_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Av_TtF_Label.Location = New System.Drawing.Point(5, 337)
        Me.Bq27z561_Av_TtF_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Av_TtF_Label.Name = "Bq27z561_Av_TtF_Label"
        Me.Bq27z561_Av_TtF_Label.Size = New System.Drawing.Size(138, 17)
        Me.Bq27z561_Av_TtF_Label.TabIndex = 71
        Me.Bq27z561_Av_TtF_Label.Text = "Avarage Time to Full"
        '
        'Bq27z561_Pow_Label1
        '
        Me.Bq27z561_Pow_Label1.AutoSize = True
        Me.Bq27z561_Pow_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Pow_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Pow_Label1.Location = New System.Drawing.Point(232, 940)
        Me.Bq27z561_Pow_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Pow_Label1.Name = "Bq27z561_Pow_Label1"
        Me.Bq27z561_Pow_Label1.Size = New System.Drawing.Size(28, 17)
        Me.Bq27z561_Pow_Label1.TabIndex = 360
        Me.Bq27z561_Pow_Label1.Text = "cW"
        '
        'CheckBox214
        '
        Me.CheckBox214.AutoSize = True
        Me.CheckBox214.Location = New System.Drawing.Point(284, 393)
        Me.CheckBox214.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox214.Name = "CheckBox214"
        Me.CheckBox214.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox214.TabIndex = 80
        Me.CheckBox214.UseVisualStyleBackColor = True
        '
        'Bq27z561_Pow_Value
        '
        Me.Bq27z561_Pow_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Pow_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Pow_Value.Location = New System.Drawing.Point(175, 940)
        Me.Bq27z561_Pow_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Pow_Value.Name = "Bq27z561_Pow_Value"
        Me.Bq27z561_Pow_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Pow_Value.TabIndex = 359
        Me.Bq27z561_Pow_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox212
        '
        Me.CheckBox212.AutoSize = True
        Me.CheckBox212.Location = New System.Drawing.Point(284, 337)
        Me.CheckBox212.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox212.Name = "CheckBox212"
        Me.CheckBox212.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox212.TabIndex = 70
        Me.CheckBox212.UseVisualStyleBackColor = True
        '
        'Bq27z561_Pow_Label
        '
        Me.Bq27z561_Pow_Label.AutoSize = True
        Me.Bq27z561_Pow_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Pow_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Pow_Label.Location = New System.Drawing.Point(5, 940)
        Me.Bq27z561_Pow_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Pow_Label.Name = "Bq27z561_Pow_Label"
        Me.Bq27z561_Pow_Label.Size = New System.Drawing.Size(47, 17)
        Me.Bq27z561_Pow_Label.TabIndex = 358
        Me.Bq27z561_Pow_Label.Text = "Power"
        '
        'Bq27z561_Max_LTtE_Label
        '
        Me.Bq27z561_Max_LTtE_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Max_LTtE_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Max_LTtE_Label.Location = New System.Drawing.Point(5, 393)
        Me.Bq27z561_Max_LTtE_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Max_LTtE_Label.Name = "Bq27z561_Max_LTtE_Label"
        Me.Bq27z561_Max_LTtE_Label.Size = New System.Drawing.Size(167, 16)
        Me.Bq27z561_Max_LTtE_Label.TabIndex = 81
        Me.Bq27z561_Max_LTtE_Label.Text = "Max Load Time to Empty"
        '
        'CheckBox234
        '
        Me.CheckBox234.AutoSize = True
        Me.CheckBox234.Location = New System.Drawing.Point(284, 940)
        Me.CheckBox234.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox234.Name = "CheckBox234"
        Me.CheckBox234.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox234.TabIndex = 357
        Me.CheckBox234.UseVisualStyleBackColor = True
        '
        'CheckBox311
        '
        Me.CheckBox311.AutoSize = True
        Me.CheckBox311.Location = New System.Drawing.Point(329, 309)
        Me.CheckBox311.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox311.Name = "CheckBox311"
        Me.CheckBox311.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox311.TabIndex = 69
        Me.CheckBox311.UseVisualStyleBackColor = True
        '
        'CheckBox369
        '
        Me.CheckBox369.AutoSize = True
        Me.CheckBox369.Location = New System.Drawing.Point(745, 913)
        Me.CheckBox369.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox369.Name = "CheckBox369"
        Me.CheckBox369.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox369.TabIndex = 350
        Me.CheckBox369.UseVisualStyleBackColor = True
        '
        'Bq27z561_Max_LTtE_Value
        '
        Me.Bq27z561_Max_LTtE_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Max_LTtE_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Max_LTtE_Value.Location = New System.Drawing.Point(175, 393)
        Me.Bq27z561_Max_LTtE_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Max_LTtE_Value.Name = "Bq27z561_Max_LTtE_Value"
        Me.Bq27z561_Max_LTtE_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Max_LTtE_Value.TabIndex = 82
        Me.Bq27z561_Max_LTtE_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_SoH_FC_25CQ_Label1
        '
        Me.Bq27z561_SoH_FC_25CQ_Label1.AutoSize = True
        Me.Bq27z561_SoH_FC_25CQ_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_SoH_FC_25CQ_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_SoH_FC_25CQ_Label1.Location = New System.Drawing.Point(648, 913)
        Me.Bq27z561_SoH_FC_25CQ_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_SoH_FC_25CQ_Label1.Name = "Bq27z561_SoH_FC_25CQ_Label1"
        Me.Bq27z561_SoH_FC_25CQ_Label1.Size = New System.Drawing.Size(38, 17)
        Me.Bq27z561_SoH_FC_25CQ_Label1.TabIndex = 349
        Me.Bq27z561_SoH_FC_25CQ_Label1.Text = "mAH"
        '
        'Bq27z561_Av_TtE_Label1
        '
        Me.Bq27z561_Av_TtE_Label1.AutoSize = True
        Me.Bq27z561_Av_TtE_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Av_TtE_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Av_TtE_Label1.Location = New System.Drawing.Point(232, 309)
        Me.Bq27z561_Av_TtE_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Av_TtE_Label1.Name = "Bq27z561_Av_TtE_Label1"
        Me.Bq27z561_Av_TtE_Label1.Size = New System.Drawing.Size(34, 17)
        Me.Bq27z561_Av_TtE_Label1.TabIndex = 68
        Me.Bq27z561_Av_TtE_Label1.Text = "min."
        '
        'Bq27z561_SoH_FC_25CQ_Value
        '
        Me.Bq27z561_SoH_FC_25CQ_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_SoH_FC_25CQ_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_SoH_FC_25CQ_Value.Location = New System.Drawing.Point(591, 913)
        Me.Bq27z561_SoH_FC_25CQ_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_SoH_FC_25CQ_Value.Name = "Bq27z561_SoH_FC_25CQ_Value"
        Me.Bq27z561_SoH_FC_25CQ_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_SoH_FC_25CQ_Value.TabIndex = 348
        Me.Bq27z561_SoH_FC_25CQ_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bq27z561_Max_LTtE_Label1
        '
        Me.Bq27z561_Max_LTtE_Label1.AutoSize = True
        Me.Bq27z561_Max_LTtE_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Max_LTtE_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Max_LTtE_Label1.Location = New System.Drawing.Point(232, 393)
        Me.Bq27z561_Max_LTtE_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Max_LTtE_Label1.Name = "Bq27z561_Max_LTtE_Label1"
        Me.Bq27z561_Max_LTtE_Label1.Size = New System.Drawing.Size(34, 17)
        Me.Bq27z561_Max_LTtE_Label1.TabIndex = 83
        Me.Bq27z561_Max_LTtE_Label1.Text = "min."
        '
        'Bq27z561_SoH_FC_25CQ_Label
        '
        Me.Bq27z561_SoH_FC_25CQ_Label.AutoSize = True
        Me.Bq27z561_SoH_FC_25CQ_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_SoH_FC_25CQ_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_SoH_FC_25CQ_Label.Location = New System.Drawing.Point(421, 913)
        Me.Bq27z561_SoH_FC_25CQ_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_SoH_FC_25CQ_Label.Name = "Bq27z561_SoH_FC_25CQ_Label"
        Me.Bq27z561_SoH_FC_25CQ_Label.Size = New System.Drawing.Size(110, 17)
        Me.Bq27z561_SoH_FC_25CQ_Label.TabIndex = 347
        Me.Bq27z561_SoH_FC_25CQ_Label.Text = "SoH FC@25C Q"
        '
        'Bq27z561_Av_TtE_Value
        '
        Me.Bq27z561_Av_TtE_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Av_TtE_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Av_TtE_Value.Location = New System.Drawing.Point(175, 309)
        Me.Bq27z561_Av_TtE_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Av_TtE_Value.Name = "Bq27z561_Av_TtE_Value"
        Me.Bq27z561_Av_TtE_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Av_TtE_Value.TabIndex = 67
        Me.Bq27z561_Av_TtE_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox269
        '
        Me.CheckBox269.AutoSize = True
        Me.CheckBox269.Location = New System.Drawing.Point(700, 913)
        Me.CheckBox269.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox269.Name = "CheckBox269"
        Me.CheckBox269.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox269.TabIndex = 346
        Me.CheckBox269.UseVisualStyleBackColor = True
        '
        'CheckBox314
        '
        Me.CheckBox314.AutoSize = True
        Me.CheckBox314.Location = New System.Drawing.Point(329, 393)
        Me.CheckBox314.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox314.Name = "CheckBox314"
        Me.CheckBox314.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox314.TabIndex = 84
        Me.CheckBox314.UseVisualStyleBackColor = True
        '
        'CheckBox368
        '
        Me.CheckBox368.AutoSize = True
        Me.CheckBox368.Location = New System.Drawing.Point(745, 886)
        Me.CheckBox368.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox368.Name = "CheckBox368"
        Me.CheckBox368.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox368.TabIndex = 345
        Me.CheckBox368.UseVisualStyleBackColor = True
        '
        'Bq27z561_Av_TtE_Label
        '
        Me.Bq27z561_Av_TtE_Label.AutoSize = True
        Me.Bq27z561_Av_TtE_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Av_TtE_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Av_TtE_Label.Location = New System.Drawing.Point(5, 309)
        Me.Bq27z561_Av_TtE_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Av_TtE_Label.Name = "Bq27z561_Av_TtE_Label"
        Me.Bq27z561_Av_TtE_Label.Size = New System.Drawing.Size(155, 17)
        Me.Bq27z561_Av_TtE_Label.TabIndex = 66
        Me.Bq27z561_Av_TtE_Label.Text = "Avarage Time to Empty"
        '
        'Bq27z561_Cell1_RawDOD_Label1
        '
        Me.Bq27z561_Cell1_RawDOD_Label1.AutoSize = True
        Me.Bq27z561_Cell1_RawDOD_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_RawDOD_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_RawDOD_Label1.Location = New System.Drawing.Point(648, 886)
        Me.Bq27z561_Cell1_RawDOD_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_RawDOD_Label1.Name = "Bq27z561_Cell1_RawDOD_Label1"
        Me.Bq27z561_Cell1_RawDOD_Label1.Size = New System.Drawing.Size(13, 17)
        Me.Bq27z561_Cell1_RawDOD_Label1.TabIndex = 344
        Me.Bq27z561_Cell1_RawDOD_Label1.Text = "-"
        '
        'CheckBox215
        '
        Me.CheckBox215.AutoSize = True
        Me.CheckBox215.Location = New System.Drawing.Point(284, 420)
        Me.CheckBox215.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox215.Name = "CheckBox215"
        Me.CheckBox215.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox215.TabIndex = 85
        Me.CheckBox215.UseVisualStyleBackColor = True
        '
        'Bq27z561_Cell1_RawDOD_Value
        '
        Me.Bq27z561_Cell1_RawDOD_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bq27z561_Cell1_RawDOD_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_RawDOD_Value.Location = New System.Drawing.Point(591, 886)
        Me.Bq27z561_Cell1_RawDOD_Value.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_RawDOD_Value.Name = "Bq27z561_Cell1_RawDOD_Value"
        Me.Bq27z561_Cell1_RawDOD_Value.Size = New System.Drawing.Size(53, 16)
        Me.Bq27z561_Cell1_RawDOD_Value.TabIndex = 343
        Me.Bq27z561_Cell1_RawDOD_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox211
        '
        Me.CheckBox211.AutoSize = True
        Me.CheckBox211.Location = New System.Drawing.Point(284, 309)
        Me.CheckBox211.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox211.Name = "CheckBox211"
        Me.CheckBox211.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox211.TabIndex = 65
        Me.CheckBox211.UseVisualStyleBackColor = True
        '
        'Bq27z561_Cell1_RawDOD_Label
        '
        Me.Bq27z561_Cell1_RawDOD_Label.AutoSize = True
        Me.Bq27z561_Cell1_RawDOD_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Cell1_RawDOD_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Cell1_RawDOD_Label.Location = New System.Drawing.Point(421, 886)
        Me.Bq27z561_Cell1_RawDOD_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Cell1_RawDOD_Label.Name = "Bq27z561_Cell1_RawDOD_Label"
        Me.Bq27z561_Cell1_RawDOD_Label.Size = New System.Drawing.Size(109, 17)
        Me.Bq27z561_Cell1_RawDOD_Label.TabIndex = 342
        Me.Bq27z561_Cell1_RawDOD_Label.Text = "Cell 1 Raw DOD"
        '
        'Bq27z561_Volt_Hi_Set_Label
        '
        Me.Bq27z561_Volt_Hi_Set_Label.AutoSize = True
        Me.Bq27z561_Volt_Hi_Set_Label.BackColor = System.Drawing.Color.Transparent
        Me.Bq27z561_Volt_Hi_Set_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bq27z561_Volt_Hi_Set_Label.Location = New System.Drawing.Point(5, 420)
        Me.Bq27z561_Volt_Hi_Set_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bq27z561_Volt_Hi_Set_Label.Name = "Bq27z561_Volt_Hi_Set_Label"
        Me.Bq27z561_Volt_Hi_Set_Label.Size = New System.Drawing.Size(98, 17)
        Me.Bq27z561_Volt_Hi_Set_Label.TabIndex = 86
        Me.Bq27z561_Volt_Hi_Set_Label.Text = "Voltage Hi Set"
        '
        'CheckBox268
        '
        Me.CheckBox268.AutoSize = True
        Me.CheckBox268.Location = New System.Drawing.Point(700, 886)
        Me.CheckBox268.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox268.Name = "CheckBox268"
        Me.CheckBox268.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox268.TabIndex = 341
        Me.CheckBox268.UseVisualStyleBackColor = True
        '
        'CheckBox310
        '
        Me.CheckBox310.AutoSize = True
        Me.CheckBox310.Location = New System.Drawing.Point(329, 282)
        Me.CheckBox310.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox310.Name = "CheckBox310"
        Me.CheckBox310.Size = New System.Drawing.Size(18, 17)
    End Sub

End Class
