<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EN6001
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label_Squeeze_Delay As System.Windows.Forms.Label
    ''' <summary>
    ''' At index 5 of Counter_Fields, so its SelectedIndex is stored in Counter_Data(5) by
    ''' Counter_Field_Changed and shown from it by Load_Counter_Page.
    ''' </summary>
    Friend WithEvents ComboBox_Weld_Count_ACK_Mode As System.Windows.Forms.ComboBox
    Friend WithEvents Label83 As System.Windows.Forms.Label

    ''' <summary>
    ''' Declared with Dim at class level, this is a Private field shared by every method of the
    ''' form. A method that used it as a loop counter and called another method using it would have
    ''' its count overwritten.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' Starts as False. It is a plain Boolean with no locking. That is consistent only while every
    ''' access happens on the UI thread, as the two Windows Forms timers' handlers do.
    ''' </summary>
    Dim Wait_Read As Boolean
    ''' <summary>
    ''' Both of these dialog fields start as Nothing. A member call through either one before it is
    ''' assigned throws NullReferenceException.
    ''' </summary>
    Dim Stepper_Preset_Dialog As Dialog_Stepper_Preset
    ''' <summary>
    ''' This field has the same name as its type. Within this class, the bare name in an expression
    ''' refers to the field.
    ''' </summary>
    Dim Dialog_Stepper_Preset As Dialog_Stepper_Preset
    ''' <summary>
    ''' Like the dialog fields below it, this field starts as Nothing and shares its name with its
    ''' type. Each form instance needs it assigned before use.
    ''' </summary>
    Dim Dialog_Upload As Dialog_Upload
    ''' <summary>
    ''' Timer_Communication_Tick calls Scan_Network and other members through this field when a
    ''' search is requested. The communication menu handler must therefore have assigned it before
    ''' such a request reaches the timer.
    ''' </summary>
    Dim Dialog_Set_Communication As Dialog_Set_Communication
    ''' <summary>
    ''' A fresh Dialog_Reset_Counter is made on each Reset counter click. The counter command is
    ''' sent only when that dialog returns OK.
    ''' </summary>
    Dim dialog_Reset_Counter As Dialog_Reset_Counter
    ''' <summary>
    ''' A fresh dialog is made on each click. After OK, State_No_Weld_Setting decides whether a
    ''' command is sent and which status text follows it.
    ''' </summary>
    Dim Dialog_Set_Noweld As Dialog_Set_Noweld
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so "Combobox" here and "ComboBox" elsewhere
    ''' name things the same way. Any Handles clause must still match this field's name, ignoring
    ''' case.
    ''' </summary>
    Friend WithEvents Combobox_PO_Map As System.Windows.Forms.ComboBox

    ''' <summary>The fields of each page, at the position of the table entry they show.</summary>
    Private Schedule_Fields(), Config_Fields(), Counter_Fields(), Stepper_Fields(47), Calibration_Fields(), IOMap_Fields() As Object
    ''' <summary>
    ''' A jagged array. The outer index w picks the word IOMap_Data(10 + w), and the inner index is
    ''' the bit number within it. For example, ComboBox_Signal_Source_PS1 sits at inner index 2 of
    ''' row 1, so it is bit 2 (value 4) of IOMap_Data(11).
    ''' </summary>
    Private IOMap_Bit_Fields()() As ComboBox
    ''' <summary>The file image of all tables as last saved, opened or read, for the exit question.</summary>
    Private Disk_Image() As Byte

    ''' <summary>
    ''' The field lists must be built before New_Data and the page loads, because every load and
    ''' change handler finds a control's table position by looking it up in these arrays.
    ''' </summary>
    Private Sub EN6001_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Because the field is WithEvents, assigning the new box to it attaches
        ' Combobox_PO_Map_SelectedIndexChanged through its Handles clause.
        Combobox_PO_Map = New ComboBox()
        ' The grid fillers receive the form itself so they can reach its controls.
        Fill_Datagridview_Error_Status(Me)
        Fill_Datagridview_Control_Signal_Status(Me)
        Fill_Datagridview_Error_Map(Me)
        ' The index of each entry is its position in a Schedule_data row. Nothing marks positions
        ' 2-5, 22 and 31, which have no field of their own; word 22 is written bit by bit in
        ' Schedule_Mode_Changed. For example, NumericUpDown_Weld1_Current sits at index 8, one of
        ' the two current positions Schedule_Field_Changed treats apart, the other being 15.
        Schedule_Fields = {NumericUpDown_Squeeze_Time, ComboBox_Valve_Mode, Nothing, Nothing, Nothing, Nothing,
            NumericUpDown_Weld1_Time, NumericUpDown_Weld1_Heat, NumericUpDown_Weld1_Current, NumericUpDown_Weld1_High,
            NumericUpDown_Weld1_Low, NumericUpDown_Cool1_Time, NumericUpDown_Slope_Time, NumericUpDown_Weld2_time,
            NumericUpDown_Weld2_Heat, NumericUpDown_Weld2_Current, NumericUpDown_Weld2_High, NumericUpDown_Weld2_Low,
            NumericUpDown_Cool2_Time, NumericUpDown_Hold_Time, NumericUpDown_Off_Time, NumericUpDown_Impulse, Nothing,
            ComboBox_Cycle_Mode, NumericUpDown_W1_PW_High, NumericUpDown_W1_PW_Low, NumericUpDown_W2_PW_High,
            NumericUpDown_W2_PW_Low, NumericUpDown_Current_Offset, NumericUpDown_Squeeze_Delay_Time,
            NumericUpDown_Block_Delay_Time, Nothing, NumericUpDown_Current1_Pre_Limit, NumericUpDown_Current2_Pre_Limit,
            NumericUpDown_Current1_Pre_Count, NumericUpDown_Current2_Pre_Count}
        ' The index is the Config_Data position. Positions 4, 5, 14 and 15 are Nothing; word 15 is
        ' built from several boxes in Config_Bits_Changed. Index 11, the heat offset limit, is the
        ' one Config_Field_Changed watches to reload the current offset.
        Config_Fields = {ComboBox_Weld_Mode, ComboBox_Retract_Mode, ComboBox_Schedule_Select, ComboBox_Second_Stage,
            Nothing, Nothing, ComboBox_Current_Feedback, ComboBox_Beat_Mode, ComboBox_AVC_Mode, NumericUpDown_Voltage_High,
            NumericUpDown_Voltage_Low, NumericUpDown_Heat_Offset_Limit, NumericUpDown_Contactor_Off_Delay,
            ComboBox_Half_Cycle, Nothing, Nothing, ComboBox_EOS_Mode, NumericUpDown_Blanking,
            NumericUpDown_AVC_Nominal_Voltage, NumericUpDown_Air_Oil_Retract_Open_Time,
            NumericUpDown_Air_Oil_Retract_Close_Time, NumericUpDown_Display_Return, ComboBox_Easy_Screen_Mode,
            NumericUpDown_Power_Factor}
        ' Positions 0 and 1 are the part and weld counts done. They have no editable field and are
        ' shown as text by Show_Counts.
        Counter_Fields = {Nothing, Nothing, NumericUpDown_Max_Part_Count, NumericUpDown_Max_Weld_Count,
            CheckBox_Counter_Enable, ComboBox_Weld_Count_ACK_Mode}
        ' Stepper_Data layout: positions 0-9 are step counts, 10-19 heats, 20-29 currents and
        ' 30-39 forces, with step k at k, 10 + k, 20 + k and 30 + k. Controls(name) searches only
        ' the tab page's direct children and yields Nothing when no control has that name.
        For Step_Index As Integer = 0 To 9
            Stepper_Fields(Step_Index) = TabPage_Stepper.Controls("NumericUpDown_Stepper_Count" & Step_Index)
            Stepper_Fields(10 + Step_Index) = TabPage_Stepper.Controls("NumericUpDown_Stepper_Heat" & Step_Index)
            Stepper_Fields(20 + Step_Index) = TabPage_Stepper.Controls("NumericUpDown_Stepper_Current" & Step_Index)
            Stepper_Fields(30 + Step_Index) = TabPage_Stepper.Controls("NumericUpDown_Stepper_Force" & Step_Index)
        Next
        ' Position 40 is the prewarm count and 42 the stepper control mode. Position 41 is the
        ' count done shown by Show_Counts. Positions 41 and 43-47 stay Nothing and are skipped by
        ' Load_Stepper_Page.
        Stepper_Fields(40) = NumericUpDown_Stepper_Prewarm_Count
        Stepper_Fields(42) = ComboBox_Stepper_Control
        ' Index 2, the AC line scale, is the one stored with a scale of 100 in
        ' Calibration_Field_Changed.
        Calibration_Fields = {NumericUpDown_Coil_Sensitivity, NumericUpDown_Max_Current, NumericUpDown_AC_Line_Scale, NumericUpDown_Turns_Ratio}
        ' Indexes 0-5 are the six inputs and 6-9 the four outputs. IOMap_Field_Changed uses that
        ' split to choose the third argument of Save_IOMap_ComboBox.
        IOMap_Fields = {ComboBox_Input_01, ComboBox_Input_02, ComboBox_Input_03, ComboBox_Input_04, ComboBox_Input_05,
            ComboBox_Input_06, ComboBox_Output_01, ComboBox_Output_02, ComboBox_Output_03, ComboBox_Output_04}
        ' The bits of IOMap_Data(10), (11) and (12), in the order Load_IOMap_Page reads them.
        IOMap_Bit_Fields = {
            New ComboBox() {ComboBox_Resource01, ComboBox_Resource02, ComboBox_Resource03, ComboBox_Resource04, ComboBox_Resource05, ComboBox_Resource06},
            New ComboBox() {ComboBox_Signal_Source_FS1, ComboBox_Signal_Source_FS2, ComboBox_Signal_Source_PS1,
                ComboBox_Signal_Source_Retraction, ComboBox_Signal_Source_PCTR_RST, ComboBox_Signal_Source_Error_RST,
                ComboBox_Signal_Source_TT1, ComboBox_Signal_Source_Interlock, ComboBox_Signal_Source_Edit_Lock,
                ComboBox_Signal_Source_Escape, ComboBox_Signal_Source_Back_Step, ComboBox_Signal_Source_2nd_Stage,
                ComboBox_Signal_Source_WCTR_RST, ComboBox_Signal_Source_Stepper_RST},
            New ComboBox() {ComboBox_Signal_Source_Sch_Select1, ComboBox_Signal_Source_Sch_Select2, ComboBox_Signal_Source_Sch_Select4,
                ComboBox_Signal_Source_Sch_Select8, ComboBox_Signal_Source_Sch_Select16, ComboBox_Signal_Source_Sch_Select32}}
        ' New_Data fills the tables, Load_All_Pages shows them, and Copy_DiskImg then snapshots
        ' them. Because of this order, Data_Changed reports no change until the user edits
        ' something.
        New_Data()
        Load_All_Pages()
        Copy_DiskImg()
        ' The command buttons start disabled because no control has been chosen yet.
        ToolStrip_Button_Enable(False)
        ' Status 3 matches none of the three indicators, so all of them start hidden.
        Show_Communication_Status(3)
    End Sub

    Private Sub EN6001_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Ends the waits in Connect, Query_Xport and the communication dialog.
        Flag_Exit_Now = 9999
    End Sub

    ''' <summary>True when a field changes by the user's hand, not by the designer or a page load.</summary>
    Private Function Editing() As Boolean
        ' Created stays False until the window handle exists. Value changes made while the
        ' designer code sets initial values are therefore ignored, as are those made by the load
        ' routines while they hold Page_Loading True.
        Return Created AndAlso Not Page_Loading
    End Function

    ' ------------------------------------------------------------------ data and pages

    ''' <summary>The data of a new file: each entry at its limits' minimum, or at the designer's value where its field has one (the current offset's stored 50 is an offset of 0).</summary>
    Private Sub New_Data()
        ' There are 100 schedules of 48 positions each. The limit tables hold a pair per position,
        ' and index 2p + 1 is the minimum. For example, position 6 starts at Sch_Max_Min(13).
        For Row As Integer = 0 To 99
            For Position As Integer = 0 To 47
                Schedule_data(Row, Position) = Sch_Max_Min(Position * 2 + 1)
            Next
            ' This must come after the inner loop, or the minimum would overwrite it.
            Schedule_data(Row, 28) = 50
        Next
        ' Config and calibration share one loop of 32 positions. The stepper table has 48
        ' positions and the counter table 16.
        For Position As Integer = 0 To 31
            Config_Data(Position) = Cfg_Max_Min(Position * 2 + 1)
            Calibration_Data(Position) = Cal_Max_Min(Position * 2 + 1)
        Next
        For Position As Integer = 0 To 47
            Stepper_Data(Position) = Stp_Max_Min(Position * 2 + 1)
        Next
        For Position As Integer = 0 To 15
            Counter_Data(Position) = Cun_Max_Min(Position * 2 + 1)
        Next
        ' These three tables have no limit tables here and start as all zeros.
        Array.Clear(Use_Schedule_Data, 0, Use_Schedule_Data.Length)
        Array.Clear(IOMap_Data, 0, IOMap_Data.Length)
        Array.Clear(Error_Map_Data, 0, Error_Map_Data.Length)
        ' These overrides come after the minimum loops so they win. By the field lists, positions
        ' 9, 12 and 17-20 feed voltage high, contactor off delay, blanking, AVC nominal voltage
        ' and the two air-oil retract times.
        Config_Data(9) = 690
        Config_Data(12) = 199
        Config_Data(17) = 1
        Config_Data(18) = 480
        Config_Data(19) = 99
        Config_Data(20) = 99
        ' Position 40 is the prewarm count field. Calibration position 2 is the AC line scale,
        ' stored in hundredths.
        Stepper_Data(40) = 5000
        Calibration_Data(2) = 100
        ' Load_All_Pages copies this into TextBox_Description, so a new file starts with an empty
        ' description box.
        Now_Control_Description = ""
    End Sub

    ''' <summary>
    ''' Config loads before the schedule page. This is the same order Config_Field_Changed uses when
    ''' the heat offset limit changes and the current offset is reloaded after it.
    ''' </summary>
    Private Sub Load_All_Pages()
        Load_Config_Page(Me)
        ' Shows only the schedule currently chosen in NumericUpDown_Schedule_Number; the other 99
        ' rows stay in Schedule_data until chosen.
        Load_Schedule_Page(Me, CShort(NumericUpDown_Schedule_Number.Value))
        Load_Counter_Page()
        Load_Stepper_Page()
        Load_Use_Schedule_Page()
        Load_Calibration_Page(Me)
        Load_IOMap_Page(Me)
        Load_Error_Output_Page(Me)
        TextBox_Description.Text = Now_Control_Description
    End Sub

    ''' <summary>
    ''' Check returns True when the value is out of limit. In that case the field shows the minimum,
    ''' Limits(2 * Position + 1), in red, while the stored entry is left as it was. Field is late
    ''' bound, so the member set depends on its runtime type. For a numeric field the value is
    ''' divided by Scale, so a stepper current of 1250 with Scale 100 shows 12.5.
    ''' </summary>
    Friend Sub Load_Field(ByVal Field As Object, ByVal Value As Integer, ByVal Check As Func(Of Integer, Integer, Boolean), ByVal Limits() As Integer, ByVal Position As Integer, ByVal Scale As Integer)
        Dim Invalid As Boolean = Check(Value, Position)
        Dim Shown As Integer = If(Invalid, Limits(Position * 2 + 1), Value)
        If TypeOf Field Is ComboBox Then
            Field.SelectedIndex = Shown
        ElseIf TypeOf Field Is CheckBox Then
            Field.Checked = (Shown <> 0)
        Else
            Field.Value = Shown / Scale
        End If
        ' Red marks a field whose shown value is not the stored one. It turns black once a valid
        ' value is loaded or saved.
        Field.ForeColor = If(Invalid, Color.Red, Color.Black)
    End Sub

    ''' <summary>Stores a field's value into its entry, or leaves the entry and turns the field red when out of limit.</summary>
    Private Sub Save_Field(ByVal Field As Object, ByRef Entry As Integer, ByVal Check As Func(Of Integer, Integer, Boolean), ByVal Position As Integer, ByVal Scale As Integer)
        ' The value is read from whichever property the field's type has: SelectedIndex, Checked
        ' as 1 or 0, or Value.
        Dim Value As Integer
        If TypeOf Field Is ComboBox Then
            Value = Field.SelectedIndex
        ElseIf TypeOf Field Is CheckBox Then
            Value = If(Field.Checked, 1, 0)
        Else
            ' Multiplying by Scale undoes Load_Field's division. For example, 12.5 kA times 100
            ' stores 1250, and a Decimal result with a fraction is rounded when it is assigned to
            ' the Integer.
            Value = Field.Value * Scale
        End If
        ' Entry is passed ByRef from a table element, so only a valid value reaches the table. An
        ' invalid edit leaves the old entry, and the field shows a value the table does not hold
        ' until the next valid edit.
        If Check(Value, Position) Then
            Field.ForeColor = Color.Red
        Else
            Entry = Value
            Field.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>Stepper currents are in kA with two decimals and stored in hundredths.</summary>
    Private Function Stepper_Scale(ByVal Position As Integer) As Integer
        ' Example: position 25, the current of step 5, gives 100; position 30, the force of step
        ' 0, gives 1.
        Return If(Position >= 20 And Position <= 29, 100, 1)
    End Function

    Public Sub Load_Counter_Page()
        ' Page_Loading makes Editing False, so the ValueChanged events raised by filling the
        ' fields do not write back into Counter_Data.
        Page_Loading = True
        ' Only positions 2-5 have fields. Counts 0 and 1 are shown as text by Show_Counts.
        For Position As Integer = 2 To 5
            Load_Field(Counter_Fields(Position), Counter_Data(Position), AddressOf Check_Counter_Invalid, Cun_Max_Min, Position, 1)
        Next
        Show_Counts()
        Page_Loading = False
    End Sub

    Public Sub Load_Stepper_Page()
        Page_Loading = True
        For Position As Integer = 0 To 47
            ' Nothing entries are skipped, including any step control the name lookup in
            ' EN6001_Load did not find.
            If Stepper_Fields(Position) IsNot Nothing Then
                Load_Field(Stepper_Fields(Position), Stepper_Data(Position), AddressOf Check_Stepper_Invalid, Stp_Max_Min, Position, Stepper_Scale(Position))
            End If
        Next
        Show_Counts()
        ' The chart is drawn from Stepper_Data, not from the fields, so it plots the table values
        ' even where a field shows a red minimum.
        Draw_Stepper_Chart()
        Page_Loading = False
    End Sub

    Public Sub Load_Use_Schedule_Page()
        Page_Loading = True
        ' Only the first entry of Use_Schedule_Data is shown. Clamping to Maximum keeps a larger
        ' stored value from being rejected by the NumericUpDown.
        NumericUpDown_Use_Schedule.Value = Math.Min(Use_Schedule_Data(0), NumericUpDown_Use_Schedule.Maximum)
        Page_Loading = False
    End Sub

    ''' <summary>The part, weld and stepper counts done, as the status poll reads them.</summary>
    Private Sub Show_Counts()
        ' These three entries have no editable field. Timer_Communication_Tick calls this after a
        ' successful status poll, so the text follows the control's counts.
        TextBox_Part_Counter_Count_Done.Text = Counter_Data(0).ToString
        TextBox_Weld_Counter_Count_Done.Text = Counter_Data(1).ToString
        TextBox_Stepper_Count_Done.Text = Stepper_Data(41).ToString
    End Sub

    ''' <summary>Heat, current (kA) and force of each step, at the count where the step ends.</summary>
    Private Sub Draw_Stepper_Chart()
        ' Count accumulates the step lengths, so each point sits at the count where its step ends.
        ' For example, step counts 100 and 200 give x = 100 and x = 300. A step with count 0 lands
        ' on the same x as the step before it.
        Dim Count As Integer = 0
        For Each Curve In Chart_Stepper.Series
            ' Every series is emptied first, so each call redraws from scratch instead of
            ' appending.
            Curve.Points.Clear()
        Next
        For Step_Index As Integer = 0 To 9
            Count += Stepper_Data(Step_Index)
            Chart_Stepper.Series("Heat").Points.AddXY(Count, Stepper_Data(10 + Step_Index))
            ' Stored hundredths are divided by 100, so 1250 plots as 12.5 kA.
            Chart_Stepper.Series("Current").Points.AddXY(Count, Stepper_Data(20 + Step_Index) / 100)
            Chart_Stepper.Series("Force").Points.AddXY(Count, Stepper_Data(30 + Step_Index))
        Next
        Chart_Stepper.Invalidate()
    End Sub

    Public Sub Load_Control_Description()
        ' The description is a fixed 20-byte field. Reading stops at the first zero byte, or after
        ' all 20 bytes when none is zero.
        Now_Control_Description = Byte_To_String(Buffer_Control_Description, 20)
        TextBox_Description.Text = Now_Control_Description
    End Sub

    ''' <summary>The characters of Length bytes, up to the first zero byte.</summary>
    Public Function Byte_To_String(ByVal Code() As Byte, ByVal Length As Integer) As String
        Dim Text As String = ""
        For Index As Integer = 0 To Length - 1
            If Code(Index) = 0 Then Exit For
            ' Each byte becomes the character with the same code, 0 to 255.
            Text &= ChrW(Code(Index))
        Next
        Return Text
    End Function

    ''' <summary>Length bytes of the text, padded with spaces.</summary>
    Public Sub String_To_Byte(ByVal Text As String, ByVal Length As Integer, ByRef Code() As Byte)
        ' A Nothing text is treated as empty, which gives Length spaces.
        Text = If(Text, "")
        For Index As Integer = 0 To Length - 1
            ' Each character keeps only the low byte of its code, and text beyond Length is
            ' dropped. Padding with spaces instead of zeros means Byte_To_String reads the
            ' trailing spaces back: "AB" in 20 bytes returns as "AB" followed by 18 spaces. Code
            ' must already hold at least Length elements.
            Code(Index) = If(Index < Text.Length, CByte(AscW(Text(Index)) And &HFF), CByte(32))
        Next
    End Sub

    ' ------------------------------------------------------------------ images of the data

    Public Sub Save_LoadImg_Schedule(ByVal Schedule_Number As Integer)
        For Position As Integer = 0 To 47
            ' Copies only row Schedule_Number; the other LoadImg rows are left as they were.
            LoadImg_Schedule_data(Schedule_Number, Position) = Schedule_data(Schedule_Number, Position)
        Next
    End Sub

    Public Sub Save_LoadImg_Config()
        ' These copies need each LoadImg array to be at least as long as its source, or CopyTo
        ' throws ArgumentException.
        Config_Data.CopyTo(LoadImg_Config_Data, 0)
    End Sub

    Public Sub Save_LoadImg_Counter()
        Counter_Data.CopyTo(LoadImg_Counter_Data, 0)
    End Sub

    Public Sub Save_LoadImg_Stepper()
        Stepper_Data.CopyTo(LoadImg_Stepper_Data, 0)
    End Sub

    Public Sub Save_LoadImg_Calibration()
        Calibration_Data.CopyTo(LoadImg_Calibration_Data, 0)
    End Sub

    Public Sub Save_LoadImg_IOMap()
        IOMap_Data.CopyTo(LoadImg_IOMap_Data, 0)
    End Sub

    Public Sub Save_LoadImg_Use_Schedule()
        Use_Schedule_Data.CopyTo(LoadImg_Use_Schedule_Data, 0)
    End Sub

    Public Sub Save_LoadImg_Error_Output()
        Error_Map_Data.CopyTo(LoadImg_Error_Output, 0)
    End Sub

    ''' <summary>
    ''' Snapshots all 100 schedule rows and then every other table into the LoadImg copies.
    ''' </summary>
    Public Sub Copy_LoadImg()
        For Schedule_Number As Integer = 0 To 99
            Save_LoadImg_Schedule(Schedule_Number)
        Next
        Save_LoadImg_Config()
        Save_LoadImg_Counter()
        Save_LoadImg_Stepper()
        Save_LoadImg_Calibration()
        Save_LoadImg_IOMap()
        Save_LoadImg_Use_Schedule()
        Save_LoadImg_Error_Output()
    End Sub

    Public Sub Copy_DiskImg()
        ' Fill_File_Buffer writes the current tables into File_Buffer and returns the number of
        ' bytes used. Take plus ToArray copies that prefix, so later reuse of File_Buffer does not
        ' change Disk_Image.
        Disk_Image = File_Buffer.Take(Fill_File_Buffer()).ToArray()
    End Sub

    Private Function Data_Changed() As Boolean
        ' Rebuilds the file image from the current tables and compares it byte by byte.
        ' SequenceEqual is also False when the lengths differ.
        Return Not File_Buffer.Take(Fill_File_Buffer()).SequenceEqual(Disk_Image)
    End Function

    ' ------------------------------------------------------------------ window state

    ''' <summary>0 failed, 1 busy, 2 done; any other value shows none of the three.</summary>
    Public Sub Show_Communication_Status(ByVal Status As Integer)
        Button_Communication_Fail.Visible = (Status = 0)
        Button_Communication_In_Progress.Visible = (Status = 1)
        Button_Communication_OK.Visible = (Status = 2)
    End Sub

    Public Sub Updata_Control_Title(ByVal Control_Index As Integer)
        ' The title shows the IP address and description stored at Control_Index in the two lists.
        Me.Text = "JALDERA   [" & Control_IP(Control_Index).ToString & "]   " & Control_Description(Control_Index)
    End Sub

    ''' <summary>The toolbar buttons that send a command to the chosen control.</summary>
    Public Sub ToolStrip_Button_Enable(ByVal Enable As Boolean)
        ' Only these four buttons follow the chosen control; Upload and Download are not part of
        ' this set.
        ToolStripButton_Reset_Error.Enabled = Enable
        ToolStripButton_Reset_Counter.Enabled = Enable
        ToolStripButton_Reset_Stepper.Enabled = Enable
        ToolStripButton_Set_Weld_Noweld.Enabled = Enable
    End Sub

    ' ------------------------------------------------------------------ timers

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' Each countdown loses one per tick and stops at zero, so a value of n lasts about n ticks
        ' of Timer1.
        If Query_Delay > 0 Then Query_Delay -= 1
        If Pause_Time > 0 Then Pause_Time -= 1
    End Sub

    ''' <summary>Runs a requested search of the network, else polls the chosen control's status.</summary>
    Private Sub Timer_Communication_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer_Communication.Tick
        ' If the work below lets the message loop run, another Tick can arrive before this one
        ' ends. The flag makes that Tick return at once instead of starting a second network
        ' exchange.
        If Wait_Read Then Exit Sub
        Wait_Read = True
        If Search_Controls_Request Then
            ' The request is cleared before the scan, so one set while the scan runs is kept for
            ' the next tick.
            Search_Controls_Request = False
            Dialog_Set_Communication.Scan_Network()
            Read_Control_Description()
            Dialog_Set_Communication.Fill_Search_Control_Description()
            ' The search button is enabled again only after the results are in the dialog.
            Dialog_Set_Communication.Button_Ethernet_Search.Enabled = True
        ElseIf Current_Control_IP <> "" And Not Communication_In_Progress Then
            ' A result of 0 means the status was read. On any other result, the error, hardware
            ' and count displays keep their last values.
            If Get_Control_Status(Current_Control_IP) = 0 Then
                Refresh_error_Status(Me)
                Refresh_Page_Hardware(Me)
                Show_Counts()
            End If
        End If
        Wait_Read = False
    End Sub

    ' ------------------------------------------------------------------ control: communication and commands

    Private Sub CommunicationToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommunicationToolStripMenuItem.Click, LinkLabel_Config_Communication.LinkClicked
        ' The modules write to the dialog's default instance, so that is the one shown.
        Dialog_Set_Communication = My.Forms.Dialog_Set_Communication
        Dialog_Set_Communication.ShowDialog()
    End Sub

    Private Sub ToolStripButton_Upload_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton_Upload.Click, LinkLabel_Upload.LinkClicked
        ' A new dialog is made each time, and the transfer runs only on OK, with the current
        ' communication type and address.
        Dialog_Upload = New Dialog_Upload()
        If Dialog_Upload.ShowDialog() = DialogResult.OK Then
            Dialog_Upload.Get_Whole_Data(Current_Communication_Type, Current_Control_IP)
        End If
    End Sub

    Private Sub ToolStripButton_Download_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton_Download.Click
        Dim Download As New Dialog_Download()
        If Download.ShowDialog() = DialogResult.OK Then
            ' Copying the typed text first means Now_Control_Description holds the current
            ' description when Send_Whole_Data runs.
            Now_Control_Description = TextBox_Description.Text
            Download.Send_Whole_Data(Current_Communication_Type, Current_Control_IP)
        End If
    End Sub

    Private Sub Show_Command_Result(ByVal Result As Integer, ByVal Done_Text As String)
        ' 0 is success. Every other result shows the same error text.
        TextBox_Status.Text = If(Result = 0, Done_Text, "Communication error")
    End Sub

    Private Sub ToolStripButton_Reset_Error_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton_Reset_Error.Click
        ' Sent without a confirmation dialog, unlike the counter reset and weld/no-weld commands.
        Show_Command_Result(Reset_Fault(Current_Control_IP), "Reset error done")
    End Sub

    Private Sub ToolStripButton_Reset_Counter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton_Reset_Counter.Click
        dialog_Reset_Counter = New Dialog_Reset_Counter()
        If dialog_Reset_Counter.ShowDialog() = DialogResult.OK Then
            Show_Command_Result(Reset_Counter1(Current_Control_IP), "Reset counter done")
        End If
    End Sub

    Private Sub ToolStripButton_Reset_Stepper_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton_Reset_Stepper.Click
        Show_Command_Result(Reset_Stepper(Current_Control_IP), "Reset stepper done")
    End Sub

    Private Sub ToolStripButton_Set_Weld_Noweld_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton_Set_Weld_Noweld.Click
        Dialog_Set_Noweld = New Dialog_Set_Noweld()
        ' Nothing is sent when the setting is 0. A setting of 1 reports "No weld set", and any
        ' other nonzero value, such as 2, reports "Weld set".
        If Dialog_Set_Noweld.ShowDialog() = DialogResult.OK And State_No_Weld_Setting <> 0 Then
            Show_Command_Result(Set_No_Wled_Mode(Current_Control_IP), If(State_No_Weld_Setting = 1, "No weld set", "Weld set"))
        End If
    End Sub

    ' ------------------------------------------------------------------ file, edit and about

    Private Sub NewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewToolStripMenuItem.Click, ToolStripButton_New.Click, LinkLabel_New_File.LinkClicked
        ' Same sequence as form load: the current data is replaced without asking, and the new
        ' data becomes the baseline for Data_Changed.
        New_Data()
        Load_All_Pages()
        Copy_DiskImg()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OpenToolStripMenuItem.Click, ToolStripButton_Open.Click, LinkLabel_Open_File.LinkClicked
        OpenFileDialog_main.Filter = "EN6 files (*.EN6)|*.EN6"
        If OpenFileDialog_main.ShowDialog() = DialogResult.OK Then
            ' The Boolean result is not needed here, because Open_File shows its own message on
            ' failure.
            Open_File(OpenFileDialog_main.FileName)
        End If
    End Sub

    ''' <summary>Reads a file whose CRC, written as Fill_File_Buffer writes it, holds; else refuses it and keeps the data.</summary>
    Public Function Open_File(ByVal File_Name As String) As Boolean
        Dim Length As Integer = Binary_File_Read(File_Name, File_Buffer)
        ' A file shorter than 18298 bytes is refused before any CRC work. The check covers bytes 0
        ' through Length - 3, leaving the last two bytes outside it.
        If Length < 18298 OrElse Not CRC16_Check(File_Buffer, 0, Length - 2) Then
            MessageBox.Show(File_Name & " is not a valid EN6 file.", "Open")
            Return False
        End If
        ' The tables change only after the checks pass. A refused file leaves them, the pages and
        ' Disk_Image untouched.
        Read_File_Buffer()
        Load_All_Pages()
        ' Setting the baseline to the opened file means the exit question stays away until the
        ' user edits something.
        Copy_DiskImg()
        Return True
    End Function

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveToolStripMenuItem.Click, ToolStripButton_Save.Click
        ' Save always asks for a file name; no path from an earlier save or open is reused.
        Save_As()
    End Sub

    Private Function Save_As() As Boolean
        Using Save_Dialog As New SaveFileDialog With {.Filter = "EN6 files (*.EN6)|*.EN6", .DefaultExt = "EN6"}
            ' Returning False on cancel lets the Exit handler stay open instead of closing
            ' unsaved. Using disposes the dialog on both returns.
            If Save_Dialog.ShowDialog() <> DialogResult.OK Then Return False
            Save_File(Save_Dialog.FileName)
        End Using
        Return True
    End Function

    Public Sub Save_File(ByVal File_Name As String)
        ' The description box is read into Now_Control_Description before Fill_File_Buffer builds
        ' the image.
        Now_Control_Description = TextBox_Description.Text
        ' Fill_File_Buffer runs first and returns the byte count, so exactly the bytes it filled
        ' are written.
        Binary_File_Write(File_Name, File_Buffer, Fill_File_Buffer())
        ' The baseline is reset after writing, so the saved state counts as unchanged.
        Copy_DiskImg()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintToolStripMenuItem.Click, ToolStripButton_Print.Click
        PrintForm1.Print()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        If Data_Changed() Then
            ' Yes saves first, and a cancelled save dialog aborts the exit. No closes without
            ' saving. Any other result, such as closing the dialog, keeps the form open.
            Select Case New Dialog_exit().ShowDialog()
                Case DialogResult.Yes
                    If Not Save_As() Then Exit Sub
                Case DialogResult.No
                Case Else
                    Exit Sub
            End Select
        End If
        ' Closing raises EN6001_FormClosing, which sets Flag_Exit_Now.
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutToolStripMenuItem.Click
        ' The name and version come from the assembly information.
        MessageBox.Show(My.Application.Info.ProductName & "  version " & My.Application.Info.Version.ToString, "About")
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CopyToolStripMenuItem.Click
        Dim Copy As New Dialog_Copy()
        ' Shown modally; its result is not used here.
        Copy.ShowDialog()
    End Sub

    ' ------------------------------------------------------------------ schedule, config, use schedule, calibration

    Private Sub NumericUpDown_Schedule_Number_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_Schedule_Number.ValueChanged
        ' Each choice reloads the fields from that row. The Editing guard keeps page loads, which
        ' set fields while Page_Loading is True, from triggering a reload.
        If Editing() Then Load_Schedule_Page(Me, CShort(NumericUpDown_Schedule_Number.Value))
    End Sub

    Private Sub Schedule_Field_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_Squeeze_Time.ValueChanged,
            NumericUpDown_Squeeze_Delay_Time.ValueChanged, NumericUpDown_Block_Delay_Time.ValueChanged, NumericUpDown_Weld1_Time.ValueChanged,
            NumericUpDown_Weld1_Heat.ValueChanged, NumericUpDown_Weld1_Current.ValueChanged, NumericUpDown_Weld1_High.ValueChanged,
            NumericUpDown_Weld1_Low.ValueChanged, NumericUpDown_Cool1_Time.ValueChanged, NumericUpDown_Slope_Time.ValueChanged,
            NumericUpDown_Weld2_time.ValueChanged, NumericUpDown_Weld2_Heat.ValueChanged, NumericUpDown_Weld2_Current.ValueChanged,
            NumericUpDown_Weld2_High.ValueChanged, NumericUpDown_Weld2_Low.ValueChanged, NumericUpDown_Cool2_Time.ValueChanged,
            NumericUpDown_Hold_Time.ValueChanged, NumericUpDown_Off_Time.ValueChanged, NumericUpDown_Impulse.ValueChanged,
            NumericUpDown_W1_PW_High.ValueChanged, NumericUpDown_W1_PW_Low.ValueChanged, NumericUpDown_W2_PW_High.ValueChanged,
            NumericUpDown_W2_PW_Low.ValueChanged, NumericUpDown_Current_Offset.ValueChanged, NumericUpDown_Current1_Pre_Limit.ValueChanged,
            NumericUpDown_Current2_Pre_Limit.ValueChanged, NumericUpDown_Current1_Pre_Count.ValueChanged,
            NumericUpDown_Current2_Pre_Count.ValueChanged, ComboBox_Valve_Mode.SelectedIndexChanged, ComboBox_Cycle_Mode.SelectedIndexChanged
        If Not Editing() Then Exit Sub
        ' The schedule number selects the Schedule_data row that receives the edit.
        Dim Number As Integer = NumericUpDown_Schedule_Number.Value
        ' The sender's index in Schedule_Fields is its position in the row. Every control in the
        ' Handles list is in that array, so the result is never -1 here.
        Dim Position As Integer = Array.IndexOf(Schedule_Fields, sender)
        ' Positions 8 and 15 are the two weld currents, 28 the current offset, and 1 and 23 the
        ' two combo boxes. All other positions are plain numeric fields.
        Select Case Position
            Case 8, 15
                Save_Schedule_Current(sender, Schedule_data(Number, Position), Position)
            Case 28
                Save_Schedule_Offset(sender, Schedule_data(Number, Position), Position)
            Case 1, 23
                Save_Schedule_ComboBox(sender, Schedule_data(Number, Position), Position)
            Case Else
                Save_Schedule_NumericUpDown(sender, Schedule_data(Number, Position), Position)
        End Select
    End Sub

    ''' <summary>The regulation modes and monitors in the bits of word 22, with the fields they enable.</summary>
    Private Sub Schedule_Mode_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButton_Weld1_CC.CheckedChanged,
            RadioButton_Weld1_PW.CheckedChanged, RadioButton_Weld2_CC.CheckedChanged, RadioButton_Weld2_PW.CheckedChanged,
            CheckBox_Current1_Monitor.CheckedChanged, CheckBox_Weld2_Monitor.CheckedChanged, CheckBox_PW1_Monitor.CheckedChanged,
            CheckBox_PW2_Monitor.CheckedChanged
        If Not Editing() Then Exit Sub
        Dim Number As Integer = NumericUpDown_Schedule_Number.Value
        ' &H18F clears bits 0-3, 7 and 8, and keeps every other bit of word 22. For example, &H210
        ' with Weld1 CC and the PW2 monitor checked becomes &H210 Or &H1 Or &H100 = &H311.
        Dim Word As Integer = Schedule_data(Number, 22) And Not &H18F
        ' The PW radio buttons set no bit. Unchecking CC leaves the bit clear, and their handlers
        ' are listed because switching a pair changes both buttons.
        If RadioButton_Weld1_CC.Checked Then Word = Word Or &H1
        If CheckBox_Current1_Monitor.Checked Then Word = Word Or &H2
        If RadioButton_Weld2_CC.Checked Then Word = Word Or &H4
        If CheckBox_Weld2_Monitor.Checked Then Word = Word Or &H8
        If CheckBox_PW1_Monitor.Checked Then Word = Word Or &H80
        If CheckBox_PW2_Monitor.Checked Then Word = Word Or &H100
        Schedule_data(Number, 22) = Word
        ' Constant-current mode disables the heat field of that weld, and each monitor enables
        ' only its own limit and pre-count fields.
        NumericUpDown_Weld1_Heat.Enabled = Not RadioButton_Weld1_CC.Checked
        NumericUpDown_Weld2_Heat.Enabled = Not RadioButton_Weld2_CC.Checked
        For Each Field As Control In {NumericUpDown_Weld1_High, NumericUpDown_Weld1_Low, NumericUpDown_Current1_Pre_Count, NumericUpDown_Current1_Pre_Limit}
            Field.Enabled = CheckBox_Current1_Monitor.Checked
        Next
        For Each Field As Control In {NumericUpDown_Weld2_High, NumericUpDown_Weld2_Low, NumericUpDown_Current2_Pre_Count, NumericUpDown_Current2_Pre_Limit}
            Field.Enabled = CheckBox_Weld2_Monitor.Checked
        Next
        NumericUpDown_W1_PW_High.Enabled = CheckBox_PW1_Monitor.Checked
        NumericUpDown_W1_PW_Low.Enabled = CheckBox_PW1_Monitor.Checked
        NumericUpDown_W2_PW_High.Enabled = CheckBox_PW2_Monitor.Checked
        NumericUpDown_W2_PW_Low.Enabled = CheckBox_PW2_Monitor.Checked
    End Sub

    Private Sub Config_Field_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_Voltage_High.ValueChanged,
            NumericUpDown_Voltage_Low.ValueChanged, NumericUpDown_Heat_Offset_Limit.ValueChanged, NumericUpDown_Contactor_Off_Delay.ValueChanged,
            NumericUpDown_Blanking.ValueChanged, NumericUpDown_AVC_Nominal_Voltage.ValueChanged, NumericUpDown_Air_Oil_Retract_Open_Time.ValueChanged,
            NumericUpDown_Air_Oil_Retract_Close_Time.ValueChanged, NumericUpDown_Display_Return.ValueChanged, NumericUpDown_Power_Factor.ValueChanged,
            ComboBox_Weld_Mode.SelectedIndexChanged, ComboBox_Retract_Mode.SelectedIndexChanged, ComboBox_Schedule_Select.SelectedIndexChanged,
            ComboBox_Second_Stage.SelectedIndexChanged, ComboBox_Current_Feedback.SelectedIndexChanged, ComboBox_Beat_Mode.SelectedIndexChanged,
            ComboBox_AVC_Mode.SelectedIndexChanged, ComboBox_Half_Cycle.SelectedIndexChanged, ComboBox_EOS_Mode.SelectedIndexChanged,
            ComboBox_Easy_Screen_Mode.SelectedIndexChanged
        If Not Editing() Then Exit Sub
        ' The sender's index in Config_Fields is its Config_Data position. The type of the sender
        ' picks the combo box or numeric save routine.
        Dim Position As Integer = Array.IndexOf(Config_Fields, sender)
        If TypeOf sender Is ComboBox Then
            Save_Config_ComboBox(sender, Config_Data(Position), Position)
        Else
            Save_Config_NumericUpDown(sender, Config_Data(Position), Position)
        End If
        ' Runs after every stored change so fields that depend on a mode are enabled or disabled
        ' to match.
        Enable_Config_Fields(Me)
        If Position = 11 Then
            ' The current offset's range and limit follow the heat offset limit.
            Page_Loading = True
            Load_Schedule_Offset(NumericUpDown_Current_Offset, Schedule_data(NumericUpDown_Schedule_Number.Value, 28), 28)
            Page_Loading = False
        End If
    End Sub

    ''' <summary>On fault (bits 0-1), air-over-oil (3-4), line voltage monitor (5) and 87 delay (7) of word 15.</summary>
    Private Sub Config_Bits_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox_On_Fault.SelectedIndexChanged,
            ComboBox_87_Delay.SelectedIndexChanged, ComboBox_Air_Over_Oil_Mode.SelectedIndexChanged, CheckBox_Line_Voltage_Monitor.CheckedChanged
        If Not Editing() Then Exit Sub
        ' &HBB clears bits 0, 1, 3, 4, 5 and 7. On fault fills bits 0-1, air-over-oil (times 8)
        ' bits 3-4, the monitor bit 5 and the delay (times 128) bit 7. For example, indexes 2, 1
        ' and 1 with the monitor checked give 2 Or 8 Or 32 Or 128 = &HAA, with bits 2 and 6 and up
        ' kept.
        Config_Data(15) = (Config_Data(15) And Not &HBB) Or ComboBox_On_Fault.SelectedIndex Or (ComboBox_Air_Over_Oil_Mode.SelectedIndex * 8) _
            Or If(CheckBox_Line_Voltage_Monitor.Checked, 32, 0) Or (ComboBox_87_Delay.SelectedIndex * 128)
        Enable_Config_Fields(Me)
    End Sub

    Private Sub NumericUpDown_Use_Schedule_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_Use_Schedule.ValueChanged
        ' The value goes straight to the table, limited only by the field's own Minimum and
        ' Maximum.
        If Editing() Then Use_Schedule_Data(0) = NumericUpDown_Use_Schedule.Value
    End Sub

    Private Sub Calibration_Field_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_Coil_Sensitivity.ValueChanged,
            NumericUpDown_Max_Current.ValueChanged, NumericUpDown_AC_Line_Scale.ValueChanged, NumericUpDown_Turns_Ratio.ValueChanged
        If Not Editing() Then Exit Sub
        Dim Position As Integer = Array.IndexOf(Calibration_Fields, sender)
        ' Position 2, the AC line scale, is stored times 100, so 1.25 becomes 125. The other three
        ' positions are stored as shown.
        Save_Field(sender, Calibration_Data(Position), AddressOf Check_Calibration_Invalid, Position, If(Position = 2, 100, 1))
    End Sub

    ' ------------------------------------------------------------------ counter, stepper, IO map, error map

    Private Sub Counter_Field_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_Counter_Enable.CheckedChanged,
            NumericUpDown_Max_Part_Count.ValueChanged, NumericUpDown_Max_Weld_Count.ValueChanged, ComboBox_Weld_Count_ACK_Mode.SelectedIndexChanged
        If Not Editing() Then Exit Sub
        ' Only positions 2-5 have handlers. The enable check box at position 4 stores 1 or 0.
        Dim Position As Integer = Array.IndexOf(Counter_Fields, sender)
        Save_Field(sender, Counter_Data(Position), AddressOf Check_Counter_Invalid, Position, 1)
    End Sub

    Private Sub Stepper_Field_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_Stepper_Count0.ValueChanged,
            NumericUpDown_Stepper_Count1.ValueChanged, NumericUpDown_Stepper_Count2.ValueChanged, NumericUpDown_Stepper_Count3.ValueChanged,
            NumericUpDown_Stepper_Count4.ValueChanged, NumericUpDown_Stepper_Count5.ValueChanged, NumericUpDown_Stepper_Count6.ValueChanged,
            NumericUpDown_Stepper_Count7.ValueChanged, NumericUpDown_Stepper_Count8.ValueChanged, NumericUpDown_Stepper_Count9.ValueChanged,
            NumericUpDown_Stepper_Heat0.ValueChanged, NumericUpDown_Stepper_Heat1.ValueChanged, NumericUpDown_Stepper_Heat2.ValueChanged,
            NumericUpDown_Stepper_Heat3.ValueChanged, NumericUpDown_Stepper_Heat4.ValueChanged, NumericUpDown_Stepper_Heat5.ValueChanged,
            NumericUpDown_Stepper_Heat6.ValueChanged, NumericUpDown_Stepper_Heat7.ValueChanged, NumericUpDown_Stepper_Heat8.ValueChanged,
            NumericUpDown_Stepper_Heat9.ValueChanged, NumericUpDown_Stepper_Current0.ValueChanged, NumericUpDown_Stepper_Current1.ValueChanged,
            NumericUpDown_Stepper_Current2.ValueChanged, NumericUpDown_Stepper_Current3.ValueChanged, NumericUpDown_Stepper_Current4.ValueChanged,
            NumericUpDown_Stepper_Current5.ValueChanged, NumericUpDown_Stepper_Current6.ValueChanged, NumericUpDown_Stepper_Current7.ValueChanged,
            NumericUpDown_Stepper_Current8.ValueChanged, NumericUpDown_Stepper_Current9.ValueChanged, NumericUpDown_Stepper_Force0.ValueChanged,
            NumericUpDown_Stepper_Force1.ValueChanged, NumericUpDown_Stepper_Force2.ValueChanged, NumericUpDown_Stepper_Force3.ValueChanged,
            NumericUpDown_Stepper_Force4.ValueChanged, NumericUpDown_Stepper_Force5.ValueChanged, NumericUpDown_Stepper_Force6.ValueChanged,
            NumericUpDown_Stepper_Force7.ValueChanged, NumericUpDown_Stepper_Force8.ValueChanged, NumericUpDown_Stepper_Force9.ValueChanged,
            NumericUpDown_Stepper_Prewarm_Count.ValueChanged, ComboBox_Stepper_Control.SelectedIndexChanged
        If Not Editing() Then Exit Sub
        Dim Position As Integer = Array.IndexOf(Stepper_Fields, sender)
        ' Stepper_Scale chooses 100 for the current fields, so 12.5 kA is stored as 1250.
        Save_Field(sender, Stepper_Data(Position), AddressOf Check_Stepper_Invalid, Position, Stepper_Scale(Position))
        ' The chart is redrawn from Stepper_Data after every edit, so an out-of-limit edit leaves
        ' its step plotted at the old stored value.
        Draw_Stepper_Chart()
    End Sub

    Private Sub Button_Stepper_Preset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Stepper_Preset.Click
        Dialog_Stepper_Preset = New Dialog_Stepper_Preset()
        ' Reloading from Stepper_Data only on OK puts the table's current contents back into the
        ' fields and the chart.
        If Dialog_Stepper_Preset.ShowDialog() = DialogResult.OK Then Load_Stepper_Page()
    End Sub

    Private Sub IOMap_Field_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox_Input_01.SelectedIndexChanged,
            ComboBox_Input_02.SelectedIndexChanged, ComboBox_Input_03.SelectedIndexChanged, ComboBox_Input_04.SelectedIndexChanged,
            ComboBox_Input_05.SelectedIndexChanged, ComboBox_Input_06.SelectedIndexChanged, ComboBox_Output_01.SelectedIndexChanged,
            ComboBox_Output_02.SelectedIndexChanged, ComboBox_Output_03.SelectedIndexChanged, ComboBox_Output_04.SelectedIndexChanged
        If Not Editing() Then Exit Sub
        Dim Position As Integer = Array.IndexOf(IOMap_Fields, sender)
        ' The third argument is 0 for the six inputs (positions 0-5) and 1 for the four outputs
        ' (positions 6-9).
        Save_IOMap_ComboBox(sender, IOMap_Data(Position), If(Position < 6, 0, 1))
    End Sub

    ''' <summary>The resource and signal-source boxes, each one bit of IOMap_Data(10), (11) or (12).</summary>
    Private Sub IOMap_Bit_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox_Resource01.SelectedIndexChanged,
            ComboBox_Resource02.SelectedIndexChanged, ComboBox_Resource03.SelectedIndexChanged, ComboBox_Resource04.SelectedIndexChanged,
            ComboBox_Resource05.SelectedIndexChanged, ComboBox_Resource06.SelectedIndexChanged, ComboBox_Signal_Source_FS1.SelectedIndexChanged,
            ComboBox_Signal_Source_FS2.SelectedIndexChanged, ComboBox_Signal_Source_PS1.SelectedIndexChanged,
            ComboBox_Signal_Source_Retraction.SelectedIndexChanged, ComboBox_Signal_Source_PCTR_RST.SelectedIndexChanged,
            ComboBox_Signal_Source_Error_RST.SelectedIndexChanged, ComboBox_Signal_Source_TT1.SelectedIndexChanged,
            ComboBox_Signal_Source_Interlock.SelectedIndexChanged, ComboBox_Signal_Source_Edit_Lock.SelectedIndexChanged,
            ComboBox_Signal_Source_Escape.SelectedIndexChanged, ComboBox_Signal_Source_Back_Step.SelectedIndexChanged,
            ComboBox_Signal_Source_2nd_Stage.SelectedIndexChanged, ComboBox_Signal_Source_WCTR_RST.SelectedIndexChanged,
            ComboBox_Signal_Source_Stepper_RST.SelectedIndexChanged, ComboBox_Signal_Source_Sch_Select1.SelectedIndexChanged,
            ComboBox_Signal_Source_Sch_Select2.SelectedIndexChanged, ComboBox_Signal_Source_Sch_Select4.SelectedIndexChanged,
            ComboBox_Signal_Source_Sch_Select8.SelectedIndexChanged, ComboBox_Signal_Source_Sch_Select16.SelectedIndexChanged,
            ComboBox_Signal_Source_Sch_Select32.SelectedIndexChanged
        If Not Editing() Then Exit Sub
        ' Searches the three words in order. The sender's index in the first list that holds it is
        ' its bit number.
        For Word As Integer = 0 To 2
            Dim Bit As Integer = Array.IndexOf(IOMap_Bit_Fields(Word), sender)
            If Bit >= 0 Then
                ' The bit is cleared and then set from SelectedIndex. For example, choosing index
                ' 1 in ComboBox_Signal_Source_Sch_Select4 (bit 2 of word 12) clears bit 2 of
                ' IOMap_Data(12) and then sets it, adding 4.
                IOMap_Data(10 + Word) = (IOMap_Data(10 + Word) And Not (1 << Bit)) Or (CType(sender, ComboBox).SelectedIndex << Bit)
            End If
        Next
    End Sub

    Private Sub DataGridView_ER_Map_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DataGridView_ER_Map.CurrentCellChanged
        ' The flag is restored instead of set to False, so a cell change raised during an outer
        ' page load does not end that load's suppression early. While it is True, filling
        ' Combobox_PO_Map does not write back into Error_Map_Data.
        Dim Was_Loading As Boolean = Page_Loading
        Page_Loading = True
        Load_PO_Map_Combobox(Me)
        Page_Loading = Was_Loading
    End Sub

    ''' <summary>A pick over an error map cell: row r holds entry 2r in column 1 and 2r+1 in column 3.</summary>
    Private Sub Combobox_PO_Map_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Combobox_PO_Map.SelectedIndexChanged
        Dim Cell As DataGridViewCell = DataGridView_ER_Map.CurrentCell
        ' Nothing is stored when there is no current cell or no selection.
        If Not Editing() OrElse Cell Is Nothing OrElse Combobox_PO_Map.SelectedIndex < 0 Then Exit Sub
        ' Only columns 1 and 3 hold map entries; picks over other columns are ignored.
        If Cell.ColumnIndex <> 1 And Cell.ColumnIndex <> 3 Then Exit Sub
        ' Example: row 4, column 3 writes Error_Map_Data(9), and row 4, column 1 writes
        ' Error_Map_Data(8).
        Error_Map_Data(Cell.RowIndex * 2 + If(Cell.ColumnIndex = 3, 1, 0)) = Combobox_PO_Map.SelectedIndex
        ' The cell shows the chosen type's text from Error_Type_List, while the table stores its
        ' index.
        Cell.Value = Error_Type_List(Combobox_PO_Map.SelectedIndex)
        Cell.Style.ForeColor = Color.Black
    End Sub

End Class
