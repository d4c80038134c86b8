' Four click handlers collapse or expand stacked group boxes, each to a height of 20 or to its
' full height, by showing or hiding rows of name, value and unit labels and log checkboxes. Each
' row's controls are looked up by a name built from a prefix and the row number. A box's expanded
' state is not stored; it is read from whether one of its scan checkboxes is visible. After a
' resize, each box below is moved to 5 px under the box above it, so the moves run from top to
' bottom.
Option Explicit On


Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Collapse_Expand"

    Private Sub Min_Max_Button_LDB5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Min_Max_Button_LDB5.Click    'Collapse or expand group box

        Dim Vis_Status As Boolean
        Dim Height As Integer

        ' The scan checkbox's visibility acts as the state flag. If it is hidden, the box counts
        ' as collapsed and is expanded; if it is visible, the box is collapsed.
        If CheckBox_Scan_LT5.Visible = False Then
            Min_Max_Button_LDB5.Image = My.Resources.Arow_Up
            Vis_Status = True
            Height = 186
        Else
            Min_Max_Button_LDB5.Image = My.Resources.Arow_Down
            Vis_Status = False
            Height = 20
        End If

        ' Names are built from the row number. For example, n = 3 gives "Label_LT5_Val_3". If no
        ' control has that name, the indexer returns Nothing and setting Visible throws a
        ' NullReferenceException.
        For n As Integer = 1 To 16 Step 1
            LifetimeDataBlock5_GroupBox.Controls("Label_LT5_Name_" & n).Visible = Vis_Status
            LifetimeDataBlock5_GroupBox.Controls("Label_LT5_Val_" & n).Visible = Vis_Status
            LifetimeDataBlock5_GroupBox.Controls("Label_LT5_Unit_" & n).Visible = Vis_Status
            CType(LifetimeDataBlock5_GroupBox.Controls("CheckBox_LT5_Log_" & n), CheckBox).Visible = Vis_Status
        Next
        CheckBox_Scan_LT5.Visible = Vis_Status

        LifetimeDataBlock5_GroupBox.Size = New System.Drawing.Size(573, Height)
        ' Each box is placed relative to the Bottom of the box just moved, so this order is
        ' required. For example, a box collapsed to height 20 at Top 100 has Bottom 120, so the
        ' next box gets Top 125.
        DAStatus1_GroupBox.Location = New System.Drawing.Point(DAStatus1_GroupBox.Location.X, LifetimeDataBlock5_GroupBox.Bottom + 5)
        DAStatus2_GroupBox.Location = New System.Drawing.Point(DAStatus2_GroupBox.Location.X, DAStatus1_GroupBox.Bottom + 5)
        Custom_GroupBox.Location = New System.Drawing.Point(Custom_GroupBox.Location.X, DAStatus2_GroupBox.Bottom + 5)
        ' Focus moves from the clicked button to the containing panel.
        Bq40z50_Panel.Focus()

    End Sub

    Private Sub Min_Max_Button_DAS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Min_Max_Button_DAS1.Click    'Collapse or expand group box

        Dim Vis_Status As Boolean
        Dim Height As Integer

        If CheckBox_Scan_DAStat1.Visible = False Then
            Min_Max_Button_DAS1.Image = My.Resources.Arow_Up
            Vis_Status = True
            Height = 186
        Else
            Min_Max_Button_DAS1.Image = My.Resources.Arow_Down
            Vis_Status = False
            Height = 20
        End If

        For n As Integer = 1 To 16 Step 1
            DAStatus1_GroupBox.Controls("Label_DAStat1_Name_" & n).Visible = Vis_Status
            DAStatus1_GroupBox.Controls("Label_DAStat1_Val_" & n).Visible = Vis_Status
            DAStatus1_GroupBox.Controls("Label_DAStat1_Unit_" & n).Visible = Vis_Status
            CType(DAStatus1_GroupBox.Controls("CheckBox_DAStat1_Log_" & n), CheckBox).Visible = Vis_Status
        Next
        CheckBox_Scan_DAStat1.Visible = Vis_Status

        DAStatus1_GroupBox.Size = New System.Drawing.Size(573, Height)
        ' Only boxes below this one are moved. The lifetime block above keeps its position.
        DAStatus2_GroupBox.Location = New System.Drawing.Point(DAStatus2_GroupBox.Location.X, DAStatus1_GroupBox.Bottom + 5)
        Custom_GroupBox.Location = New System.Drawing.Point(Custom_GroupBox.Location.X, DAStatus2_GroupBox.Bottom + 5)
        Bq40z50_Panel.Focus()

    End Sub

    Private Sub Min_Max_Button_DAS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Min_Max_Button_DAS2.Click    'Collapse or expand group box

        Dim Vis_Status As Boolean
        Dim Height As Integer

        If CheckBox_Scan_DAStat2.Visible = False Then
            Min_Max_Button_DAS2.Image = My.Resources.Arow_Up
            Vis_Status = True
            Height = 104
        Else
            Min_Max_Button_DAS2.Image = My.Resources.Arow_Down
            Vis_Status = False
            Height = 20
        End If

        Dim N_Max As Integer

        ' The first character of VerValue's text sets the row count. "1" handles rows 1 to 7; any
        ' other text, including empty, handles rows 1 to 8.
        If Microsoft.VisualBasic.Left(VerValue.Text, 1) = "1" Then
            N_Max = 7
        Else
            N_Max = 8
        End If

        For n As Integer = 1 To N_Max Step 1
            DAStatus2_GroupBox.Controls("Label_DAStat2_Name_" & n).Visible = Vis_Status
            DAStatus2_GroupBox.Controls("Label_DAStat2_Val_" & n).Visible = Vis_Status
            DAStatus2_GroupBox.Controls("Label_DAStat2_Unit_" & n).Visible = Vis_Status
            CType(DAStatus2_GroupBox.Controls("CheckBox_DAStat2_Log_" & n), CheckBox).Visible = Vis_Status
        Next
        CheckBox_Scan_DAStat2.Visible = Vis_Status

        DAStatus2_GroupBox.Size = New System.Drawing.Size(573, Height)
        ' The custom box is the only box below this one, so it is the only one moved.
        Custom_GroupBox.Location = New System.Drawing.Point(Custom_GroupBox.Location.X, DAStatus2_GroupBox.Bottom + 5)
        Bq40z50_Panel.Focus()

    End Sub

    Private Sub Min_Max_Button_Custom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Min_Max_Button_Custom.Click    'Collapse or expand custom group box

        Dim Vis_Status As Boolean
        Dim Height As Integer

        If CheckBox_Scan_Custom_1.Visible = False Then
            Min_Max_Button_Custom.Image = My.Resources.Arow_Up
            Vis_Status = True
            Height = 220
        Else
            Min_Max_Button_Custom.Image = My.Resources.Arow_Down
            Vis_Status = False
            Height = 20
        End If

        ' Unlike the other boxes, each custom row has its own scan checkbox. The first of these is
        ' the state flag read above, so it changes along with the rest.
        For n As Integer = 1 To 6 Step 1
            Custom_GroupBox.Controls("Label_Custom_Name_" & n).Visible = Vis_Status
            Custom_GroupBox.Controls("Label_Custom_Val_" & n).Visible = Vis_Status
            Custom_GroupBox.Controls("Label_Custom_Unit_" & n).Visible = Vis_Status
            CType(Custom_GroupBox.Controls("CheckBox_Scan_Custom_" & n), CheckBox).Visible = Vis_Status
            CType(Custom_GroupBox.Controls("CheckBox_Custom_Log_" & n), CheckBox).Visible = Vis_Status
        Next
        ' The set-value controls are hidden and shown together with the rows.
        Set_Result_PictureBox.Visible = Vis_Status
        Set_Button.Visible = Vis_Status
        Label_Custom_1.Visible = Vis_Status
        Custom_Set_TextBox.Visible = Vis_Status
        Custom_Legend_RtbNoZoom.Visible = Vis_Status

        ' The custom box is the lowest box, so no other box is moved after it.
        Custom_GroupBox.Size = New System.Drawing.Size(573, Height)
        Bq40z50_Panel.Focus()

    End Sub

#End Region

End Class
