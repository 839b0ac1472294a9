<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EN6001
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label_Squeeze_Delay As System.Windows.Forms.Label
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
    Dim Dialog_Set_Communication As Dialog_Set_Communication
    Dim dialog_Reset_Counter As Dialog_Reset_Counter
    Dim Dialog_Set_Noweld As Dialog_Set_Noweld
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so "Combobox" here and "ComboBox" elsewhere
    ''' name things the same way. Any Handles clause must still match this field's name, ignoring
    ''' case.
    ''' </summary>
    Friend WithEvents Combobox_PO_Map As System.Windows.Forms.ComboBox

    ''' <summary>The fields of each page, at the position of the table entry they show.</summary>
    Private Schedule_Fields(), Config_Fields(), Counter_Fields(), Stepper_Fields(47), Calibration_Fields(), IOMap_Fields() As Object
    Private IOMap_Bit_Fields()() As ComboBox
    ''' <summary>The file image of all tables as last saved, opened or read, for the exit question.</summary>
    Private Disk_Image() As Byte

    Private Sub EN6001_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Combobox_PO_Map = New ComboBox()
        Fill_Datagridview_Error_Status(Me)
        Fill_Datagridview_Control_Signal_Status(Me)
        Fill_Datagridview_Error_Map(Me)
        Schedule_Fields = {NumericUpDown_Squeeze_Time, ComboBox_Valve_Mode, Nothing, Nothing, Nothing, Nothing,
            NumericUpDown_Weld1_Time, NumericUpDown_Weld1_Heat, NumericUpDown_Weld1_Current, NumericUpDown_Weld1_High,
            NumericUpDown_Weld1_Low, NumericUpDown_Cool1_Time, NumericUpDown_Slope_Time, NumericUpDown_Weld2_time,
            NumericUpDown_Weld2_Heat, NumericUpDown_Weld2_Current, NumericUpDown_Weld2_High, NumericUpDown_Weld2_Low,
            NumericUpDown_Cool2_Time, NumericUpDown_Hold_Time, NumericUpDown_Off_Time, NumericUpDown_Impulse, Nothing,
            ComboBox_Cycle_Mode, NumericUpDown_W1_PW_High, NumericUpDown_W1_PW_Low, NumericUpDown_W2_PW_High,
            NumericUpDown_W2_PW_Low, NumericUpDown_Current_Offset, NumericUpDown_Squeeze_Delay_Time,
            NumericUpDown_Block_Delay_Time, Nothing, NumericUpDown_Current1_Pre_Limit, NumericUpDown_Current2_Pre_Limit,
            NumericUpDown_Current1_Pre_Count, NumericUpDown_Current2_Pre_Count}
        Config_Fields = {ComboBox_Weld_Mode, ComboBox_Retract_Mode, ComboBox_Schedule_Select, ComboBox_Second_Stage,
            Nothing, Nothing, ComboBox_Current_Feedback, ComboBox_Beat_Mode, ComboBox_AVC_Mode, NumericUpDown_Voltage_High,
            NumericUpDown_Voltage_Low, NumericUpDown_Heat_Offset_Limit, NumericUpDown_Contactor_Off_Delay,
            ComboBox_Half_Cycle, Nothing, Nothing, ComboBox_EOS_Mode, NumericUpDown_Blanking,
            NumericUpDown_AVC_Nominal_Voltage, NumericUpDown_Air_Oil_Retract_Open_Time,
            NumericUpDown_Air_Oil_Retract_Close_Time, NumericUpDown_Display_Return, ComboBox_Easy_Screen_Mode,
            NumericUpDown_Power_Factor}
        Counter_Fields = {Nothing, Nothing, NumericUpDown_Max_Part_Count, NumericUpDown_Max_Weld_Count,
            CheckBox_Counter_Enable, ComboBox_Weld_Count_ACK_Mode}
        For Step_Index As Integer = 0 To 9
            Stepper_Fields(Step_Index) = TabPage_Stepper.Controls("NumericUpDown_Stepper_Count" & Step_Index)
            Stepper_Fields(10 + Step_Index) = TabPage_Stepper.Controls("NumericUpDown_Stepper_Heat" & Step_Index)
            Stepper_Fields(20 + Step_Index) = TabPage_Stepper.Controls("NumericUpDown_Stepper_Current" & Step_Index)
            Stepper_Fields(30 + Step_Index) = TabPage_Stepper.Controls("NumericUpDown_Stepper_Force" & Step_Index)
        Next
        Stepper_Fields(40) = NumericUpDown_Stepper_Prewarm_Count
        Stepper_Fields(42) = ComboBox_Stepper_Control
        Calibration_Fields = {NumericUpDown_Coil_Sensitivity, NumericUpDown_Max_Current, NumericUpDown_AC_Line_Scale, NumericUpDown_Turns_Ratio}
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
        New_Data()
        Load_All_Pages()
        Copy_DiskImg()
        ToolStrip_Button_Enable(False)
        Show_Communication_Status(3)
    End Sub

    Private Sub EN6001_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Ends the waits in Connect, Query_Xport and the communication dialog.
        Flag_Exit_Now = 9999
    End Sub

    ''' <summary>True when a field changes by the user's hand, not by the designer or a page load.</summary>
    Private Function Editing() As Boolean
        Return Created AndAlso Not Page_Loading
    End Function

    ' ------------------------------------------------------------------ data and pages

    ''' <summary>The data of a new file: each entry at its limits' minimum, or at the designer's value where its field has one.</summary>
    Private Sub New_Data()
        For Row As Integer = 0 To 99
            For Position As Integer = 0 To 47
                Schedule_data(Row, Position) = Sch_Max_Min(Position * 2 + 1)
            Next
        Next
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
        Array.Clear(Use_Schedule_Data, 0, Use_Schedule_Data.Length)
        Array.Clear(IOMap_Data, 0, IOMap_Data.Length)
        Array.Clear(Error_Map_Data, 0, Error_Map_Data.Length)
        Config_Data(9) = 690
        Config_Data(12) = 199
        Config_Data(17) = 1
        Config_Data(18) = 480
        Config_Data(19) = 99
        Config_Data(20) = 99
        Stepper_Data(40) = 5000
        Calibration_Data(2) = 100
        Now_Control_Description = ""
    End Sub

    Private Sub Load_All_Pages()
        Load_Config_Page(Me)
        Load_Schedule_Page(Me, CShort(NumericUpDown_Schedule_Number.Value))
        Load_Counter_Page()
        Load_Stepper_Page()
        Load_Use_Schedule_Page()
        Load_Calibration_Page(Me)
        Load_IOMap_Page(Me)
        Load_Error_Output_Page(Me)
        TextBox_Description.Text = Now_Control_Description
    End Sub

    Private Sub Load_Field(ByVal Field As Object, ByVal Value As Integer, ByVal Check As Func(Of Integer, Integer, Boolean), ByVal Limits() As Integer, ByVal Position As Integer, ByVal Scale As Integer)
        Dim Invalid As Boolean = Check(Value, Position)
        Dim Shown As Integer = If(Invalid, Limits(Position * 2 + 1), Value)
        If TypeOf Field Is ComboBox Then
            Field.SelectedIndex = Shown
        ElseIf TypeOf Field Is CheckBox Then
            Field.Checked = (Shown <> 0)
        Else
            Field.Value = Shown / Scale
        End If
        Field.ForeColor = If(Invalid, Color.Red, Color.Black)
    End Sub

    ''' <summary>Stores a field's value into its entry, or leaves the entry and turns the field red when out of limit.</summary>
    Private Sub Save_Field(ByVal Field As Object, ByRef Entry As Integer, ByVal Check As Func(Of Integer, Integer, Boolean), ByVal Position As Integer, ByVal Scale As Integer)
        Dim Value As Integer
        If TypeOf Field Is ComboBox Then
            Value = Field.SelectedIndex
        ElseIf TypeOf Field Is CheckBox Then
            Value = If(Field.Checked, 1, 0)
        Else
            Value = Field.Value * Scale
        End If
        If Check(Value, Position) Then
            Field.ForeColor = Color.Red
        Else
            Entry = Value
            Field.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>Stepper currents are in kA with two decimals and stored in hundredths.</summary>
    Private Function Stepper_Scale(ByVal Position As Integer) As Integer
        Return If(Position >= 20 And Position <= 29, 100, 1)
    End Function

    Public Sub Load_Counter_Page()
        Page_Loading = True
        For Position As Integer = 2 To 5
            Load_Field(Counter_Fields(Position), Counter_Data(Position), AddressOf Check_Counter_Invalid, Cun_Max_Min, Position, 1)
        Next
        Show_Counts()
        Page_Loading = False
    End Sub

    Public Sub Load_Stepper_Page()
        Page_Loading = True
        For Position As Integer = 0 To 47
            If Stepper_Fields(Position) IsNot Nothing Then
                Load_Field(Stepper_Fields(Position), Stepper_Data(Position), AddressOf Check_Stepper_Invalid, Stp_Max_Min, Position, Stepper_Scale(Position))
            End If
        Next
        Show_Counts()
        Draw_Stepper_Chart()
        Page_Loading = False
    End Sub

    Public Sub Load_Use_Schedule_Page()
        Page_Loading = True
        NumericUpDown_Use_Schedule.Value = Math.Min(Use_Schedule_Data(0), NumericUpDown_Use_Schedule.Maximum)
        Page_Loading = False
    End Sub

    ''' <summary>The part, weld and stepper counts done, as the status poll reads them.</summary>
    Private Sub Show_Counts()
        TextBox_Part_Counter_Count_Done.Text = Counter_Data(0).ToString
        TextBox_Weld_Counter_Count_Done.Text = Counter_Data(1).ToString
        TextBox_Stepper_Count_Done.Text = Stepper_Data(41).ToString
    End Sub

    ''' <summary>Heat, current (kA) and force of each step, at the count where the step ends.</summary>
    Private Sub Draw_Stepper_Chart()
        Dim Count As Integer = 0
        For Each Curve In Chart_Stepper.Series
            Curve.Points.Clear()
        Next
        For Step_Index As Integer = 0 To 9
            Count += Stepper_Data(Step_Index)
            Chart_Stepper.Series("Heat").Points.AddXY(Count, Stepper_Data(10 + Step_Index))
            Chart_Stepper.Series("Current").Points.AddXY(Count, Stepper_Data(20 + Step_Index) / 100)
            Chart_Stepper.Series("Force").Points.AddXY(Count, Stepper_Data(30 + Step_Index))
        Next
        Chart_Stepper.Invalidate()
    End Sub

    Public Sub Load_Control_Description()
        Now_Control_Description = Byte_To_String(Buffer_Control_Description, 20)
        TextBox_Description.Text = Now_Control_Description
    End Sub

    ''' <summary>The characters of Length bytes, up to the first zero byte.</summary>
    Public Function Byte_To_String(ByVal Code() As Byte, ByVal Length As Integer) As String
        Dim Text As String = ""
        For Index As Integer = 0 To Length - 1
            If Code(Index) = 0 Then Exit For
            Text &= ChrW(Code(Index))
        Next
        Return Text
    End Function

    ''' <summary>Length bytes of the text, padded with spaces.</summary>
    Public Sub String_To_Byte(ByVal Text As String, ByVal Length As Integer, ByRef Code() As Byte)
        Text = If(Text, "")
        For Index As Integer = 0 To Length - 1
            Code(Index) = If(Index < Text.Length, CByte(AscW(Text(Index)) And &HFF), CByte(32))
        Next
    End Sub

    ' ------------------------------------------------------------------ images of the data

    Public Sub Save_LoadImg_Schedule(ByVal Schedule_Number As Integer)
        For Position As Integer = 0 To 47
            LoadImg_Schedule_data(Schedule_Number, Position) = Schedule_data(Schedule_Number, Position)
        Next
    End Sub

    Public Sub Save_LoadImg_Config()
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
        Disk_Image = File_Buffer.Take(Fill_File_Buffer()).ToArray()
    End Sub

    Private Function Data_Changed() As Boolean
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
        Me.Text = "JALDERA   [" & Control_IP(Control_Index).ToString & "]   " & Control_Description(Control_Index)
    End Sub

    ''' <summary>The toolbar buttons that send a command to the chosen control.</summary>
    Public Sub ToolStrip_Button_Enable(ByVal Enable As Boolean)
        ToolStripButton_Reset_Error.Enabled = Enable
        ToolStripButton_Reset_Counter.Enabled = Enable
        ToolStripButton_Reset_Stepper.Enabled = Enable
        ToolStripButton_Set_Weld_Noweld.Enabled = Enable
    End Sub

End Class
