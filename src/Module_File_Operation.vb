' Converts the controller's settings arrays to and from a fixed-layout byte image in File_Buffer,
' and moves that image between disk and memory. Fill_File_Buffer writes every section in sequence
' as 16-bit words, high byte first, pads unused slots with zeros and appends a checksum;
' Binary_File_Write then saves the length it returns. Binary_File_Read loads a file into
' File_Buffer, and Read_File_Buffer pulls the sections back out at the byte offsets declared
' below. Those offsets stay correct only while Fill_File_Buffer keeps its write order and counts.
Option Explicit On


Imports System.IO
Imports System.text
Module Module_File_Operation
    ''' <summary>
    ''' Each offset follows from the sizes Fill_File_Buffer writes. The 10 header bytes come first,
    ''' then 20 description bytes and 50 zero bytes reach 80. Next, 100 schedule rows of 48 words
    ''' (9600 bytes) reach 9680, and 100 event rows of 32 words (6400 bytes) reach 16080.
    ''' </summary>
    Public Const Main_File_Description_Offset As Integer = 10
    Public Const Main_File_Schedule_Offset As Integer = 80
    Public Const Main_File_Event_Offset As Integer = 9680
    Public Const Main_File_Counter_Offset As Integer = 16080
    Public Const Main_File_Stepper_Offset As Integer = 16112
    Public Const Main_File_Config_Offset As Integer = 16208
    Public Const Main_File_Internal_Sch_Offset As Integer = 16272
    Public Const Main_File_IOMap_Offset As Integer = 16304
    Public Const Main_File_Error_Map_Offset As Integer = 16504
    ''' <summary>
    ''' From 16504, the 80 error-map words plus 16 zero words (192 bytes) reach 16696. After that,
    ''' 256 sequencer rows of 3 words (1536 bytes) reach 18232.
    ''' </summary>
    Public Const Main_File_Sequencer_Offset As Integer = 16696
    ''' <summary>
    ''' The 32 calibration words end at 18296, and the 2-byte checksum brings the image to 18298
    ''' bytes.
    ''' </summary>
    Public Const Main_File_Calibration_Offset As Integer = 18232
    ''' <summary>
    ''' If no file exists, creates one holding eleven 4-byte integers, 0 to 10. In either case it
    ''' then reads eleven integers back and shows them in one message. BinaryWriter stores these low
    ''' byte first, unlike the buffer words. An existing file shorter than 44 bytes makes ReadInt32
    ''' throw, and Finally still closes both streams.
    ''' </summary>
    Public Sub Binary_File(ByVal File_Name As String)
        Dim fs As Object
        Dim br As BinaryReader
        Dim message As String = ""
        If System.IO.File.Exists(File_Name) Then
            MessageBox.Show(File_Name + " " + "already exists!")
        Else
            Dim file As New FileStream(File_Name, FileMode.CreateNew)
            Dim binary_file As BinaryWriter = New BinaryWriter(file)
            Dim i As Integer
            For i = 0 To Main_File_Description_Offset
                binary_file.Write(i)
            Next
            binary_file.Close()
            file.Close()
        End If

        fs = New FileStream(File_Name, FileMode.Open, FileAccess.Read)
        br = New BinaryReader(fs)
        Dim j As Integer
        Try
            For j = 0 To Main_File_Description_Offset
                message += br.ReadInt32.ToString + ", "
            Next
            MessageBox.Show(message)
        Finally
            br.Close()
            fs.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Stores the low 16 bits of Data_Fill high byte first and advances Byte_Offset by 2, which
    ''' lets callers chain writes. For example, 1000 gives bytes 3 and 232, and 70000 keeps 4464 as
    ''' bytes 17 and 112. A negative value makes CByte throw an OverflowException.
    ''' </summary>
    Private Sub Fill_Buffer_Word(ByRef Buffer() As Byte, ByRef Byte_Offset As Integer, ByVal Data_Fill As Integer)
        Buffer(Byte_Offset) = CByte(Data_Fill \ 256 Mod 256)
        Buffer(Byte_Offset + 1) = CByte(Data_Fill Mod 256)
        Byte_Offset += 2
    End Sub

    ''' <summary>
    ''' Reverses Fill_Buffer_Word and gives 0 to 65535. It does not advance Byte_Offset, so each
    ''' caller computes every position itself.
    ''' </summary>
    Private Function Read_Buffer_Word(ByRef Buffer() As Byte, ByRef Byte_Offset As Integer) As Integer
        Return Buffer(Byte_Offset) * 256 + Buffer(Byte_Offset + 1)
    End Function


    ''' <summary>
    ''' Copies each section of File_Buffer into its global array and always returns 0. The header
    ''' words, the event block and the sequencer block are not read. It reads whatever File_Buffer
    ''' currently holds, which must span at least 18296 bytes.
    ''' </summary>
    Public Function Read_File_Buffer() As Integer
        Dim Current_Value As Integer
        Dim Description_Code(100) As Byte
        Dim Description_Position As Integer
        Dim Current_Column As Integer
        Dim Current_Row As Integer
        For Current_Column = 0 To 9
            Description_Position = Main_File_Description_Offset + Current_Column * 2
            Current_Value = Read_Buffer_Word(File_Buffer, Description_Position)
            ' Splits each word back into two bytes, high byte first, rebuilding the 20-byte
            ' description exactly as Fill_File_Buffer packed it.
            Description_Code(Current_Column * 2) = CByte(Current_Value \ 256)
            Description_Code(Current_Column * 2 + 1) = CByte(Current_Value Mod 256)
        Next
        Now_Control_Description = EN6001.Byte_To_String(Description_Code, 20)
        For Current_Column = 0 To 63
            For Current_Row = 0 To 2 * 24 - 1
                ' Schedule rows sit 96 bytes apart, so row 2, word 5 is at 80 + 192 + 10 = 282.
                Schedule_data(Current_Column, Current_Row) = Read_Buffer_Word(File_Buffer, Main_File_Schedule_Offset + Current_Column * 48 * 2 + Current_Row * 2)
            Next
        Next
        For Current_Column = 0 To 15
            Counter_Data(Current_Column) = Read_Buffer_Word(File_Buffer, Main_File_Counter_Offset + Current_Column * 2)
        Next
        For Current_Column = 0 To 47
            Stepper_Data(Current_Column) = Read_Buffer_Word(File_Buffer, Main_File_Stepper_Offset + Current_Column * 2)
        Next
        For Current_Column = 0 To 31
            Config_Data(Current_Column) = Read_Buffer_Word(File_Buffer, Main_File_Config_Offset + Current_Column * 2)
        Next
        For Current_Column = 0 To 15
            Use_Schedule_Data(Current_Column) = Read_Buffer_Word(File_Buffer, Main_File_Internal_Sch_Offset + Current_Column * 2)
        Next
        For Current_Column = 0 To 63
            IOMap_Data(Current_Column) = Read_Buffer_Word(File_Buffer, Main_File_IOMap_Offset + Current_Column * 2)
        Next
        For Current_Column = 0 To 79
            Error_Map_Data(Current_Column) = Read_Buffer_Word(File_Buffer, Main_File_Error_Map_Offset + Current_Column * 2)
        Next
        For Current_Column = 0 To 31
            Calibration_Data(Current_Column) = Read_Buffer_Word(File_Buffer, Main_File_Calibration_Offset + Current_Column * 2)
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Writes the whole image into File_Buffer from offset 0 and returns its length, 18298 bytes
    ''' including the checksum. The iteration count of each block decides where the next block
    ''' lands, so changing any count shifts every later offset constant.
    ''' </summary>
    Public Function Fill_File_Buffer() As Integer
        Dim Total_Length As Integer
        Dim Data_Offset As Integer
        Dim Current_Pointer As Integer
        Dim Row_Index As Integer
        Dim Column_Index As Integer
        Dim Description_Code(100) As Byte
        Current_Pointer = 0
        Data_Offset = 16385 + 8192 + 1
        ' The header is five words: 64, 240, 1, then Data_Offset split in two. Data_Offset is
        ' 24578, so those last two words are 0 and 24578.
        Fill_Buffer_Word(File_Buffer, Current_Pointer, 64)
        Fill_Buffer_Word(File_Buffer, Current_Pointer, 240)
        Fill_Buffer_Word(File_Buffer, Current_Pointer, 1)
        Fill_Buffer_Word(File_Buffer, Current_Pointer, Data_Offset \ 65536) 'A little tricky here. Fill the buffer sequence is 241  and 242,
        Fill_Buffer_Word(File_Buffer, Current_Pointer, Data_Offset Mod 65536) 'must be changed later to meet the real Data Order.
        EN6001.String_To_Byte(Now_Control_Description, 20, Description_Code)
        ' Packs the 20-byte description two bytes per word, high byte first, filling bytes 10 to
        ' 29.
        For Row_Index = 0 To 9
            Fill_Buffer_Word(File_Buffer, Current_Pointer, Description_Code(Row_Index * 2) * 256 + Description_Code(Row_Index * 2 + 1))
        Next

        ' These 25 zero words carry the pointer from 30 to Main_File_Schedule_Offset (80).
        For Row_Index = 0 To 24
            Fill_Buffer_Word(File_Buffer, Current_Pointer, 0)
        Next
        For Row_Index = 0 To 63
            For Column_Index = 0 To 2 * 24 - 1
                Fill_Buffer_Word(File_Buffer, Current_Pointer, Schedule_data(Row_Index, Column_Index))
            Next
        Next
        ' Rows 64 to 99 pad the schedule block out to 100 rows of zeros.
        For Row_Index = 64 To 99
            For Column_Index = 0 To 2 * 24 - 1
                Fill_Buffer_Word(File_Buffer, Current_Pointer, 0)
            Next
        Next

        ' The event block, 100 rows of 32 words, is written entirely as zeros.
        For Row_Index = 0 To 63
            For Column_Index = 0 To 31
                Fill_Buffer_Word(File_Buffer, Current_Pointer, 0)
            Next
        Next

        For Row_Index = 64 To 99
            For Column_Index = 0 To 31
                Fill_Buffer_Word(File_Buffer, Current_Pointer, 0)
            Next
        Next
        For Row_Index = 0 To 15
            Fill_Buffer_Word(File_Buffer, Current_Pointer, Counter_Data(Row_Index))
        Next
        For Row_Index = 0 To 47
            Fill_Buffer_Word(File_Buffer, Current_Pointer, Stepper_Data(Row_Index))
        Next
        For Row_Index = 0 To 31
            Fill_Buffer_Word(File_Buffer, Current_Pointer, Config_Data(Row_Index))
        Next
        For Row_Index = 0 To 15
            Fill_Buffer_Word(File_Buffer, Current_Pointer, Use_Schedule_Data(Row_Index))
        Next

        For Row_Index = 0 To 63
            Fill_Buffer_Word(File_Buffer, Current_Pointer, IOMap_Data(Row_Index))
        Next
        For Row_Index = 64 To 99
            Fill_Buffer_Word(File_Buffer, Current_Pointer, 0)
        Next
        For Row_Index = 0 To 79
            Fill_Buffer_Word(File_Buffer, Current_Pointer, Error_Map_Data(Row_Index))
        Next

        ' The loop variable only counts 16 passes, which write zero words over bytes 16664 to
        ' 16695, just before the sequencer block.
        For Row_Index = Main_File_Schedule_Offset To Main_File_Schedule_Offset + 15
            Fill_Buffer_Word(File_Buffer, Current_Pointer, 0) 'Store New Data
        Next

        ' The sequencer block, 256 rows of 3 words, is all zeros.
        For Row_Index = 0 To 199
            For Column_Index = 0 To 2
                Fill_Buffer_Word(File_Buffer, Current_Pointer, 0)
            Next
        Next
        For Row_Index = 200 To 255
            For Column_Index = 0 To 2
                Fill_Buffer_Word(File_Buffer, Current_Pointer, 0)
            Next
        Next
        For Row_Index = 0 To 31
            Fill_Buffer_Word(File_Buffer, Current_Pointer, Calibration_Data(Row_Index))
        Next

        ' CRC16_Calculation is given File_Buffer, 0 and the 18296 bytes written so far.
        Total_Length = CRC16_Calculation(File_Buffer, 0, Current_Pointer)
        ' Unlike every other word, the checksum is stored low byte first. A value of 4660 is
        ' rewritten as 52 * 256 + 18, so byte 52 is written before byte 18.
        Fill_Buffer_Word(File_Buffer, Current_Pointer, (Total_Length Mod 256) * 256 + (Total_Length \ 256 Mod 256))
        Return Current_Pointer

    End Function
    ''' <summary>
    ''' Loads at most 50000 bytes of the file into the module-level File_Buffer; the Buffer argument
    ''' is not used. It returns the byte count, because Current_Pointer equals Read_Length after the
    ''' loop, and an empty file returns 0. A missing file makes the FileStream constructor throw
    ''' before the Try is reached.
    ''' </summary>
    Public Function Binary_File_Read(ByVal File_Name As String, ByRef Buffer() As Byte) As Integer
        Dim Read_Length As Integer
        Dim Current_Pointer As Integer
        Dim file_stream1 As New FileStream(File_Name, FileMode.Open)
        Read_Length = CInt(file_stream1.Length)
        If Read_Length > 50000 Then
            Read_Length = 50000
        End If
        Try
            For Current_Pointer = 0 To Read_Length - 1
                File_Buffer(Current_Pointer) = CByte(file_stream1.ReadByte)
            Next
        Finally
            file_stream1.Close()
        End Try
        Return Current_Pointer
    End Function

    ''' <summary>
    ''' FileMode.Create replaces any existing file. File_Length bytes are copied from File_Buffer
    ''' rather than from the Buffer argument, normally the length that Fill_File_Buffer returned.
    ''' </summary>
    Public Sub Binary_File_Write(ByVal File_Name As String, ByRef Buffer() As Byte, ByVal File_Length As Integer)
        Dim file_stream1 As New FileStream(File_Name, FileMode.Create)

        Try
            For Current_Pointer As Integer = 0 To File_Length - 1
                file_stream1.WriteByte(File_Buffer(Current_Pointer))
            Next
        Finally
            file_stream1.Close()
        End Try
    End Sub


End Module
