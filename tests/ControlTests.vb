Public Class ControlTests
    Implements IDisposable

    Private ReadOnly Unit As ControlStandIn.Control_Unit = Served.Value.Controls(0)

    ''' <summary>Leaves no control chosen, so the status poll stops.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Run carries this out on the program's thread, where Current_Control_IP and the toolbar
        ' are handled.
        Run(Sub()
                Current_Control_IP = ""
                MF.ToolStrip_Button_Enable(False)
            End Sub)
    End Sub

    <Fact>
    Public Sub Read_shows_the_control_tables_on_the_pages()
        ' Table 68 feeds the config page, 70 the counter page and 72 the stepper page, at the
        ' positions of Config_Data, Counter_Data and Stepper_Data. Schedule 0 word 21 is the
        ' impulse field.
        Unit.Schedules(0, 21) = 7
        Unit.Tables(68)(9) = 600
        Unit.Tables(70)(2) = 123
        Unit.Tables(72)(10) = 44
        Read_From_Control()
        ' The status text must match exactly, trailing space included.
        Assert.Equal("Read data done ", Read(Function() MF.TextBox_Status.Text))
        Assert.Equal(7D, Read(Function() MF.NumericUpDown_Impulse.Value))
        Assert.Equal(600D, Read(Function() MF.NumericUpDown_Voltage_High.Value))
        Assert.Equal(123D, Read(Function() MF.NumericUpDown_Max_Part_Count.Value))
        Assert.Equal(44D, Read(Function() MF.NumericUpDown_Stepper_Heat0.Value))
        ' The description and the bracketed address in the title come from Choose_Control's list
        ' entry.
        Assert.Equal("Stand-in control 1", Read(Function() MF.TextBox_Description.Text.Trim()))
        Assert.StartsWith("JALDERA   [127.0.0.1]", Read(Function() MF.Text))
    End Sub

    Private Sub Write_To_Control()
        ' The download dialog is modal, so the click runs through Begin and the test answers the
        ' dialog before Finish waits for the click to return.
        Dim Running = Begin(Sub() MF.ToolStripButton_Download.PerformClick())
        Dim Dialog = Wait_Form(Of Dialog_Download)()
        Run(Sub() Dialog.OK_Button.PerformClick())
        Finish(Running)
        Assert.Equal("Write data done ", Read(Function() MF.TextBox_Status.Text))
    End Sub

    <Fact>
    Public Sub Write_sends_the_edits_and_then_only_the_description()
        Read_From_Control()
        Run(Sub()
                MF.NumericUpDown_Weld1_Time.Value = 12
                MF.NumericUpDown_Contactor_Off_Delay.Value = 150
                MF.TextBox_Description.Text = "Line 4"
            End Sub)
        Write_To_Control()
        ' Weld1 time lands in schedule 0 word 6 and the contactor off delay in config position 12.
        Assert.Equal(12, Unit.Schedules(0, 6))
        Assert.Equal(150, Unit.Tables(68)(12))
        ' Changed at the control, not here: a write with no edit leaves it, and sends the description.
        Unit.Schedules(0, 6) = 30
        Run(Sub() MF.TextBox_Description.Text = "Line 5")
        Write_To_Control()
        Assert.Equal(30, Unit.Schedules(0, 6))
        Assert.Equal("Line 5", System.Text.Encoding.ASCII.GetString(Unit.Description).Trim())
    End Sub

    Private Function Error_Row_Visible() As Boolean
        Return Read(Function() MF.DataGridView_Error_Status.Rows(0).Visible)
    End Function

    <Fact>
    Public Sub Status_follows_the_control_and_its_commands()
        ' Error flag 0 set to 1 makes the first row of the error status grid visible. Counts 12
        ' and 3 go into the counter table's first two positions.
        Unit.Error_Flag(0) = 1
        Unit.Tables(70)(0) = 12
        Unit.Tables(70)(1) = 3
        Read_From_Control()
        ' This waits rather than asserts, because the grid and the counter box change with the
        ' status poll.
        Wait_Until(Function() MF.DataGridView_Error_Status.Rows(0).Visible And MF.TextBox_Part_Counter_Count_Done.Text = "12")
        Assert.True(Read(Function() MF.ToolStripButton_Reset_Error.Enabled))

        Run(Sub() MF.ToolStripButton_Reset_Error.PerformClick())
        Assert.Equal("Reset error done", Read(Function() MF.TextBox_Status.Text))
        Wait_Until(Function() Not MF.DataGridView_Error_Status.Rows(0).Visible)

        For Each Choice In {"No weld", "Weld"}
            Dim Running = Begin(Sub() MF.ToolStripButton_Set_Weld_Noweld.PerformClick())
            Dim Dialog = Wait_Form(Of Dialog_Set_Noweld)()
            Run(Sub()
                    If Choice = "Weld" Then Dialog.RadioButton_Weld.Checked = True Else Dialog.RadioButton_No_Weld.Checked = True
                    Dialog.OK_Button.PerformClick()
                End Sub)
            Finish(Running)
            Dim Expected As Integer = If(Choice = "Weld", 0, 4)
            ' Error_Flag here is the program's own copy, read on its thread. No weld must set bit
            ' &H4 of flag 3, so 4 is expected, and Weld must clear it, so 0 is expected.
            Wait_Until(Function() (Error_Flag(3) And &H4) = Expected)
        Next

        Dim Resetting = Begin(Sub() MF.ToolStripButton_Reset_Counter.PerformClick())
        Dim Counters = Wait_Form(Of Dialog_Reset_Counter)()
        Run(Sub()
                Counters.CheckBox_reset_PCTR.Checked = True
                Counters.CheckBox_Reset_WCTR.Checked = False
                Counters.OK_Button.PerformClick()
            End Sub)
        Finish(Resetting)
        ' Only the part counter box was checked, so position 0 is zeroed and the weld count 3 in
        ' position 1 stays.
        Assert.Equal(0, Unit.Tables(70)(0))
        Assert.Equal(3, Unit.Tables(70)(1))
        Wait_Until(Function() MF.TextBox_Part_Counter_Count_Done.Text = "0" And MF.TextBox_Weld_Counter_Count_Done.Text = "3")
    End Sub

    <Fact>
    Public Sub A_control_that_does_not_answer_gives_a_communication_error()
        Run(Sub()
                Current_Control_IP = "127.0.0.7"
                MF.ToolStripButton_Reset_Stepper.PerformClick()
            End Sub)
        Assert.Equal("Communication error", Read(Function() MF.TextBox_Status.Text))
        Assert.True(Read(Function() MF.Button_Communication_Fail.Visible And Not MF.Button_Communication_OK.Visible))
    End Sub

    ''' <summary>A read or write that fails while the control is off: once it answers again, its status shows.</summary>
    <Fact>
    Public Sub The_status_poll_goes_on_after_a_failed_read_or_write()
        ' Choose_Control builds the one-entry list, and the next line points that entry at Second
        ' instead of the first control.
        Dim Second As ControlStandIn.Control_Unit = Served.Value.Controls(1)
        Choose_Control()
        Run(Sub() Control_IP(0) = Second.Address)
        For Each Button In {MF.ToolStripButton_Upload, MF.ToolStripButton_Download}
            Second.Stop()
            Dim Running = Begin(Sub() Button.PerformClick())
            ' The dialog type differs per button, so the dialog is found by name prefix and its OK
            ' button by control name.
            Dim Dialog = Wait_Form(Of Form)(Function(f) f.Name.StartsWith("Dialog_"))
            Run(Sub() CType(Dialog.Controls.Find("OK_Button", True)(0), Button).PerformClick())
            Finish(Running)
            Assert.Equal("Communication error ", Read(Function() MF.TextBox_Status.Text))
            ' Raising the part count before the restart makes the awaited text differ from what
            ' was shown before the stop, so the wait passes only on a fresh poll answer.
            Second.Tables(70)(0) += 1
            Second.Start(Second.Address)
            Wait_Until(Function() MF.TextBox_Part_Counter_Count_Done.Text = Second.Tables(70)(0).ToString)
        Next
    End Sub

End Class
