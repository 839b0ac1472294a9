''' <summary>
''' Talks to welding controls over Modbus TCP using requests that, for every listed command code,
''' start with function byte 0x2B, sub-byte 0x80 and the command code. A wrapper such as Get_Config
''' calls Transfer_Data, which runs three steps in order: Set_Command fills the shared Modbus_Write
''' frame, Connect sends it to port 502 and reads the reply into Modbus_Read, and Message_Processing
''' unpacks the reply into module-level arrays such as Config_Data. After a successful read, the
''' wrapper refreshes the matching EN6001 page. Both buffers and all data arrays are shared, so
''' transfers must run one at a time; this matters because Connect pumps UI events while it waits.
''' </summary>
Module Module_Communication


    ''' <summary>
    ''' Appends one byte to a frame being built. The write position is Data_Offset plus the running
    ''' count, and the count is advanced through ByRef, so successive calls with the same PDU_Length
    ''' variable lay bytes down in order. For example, with offset 7 and count 0, the first call
    ''' writes index 7 and leaves the count at 1. No bounds check is made, so the array must already
    ''' be large enough.
    ''' </summary>
    Public Sub Fill_PDU_Buffer(ByRef Data_Buffer() As Byte, ByRef Data_Offset As Integer, ByRef Data_Count As Integer, ByRef Data_filled As Byte)
        Data_Buffer(Data_Offset + Data_Count) = Data_filled
        Data_Count = Data_Count + 1
    End Sub

    ''' <summary>
    ''' Computes the CRC-16 used by Modbus. The register starts at 0xFFFF and each byte is XORed
    ''' into its low end. For each of the byte's eight bits, the register shifts right one place
    ''' and, if the bit shifted out was 1, is XORed with 0xA001 (the reflected form of polynomial
    ''' 0x8005). Because the register stays within 0 to 0xFFFF, integer division by 2 acts as the
    ''' right shift. For a first byte 0x01 the register goes 0xFFFE, then 0x7FFF, then 0x3FFF XOR
    ''' 0xA001 = 0x9FFE. A Length of 0 returns 0xFFFF unchanged.
    ''' </summary>
    Public Function CRC16_Calculation(ByVal OutputString() As Byte, ByVal Start_Address As Integer, ByVal Length As Integer) As Long

        Dim i, j As Integer
        Dim xor_content As Byte
        Dim crc As Long
        Dim Carry_Flag As Boolean
        Dim xor_mask As Long

        crc = 65535
        xor_mask = 40961
        'crc = LSB
        'RegisterName = MSB
        For i = 0 To (Length - 1)

            xor_content = OutputString(i + Start_Address)
            crc = crc Xor xor_content

            For j = 1 To 8
                ' Converting the Long to Boolean gives True for any nonzero value, so this
                ' captures the bit about to be shifted out.
                Carry_Flag = (crc And 1)
                crc = crc \ 2
                If Carry_Flag Then crc = crc Xor xor_mask
            Next j
        Next i

        CRC16_Calculation = crc

    End Function

    ' --------------------------------------------------------------------------------
    ' This function add CRC to the Data Array.
    '
    ' Input Value:
    ' 1. Data Array
    ' 2. Length
    '
    ' Output
    ' 1. Data Array

    Public Sub CRC16_Add(ByRef OutputString() As Byte, ByVal Start_Address As Integer, ByVal Length As Integer)

        Dim crc_working As Long

        crc_working = CRC16_Calculation(OutputString, Start_Address, Length)
        ' The CRC is stored low byte first, directly after the covered bytes, so the array needs
        ' two free slots past Start_Address + Length. For example, a CRC of 0x9FFE is stored as
        ' 0xFE then 0x9F.
        OutputString(Start_Address + Length) = crc_working Mod 256
        OutputString(Start_Address + Length + 1) = crc_working \ 256

    End Sub

    ' --------------------------------------------------------------------------------
    Public Function CRC16_Check(ByVal Input_String() As Byte, ByVal Start_Address As Integer, ByVal Input_Length As Integer) As Boolean
        Dim crc_working As Integer
        Dim crc_input As Integer

        ' Recomputes the CRC over Input_Length bytes and compares it with the two bytes that
        ' follow them, read low byte first to match the order CRC16_Add writes. The 1 and 0
        ' returned become True and False.
        crc_working = CRC16_Calculation(Input_String, Start_Address, Input_Length)

        crc_input = Input_String(Start_Address + Input_Length) _
                        + (Input_String(Start_Address + Input_Length + 1) * 256)
        If (crc_input = crc_working) Then Return 1 Else Return 0

    End Function

    ' *******************************************************************************
    '   Modbus Send Function
    ' *******************************************************************************

    Public Function Set_Command(ByVal Control_ID As Byte, ByVal Command_Code As Byte, ByVal Schedule_Number As Byte) As Short

        ' Builds one request in Modbus_Write and returns the PDU length, meaning the bytes from
        ' index 7 on, excluding the CRC. Bytes 4–5 hold the big-endian length of unit ID plus PDU,
        ' byte 6 holds the control ID, and the PDU is 0x2B, 0x80, the command code and any
        ' payload. Command codes not listed in the Select write no PDU bytes, so the result is 0
        ' and the length field is 1. A control ID above 99 returns 0 before the buffer is touched,
        ' leaving the previous frame in place.
        Dim Array_Index As Integer
        Dim PDU_Length As Integer = 0

        'Check if Address is Broadcast Address
        If Control_ID > 99 Then
            Return 0
        End If

        ' Bytes 0–3 are the transaction and protocol identifiers of the Modbus TCP header; both
        ' are sent as zero.
        Modbus_Write(0) = 0
        Modbus_Write(1) = 0
        Modbus_Write(2) = 0
        Modbus_Write(3) = 0
        Modbus_Write(6) = Control_ID

        Select Case Command_Code
            Case 48, 50, 51, 52, 53
                ' Reset commands send 0x2B, 0x80, the code and a fixed 1, giving PDU_Length 4. The
                ' CRC then covers 5 bytes from index 6 (unit ID plus PDU) and lands at indexes 11
                ' and 12, and the length field becomes 5.
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H2B)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H80)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Command_Code)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, 1)
                CRC16_Add(Modbus_Write, 6, PDU_Length + 1)

            Case 49
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H2B)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H80)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Command_Code)
                ' Here the fourth byte is the caller's Schedule_Number rather than a fixed 1, so
                ' this argument carries a different meaning per command, such as the counter reset
                ' type or the no-weld setting passed by the wrappers below.
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Schedule_Number)
                CRC16_Add(Modbus_Write, 6, PDU_Length + 1)

            Case 54
                '
                ' Identic with case 49
                '
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H2B)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H80)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Command_Code)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Schedule_Number)
                CRC16_Add(Modbus_Write, 6, PDU_Length + 1)

            Case 64, 66, 74
                '
                ' Identic with case 49
                '
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H2B)
                ' For a schedule request, the fourth byte picks the schedule, but the reply's own
                ' schedule byte decides where Message_Processing stores the data.
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H80)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Command_Code)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Schedule_Number)
                CRC16_Add(Modbus_Write, 6, PDU_Length + 1)

            Case 65
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H2B)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H80)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Command_Code)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Schedule_Number)
                ' Sends the 48 words of the chosen schedule row, high byte first, giving
                ' PDU_Length 4 + 96 = 100. Each word must be 0 to 65535, or CByte raises an
                ' OverflowException that escapes to the caller.
                For Array_Index = 0 To 47
                    Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(Schedule_data(Schedule_Number, Array_Index) \ 256))
                    Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(Schedule_data(Schedule_Number, Array_Index) Mod 256))
                Next
                CRC16_Add(Modbus_Write, 6, PDU_Length + 1)

            Case 32, 33, 68, 70, 72, 76, 78, 80, 82, 84
                '
                ' This case is for reading data
                '
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H2B)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H80)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Command_Code)
                CRC16_Add(Modbus_Write, 6, PDU_Length + 1)

            Case 69
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H2B)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H80)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Command_Code)
                ' Writes back the 32 Config_Data words big-endian: 64 payload bytes, PDU_Length
                ' 67. This is the same order in which case 68 of Message_Processing reads them.
                For Array_Index = 0 To 31
                    Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(Config_Data(Array_Index) \ 256))
                    Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(Config_Data(Array_Index) Mod 256))
                Next
                CRC16_Add(Modbus_Write, 6, PDU_Length + 1)

            Case 71
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H2B)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H80)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Command_Code)
                ' Sends 16 counter words (PDU_Length 35). Counter_Data(0) and Counter_Data(1) are
                ' also overwritten by every status read, so a send after a status poll carries
                ' those latest values.
                For Array_Index = 0 To 15
                    Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(Counter_Data(Array_Index) \ 256))
                    Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(Counter_Data(Array_Index) Mod 256))
                Next
                CRC16_Add(Modbus_Write, 6, PDU_Length + 1)

            Case 73
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H2B)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H80)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Command_Code)
                ' Sends 48 stepper words (PDU_Length 99). Stepper_Data(41) is also refreshed by
                ' status reads.
                For Array_Index = 0 To 47
                    Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(Stepper_Data(Array_Index) \ 256))
                    Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(Stepper_Data(Array_Index) Mod 256))
                Next
                CRC16_Add(Modbus_Write, 6, PDU_Length + 1)

            Case 85
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H2B)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H80)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Command_Code)
                ' Sends 32 calibration words (PDU_Length 67), in the order case 84 of
                ' Message_Processing reads them.
                For Array_Index = 0 To 31
                    Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(Calibration_Data(Array_Index) \ 256))
                    Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(Calibration_Data(Array_Index) Mod 256))
                Next
                CRC16_Add(Modbus_Write, 6, PDU_Length + 1)

            Case 79
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H2B)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H80)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Command_Code)
                ' Sends 64 I/O map words (PDU_Length 131).
                For Array_Index = 0 To 63
                    Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(IOMap_Data(Array_Index) \ 256))
                    Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(IOMap_Data(Array_Index) Mod 256))
                Next
                CRC16_Add(Modbus_Write, 6, PDU_Length + 1)

            Case 81
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H2B)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H80)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Command_Code)
                ' Sends 16 use-schedule words (PDU_Length 35).
                For Array_Index = 0 To 15
                    Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(Use_Schedule_Data(Array_Index) \ 256))
                    Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(Use_Schedule_Data(Array_Index) Mod 256))
                Next
                CRC16_Add(Modbus_Write, 6, PDU_Length + 1)

            Case 83
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H2B)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H80)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Command_Code)
                ' Sends 80 error map words (PDU_Length 163).
                For Array_Index = 0 To 79
                    Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(Error_Map_Data(Array_Index) \ 256))
                    Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(Error_Map_Data(Array_Index) Mod 256))
                Next
                CRC16_Add(Modbus_Write, 6, PDU_Length + 1)

            Case 96
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H2B)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H80)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Command_Code)
                Dim Description_Chars(100) As Char
                ' Assigning the string to the Char array replaces the 101-element array declared
                ' above with the string's own characters, so Length becomes the description
                ' length.
                Description_Chars = Now_Control_Description
                Dim Description_Length As Integer = Description_Chars.Length
                ' Short descriptions are padded with spaces so that indexes 0–19 exist. A
                ' 5-character text goes through the loop 16 times (5 to 20) and ends 21 characters
                ' long; longer texts are cut to their first 20 characters. Each character code
                ' must be below 256, or CByte throws.
                If Description_Length < 20 Then
                    For Add_Index As Integer = Description_Length To 20
                        Description_Chars = New String(Description_Chars) & " "
                    Next
                End If
                For Array_Index = 0 To 19
                    Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(AscW(Description_Chars(Array_Index))))
                Next
                ' The local Control_Description entry, indexed by Schedule_Number (here the
                ' control index), is updated while the frame is built, before any transfer result
                ' is known.
                Control_Description(Schedule_Number) = Now_Control_Description
                CRC16_Add(Modbus_Write, 6, PDU_Length + 1)

        End Select
        'Check and Add of Modbus_Length
        Modbus_Write(4) = (PDU_Length + 1) \ 256
        Modbus_Write(5) = (PDU_Length + 1) Mod 256

        ' The length field set just above counts unit ID plus PDU; with PDU_Length 100 it is 0x00
        ' 0x65. Returning the PDU length lets Connect send 7 + PDU_Length bytes, the header and
        ' PDU. The two CRC bytes written just past them lie outside that count.
        Return PDU_Length

    End Function

    Public Function Set_Log_Command(ByVal Control_ID As Byte, ByVal Command_Code As Byte, ByVal Start_Index As Integer, ByVal Record_Count As Byte) As Short

        ' Builds a log-read request for codes 34 and 36 in the same frame layout as Set_Command.
        ' The payload is the start index (big-endian) and a record count, so PDU_Length is 6 and
        ' the length field 7. Start_Index must be 0 to 65535, or CByte throws. Any other code
        ' writes no PDU and returns 0.
        Dim PDU_Length As Integer = 0

        'Check if Address is Broadcast Address
        If Control_ID > 99 Then
            Return 0
        End If


        Modbus_Write(0) = 0
        Modbus_Write(1) = 0
        Modbus_Write(2) = 0
        Modbus_Write(3) = 0
        Modbus_Write(6) = Control_ID


        Select Case Command_Code
            Case 34, 36

                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H2B)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, &H80)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Command_Code)
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(Start_Index \ 256))
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, CByte(Start_Index Mod 256))
                Fill_PDU_Buffer(Modbus_Write, 7, PDU_Length, Record_Count)
                CRC16_Add(Modbus_Write, 6, PDU_Length + 1)

        End Select
        'Check and Add of Modbus_Length
        Modbus_Write(4) = (PDU_Length + 1) \ 256
        Modbus_Write(5) = (PDU_Length + 1) Mod 256

        Return PDU_Length

    End Function

    ' *******************************************************************************
    '   Modbus Read Related Function
    ' *******************************************************************************

    Public Function Message_Processing(ByVal Message_Length As Integer)

        ' The first  bytes are MBAP
        ' The 7 bytes is Unit ID
        ' The 8th byte is FC, 9th is Sub-FC
        Dim Message_Index As Integer
        ' Unpacks a reply held in Modbus_Read into the shared arrays, returning 0 when accepted
        ' and 1 when rejected. Each case checks Message_Length against its highest read index plus
        ' one before reading, so a short reply leaves the arrays unchanged. Words are big-endian:
        ' high byte times 256 plus low byte. Replies whose code has no case here, such as
        ' acknowledgements of write and reset commands, are accepted with nothing stored.
        Dim Temp_Int As Integer
        Dim Offset As Integer

        ' At least 10 bytes are needed to reach byte 9, the command code echoed by the control.
        ' Bytes 7 and 8 must be 0x2B and 0x80, as sent.
        If (Message_Length < 10) Then Return 1
        If (Modbus_Read(7) = &H2B And Modbus_Read(8) = &H80) Then
        Else
            Return 1
        End If

        Select Case Modbus_Read(9)
            Case 32
                '
                ' Case Type and version
                '
                If Message_Length < 54 Then Return 1
                ' Bytes 10–11 give the control type and 12–13 the firmware version. The
                ' description is taken from bytes 34–53, skipping bytes 14–33, which is why 54
                ' bytes are required.
                Buffer_Control_Type = Modbus_Read(10) * 256 + Modbus_Read(11)
                Buffer_Control_Firmware_Version = Modbus_Read(12) * 256 + Modbus_Read(13)
                For Message_Index = 0 To 19
                    Buffer_Control_Description(Message_Index) = Modbus_Read(14 + 20 + Message_Index)
                Next

                '
                ' End of Case Type and Version
                '

            Case 33
                '
                ' Status Table
                ' Getting how many words?
                '

                If Message_Length < 210 Then Return 1
                ' Bytes 208–209 must hold 64. Otherwise Correct_Control_Type is cleared and the
                ' reply is rejected before any status field changes.
                Temp_Int = Modbus_Read(208) * 256 + Modbus_Read(209)

                If Temp_Int <> 64 Then
                    Correct_Control_Type = False
                    Return 1
                End If

                Correct_Control_Type = True

                Offset = 0
                ' Field positions are byte offsets from index 10: five error words at 10–19, two
                ' signal words at 26–29, and seven hardware words at 30–43.
                For Message_Index = 0 To 4
                    Error_Flag(Message_Index) = Modbus_Read(10 + Offset + Message_Index * 2) * 256 _
                                            + Modbus_Read(10 + Offset + Message_Index * 2 + 1)
                Next

                Offset = 16
                For Message_Index = 0 To 1
                    Control_Signal_Status(Message_Index) = Modbus_Read(10 + Offset + Message_Index * 2) * 256 _
                                                       + Modbus_Read(10 + Offset + Message_Index * 2 + 1)
                Next


                Offset = 20
                For Message_Index = 0 To 6
                    Hardware_Status(Message_Index) = Modbus_Read(10 + Offset + Message_Index * 2) * 256 _
                                                   + Modbus_Read(10 + Offset + Message_Index * 2 + 1)

                Next

                ' Only the low byte of the word at 44–45 is taken for the selected schedule. The
                ' remaining values are single big-endian words at fixed positions, for example
                ' Real_Average_PW1 from bytes 52–53.
                Real_Schedule_Selected_Number = Modbus_Read(10 + 35)
                Real_Average_PW1 = Modbus_Read(10 + 42) * 256 + Modbus_Read(10 + 43)

                Real_Average_Current1 = Modbus_Read(10 + 44) * 256 + Modbus_Read(10 + 45)

                Real_Average_PW2 = Modbus_Read(10 + 46) * 256 + Modbus_Read(10 + 47)
                Real_Average_Current2 = Modbus_Read(10 + 48) * 256 + Modbus_Read(10 + 49)

                ' The status reply also refreshes Counter_Data(0), Counter_Data(1) and
                ' Stepper_Data(41), so these entries change on every status poll, not only when
                ' the counter or stepper tables are read.
                Counter_Data(0) = Modbus_Read(10 + 50) * 256 + Modbus_Read(10 + 51)
                Counter_Data(1) = Modbus_Read(10 + 52) * 256 + Modbus_Read(10 + 53)

                Stepper_Data(41) = Modbus_Read(10 + 66) * 256 + Modbus_Read(10 + 67)

                ' Conduction angles come from bytes 178–181 and the power factor delay from
                ' 182–183.
                Conduction_Angle1 = Modbus_Read(10 + 168) * 256 + Modbus_Read(10 + 169)
                Conduction_Angle2 = Modbus_Read(10 + 170) * 256 + Modbus_Read(10 + 171)

                Power_Factor_Delay = Modbus_Read(10 + 172) * 256 + Modbus_Read(10 + 173)

                '
                ' End of Status table
                '

            Case 64
                ' 
                ' Schedule
                Offset = 0
                Dim Array_Index As Integer
                ' Byte 10 of the reply names the schedule, and it, not the number that was
                ' requested, selects the row. A number above the first bound of Schedule_data is
                ' rejected. The 48 words then start at byte 11, one byte later than in the other
                ' tables.
                If Message_Length < 107 Then Return 1
                If Modbus_Read(10) > Schedule_data.GetUpperBound(0) Then Return 1
                For Array_Index = 0 To 47
                    Schedule_data(Modbus_Read(10), Array_Index) = Modbus_Read(11 + Offset + Array_Index * 2) * 256 _
                                                            + Modbus_Read(11 + Offset + Array_Index * 2 + 1)
                Next
                '
                ' End of case the schedule data
                '


            Case 68
                '
                ' config, h014F=0000, address 056-095
                '
                Offset = 0
                Dim Array_Index As Integer
                If Message_Length < 74 Then Return 1
                For Array_Index = 0 To 31
                    Config_Data(Array_Index) = Modbus_Read(10 + Offset + Array_Index * 2) * 256 _
                                                      + Modbus_Read(11 + Offset + Array_Index * 2)
                    ' After entry 24 is stored, bits 4 to 7 are cleared by the 0xFF0F mask; for
                    ' example, a received 0x12F3 is kept as 0x1203.
                    If Array_Index = 24 Then
                        Config_Data(24) = Config_Data(24) And &HFF0F
                    End If
                Next
                '
                ' End of config
                '

            Case 70
                '
                ' Counter 
                '
                Offset = 0
                Dim Array_Index As Integer
                ' Reads 16 counter words from bytes 10–41.
                If Message_Length < 42 Then Return 1
                For Array_Index = 0 To 15
                    Counter_Data(Array_Index) = Modbus_Read(10 + Offset + Array_Index * 2) * 256 _
                                                            + Modbus_Read(11 + Offset + Array_Index * 2)
                Next
                '
                ' End of counter data
                '

            Case 72
                '
                ' Stepper
                '
                Offset = 0
                Dim Array_Index As Integer
                ' Reads 48 stepper words from bytes 10–105.
                If Message_Length < 106 Then Return 1
                For Array_Index = 0 To 47
                    Stepper_Data(Array_Index) = Modbus_Read(10 + Offset + Array_Index * 2) * 256 _
                                                            + Modbus_Read(11 + Offset + Array_Index * 2)
                Next
                '
                ' End of stepper data
                '

            Case 84
                '
                ' Calibration
                '
                Offset = 0
                Dim Array_Index As Integer
                If Message_Length < 74 Then Return 1
                For Array_Index = 0 To 31
                    Calibration_Data(Array_Index) = Modbus_Read(10 + Offset + Array_Index * 2) * 256 _
                                             + Modbus_Read(11 + Offset + Array_Index * 2)

                Next
                '
                ' End of calibration case
                '

            Case 78
                '
                ' IOMap
                '
                Offset = 0
                Dim Array_Index As Integer
                ' Reads 64 I/O map words from bytes 10–137.
                If Message_Length < 138 Then Return 1
                For Array_Index = 0 To 63
                    IOMap_Data(Array_Index) = Modbus_Read(10 + Offset + Array_Index * 2) * 256 _
                                                            + Modbus_Read(11 + Offset + Array_Index * 2)
                Next
                '
                ' End of IOMap case
                '

            Case 80
                '
                ' Use Schedule
                '
                Offset = 0
                Dim Array_Index As Integer
                If Message_Length < 42 Then Return 1
                For Array_Index = 0 To 15
                    Use_Schedule_Data(Array_Index) = Modbus_Read(10 + Offset + Array_Index * 2) * 256 _
                                                            + Modbus_Read(11 + Offset + Array_Index * 2)
                Next
                '
                ' End of Use Schedule case
                '


            Case 82
                '
                ' Error Map
                '
                Offset = 0
                Dim Array_Index As Integer
                ' Reads 80 error map words from bytes 10–169.
                If Message_Length < 170 Then Return 1
                For Array_Index = 0 To 79
                    Error_Map_Data(Array_Index) = Modbus_Read(10 + Offset + Array_Index * 2) * 256 _
                                                            + Modbus_Read(11 + Offset + Array_Index * 2)
                Next
                '
                ' End of Error Map
                '



        End Select

        Return 0

    End Function

    ' The function also add the Transaction ID field and Protocol ID field
    '
    ' 1. Write_Modbus_Array
    ' 2. Write_Modbus_Length
    ' 
    ' Return    infornation
    ' 1. Read length start from receive Modbus_Length
    ' 2. Result of read
    ' 
    Public Function Connect(ByVal server As String, ByRef Write_Buffer() As Byte, ByVal Write_Offset As Byte, _
                            ByVal Write_Modbus_PDU_Length As Integer, ByRef Read_Buffer() As Byte, _
                            ByRef Read_Length As Integer) As Integer


        ' Returns 0 when a reply was read, and 1 on timeout, exit request or any exception.
        ' Read_Length is set only on success.
        'Vars
        Dim tcpClient As New System.Net.Sockets.TcpClient()
        ' Starts an asynchronous connect to Modbus TCP port 502 and waits up to 50 ms, then keeps
        ' waiting while Pause_Time is above zero. This function only sets Pause_Time to 20, so the
        ' wait ends when other code lowers it, when the connect completes, or when Flag_Exit_Now
        ' becomes 9999.
        Try

            Dim AsyncWaitHandle As IAsyncResult = tcpClient.BeginConnect(server, 502, Nothing, Nothing)
            AsyncWaitHandle.AsyncWaitHandle.WaitOne(50, True)

            'timer start
            Pause_Time = 20
            While Pause_Time > 0 And Not AsyncWaitHandle.IsCompleted
                If Flag_Exit_Now = 9999 Then
                    tcpClient.Close()
                    Return 1
                Else
                    ' DoEvents lets queued UI events run during the wait, including handlers that
                    ' change Pause_Time or Flag_Exit_Now, or ones that start another transfer on
                    ' the same buffers.
                    Application.DoEvents()
                End If
            End While
            'timer stop


            If AsyncWaitHandle.IsCompleted = False Then
                tcpClient.Close()
                Return 1
            End If

            ' IsCompleted is also true for a refused connect. GetStream then throws and the Catch
            ' closes the client and returns 1.
            Dim NetWorkStream As Net.Sockets.NetworkStream = tcpClient.GetStream
            ' Reads time out after 1100 ms; a timeout raises an IOException, which the Catch turns
            ' into a failure result.
            NetWorkStream.ReadTimeout = 1100


            ' Sends 7 + Write_Modbus_PDU_Length bytes from Write_Offset, which is the MBAP header
            ' and the PDU; for a reset command that is 11 bytes.
            NetWorkStream.Write(Write_Buffer, Write_Offset, Write_Modbus_PDU_Length + 7)

            ' A single Read of up to 256 bytes, so Read_Buffer must hold at least 256, and a reply
            ' arriving in several pieces is seen only in its first part. A connection closed by
            ' the peer gives 0, which Message_Processing rejects as too short.
            Read_Length = NetWorkStream.Read(Read_Buffer, 0, 256)

            NetWorkStream.Close()
            tcpClient.Close()
            Return 0
        Catch ex As Exception
            tcpClient.Close()
            Return 1
        End Try

    End Function


    Public Function Transfer_Data(ByVal Function_code As Integer, ByVal Schedule_Number As Integer, ByVal Control_IP As String)

        ' Runs one request/response exchange and returns 0 on success or 1 on any failure. Through
        ' EN6001 it shows status 1 while busy, 2 on success and 0 on failure. The unit ID is
        ' always 1 here, so Set_Command's check on IDs above 99 never triggers from this path.
        Dim Write_Length As Integer
        Dim Result As Integer
        Dim Read_Length As Integer

        ' show the communication status
        EN6001.Show_Communication_Status(1)
        Application.DoEvents()

        ' Schedule numbers outside 0–99 are refused only for function codes 64 to 67. Other codes
        ' pass the value through unchecked, such as the control index used by code 96.
        If (Schedule_Number < 0 Or Schedule_Number > 99) And (Function_code >= 64 And Function_code <= 67) Then
            EN6001.Show_Communication_Status(0)
            Return 1
        End If

        ' An unknown Function_code still yields a 7-byte frame with no PDU, which Connect sends.
        Write_Length = Set_Command(1, Function_code, Schedule_Number)

        Result = Connect(Control_IP, Modbus_Write, 0, Write_Length, Modbus_Read, Read_Length)
        If Result <> 0 Then
            EN6001.Show_Communication_Status(0)
            Return 1
        End If

        ' Success needs both a reply and its acceptance by Message_Processing, which has already
        ' stored the data into the shared arrays by the time this returns.
        Result = Message_Processing(Read_Length)
        If Result = 0 Then
            EN6001.Show_Communication_Status(2)
            Return 0
        Else
            EN6001.Show_Communication_Status(0)
            Return 1
        End If


    End Function

    ' *******************************************************************************
    '   Control Command Function
    ' *******************************************************************************

    Public Function Get_Control_Status(ByVal Control_IP As String)
        ' Status poll (code 33). On success the status fields and a few counter and stepper
        ' entries have been refreshed.
        Get_Control_Status = Transfer_Data(33, 0, Control_IP)

    End Function

    Public Function Reset_Fault(ByVal Control_IP As String)
        Reset_Fault = Transfer_Data(48, 0, Control_IP)

    End Function

    Public Function Reset_Counter1(ByVal Control_IP As String)
        ' Code 49 carries Counter_Reset_Type as the fourth PDU byte.
        Reset_Counter1 = Transfer_Data(49, Counter_Reset_Type, Control_IP)

    End Function

    Public Function Reset_Stepper(ByVal Control_IP As String)
        Reset_Stepper = Transfer_Data(50, 0, Control_IP)

    End Function


    Public Function Reset_Sequencer(ByVal Control_IP As String)
        Reset_Sequencer = Transfer_Data(51, 0, Control_IP)

    End Function

    Public Function Reset_Weld_Log(ByVal Control_IP As String)
        Reset_Weld_Log = Transfer_Data(52, 0, Control_IP)

    End Function

    Public Function Reset_error_Log(ByVal Control_IP As String)
        Reset_error_Log = Transfer_Data(53, 0, Control_IP)

    End Function

    Public Function Set_No_Wled_Mode(ByVal Control_IP As String)
        ' Code 54 carries State_No_Weld_Setting as the fourth PDU byte.
        Set_No_Wled_Mode = Transfer_Data(54, State_No_Weld_Setting, Control_IP)

    End Function

    Public Function Get_Schedule(ByVal Schedule_Number As Integer, ByVal Control_IP As String)
        ' The reply's schedule byte decides which row of Schedule_data is filled; Schedule_Number
        ' is only what gets passed on to Save_LoadImg_Schedule after a success.
        Get_Schedule = Transfer_Data(64, Schedule_Number, Control_IP)

        If Get_Schedule = 0 Then
            EN6001.Save_LoadImg_Schedule(Schedule_Number)
        End If

    End Function

    Public Function Send_Schedule(ByVal Schedule_Number As Integer, ByVal Control_IP As String)
        ' Sends the row Schedule_data(Schedule_Number) as 48 words.
        Send_Schedule = Transfer_Data(65, Schedule_Number, Control_IP)

    End Function

    Public Function Get_Config(ByVal Communication_Type As Integer, ByVal Control_IP As String)
        Get_Config = Transfer_Data(68, 0, Control_IP)

        ' A failure result is returned at once. A success saves the load image and reloads the
        ' config page, and the function returns 0.
        If Get_Config = 0 Then
            EN6001.Save_LoadImg_Config()
            Load_Config_Page(EN6001)
        Else
            Return Get_Config
        End If


    End Function

    Public Function Send_Config(ByVal Communication_Type As Integer, ByVal Control_IP As String)
        Send_Config = Transfer_Data(69, 0, Control_IP)

    End Function

    Public Function Get_Counter(ByVal Control_IP As String)
        Get_Counter = Transfer_Data(70, 0, Control_IP)

        ' Successful reads here and in the functions below follow the same order: save the load
        ' image first, then reload the page from the freshly filled array.
        If Get_Counter = 0 Then
            EN6001.Save_LoadImg_Counter()
            EN6001.Load_Counter_Page()
        End If
    End Function

    Public Function Send_Counter(ByVal Control_IP As String)
        Send_Counter = Transfer_Data(71, 0, Control_IP)

    End Function

    Public Function Get_Stepper(ByVal Control_IP As String)
        Get_Stepper = Transfer_Data(72, 0, Control_IP)

        If Get_Stepper = 0 Then
            EN6001.Save_LoadImg_Stepper()
            EN6001.Load_Stepper_Page()
        End If

    End Function

    Public Function Send_Stepper(ByVal Control_IP As String)
        Send_Stepper = Transfer_Data(73, 0, Control_IP)

    End Function

    Public Function Get_Calibration(ByVal Control_IP As String)
        Get_Calibration = Transfer_Data(84, 0, Control_IP)

        If Get_Calibration = 0 Then
            EN6001.Save_LoadImg_Calibration()
            Load_Calibration_Page(EN6001)

        End If
    End Function

    Public Function Send_Calibration(ByVal Control_IP As String)
        Send_Calibration = Transfer_Data(85, 0, Control_IP)

    End Function


    Public Function Get_IOMap(ByVal Control_IP As String)
        Get_IOMap = Transfer_Data(78, 0, Control_IP)

        If Get_IOMap = 0 Then
            EN6001.Save_LoadImg_IOMap()
            Load_IOMap_Page(EN6001)
        End If
    End Function

    Public Function Send_IOMap(ByVal Control_IP As String)
        Send_IOMap = Transfer_Data(79, 0, Control_IP)

    End Function

    Public Function Get_Use_Schedule(ByVal Control_IP As String)
        Get_Use_Schedule = Transfer_Data(80, 0, Control_IP)

        If Get_Use_Schedule = 0 Then
            EN6001.Save_LoadImg_Use_Schedule()
            EN6001.Load_Use_Schedule_Page()
        End If
    End Function

    Public Function Send_Use_Schedule(ByVal Control_IP As String)
        Send_Use_Schedule = Transfer_Data(81, 0, Control_IP)

    End Function

    Public Function Get_Error_Output(ByVal Control_IP As String)
        Get_Error_Output = Transfer_Data(82, 0, Control_IP)

        If Get_Error_Output = 0 Then
            EN6001.Save_LoadImg_Error_Output()
            Load_Error_Output_Page(EN6001)
        End If

    End Function

    Public Function Send_Error_Output(ByVal Control_IP As String)
        Send_Error_Output = Transfer_Data(83, 0, Control_IP)

    End Function

    Public Function Get_Control_Description(ByVal Control_IP As String) As Integer
        ' Code 32. On success Buffer_Control_Description holds the 20 description bytes, alongside
        ' the control type and firmware version.
        Get_Control_Description = Transfer_Data(32, 0, Control_IP)

    End Function

    Public Function Send_Control_Description(ByVal Control_Index_Number As Integer, ByVal Control_IP As String)
        ' Code 96 sends Now_Control_Description padded or cut to 20 characters. It also stores the
        ' text into Control_Description(Control_Index_Number) while the frame is built, even if
        ' the transfer then fails.
        Send_Control_Description = Transfer_Data(96, Control_Index_Number, Control_IP)

    End Function

    Public Sub Increase_Com_Progress(ByRef Progress_Data As Integer)
        ' This subroutine is used to increase the value of com_Progress
        Dim Total_Byte, New_Progress As Integer

        ' Adds one step and caps the result at 100, so 100 stays at 100 and the bar value never
        ' goes beyond it.
        New_Progress = Progress_Data + 1
        Total_Byte = 100
        If New_Progress > Total_Byte Then New_Progress = Total_Byte
        Progress_Data = New_Progress
        EN6001.ProgressBar_Com_All_Data.Value = New_Progress
    End Sub
    Public Function Read_Control_Description() As Integer
        ' Fetches the description of each of the first Search_Amount controls in Search_IP into
        ' Search_Control_Description. A control that fails gets 20 spaces, so entries stay aligned
        ' with Search_IP. Returns 1 if cancelled and 0 otherwise, including when Search_Amount is
        ' 0.
        Dim Control_Index_Number, Result As Integer
        Dim Com_Progress As Integer = 0

        EN6001.ProgressBar_Com_All_Data.Value = Com_Progress
        EN6001.ProgressBar_Com_All_Data.Visible = True
        ' The cancel flag is cleared here and checked before each control; it can become True
        ' while Transfer_Data and Connect pump UI events. Communication_In_Progress is cleared
        ' again on both exit paths.
        Flag_Cancel_Communication = False
        Communication_In_Progress = True


        If Search_Amount > 0 Then
            For Control_Index_Number = 0 To Search_Amount - 1
                Dialog_Set_Communication.Label_Status.Text = "Upload control description  " & (Control_Index_Number + 1).ToString
                If Flag_Cancel_Communication = True Then
                    Communication_In_Progress = False
                    EN6001.ProgressBar_Com_All_Data.Visible = False
                    Return 1
                End If
                Result = Get_Control_Description(Search_IP(Control_Index_Number))
                If Result = 0 Then
                    Search_Control_Description(Control_Index_Number) = EN6001.Byte_To_String(Buffer_Control_Description, 20)
                Else
                    Search_Control_Description(Control_Index_Number) = "                    "
                End If
                ' One progress step per control; with more than 100 controls the bar stays at 100.
                Increase_Com_Progress(Com_Progress)
            Next
            Dialog_Set_Communication.Label_Status.Text = " "
        End If
        Communication_In_Progress = False
        EN6001.TextBox_Status.Text = " "
        EN6001.ProgressBar_Com_All_Data.Visible = False
        Return 0
    End Function

End Module
