' Lets the user pick one of ten stepper presets and, on OK, writes values derived from it into the
' shared Stepper_Data array. The chosen radio button selects a block of ten entries in
' Stepper_Preset_Parameter. Slots 0 to 9 get a step count, 10 to 19 get scaled heat values and 20
' to 29 get scaled current values. Each checkbox enables its increment box and decides whether its
' block is written.
Imports JALDERA.Module_EN6000_Global



Public Class Dialog_Stepper_Preset
    Dim Preset_Curve_Name(0 To 10) As String, Preset_Curve_Index(0 To 10) As Integer, i As Integer
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Brings each increment box's enabled state in line with its checkbox's starting state,
        ' the same rule the CheckedChanged handlers apply later.
        If CheckBox_Stepper_Preset_Heat.Checked = True Then
            NumericUpDown_Stepper_Preset_Heat_Inc.Enabled = True
        Else
            NumericUpDown_Stepper_Preset_Heat_Inc.Enabled = False
        End If
        If CheckBox_Stepper_Preset_Current.Checked = True Then
            NumericUpDown_Stepper_Preset_Current_Inc.Enabled = True
        Else
            NumericUpDown_Stepper_Preset_Current_Inc.Enabled = False
        End If

    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim i As Integer
        Dim index As Integer
        Dim amount As Integer
        ' OK is returned even when neither checkbox is ticked, and in that case Stepper_Data is
        ' left unchanged.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        If CheckBox_Stepper_Preset_Current.Checked = True Or CheckBox_Stepper_Preset_Heat.Checked = True Then
            ' Maps Preset2 to Preset10 onto 1 to 9, and any other case, including Preset1, onto 0.
            ' The index picks the ten-entry block starting at 10*index, so Preset4 reads
            ' parameters 30 to 39.
            If RadioButton_Stepper_Preset2.Checked = True Then
                index = 1
            ElseIf RadioButton_Stepper_Preset3.Checked = True Then
                index = 2
            ElseIf RadioButton_Stepper_Preset4.Checked = True Then
                index = 3
            ElseIf RadioButton_Stepper_Preset5.Checked = True Then
                index = 4
            ElseIf RadioButton_Stepper_Preset6.Checked = True Then
                index = 5
            ElseIf RadioButton_Stepper_Preset7.Checked = True Then
                index = 6
            ElseIf RadioButton_Stepper_Preset8.Checked = True Then
                index = 7
            ElseIf RadioButton_Stepper_Preset9.Checked = True Then
                index = 8
            ElseIf RadioButton_Stepper_Preset10.Checked = True Then
                index = 9
            Else
                index = 0
            End If
            ' A count below 1 falls back to 100 for all ten step slots.
            If NumericUpDown_Stepper_Preset_Count.Value < 1 Then
                amount = 100
            Else
                amount = Convert.ToInt32(NumericUpDown_Stepper_Preset_Count.Value)
            End If
            For i = 0 To 9
                Stepper_Data(i) = amount
            Next
            ' Slots 0 to 9 are written whenever either box is ticked, but each scaled block is
            ' written only when its own box is ticked.
            If CheckBox_Stepper_Preset_Heat.Checked = True Then
                '10 to 19 Heat
                For i = 0 To 9
                    ' The parameter acts as a percentage of the increment: increment 50 and
                    ' parameter 80 give 50*80/100 = 40.
                    Stepper_Data(10 + i) = Convert.ToInt32(NumericUpDown_Stepper_Preset_Heat_Inc.Value * Stepper_Preset_Parameter(10 * index + i) / 100)
                Next
            End If
            If CheckBox_Stepper_Preset_Current.Checked = True Then
                'aply preset parameter to stepper
                ' 20 to 29 = current
                For i = 0 To 9
                    ' Unlike heat, there is no division by 100, so increment 2 and parameter 80
                    ' give 160.
                    Stepper_Data(20 + i) = Convert.ToInt32(NumericUpDown_Stepper_Preset_Current_Inc.Value * Stepper_Preset_Parameter(10 * index + i))
                Next
            End If

        End If

        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    ''' <summary>
    ''' Keeps the heat increment editable only while its checkbox is ticked.
    ''' </summary>
    Private Sub CheckBox_Stepper_Preset_Heat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Stepper_Preset_Heat.CheckedChanged
        If CheckBox_Stepper_Preset_Heat.Checked = True Then
            NumericUpDown_Stepper_Preset_Heat_Inc.Enabled = True
        Else
            NumericUpDown_Stepper_Preset_Heat_Inc.Enabled = False
        End If
    End Sub

    Private Sub CheckBox_Stepper_Preset_Current_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Stepper_Preset_Current.CheckedChanged
        If CheckBox_Stepper_Preset_Current.Checked = True Then
            NumericUpDown_Stepper_Preset_Current_Inc.Enabled = True
        Else
            NumericUpDown_Stepper_Preset_Current_Inc.Enabled = False
        End If
    End Sub

    
End Class
