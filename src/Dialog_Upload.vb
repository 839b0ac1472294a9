''' <summary>
''' Lists the known controls, lets the user pick one to upload from, and reads that control's full
''' data set into the application. Load fills the list from the shared Control_IP,
''' Control_Description and Control_Amount arrays and preselects Index_control_selected. The
''' selection handler keeps that index and Control_Select_Status current, and OK copies them into
''' the shared current-control state. Get_Whole_Data then reads each data block in a fixed order,
''' advancing the EN6001 progress bar and status text. It stops with 1 on the first failure or when
''' Flag_Cancel_Communication is set, which Cancel does.
''' </summary>
Public Class Dialog_Upload
    ''' <summary>
    ''' True only while a list item is selected; OK refuses to proceed without it.
    ''' </summary>
    Dim Control_Select_Status As Boolean = False

    Private Sub Dialog_Upload_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ListViewItem_Upload As ListViewItem
        Dim i As Integer
        ListView_UpLoad.Items.Clear()
        Control_Select_Status = False
        ' With no controls the list stays empty and the status stays False, so OK only shows the
        ' prompt.
        If Control_Amount > 0 Then
            For i = 0 To Control_Amount - 1
                ' The list was just cleared, so item i is at index i; the Selected lookups below
                ' rely on that.
                ListViewItem_Upload = New ListViewItem(Control_IP(i).ToString, i)
                ListViewItem_Upload.SubItems.Add(Control_Description(i))
                ListView_UpLoad.Items.Add(ListViewItem_Upload)
                ' Reselects the control chosen last time the dialog was used.
                If i = Index_control_selected Then
                    ListView_UpLoad.Items(i).Selected = True
                    Control_Select_Status = True
                Else
                    ListView_UpLoad.Items(i).Selected = False
                End If
            Next
        End If
        ListView_UpLoad.Focus()
        ListView_UpLoad.Refresh()

        EN6001.TextBox_Status.Text = ""

    End Sub

    ''' <summary>
    ''' Progress_Data is ByRef, so each call advances the caller's counter and successive calls from
    ''' Get_Whole_Data accumulate.
    ''' </summary>
    Public Sub Increase_Com_Progress(ByRef Progress_Data As Integer)
        Dim Count As Integer

        Progress_Data = Progress_Data + 1
        ' A full read counts 71 steps. VB "/" divides as floating point and the Integer
        ' assignment rounds, so step 3 gives 300 / 71 = 4.2, which becomes 4.
        Count = Progress_Data * 100 / 71
        ' Clamped so the bar never goes past 100, even if more than 71 steps are counted.
        If Count > 100 Then
            Count = 100
        End If
        EN6001.ProgressBar_Com_All_Data.Value = Count

    End Sub

    ''' <summary>
    ''' Returns 0 on success and 1 on any failure or cancel, with no declared type. Every exit
    ''' clears Communication_In_Progress and hides the progress bar.
    ''' </summary>
    Public Function Get_Whole_Data(ByVal Communication_Type As Integer, ByVal Control_IP As String)
        Dim Communication_Step As Integer
        Dim Result As Integer

        Communication_Step = 0
        EN6001.TextBox_Status.Text = "Read data from control ...... "
        EN6001.ProgressBar_Com_All_Data.Value = Communication_Step
        EN6001.ProgressBar_Com_All_Data.Visible = True
        ' Clears any earlier cancel request. The flag is only checked between steps, so a read
        ' already started runs to completion.
        Flag_Cancel_Communication = False
        Communication_In_Progress = True

        EN6001.TextBox_Status.Text = "Read Control description"
        If Flag_Cancel_Communication = True Then
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1
        End If

        Result = Get_Control_Description(Control_IP)
        If Result = 0 Then
            EN6001.Load_Control_Description()
            ' Only control type 64 or 0 is accepted after the description read; any other value
            ' aborts as a wrong control.
            If Buffer_Control_Type <> 64 Then
                If Buffer_Control_Type <> 0 Then
                    EN6001.TextBox_Status.Text = "Communication error: Wrong control"
                    Communication_In_Progress = False
                    EN6001.ProgressBar_Com_All_Data.Visible = False
                    Return 1
                End If
            End If
        Else
            EN6001.TextBox_Status.Text = "Communication error "
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1
        End If

        Increase_Com_Progress(Communication_Step)
        ' Stays True on every later failure path and is cleared only after all reads succeed. A
        ' failure before this point leaves it unchanged.
        Upload_All_Fail = True
        EN6001.TextBox_Status.Text = "Read Config data"
        If Flag_Cancel_Communication = True Then
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1
        End If

        ' Only the config read receives Communication_Type.
        Result = Get_Config(Communication_Type, Control_IP)
        If Result <> 0 Then
            EN6001.TextBox_Status.Text = "Communication error "
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1
        End If
        Increase_Com_Progress(Communication_Step)

        'Read data from use schedule information 
        EN6001.TextBox_Status.Text = "Read Use Schedule data"
        If Flag_Cancel_Communication = True Then
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1
        End If

        Result = Get_Use_Schedule(Control_IP)
        If Result <> 0 Then
            EN6001.TextBox_Status.Text = "Communication error "
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1
        End If
        Increase_Com_Progress(Communication_Step)

        'Read data from Control 
        EN6001.TextBox_Status.Text = "Read Calibration data "
        If Flag_Cancel_Communication = True Then
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1
        End If

        Result = Get_Calibration(Control_IP)
        If Result <> 0 Then
            EN6001.TextBox_Status.Text = "Communication error "
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1
        End If
        Increase_Com_Progress(Communication_Step)

        'Read data from Schedule information
        Dim Schedule_Index As Integer
        ' Reads schedules 0 to 63. Each one adds a progress step, 64 of the 71 in total.
        For Schedule_Index = 0 To 63
            EN6001.TextBox_Status.Text = "Read Schedule " + Schedule_Index.ToString
            If Flag_Cancel_Communication = True Then
                Communication_In_Progress = False
                EN6001.ProgressBar_Com_All_Data.Visible = False
                Return 1
            End If

            Result = Get_Schedule(Schedule_Index, Control_IP)
            If Result <> 0 Then
                EN6001.TextBox_Status.Text = "Communication error "
                Communication_In_Progress = False
                EN6001.ProgressBar_Com_All_Data.Visible = False
                Return 1
            End If
            Increase_Com_Progress(Communication_Step)
        Next
        ' Refreshes the schedule page for whichever schedule number the EN6001 spinner currently
        ' shows.
        Load_Schedule_Page(EN6001, Convert.ToInt16(EN6001.NumericUpDown_Schedule_Number.Value))

        'Read data from Counter information
        If Flag_Cancel_Communication = True Then
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1
        End If
        EN6001.TextBox_Status.Text = "Read Counter data"
        Result = Get_Counter(Control_IP)
        If Result <> 0 Then
            EN6001.TextBox_Status.Text = "Communication error "
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1
        End If
        ' Counter, stepper and IO map each add one step. After IO map the count reaches 71, and 71
        ' * 100 / 71 gives exactly 100.
        Increase_Com_Progress(Communication_Step)

        'Read data from Stepper information
        If Flag_Cancel_Communication = True Then
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1
        End If
        EN6001.TextBox_Status.Text = "Read Stepper data"
        Result = Get_Stepper(Control_IP)
        If Result <> 0 Then
            EN6001.TextBox_Status.Text = "Communication error "
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1
        End If
        Increase_Com_Progress(Communication_Step)

        'Read data from IO Map information
        If Flag_Cancel_Communication = True Then
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1
        End If
        EN6001.TextBox_Status.Text = "Read IO Map data"
        Result = Get_IOMap(Control_IP)
        If Result <> 0 Then
            EN6001.TextBox_Status.Text = "Communication error "
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1
        End If
        Increase_Com_Progress(Communication_Step)

        'Read data from Error Output Map information
        If Flag_Cancel_Communication = True Then
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1
        End If
        EN6001.TextBox_Status.Text = "Read Error output Map data"
        ' No progress step follows this read, since the bar already stands at 100.
        Result = Get_Error_Output(Control_IP)
        If Result <> 0 Then
            EN6001.TextBox_Status.Text = "Communication error "
            Communication_In_Progress = False
            EN6001.ProgressBar_Com_All_Data.Visible = False
            Return 1
        End If

        Communication_In_Progress = False
        EN6001.TextBox_Status.Text = "Read data done "
        EN6001.ProgressBar_Com_All_Data.Visible = False

        ' Runs only after every read has succeeded.
        EN6001.Copy_DiskImg()   ' backup disk image
        ' Type 0 sets owner 2 and records Data_Owner_IP from Current_Control_IP rather than the
        ' Control_IP argument. Any other type sets owner 1 and leaves Data_Owner_IP as it was.
        If Communication_Type = 0 Then
            Data_Owner = 2
            Data_Owner_IP = Current_Control_IP
        Else
            Data_Owner = 1
        End If
        Upload_All_Fail = False
        Previous_Control_IP = Current_Control_IP
        Return 0
    End Function

    ''' <summary>
    ''' Upload_Require is True only for the duration of this handler and is reset at the end, even
    ''' after Close.
    ''' </summary>
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Upload_Require = True
        If Control_Select_Status = True Then
            ' The index comes from the selection handler, which holds the item last selected.
            Now_Communication_Control_Index = Index_control_selected
            EN6001.Text = "JALDERA   [" + Control_IP(Now_Communication_Control_Index).ToString + "]   " + Control_Description(Now_Communication_Control_Index)
            Current_Communication_Type = 0
            Current_Control_IP = Control_IP(Index_control_selected).ToString
            Now_Communication_Status = 2
            EN6001.ToolStrip_Button_Enable(True)
            ' Switches away from the first tab so a data page is shown.
            If EN6001.TabControl1.SelectedIndex = 0 Then
                EN6001.TabControl1.SelectedIndex = 1
            End If
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            ' The dialog stays open so the user can select an item and retry.
            MessageBox.Show("Please select a control to upload data")
        End If
        Upload_Require = False
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        ' Get_Whole_Data checks this flag before each read step and stops at the next check.
        Flag_Cancel_Communication = True
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fires for deselection too. When another item is clicked, the old item's deselect arrives
    ''' before the new item's select, so the handler ends holding the new index and True.
    ''' </summary>
    Private Sub ListView_Upload_ItemSelectionChanged(sender As Object, e As ListViewItemSelectionChangedEventArgs) Handles ListView_UpLoad.ItemSelectionChanged
        Index_control_selected = e.ItemIndex
        Control_Select_Status = e.IsSelected
    End Sub

End Class
