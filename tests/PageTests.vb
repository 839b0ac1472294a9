''' <summary>Edits through the fields of each tab reach the table entry the page loads them from.</summary>
Public Class PageTests
    Implements IDisposable

    ''' <summary>
    ''' Clicking New before and after each test gives every test the default data and leaves it
    ''' behind for the next.
    ''' </summary>
    Public Sub New()
        Run(Sub() MF.NewToolStripMenuItem.PerformClick())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub() MF.NewToolStripMenuItem.PerformClick())
    End Sub

    ''' <summary>Sets a field beyond its limit (widening the field first): it turns red and the entry stays.</summary>
    Private Sub Assert_Refused(ByVal Field As NumericUpDown, ByVal Value As Decimal, ByVal Entry As Func(Of Integer))
        ' Raising Maximum first lets NumericUpDown take the value at all, since it throws above
        ' Maximum. The program's own limit then decides the colour and the entry.
        Dim Before As Integer = Read(Entry)
        Run(Sub()
                Field.Maximum = Value
                Field.Value = Value
            End Sub)
        Assert.Equal(Color.Red, Read(Function() Field.ForeColor))
        Assert.Equal(Before, Read(Entry))
    End Sub

    <Fact>
    Public Sub Schedule_edits_reach_the_shown_schedule()
        Run(Sub()
                ' Weld1 heat is set while schedule 0 is shown, so it must land in schedule 0 word
                ' 7. After the switch, the field shows schedule 3's own value, 0.
                MF.NumericUpDown_Weld1_Heat.Value = 55
                MF.NumericUpDown_Schedule_Number.Value = 3
                MF.NumericUpDown_Weld2_Current.Value = 7.25D
                MF.ComboBox_Cycle_Mode.SelectedIndex = 2
            End Sub)
        Assert.Equal(55, Read(Function() Schedule_data(0, 7)))
        Assert.Equal(0D, Read(Function() MF.NumericUpDown_Weld1_Heat.Value))
        ' Weld2 current is kept in hundredths, so 7.25 becomes 725 in word 15. Cycle mode index 2
        ' goes to word 23.
        Assert.Equal(725, Read(Function() Schedule_data(3, 15)))
        Assert.Equal(2, Read(Function() Schedule_data(3, 23)))
        ' Hold time is word 19, and 150 is beyond its limit.
        Assert_Refused(MF.NumericUpDown_Hold_Time, 150, Function() Schedule_data(3, 19))
        Run(Sub() MF.NumericUpDown_Schedule_Number.Value = 0)
        ' Going back to schedule 0 reloads its 55 into the field.
        Assert.Equal(55D, Read(Function() MF.NumericUpDown_Weld1_Heat.Value))
    End Sub

    <Fact>
    Public Sub Regulation_mode_and_monitors_set_the_bits_of_word_22()
        ' Constant current sets word 22 to 1 and disables the heat field.
        Run(Sub() MF.RadioButton_Weld1_CC.Checked = True)
        Assert.Equal(1, Read(Function() Schedule_data(0, 22)))
        Assert.False(Read(Function() MF.NumericUpDown_Weld1_Heat.Enabled))
        Run(Sub()
                MF.CheckBox_Weld2_Monitor.Checked = True
                MF.CheckBox_PW2_Monitor.Checked = True
                MF.RadioButton_Weld1_PW.Checked = True
            End Sub)
        ' After PW and both monitors, word 22 is &H108, with bits 3 and 8 set and bit 0 from CC
        ' gone. Heat and the two monitor limits are enabled again.
        Assert.Equal(&H108, Read(Function() Schedule_data(0, 22)))
        Assert.True(Read(Function() MF.NumericUpDown_Weld1_Heat.Enabled And MF.NumericUpDown_Weld2_High.Enabled And MF.NumericUpDown_W2_PW_Low.Enabled))
    End Sub

    <Fact>
    Public Sub Current_offset_follows_the_heat_offset_limit()
        ' With the default heat offset limit, the current offset field starts disabled.
        Assert.False(Read(Function() MF.NumericUpDown_Current_Offset.Enabled))
        Run(Sub()
                MF.NumericUpDown_Heat_Offset_Limit.Value = 10
                MF.NumericUpDown_Current_Offset.Value = -10
            End Sub)
        ' The limit goes to config position 11, enables the offset field and sets its Minimum to
        ' -10. The offset is kept as value plus 50, so -10 gives 40.
        Assert.Equal(10, Read(Function() Config_Data(11)))
        Assert.True(Read(Function() MF.NumericUpDown_Current_Offset.Enabled))
        Assert.Equal(40, Read(Function() Schedule_data(0, 28)))
        Assert.Equal(-10D, Read(Function() MF.NumericUpDown_Current_Offset.Minimum))
        ' Widening Minimum lets -12 in past the limit of 10; it shows red and the entry keeps 40.
        Run(Sub() MF.NumericUpDown_Current_Offset.Minimum = -15)
        Run(Sub() MF.NumericUpDown_Current_Offset.Value = -12)
        Assert.Equal(Color.Red, Read(Function() MF.NumericUpDown_Current_Offset.ForeColor))
        Assert.Equal(40, Read(Function() Schedule_data(0, 28)))
    End Sub

    <Fact>
    Public Sub Config_edits_reach_their_entries_and_bits()
        Run(Sub()
                ' Power factor goes to config position 23 and the beat mode index to position 7.
                ' The line voltage monitor and air-over-oil mode 2 share position 15 as bits 32
                ' and 16.
                MF.NumericUpDown_Power_Factor.Value = 80
                MF.ComboBox_Beat_Mode.SelectedIndex = 2
                MF.CheckBox_Line_Voltage_Monitor.Checked = True
                MF.ComboBox_Air_Over_Oil_Mode.SelectedIndex = 2
            End Sub)
        Assert.Equal(80, Read(Function() Config_Data(23)))
        Assert.Equal(2, Read(Function() Config_Data(7)))
        Assert.Equal(32 Or 16, Read(Function() Config_Data(15)))
        ' The enabled fields and the squeeze delay label follow these edits.
        Assert.True(Read(Function() MF.NumericUpDown_Voltage_High.Enabled And MF.NumericUpDown_Block_Delay_Time.Enabled))
        Assert.Equal("Advance", Read(Function() MF.Label_Squeeze_Delay.Text))
        ' Unchecking the monitor clears only its bit 32, leaving 16.
        Run(Sub() MF.CheckBox_Line_Voltage_Monitor.Checked = False)
        Assert.Equal(16, Read(Function() Config_Data(15)))
        ' Blanking is config position 17, and 120 is beyond its limit.
        Assert_Refused(MF.NumericUpDown_Blanking, 120, Function() Config_Data(17))
    End Sub

    <Fact>
    Public Sub Calibration_and_use_schedule_edits_reach_their_entries()
        Run(Sub()
                ' A scale of 1.05 is kept as 105 in calibration position 2. Coil sensitivity goes
                ' to position 0, and the use schedule to position 0 of its own table.
                MF.NumericUpDown_AC_Line_Scale.Value = 1.05D
                MF.NumericUpDown_Coil_Sensitivity.Value = 150
                MF.NumericUpDown_Use_Schedule.Value = 12
            End Sub)
        Assert.Equal(105, Read(Function() Calibration_Data(2)))
        Assert.Equal(150, Read(Function() Calibration_Data(0)))
        Assert.Equal(12, Read(Function() Use_Schedule_Data(0)))
        ' The field itself allows 160 but the program's limit refuses it, so the entry keeps 150.
        Run(Sub() MF.NumericUpDown_Coil_Sensitivity.Value = 160)
        Assert.Equal(Color.Red, Read(Function() MF.NumericUpDown_Coil_Sensitivity.ForeColor))
        Assert.Equal(150, Read(Function() Calibration_Data(0)))
    End Sub

    <Fact>
    Public Sub Counter_edits_reach_their_entries()
        Run(Sub()
                ' Enable, max weld count and ACK mode land in counter positions 4, 3 and 5.
                MF.CheckBox_Counter_Enable.Checked = True
                MF.NumericUpDown_Max_Weld_Count.Value = 6
                MF.ComboBox_Weld_Count_ACK_Mode.SelectedIndex = 1
            End Sub)
        Assert.Equal({1, 6, 1}, Read(Function() {Counter_Data(4), Counter_Data(3), Counter_Data(5)}))
        ' Max part count is counter position 2, and 61000 exceeds its limit.
        Assert_Refused(MF.NumericUpDown_Max_Part_Count, 61000, Function() Counter_Data(2))
    End Sub

    Private Function Chart_Points(ByVal Curve As String) As Double()
        ' Finds the stepper chart by name on its tab and returns one series' Y values in point
        ' order.
        Dim Chart = CType(MF.TabPage_Stepper.Controls("Chart_Stepper"), DataVisualization.Charting.Chart)
        Return Chart.Series(Curve).Points.Select(Function(p) p.YValues(0)).ToArray()
    End Function

    <Fact>
    Public Sub Stepper_edits_and_preset_reach_the_table_and_the_chart()
        ' Stepper current n is position 20 + n in hundredths. Current 4 at 2.5 is therefore
        ' position 24 = 250, and chart point 4 shows 2.5.
        Run(Sub() MF.NumericUpDown_Stepper_Current4.Value = 2.5D)
        Assert.Equal(250, Read(Function() Stepper_Data(24)))
        Assert.Equal(2.5, Read(Function() Chart_Points("Current")(4)))
        ' Heat n is position 10 + n, so heat 2 at 120 is checked in position 12.
        Assert_Refused(MF.NumericUpDown_Stepper_Heat2, 120, Function() Stepper_Data(12))

        Dim Presetting = Begin(Sub()
                                   ' The stepper tab is selected before Preset is clicked. The
                                   ' click runs in Begin because the preset dialog is modal.
                                   MF.TabControl1.SelectedTab = MF.TabPage_Stepper
                                   MF.Button_Stepper_Preset.PerformClick()
                               End Sub)
        Dim Dialog = Wait_Form(Of Dialog_Stepper_Preset)()
        Run(Sub()
                Dialog.RadioButton_Stepper_Preset2.Checked = True
                Dialog.CheckBox_Stepper_Preset_Heat.Checked = True
                Dialog.NumericUpDown_Stepper_Preset_Heat_Inc.Value = 50
                Dialog.CheckBox_Stepper_Preset_Current.Checked = True
                Dialog.NumericUpDown_Stepper_Preset_Current_Inc.Value = 2
                Dialog.NumericUpDown_Stepper_Preset_Count.Value = 300
                Dialog.OK_Button.PerformClick()
            End Sub)
        Finish(Presetting)
        ' The first 30 positions are 10 counts, then 10 heats, then 10 currents.
        Dim Table = Read(Function() Stepper_Data.Take(30).ToArray())
        ' Every step's count takes the preset count of 300.
        Assert.Equal(Enumerable.Repeat(300, 10), Table.Take(10))
        ' The expected heats fit increment × (k+1)² / 100 with the fraction dropped. Increment 50
        ' gives step 0 = 0.5 → 0, step 4 = 12.5 → 12 and step 9 = 50.
        Assert.Equal({0, 2, 4, 8, 12, 18, 24, 32, 40, 50}, Table.Skip(10).Take(10))
        ' The current increment 2 is 200 in hundredths, giving 2 × (k+1)²: 2 at step 0 and 200 at
        ' step 9.
        Assert.Equal({2, 8, 18, 32, 50, 72, 98, 128, 162, 200}, Table.Skip(20))
        ' The heat series plots the entries unchanged, and the current series plots them divided
        ' by 100.
        Assert.Equal(Table.Skip(10).Take(10).Select(Function(v) CDbl(v)), Read(Function() Chart_Points("Heat")))
        Assert.Equal(Table.Skip(20).Select(Function(v) v / 100), Read(Function() Chart_Points("Current")))
        ' Step 9's 200 hundredths show as 2 in its field.
        Assert.Equal(2D, Read(Function() MF.NumericUpDown_Stepper_Current9.Value))
        ' Returns to the first tab, which other tests expect to be shown.
        Run(Sub() MF.TabControl1.SelectedIndex = 0)
    End Sub

    <Fact>
    Public Sub IO_map_edits_reach_their_entries_and_bits()
        Run(Sub()
                ' Output 3's index goes to IO map position 8. Edit lock source index 1 puts 256 in
                ' position 11, and schedule select 4 source index 1 puts 4 in position 12.
                MF.ComboBox_Output_03.SelectedIndex = 3
                MF.ComboBox_Signal_Source_Edit_Lock.SelectedIndex = 1
                MF.ComboBox_Signal_Source_Sch_Select4.SelectedIndex = 1
            End Sub)
        Assert.Equal(3, Read(Function() IOMap_Data(8)))
        Assert.Equal(256, Read(Function() IOMap_Data(11)))
        Assert.Equal(4, Read(Function() IOMap_Data(12)))
        ' Index 0 clears the edit lock entry back to 0.
        Run(Sub() MF.ComboBox_Signal_Source_Edit_Lock.SelectedIndex = 0)
        Assert.Equal(0, Read(Function() IOMap_Data(11)))
    End Sub

    <Fact>
    Public Sub Error_map_picks_land_in_the_entries_of_their_row()
        ' An entry out of the type list, as a file may hold, shows the first type in red.
        Run(Sub()
                Error_Map_Data(10) = 5
                Load_Error_Output_Page(MF)
                MF.TabControl1.SelectedTab = MF.TabPage_Error_Map
                MF.DataGridView_ER_Map.CurrentCell = MF.DataGridView_ER_Map(1, 5)
            End Sub)
        ' Showing the out-of-list entry in the combo does not write 0 back, so the entry keeps 5.
        Assert.Equal(0, Read(Function() MF.Combobox_PO_Map.SelectedIndex))
        Assert.Equal(5, Read(Function() Error_Map_Data(10)))
        ' Row 5 column 1 edits position 10 and column 3 edits position 11, so row r uses positions
        ' 2r and 2r + 1.
        For Each Column In {1, 3}
            Run(Sub()
                    MF.TabControl1.SelectedTab = MF.TabPage_Error_Map
                    MF.DataGridView_ER_Map.CurrentCell = MF.DataGridView_ER_Map(Column, 5)
                End Sub)
            ' Selecting a map cell on the shown tab must bring up the combo for it.
            Assert.True(Read(Function() MF.Combobox_PO_Map.Visible))
            Run(Sub() MF.Combobox_PO_Map.SelectedIndex = 2)
            Assert.Equal(2, Read(Function() Error_Map_Data(10 + If(Column = 3, 1, 0))))
            ' The cell's text becomes the picked type's name from Error_Type_List.
            Assert.Equal(Error_Type_List(2), Read(Function() CStr(MF.DataGridView_ER_Map(Column, 5).Value)))
        Next
        Run(Sub() MF.TabControl1.SelectedIndex = 0)
    End Sub

End Class
