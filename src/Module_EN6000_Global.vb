Option Explicit On

''' <summary>
''' The program's globals: the data tables the pages, the file and the control share, their
''' LoadImg_ copies (as last read from or written to a control), the Modbus buffers, the control
''' lists, the flags, and the limit and text tables.
''' </summary>
Public Module Module_EN6000_Global

    ' ---- data tables (words) ----
    Public Schedule_data(99, 47) As Integer
    Public Config_Data(31) As Integer
    Public Counter_Data(15) As Integer
    Public Stepper_Data(47) As Integer
    Public Calibration_Data(31) As Integer
    Public IOMap_Data(63) As Integer
    Public Use_Schedule_Data(15) As Integer
    Public Error_Map_Data(79) As Integer

    Public LoadImg_Schedule_data(99, 47) As Integer
    Public LoadImg_Config_Data(31) As Integer
    Public LoadImg_Counter_Data(15) As Integer
    Public LoadImg_Stepper_Data(47) As Integer
    Public LoadImg_Calibration_Data(31) As Integer
    Public LoadImg_IOMap_Data(63) As Integer
    Public LoadImg_Use_Schedule_Data(15) As Integer
    Public LoadImg_Error_Output(79) As Integer

    ' ---- live status (table 33) ----
    Public Error_Flag(4) As Integer
    Public Control_Signal_Status(1) As Integer
    Public Hardware_Status(6) As Integer
    Public Real_Schedule_Selected_Number As Integer
    Public Real_Average_PW1 As Integer
    Public Real_Average_Current1 As Integer
    Public Real_Average_PW2 As Integer
    Public Real_Average_Current2 As Integer
    Public Conduction_Angle1 As Integer
    Public Conduction_Angle2 As Integer
    Public Power_Factor_Delay As Integer
    Public Correct_Control_Type As Boolean

    ' ---- communication buffers ----
    Public Modbus_Write(299) As Byte
    Public Modbus_Read(299) As Byte
    Public File_Buffer(49999) As Byte
    Public Buffer_Control_Type As Integer
    Public Buffer_Control_Firmware_Version As Integer
    Public Buffer_Control_Description(19) As Byte
    Public Now_Control_Description As String = ""

    ' ---- controls found and chosen ----
    Public Search_Amount As Integer
    Public Search_IP(299) As String
    Public Search_MAC(299, 5) As Byte
    Public Search_Control_Description(299) As String
    Public Control_Amount As Integer
    Public Control_IP(299) As IPAddress
    Public Control_MAC(299, 5) As Byte
    Public Control_Description(299) As String
    Public Index_control_selected As Integer
    Public Now_Communication_Control_Index As Integer
    Public Current_Communication_Type As Integer
    Public Current_Control_IP As String = ""
    Public Previous_Control_IP As String = ""
    Public Now_Communication_Status As Integer
    Public Data_Owner As Integer
    Public Data_Owner_IP As String = ""

    ' ---- flags and counters ----
    Public Communication_In_Progress As Boolean
    Public Flag_Cancel_Communication As Boolean
    Public Search_Controls_Request As Boolean
    Public Upload_All_Fail As Boolean
    Public Upload_Require As Boolean
    Public Flag_Download_All_Data As Boolean
    Public Flag_Exit_Now As Integer
    Public Query_Delay As Integer
    Public Pause_Time As Integer
    Public Counter_Reset_Type As Integer
    Public State_No_Weld_Setting As Integer
    ' Set while a page is being loaded, so the fields' change handlers do not store back.
    Public Page_Loading As Boolean

    ' ---- limits: maximum at 2p, minimum at 2p+1 ----
    ' Schedule words: times, heats and percentages 0-99, currents in hundredths of a kA, the
    ' current offset with its bias of 50, combo boxes by their item count.
    Public Sch_Max_Min() As Integer = {
        99, 0, 7, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 99, 0, 99, 0,
        10000, 0, 99, 0, 99, 0, 99, 0, 99, 0, 99, 0, 99, 0, 10000, 0,
        99, 0, 99, 0, 99, 0, 99, 0, 99, 0, 99, 1, 65535, 0, 4, 0,
        99, 0, 99, 0, 99, 0, 99, 0, 65, 35, 99, 0, 99, 0, 65535, 0,
        99, 0, 99, 0, 99, 0, 99, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0,
        65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0}
    ' Config word 15 packs on fault (0-2), air-over-oil (0-2), line voltage monitor and 87 delay.
    Public Cfg_Max_Min() As Integer = {
        2, 0, 2, 0, 1, 0, 1, 0, 65535, 0, 65535, 0, 2, 0, 3, 0,
        10, 0, 690, 160, 690, 160, 15, 0, 199, 0, 3, 0, 65535, 0, 178, 0,
        1, 0, 99, 0, 633, 187, 99, 0, 99, 0, 10, 0, 1, 0, 99, 0,
        65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0}
    ' Counter: part and weld count done, max part count, welds per part, enable, acknowledgment.
    Public Cun_Max_Min() As Integer = {
        65535, 0, 65535, 0, 60000, 0, 9999, 1, 1, 0, 1, 0, 65535, 0, 65535, 0,
        65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0}
    ' Stepper: 10 counts, 10 heats, 10 currents (hundredths of a kA), 10 forces, pre-warn count,
    ' count done, stepper control.
    Public Stp_Max_Min() As Integer = {
        9999, 0, 9999, 0, 9999, 0, 9999, 0, 9999, 0, 9999, 0, 9999, 0, 9999, 0, 9999, 0, 9999, 0,
        99, 0, 99, 0, 99, 0, 99, 0, 99, 0, 99, 0, 99, 0, 99, 0, 99, 0, 99, 0,
        9999, 0, 9999, 0, 9999, 0, 9999, 0, 9999, 0, 9999, 0, 9999, 0, 9999, 0, 9999, 0, 9999, 0,
        100, 0, 100, 0, 100, 0, 100, 0, 100, 0, 100, 0, 100, 0, 100, 0, 100, 0, 100, 0,
        9999, 0, 65535, 0, 1, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0}
    ' Calibration: toroid sensitivity, max secondary current, AC line scale (hundredths),
    ' turns ratio.
    Public Cal_Max_Min() As Integer = {
        154, 126, 100, 0, 120, 80, 255, 10, 65535, 0, 65535, 0, 65535, 0, 65535, 0,
        65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0,
        65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0,
        65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0, 65535, 0}
    ' IO map: set 0 the inputs' four functions, set 1 the outputs' five.
    Public IOMap_Max_Min() As Integer = {3, 0, 4, 0}

    ' ---- texts ----
    Public Error_Code_Description() As String = Enumerable.Range(1, 64).Select(Function(n) "Error code " & n).ToArray()
    Public Error_Type_List() As String = {"Not used", "ANY error", "Major error"}
    Public Main_Control_Function_Text() As String = {"01:FS1", "02:FS2", "TC1", "03:ES1", "04:NW1", "",
        "05: PI1", "06: PI2", "07: PI3", "08: PI4", "09: PI5", "10: PI6"}
    Public PI_Function_Text() As String = {
        "TT1", "2nd stage", "Back step", "PCTR reset",
        "Edit lock ", "PS1", "Interlock", "WCTR reset",
        "Error reset  ", "Sch. select1", "Stepper seset", "2nd stage",
        "Interlock", "Sch. select2", "Error reset", "PS1",
        "Back step", "Sch. select4", "Retraction", "TT1",
        "Stepper reset", "Sch. select8", "Edit lock", "Escape"}
    Public PO_Function_Text() As String = {
        "ANY error", "Retraction", "Force error", "Major error", "Not used",
        "AVC error", "Contactor error", "Step end", "EOS", "Not used",
        "Current error", "ANY error", "Count end", "Water saver", "Not used",
        "Step end", "Current error", "AVC error", "Interlock", "Major error"}
    Public Control_Signal_Text() As String = {
        "FS1", "FS2", "PS1", "Retraction", "PCTR reset", "Error reset", "TT1", "Interlock",
        "Edit lock", "Escape ", "Back step", "2nd stage ", "WCTR reset", "Stepper reset",
        "Sch. select1", "Sch. select2", "Sch. select4", "Sch. select8", "Sch. select16", "Sch. select32",
        "03:ES1", "04:NW1", "TC1", "Weld", "No weld"}
    ' Ten stepper curves of ten points each, in percent of the preset's increase.
    Public Stepper_Preset_Parameter() As Integer = {
        10, 20, 30, 40, 50, 60, 70, 80, 90, 100,
        1, 4, 9, 16, 25, 36, 49, 64, 81, 100,
        32, 45, 55, 63, 71, 77, 84, 89, 95, 100,
        0, 5, 10, 20, 30, 45, 60, 75, 90, 100,
        20, 40, 60, 80, 100, 100, 100, 100, 100, 100,
        0, 0, 0, 0, 20, 40, 60, 80, 100, 100,
        50, 55, 60, 65, 70, 75, 80, 85, 90, 100,
        10, 10, 30, 30, 50, 50, 70, 70, 90, 100,
        0, 25, 25, 50, 50, 75, 75, 100, 100, 100,
        5, 10, 15, 20, 25, 30, 35, 40, 45, 50}

End Module
