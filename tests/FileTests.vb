
''' <summary>
''' Exercises the File, Copy, Exit, Print and About commands and the byte layout of the saved image,
''' using the program's global tables through Run and Read on its thread. Each test instance has its
''' own temporary file name. Dispose deletes that file and clicks New, so the next test starts from
''' default data. Modal windows are answered through Begin with Wait_Form or Close_Message_Box, then
''' Finish.
''' </summary>
Public Class FileTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh GUID per instance keeps the tests' files apart, since xUnit builds a new instance
    ''' for each test.
    ''' </summary>
    Private ReadOnly File_Name As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".EN6")

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(File_Name)
        Run(Sub() MF.NewToolStripMenuItem.PerformClick())
    End Sub

    Private Sub Show_Schedule(ByVal Number As Integer)
        Run(Sub() MF.NumericUpDown_Schedule_Number.Value = Number)
    End Sub

    <Fact>
    Public Sub Save_then_open_shows_the_edits_again()
        Run(Sub() MF.NewToolStripMenuItem.PerformClick())
        ' Schedule 5 is edited away from the shown schedule 0, which checks that the file carries
        ' every schedule and not only the shown one.
        Show_Schedule(5)
        Run(Sub() MF.NumericUpDown_Hold_Time.Value = 17)
        Show_Schedule(0)
        Run(Sub()
                MF.NumericUpDown_Weld1_Current.Value = 12.5D
                MF.NumericUpDown_Blanking.Value = 9
                MF.TextBox_Description.Text = "Cell 7"
                MF.Save_File(File_Name)
                MF.NewToolStripMenuItem.PerformClick()
            End Sub)
        ' New has cleared the fields, so the values seen after opening can only come from the
        ' file.
        Assert.Equal(0D, Read(Function() MF.NumericUpDown_Weld1_Current.Value))
        Assert.True(Read(Function() MF.Open_File(File_Name)))
        Assert.Equal(12.5D, Read(Function() MF.NumericUpDown_Weld1_Current.Value))
        Assert.Equal(9D, Read(Function() MF.NumericUpDown_Blanking.Value))
        Assert.Equal("Cell 7", Read(Function() MF.TextBox_Description.Text.Trim()))
        Show_Schedule(5)
        Assert.Equal(17D, Read(Function() MF.NumericUpDown_Hold_Time.Value))
        ' Switches back to schedule 0, which the other tests expect to be shown.
        Show_Schedule(0)
    End Sub

    <Fact>
    Public Sub A_changed_or_short_file_is_refused_and_the_data_stay()
        Run(Sub() MF.Save_File(File_Name))
        Dim Bytes = File.ReadAllBytes(File_Name)
        ' Flipping one bit of byte 100 keeps the length but no longer matches the CRC in the last
        ' two bytes.
        Bytes(100) = CByte(Bytes(100) Xor 1)
        File.WriteAllBytes(File_Name, Bytes)
        ' Off time is edited after the save, so a refused open that loaded anything would show up
        ' in this value.
        Run(Sub() MF.NumericUpDown_Off_Time.Value = 33)
        ' The assertion runs inside Begin because the refusal shows a modal message box. A failure
        ' there reaches the test when Finish rethrows it.
        Dim Opening = Begin(Sub() Assert.False(MF.Open_File(File_Name)))
        Assert.Contains("is not a valid EN6 file", Close_Message_Box())
        Finish(Opening)
        ' A file cut to 1000 bytes, far below the 18298-byte image, must be refused as well.
        File.WriteAllBytes(File_Name, Bytes.Take(1000).ToArray())
        Opening = Begin(Sub() Assert.False(MF.Open_File(File_Name)))
        Close_Message_Box()
        Finish(Opening)
        ' Off time is schedule 0 word 20, and both the entry and the field still hold 33.
        Assert.Equal(33, Read(Function() Schedule_data(0, 20)))
        Assert.Equal(33D, Read(Function() MF.NumericUpDown_Off_Time.Value))
    End Sub

    <Fact>
    Public Sub New_resets_an_edited_field()
        Run(Sub()
                MF.NumericUpDown_Contactor_Off_Delay.Value = 20
                MF.ToolStripButton_New.PerformClick()
            End Sub)
        ' 199 is the default contactor off delay, kept in config position 12. Schedule 0 word 28
        ' holds the current offset plus 50, so offset 0 gives 50, shown in black.
        Assert.Equal(199D, Read(Function() MF.NumericUpDown_Contactor_Off_Delay.Value))
        Assert.Equal(199, Read(Function() Config_Data(12)))
        Assert.Equal(50, Read(Function() Schedule_data(0, 28)))
        Assert.Equal(0D, Read(Function() MF.NumericUpDown_Current_Offset.Value))
        Assert.Equal(Color.Black, Read(Function() MF.NumericUpDown_Current_Offset.ForeColor))
    End Sub

    <Fact>
    Public Sub Copy_copies_a_schedule_and_reloads_the_shown_one()
        Run(Sub()
                ' Schedule 2 becomes a copy of schedule 0 that differs only in word 19 (hold time)
                ' and word 47, so the copy back into 0 can be told apart.
                For Word As Integer = 0 To 47
                    Schedule_data(2, Word) = Schedule_data(0, Word)
                Next
                Schedule_data(2, 19) = 42
                Schedule_data(2, 47) = 9
            End Sub)
        Dim Copying = Begin(Sub() MF.CopyToolStripMenuItem.PerformClick())
        Dim Dialog = Wait_Form(Of Dialog_Copy)()
        Run(Sub()
                Dialog.NumericUpDown_Source.Value = 2
                Dialog.NumericUpDown_Target.Value = 2
            End Sub)
        ' Apply stays off while source and target are the same schedule.
        Assert.False(Read(Function() Dialog.Button_Apply.Enabled))
        Run(Sub()
                Dialog.NumericUpDown_Target.Value = 0
                Dialog.Button_Apply.PerformClick()
            End Sub)
        ' The shown schedule 0 is reloaded, so the hold time field now shows schedule 2's 42.
        Assert.Equal(42D, Read(Function() MF.NumericUpDown_Hold_Time.Value))
        Assert.True(Read(Function() Enumerable.Range(0, 48).All(Function(w) Schedule_data(0, w) = Schedule_data(2, w))))
        Run(Sub() Dialog.Button_Close.PerformClick())
        Finish(Copying)
    End Sub

    <Fact>
    Public Sub Exit_asks_when_there_are_edits_and_Cancel_stays()
        ' An unsaved edit makes Exit ask first, and Cancel in that dialog must keep the window
        ' open and undisposed.
        Run(Sub() MF.NumericUpDown_Squeeze_Time.Value = 5)
        Dim Exiting = Begin(Sub() MF.ExitToolStripMenuItem.PerformClick())
        Dim Question = Wait_Form(Of Dialog_exit)()
        Run(Sub() Question.Button_Cancel.PerformClick())
        Finish(Exiting)
        Assert.True(Read(Function() MF.Visible And Not MF.IsDisposed))
    End Sub

    <Fact>
    Public Sub Print_shows_the_window_in_a_preview()
        Dim Printing = Begin(Sub() MF.PrintToolStripMenuItem.PerformClick())
        Dim Preview = Wait_Form(Of Form)(Function(f) f.Text = "document")
        ' Print previews the window as a single picture the size of the form.
        Dim Picture = Read(Function() Preview.Controls.OfType(Of PictureBox)().Single().Image.Size)
        Assert.Equal(Read(Function() MF.Size), Picture)
        Run(Sub() Preview.Close())
        Finish(Printing)
    End Sub

    <Fact>
    Public Sub About_shows_the_name_and_version()
        Dim Showing = Begin(Sub() MF.AboutToolStripMenuItem.PerformClick())
        Dim Text = Close_Message_Box()
        Finish(Showing)
        Assert.Contains("JALDERA", Text)
        ' The version shown must be the one of the assembly holding the main form.
        Assert.Contains(GetType(EN6001).Assembly.GetName().Version.ToString(), Text)
    End Sub

    <Fact>
    Public Sub The_file_image_has_its_blocks_at_the_offsets()
        ' Sets one word in each of three blocks and builds the image, which returns its length.
        Dim Length = Read(Function()
                              Counter_Data(2) = &H1234
                              Calibration_Data(3) = &HABC
                              Error_Map_Data(0) = 2
                              Return Fill_File_Buffer()
                          End Function)
        Assert.Equal(18298, Length)
        ' Words take two bytes each, high byte first. Counter word 2 sits at offset +4 as 12 34,
        ' and calibration word 3 at +6 as 0A BC.
        Assert.Equal({CByte(&H12), CByte(&H34)}, File_Buffer.Skip(Main_File_Counter_Offset + 4).Take(2).ToArray())
        Assert.Equal({CByte(&HA), CByte(&HBC)}, File_Buffer.Skip(Main_File_Calibration_Offset + 6).Take(2).ToArray())
        Assert.Equal({CByte(0), CByte(2)}, File_Buffer.Skip(Main_File_Error_Map_Offset).Take(2).ToArray())
        ' The last two of the 18298 bytes hold the CRC over the 18296 bytes before them.
        Assert.True(CRC16_Check(File_Buffer, 0, Length - 2))
    End Sub

End Class
