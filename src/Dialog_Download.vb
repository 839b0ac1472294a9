''' <summary>
''' Shows the known controls so the user can pick one as the write target, and writes the in-memory
''' control data to a control block by block. The load handler fills the list from the shared
''' control arrays, and the selection, check box and OK handlers copy the user's choice into shared
''' globals. Send_Whole_Data later reads those globals: Current_Control_IP, Flag_Download_All_Data
''' and Now_Communication_Control_Index. It reports each step on the main EN6001 window and uses
''' Increase_Com_Progress for the progress bar. A cancel flag set here by Cancel_Button is checked
''' before each block is sent.
''' </summary>
Public Class Dialog_Download

    ''' <summary>
    ''' True only while a row in the list is selected, and OK refuses to close without it.
    ''' </summary>
    Dim Control_Select_Status As Boolean = False

    Private Sub Dialog_Download_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Count As Integer
        Dim Item As ListViewItem

        ListView_Download.Items.Clear()

        ' Cleared first so a stale index left from an earlier opening does not count as a
        ' selection unless it matches a listed control below.
        Control_Select_Status = False
        If Flag_Download_All_Data = False Then
            CheckBox_Download_All.Checked = False
        Else
            CheckBox_Download_All.Checked = True
        End If

        ' With no controls the list stays empty and no selection can exist, so OK shows only the
        ' prompt.
        If Control_Amount > 0 Then

            For Count = 0 To Control_Amount - 1

                ' Row Count holds the IP, and Count is also passed as the item's image index; the
                ' description goes in the second column.
                Item = New ListViewItem(Control_IP(Count).ToString, Count)
                Item.SubItems.Add(Control_Description(Count))
                ListView_Download.Items.Add(Item)

                ' Restores the previous choice. If Index_control_selected is outside 0 to
                ' Control_Amount - 1, no row is selected and the status stays False.
                If Count = Index_control_selected Then
                    ListView_Download.Items(Count).Selected = True
                    Control_Select_Status = True
                Else
                    ListView_Download.Items(Count).Selected = False
                End If

            Next

        End If

        ListView_Download.Refresh()

        ' Clears any status text left on the main window by an earlier write.
        EN6001.TextBox_Status.Text = ""

    End Sub


    ''' <summary>
    ''' Advances the shared step counter and shows it as a percent of the 70 steps of a full
    ''' write. For example, 35 steps gives 35 * 100 / 70 = 50.
    ''' </summary>
    Sub Increase_Com_Progress(ByRef Progress_Data As Integer)

        Dim Progress_Value As Integer

        Progress_Data = Progress_Data + 1

        ' "/" yields a Double that is stored in an Integer, so the result is rounded rather than
        ' truncated: 1 step gives 100 / 70 = 1.43, which becomes 1.
        Progress_Value = (Progress_Data * 100) / 70

        ' Send_Whole_Data makes 70 calls: config, use schedule and calibration, then 64 schedules,
        ' then counter, stepper and IO map. The last call gives exactly 100, and this cap keeps
        ' any extra call within the progress bar's range.
        If Progress_Value > 100 Then Progress_Value = 100

        EN6001.ProgressBar_Com_All_Data.Value = Progress_Value

    End Sub


    ''' <summary>
    ''' Returns 0 when every block succeeds and 1 on any communication error, wrong control type or
    ''' cancel. No return type is declared, so the value comes back as an Object.
    ''' </summary>
    Function Send_Whole_Data(ByVal Communication_Type As Integer, ByVal Control_IP As String)
        Dim Count As Integer
        Dim X As Integer
        Dim Result As Integer
        Dim Data_Change As Boolean
        Dim Progress_Data As Integer = 0

        EN6001.TextBox_Status.Text = "Write ...... "
        EN6001.ProgressBar_Com_All_Data.Value = 0
        EN6001.ProgressBar_Com_All_Data.Visible = True

        Flag_Cancel_Communication = False
        ' Each exit path below sets this back to False and hides the progress bar, so both must be
        ' restored on any new exit added here.
        Communication_In_Progress = True

        Result = Get_Control_Description(Control_IP)

        If Result = 0 Then
            ' A reply is accepted only when the reported control type is &H40 or &H0; any other
            ' type stops the write before anything is sent.
            If Buffer_Control_Type <> &H40 And Buffer_Control_Type <> &H0 Then
                EN6001.TextBox_Status.Text = "Communication error: Wrong control"
                Communication_In_Progress = False
                EN6001.ProgressBar_Com_All_Data.Visible = False
                Return 1
            End If
        Else
            EN6001.TextBox_Status.Text = "Communication error "
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1 'error
        End If


        ' The description is always sent, even when nothing else has changed. On success the local
        ' description list and the main window title are updated for that control index.
        Result = Send_Control_Description(Now_Communication_Control_Index, Control_IP)

        If Result = 0 Then
            Control_Description(Now_Communication_Control_Index) = Now_Control_Description
            EN6001.Updata_Control_Title(Now_Communication_Control_Index)
        Else
            EN6001.TextBox_Status.Text = "Communication error "
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1 'error
        End If



        '------------------------------------ config data -------------------------------------------
        Data_Change = False
        For Count = 0 To 31 Step 1
            ' Compares the loaded image with the current values and stops at the first difference;
            ' one difference is enough to resend the whole 32-entry block.
            If LoadImg_Config_Data(Count) <> Config_Data(Count) Then
                Data_Change = True
                Exit For
            End If
        Next

        ' And binds tighter than Or, so the block is sent if any one of these holds: a change or
        ' earlier failure with an owner set, download-all checked, no owner yet (Data_Owner = 0),
        ' or a different control IP from the last write. For example, Data_Owner = 2, same IP, no
        ' change and download-all off means the block is skipped.
        If (Data_Change Or Upload_All_Fail) And Data_Owner <> 0 Or Flag_Download_All_Data Or Data_Owner = 0 Or Previous_Control_IP <> Current_Control_IP Then
            EN6001.TextBox_Status.Text = "Write Config data"

            ' Cancel is checked only just before a block that would be sent. A cancel during
            ' skipped blocks takes effect at the next block that needs sending, or not at all. On
            ' cancel the status keeps the "Write ..." text.
            If Flag_Cancel_Communication = True Then
                Communication_In_Progress = False
                EN6001.ProgressBar_Com_All_Data.Visible = False
                Return 1 'error
            End If

            Result = Send_Config(Communication_Type, Control_IP)

            If Result <> 0 Then
                EN6001.TextBox_Status.Text = "Communication error "
                Communication_In_Progress = False
                EN6001.ProgressBar_Com_All_Data.Visible = False
                Return 1 'error
            End If

        End If


        ' Progress advances whether or not the block was sent, so the bar always reaches the same
        ' total.
        Increase_Com_Progress(Progress_Data)


        ''-----------------------------------------------------------------use schedule 
        Data_Change = False
        For Count = 0 To 15 Step 1
            If LoadImg_Use_Schedule_Data(Count) <> Use_Schedule_Data(Count) Then
                Data_Change = True
                Exit For
            End If
        Next

        ' Same send rule as the config block, applied to the 16-entry use schedule.
        If (Data_Change Or Upload_All_Fail) And Data_Owner <> 0 Or Flag_Download_All_Data Or Data_Owner = 0 Or Previous_Control_IP <> Current_Control_IP Then

            EN6001.TextBox_Status.Text = "Write use schedule data"

            If Flag_Cancel_Communication = True Then
                Communication_In_Progress = False
                EN6001.ProgressBar_Com_All_Data.Visible = False
                Return 1 'error
            End If

            Result = Send_Use_Schedule(Control_IP)

            If Result <> 0 Then
                EN6001.TextBox_Status.Text = "Communication error "
                Communication_In_Progress = False
                EN6001.ProgressBar_Com_All_Data.Visible = False
                Return 1 'error
            End If

        End If

        Increase_Com_Progress(Progress_Data)

        '---------------------------------- calibration data -------------------------------------------------------------------
        Data_Change = False
        For Count = 0 To 31 Step 1
            If LoadImg_Calibration_Data(Count) <> Calibration_Data(Count) Then
                Data_Change = True
                Exit For
            End If
        Next

        ' Same send rule, applied to the 32 calibration entries.
        If (Data_Change Or Upload_All_Fail) And Data_Owner <> 0 Or Flag_Download_All_Data Or Data_Owner = 0 Or Previous_Control_IP <> Current_Control_IP Then
            EN6001.TextBox_Status.Text = "Write Calibration data "

            If Flag_Cancel_Communication = True Then
                Communication_In_Progress = False
                EN6001.ProgressBar_Com_All_Data.Visible = False
                Return 1 'error
            End If

            Result = Send_Calibration(Control_IP)

            If Result <> 0 Then
                EN6001.TextBox_Status.Text = "Communication error "
                Communication_In_Progress = False
                EN6001.ProgressBar_Com_All_Data.Visible = False
                Return 1 'error
            End If

        End If
        Increase_Com_Progress(Progress_Data)
        '---------------------------------- schedule  data -------------------------------------------------------------------
        For X = 0 To 63 Step 1
            ' Reset for each of the 64 schedules, so each schedule of 48 entries is judged and
            ' sent separately.
            Data_Change = False

            For Count = 0 To 47 Step 1
                If LoadImg_Schedule_data(X, Count) <> Schedule_data(X, Count) Then
                    Data_Change = True
                    Exit For
                End If
            Next

            ' An unchanged schedule is skipped on its own while changed ones are still sent. With
            ' download-all checked, all 64 are sent one by one.
            If (Data_Change Or Upload_All_Fail) And Data_Owner <> 0 Or Flag_Download_All_Data Or Data_Owner = 0 Or Previous_Control_IP <> Current_Control_IP Then
                EN6001.TextBox_Status.Text = "Write Schedule " & X.ToString

                If Flag_Cancel_Communication = True Then
                    Communication_In_Progress = False
                    EN6001.ProgressBar_Com_All_Data.Visible = False
                    Return 1 'error
                End If

                Result = Send_Schedule(X, Control_IP)

                If Result <> 0 Then
                    EN6001.TextBox_Status.Text = "Communication error "
                    Communication_In_Progress = False
                    EN6001.ProgressBar_Com_All_Data.Visible = False
                    Return 1 'error
                End If


            End If

            ' One progress step per schedule, so these 64 steps make up most of the 70.
            Increase_Com_Progress(Progress_Data)

        Next
        '----------------------- Counter --------------------
        Data_Change = False
        For Count = 0 To 15 Step 1
            If LoadImg_Counter_Data(Count) <> Counter_Data(Count) Then
                Data_Change = True
                Exit For
            End If
        Next

        ' Same send rule, applied to the 16 counter entries.
        If (Data_Change Or Upload_All_Fail) And Data_Owner <> 0 Or Flag_Download_All_Data Or Data_Owner = 0 Or Previous_Control_IP <> Current_Control_IP Then
            EN6001.TextBox_Status.Text = "Write Counter data"


            If Flag_Cancel_Communication = True Then
                Communication_In_Progress = False
                EN6001.ProgressBar_Com_All_Data.Visible = False
                Return 1 'error
            End If

            Result = Send_Counter(Control_IP)

            If Result <> 0 Then
                EN6001.TextBox_Status.Text = "Communication error "
                Communication_In_Progress = False
                EN6001.ProgressBar_Com_All_Data.Visible = False
                Return 1 'error
            End If

        End If
        Increase_Com_Progress(Progress_Data)


        '----------------------- stepper ----------------
        Data_Change = False
        For Count = 0 To 47 Step 1
            If LoadImg_Stepper_Data(Count) <> Stepper_Data(Count) Then
                Data_Change = True
                Exit For
            End If
        Next

        ' Same send rule, applied to the 48 stepper entries.
        If (Data_Change Or Upload_All_Fail) And Data_Owner <> 0 Or Flag_Download_All_Data Or Data_Owner = 0 Or Previous_Control_IP <> Current_Control_IP Then
            EN6001.TextBox_Status.Text = "Write Stepper data"

            If Flag_Cancel_Communication = True Then
                Communication_In_Progress = False
                EN6001.ProgressBar_Com_All_Data.Visible = False
                Return 1 'error
            End If


            Result = Send_Stepper(Control_IP)

            If Result <> 0 Then
                EN6001.TextBox_Status.Text = "Communication error "
                Communication_In_Progress = False
                EN6001.ProgressBar_Com_All_Data.Visible = False
                Return 1 'error
            End If

        End If
        Increase_Com_Progress(Progress_Data)


        '-----------------------io map -------------------
        Data_Change = False
        For Count = 0 To 63 Step 1
            If LoadImg_IOMap_Data(Count) <> IOMap_Data(Count) Then
                Data_Change = True
                Exit For
            End If
        Next

        ' Same send rule, applied to the 64 IO map entries.
        If (Data_Change Or Upload_All_Fail) And Data_Owner <> 0 Or Flag_Download_All_Data Or Data_Owner = 0 Or Previous_Control_IP <> Current_Control_IP Then
            EN6001.TextBox_Status.Text = "Write IO Map data"

            If Flag_Cancel_Communication = True Then
                Communication_In_Progress = False
                EN6001.ProgressBar_Com_All_Data.Visible = False
                Return 1 'error
            End If

            Result = Send_IOMap(Control_IP)

            If Result <> 0 Then
                EN6001.TextBox_Status.Text = "Communication error "
                Communication_In_Progress = False
                EN6001.ProgressBar_Com_All_Data.Visible = False
                Return 1 'error
            End If

        End If
        Increase_Com_Progress(Progress_Data)

        '---------------------------- error output ---------------------------------------------------------------------------
        Data_Change = False
        ' The 80-entry error output map is compared against Error_Map_Data. No progress step
        ' follows this block, which is why the total is 70.
        For Count = 0 To 79 Step 1
            If LoadImg_Error_Output(Count) <> Error_Map_Data(Count) Then
                Data_Change = True
                Exit For
            End If
        Next

        ' Same send rule as the earlier blocks. This is the last block, so a failure here still
        ' leaves the earlier blocks already written.
        If (Data_Change Or Upload_All_Fail) And Data_Owner <> 0 Or Flag_Download_All_Data Or Data_Owner = 0 Or Previous_Control_IP <> Current_Control_IP Then
            EN6001.TextBox_Status.Text = "Write Error output Map data"

            If Flag_Cancel_Communication = True Then
                Communication_In_Progress = False
                EN6001.ProgressBar_Com_All_Data.Visible = False
                Return 1 'error
            End If

            Result = Send_Error_Output(Control_IP)

            If Result <> 0 Then
                EN6001.TextBox_Status.Text = "Communication error "
                Communication_In_Progress = False
                EN6001.ProgressBar_Com_All_Data.Visible = False
                Return 1 'error
            End If

        End If

        '-------------------------------------------------------------------------------------------------------------------

        Communication_In_Progress = False
        EN6001.TextBox_Status.Text = "Write data done "
        EN6001.ProgressBar_Com_All_Data.Visible = False
        ' This point is reached only when every block succeeded. Clearing the failure flag lets
        ' later writes go back to skipping unchanged blocks.
        Upload_All_Fail = False
        EN6001.Copy_LoadImg()

        ' Type 0 is TCP, so ownership is recorded as 2 along with the IP. Any other type records 1
        ' and leaves Data_Owner_IP as it was.
        If Communication_Type = 0 Then
            Data_Owner = 2 'tcp
            Data_Owner_IP = Current_Control_IP 'Save tcp control IP
        Else
            Data_Owner = 1 'serial
        End If

        ' Later writes to this same IP can skip unchanged blocks. A different IP makes every block
        ' resend.
        Previous_Control_IP = Current_Control_IP

        Return 0
    End Function


    ''' <summary>
    ''' Only records the chosen control and its TCP settings in globals and closes the dialog. The
    ''' write itself happens elsewhere, through Send_Whole_Data.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        If Control_Select_Status = True Then
            Now_Communication_Control_Index = Index_control_selected
            ' The window title shows the selected control's IP in brackets, followed by its
            ' description.
            EN6001.Text = "JALDERA   " & "[" & Control_IP(Now_Communication_Control_Index).ToString & "]" & "   " & Control_Description(Now_Communication_Control_Index)
            Current_Communication_Type = &H0 'tcp
            Current_Control_IP = Control_IP(Now_Communication_Control_Index).ToString
            ' &H3 is the value marked as idle, so the main window sees no transfer under way.
            Now_Communication_Status = &H3 'idle
            EN6001.ToolStrip_Button_Enable(True)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MessageBox.Show("Please select a control to write data")
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' The flag is set before closing, so a write that checks it before its next block will
        ' stop and return 1.
        Flag_Cancel_Communication = True
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ListView_download_ItemSelectionChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles ListView_Download.ItemSelectionChanged
        ' This event fires on deselection too, and then IsSelected is False. Clicking off every
        ' row therefore blocks OK even though the index keeps the last row.
        Index_control_selected = e.ItemIndex
        Control_Select_Status = e.IsSelected
    End Sub

    Private Sub CheckBox_Download_All_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Download_All.CheckedChanged

        If CheckBox_Download_All.Checked = False Then
            Flag_Download_All_Data = False
        Else
            Flag_Download_All_Data = True
        End If
        ' Focus goes back to the list so the selected row stays highlighted after the check box is
        ' clicked.
        ListView_Download.Focus()

    End Sub
End Class
