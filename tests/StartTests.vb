''' <summary>
''' Checks the program's state at start-up and its CRC routines. Also checks that every page loads
''' each table at its limits without marking any field red. All tests reach the program through MF,
''' whose first use starts it.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_shows_the_main_window_with_its_grids_and_schedule_0()
        Dim Form = MF
        ' MF must be the same default instance that My.Forms hands out.
        Assert.Same(Form, Read(Function() JALDERA.My.MyProject.Forms.EN6001))
        Assert.Equal(64, Read(Function() Form.DataGridView_Error_Status.Rows.Count))
        Assert.Equal(25, Read(Function() Form.DataGridView_Signal_Status.Rows.Count))
        Assert.Equal(24, Read(Function() Form.DataGridView_ER_Map.Rows.Count))
        Assert.Equal(0D, Read(Function() Form.NumericUpDown_Schedule_Number.Value))
        ' The impulse field shows schedule 0 word 21.
        Assert.Equal(CDec(Schedule_data(0, 21)), Read(Function() Form.NumericUpDown_Impulse.Value))
        ' A panel too small for its rounded corners draws its border inside itself.
        Dim Panel As New MyPanel With {.Size = New Size(16, 16), .BorderWidth = 2, .BorderCornerRadius = 10, .BorderColor = Color.Red}
        Using Picture As New Bitmap(16, 16), Drawing As Graphics = Graphics.FromImage(Picture)
            ' Calling the paint handler with a bitmap's Graphics draws the panel without showing
            ' it. Pixel (14, 8) lies in the right border, 2 pixels in from the edge, halfway down.
            Panel.MyPanel_Paint(Panel, New PaintEventArgs(Drawing, Panel.ClientRectangle))
            Assert.Equal(Color.Red.ToArgb(), Picture.GetPixel(14, 8).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub CRC_of_the_check_vector()
        Dim Vector() As Byte = System.Text.Encoding.ASCII.GetBytes("123456789")
        ' The CRC over the nine ASCII bytes of "123456789" must equal &H4B37.
        Assert.Equal(&H4B37L, CRC16_Calculation(Vector, 0, 9))
        ' CRC16_Add writes the CRC of the first 7 bytes into the two bytes after them, so a check
        ' over the same 7 bytes passes.
        CRC16_Add(Vector, 0, 7)
        Assert.True(CRC16_Check(Vector, 0, 7))
    End Sub

    ''' <summary>Every page loads each table at its limits' maximum, then at their minimum, in black.</summary>
    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    Public Sub Pages_load_every_table_at_its_limits(ByVal Bound As Integer)
        ' Each Max_Min table holds two limits per position, so index Position × 2 + Bound picks
        ' the maximum at Bound 0 and the minimum at Bound 1. For example, position 3 at the
        ' minimum reads index 7.
        Run(Sub()
                For Row As Integer = 0 To 99
                    For Position As Integer = 0 To 47
                        Schedule_data(Row, Position) = Sch_Max_Min(Position * 2 + Bound)
                    Next
                Next
                For Position As Integer = 0 To 31
                    Config_Data(Position) = Cfg_Max_Min(Position * 2 + Bound)
                    Calibration_Data(Position) = Cal_Max_Min(Position * 2 + Bound)
                Next
                For Position As Integer = 0 To 47
                    Stepper_Data(Position) = Stp_Max_Min(Position * 2 + Bound)
                Next
                For Position As Integer = 0 To 15
                    Counter_Data(Position) = Cun_Max_Min(Position * 2 + Bound)
                Next
                For Position As Integer = 0 To 9
                    ' IO map positions 0 to 5 share the first pair of limits, and positions 6 to 9
                    ' the second.
                    IOMap_Data(Position) = IOMap_Max_Min(If(Position < 6, 0, 2) + Bound)
                Next
                For Position As Integer = 0 To 79
                    ' Error map entries get type 2 on the maximum pass and 0 on the minimum pass.
                    Error_Map_Data(Position) = If(Bound = 0, 2, 0)
                Next
                ' Every page is reloaded from these tables, so each field's colour reflects the
                ' new values.
                Load_Config_Page(MF)
                Load_Schedule_Page(MF, 0)
                MF.Load_Counter_Page()
                MF.Load_Stepper_Page()
                MF.Load_Use_Schedule_Page()
                Load_Calibration_Page(MF)
                Load_IOMap_Page(MF)
                Load_Error_Output_Page(MF)
            End Sub)
        ' At the minimum the heat offset limit is 0, so no current offset but 0 is within it.
        Dim Red = Read(Function() All_Controls(MF).Where(Function(c) c.Name <> "" AndAlso c.ForeColor = Color.Red AndAlso
                           Not (Bound = 1 AndAlso c Is MF.NumericUpDown_Current_Offset)).Select(Function(c) c.Name).ToList())
        Assert.Empty(Red)
        ' The error map's two type columns must be black in every row as well.
        Assert.True(Read(Function() MF.DataGridView_ER_Map.Rows.Cast(Of DataGridViewRow)().All(
                         Function(r) r.Cells(1).Style.ForeColor = Color.Black And r.Cells(3).Style.ForeColor = Color.Black)))
        ' New restores the default tables for the next test.
        Run(Sub() MF.NewToolStripMenuItem.PerformClick())
    End Sub

End Class
