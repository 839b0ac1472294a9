''' <summary>
''' Shows the map from 48 error codes to error types in a grid, with one shared drop-down list
''' floated over the type cell being edited. Fill_Datagridview_Error_Map builds the grid and
''' attaches the list. It must run once before the other two routines, which only read and restyle
''' the 24 rows it created. Each type cell shows its Error_Map_Data entry, or type 0 in red when
''' Check_ErrorMap_Invalid rejects the stored value.
''' </summary>
Module Module_ErrMap


    ''' <summary>
    ''' Moves the shared combobox over the current type cell and preselects its entry, or hides it
    ''' when another column is current. SelectedIndex relies on the items added by
    ''' Fill_Datagridview_Error_Map; without them, setting it throws.
    ''' </summary>
    Public Sub Load_PO_Map_Combobox(ByRef MF As EN6001)
        Dim Cell_Rect As Rectangle

        If MF.DataGridView_ER_Map.CurrentCell Is Nothing Then
            Exit Sub
        End If

        ' False asks for the whole cell area, not only its visible part. The combobox was added to
        ' the grid's own Controls, so these grid-relative coordinates place it exactly over the
        ' cell.
        Cell_Rect = MF.DataGridView_ER_Map.GetCellDisplayRectangle(MF.DataGridView_ER_Map.CurrentCell.ColumnIndex, MF.DataGridView_ER_Map.CurrentCell.RowIndex, False)

        If MF.DataGridView_ER_Map.CurrentCell.ColumnIndex = 1 Then
            ' Grid row r carries error codes 2r and 2r+1. Column 1 edits the even entry and column
            ' 3 the odd one, so row 5 maps to entries 10 and 11. An entry out of the type list
            ' selects type 0, as the red cell shows.
            MF.Combobox_PO_Map.SelectedIndex = If(Check_ErrorMap_Invalid(Error_Map_Data(MF.DataGridView_ER_Map.CurrentCell.RowIndex * 2), 0), 0, Error_Map_Data(MF.DataGridView_ER_Map.CurrentCell.RowIndex * 2))
            MF.Combobox_PO_Map.Size = Cell_Rect.Size
            MF.Combobox_PO_Map.Top = Cell_Rect.Top
            MF.Combobox_PO_Map.Left = Cell_Rect.Left
            MF.Combobox_PO_Map.Visible = True
        ElseIf MF.DataGridView_ER_Map.CurrentCell.ColumnIndex = 3 Then
            MF.Combobox_PO_Map.SelectedIndex = If(Check_ErrorMap_Invalid(Error_Map_Data(MF.DataGridView_ER_Map.CurrentCell.RowIndex * 2 + 1), 0), 0, Error_Map_Data(MF.DataGridView_ER_Map.CurrentCell.RowIndex * 2 + 1))
            MF.Combobox_PO_Map.Size = Cell_Rect.Size
            MF.Combobox_PO_Map.Top = Cell_Rect.Top
            MF.Combobox_PO_Map.Left = Cell_Rect.Left
            MF.Combobox_PO_Map.Visible = True
        Else
            ' Selecting a description column hides the list so it does not stay over a different
            ' cell.
            MF.Combobox_PO_Map.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Appends items and rows rather than replacing them, so a second call would double both the
    ''' combobox items and the 24 rows.
    ''' </summary>
    Public Sub Fill_Datagridview_Error_Map(ByRef MF As EN6001)
        MF.Combobox_PO_Map.Items.AddRange(Error_Type_List)
        ' DropDownList blocks typed text, so only listed types can be picked.
        MF.Combobox_PO_Map.DropDownStyle = ComboBoxStyle.DropDownList
        MF.DataGridView_ER_Map.Controls.Add(MF.Combobox_PO_Map)
        For Current_Row_Index As Integer = 0 To 23
            ' CInt of a Boolean gives -1 for True and 0 for False, so 0 here means the stored
            ' entry is a valid type from 0 to 2.
            Dim Error_First_Invalid As Integer = CInt(Check_ErrorMap_Invalid(Error_Map_Data(Current_Row_Index * 2), 0))
            Dim Error_First_Index As Integer
            If Error_First_Invalid = 0 Then
                Error_First_Index = Error_Map_Data(Current_Row_Index * 2)
            Else
                Error_First_Index = 0
            End If
            Dim Error_Second_Invalid As Integer = CInt(Check_ErrorMap_Invalid(Error_Map_Data(Current_Row_Index * 2 + 1), 0))
            Dim Error_Second_Index As Integer
            If Error_Second_Invalid = 0 Then
                Error_Second_Index = Error_Map_Data(Current_Row_Index * 2 + 1)
            Else
                Error_Second_Index = 0
            End If
            ' Labels count from 1, so row 5 shows "11:" beside the description for entry 10 and
            ' "12:" beside the one for entry 11. Error_Type_List needs at least three entries to
            ' cover the valid indexes 0 to 2.
            MF.DataGridView_ER_Map.Rows.Add((CStr(Current_Row_Index * 2 + 1) & ": " & Error_Code_Description(Current_Row_Index * 2)), Error_Type_List(Error_First_Index), (CStr(Current_Row_Index * 2 + 2) & ": " & Error_Code_Description(Current_Row_Index * 2 + 1)), Error_Type_List(Error_Second_Index))
            ' Red marks a cell whose stored value was replaced by type 0 for display only;
            ' Error_Map_Data itself keeps the original value.
            If (Error_First_Invalid = 0) Then
                MF.DataGridView_ER_Map.Item(1, Current_Row_Index).Style.ForeColor = Color.Black
            Else : MF.DataGridView_ER_Map.Item(1, Current_Row_Index).Style.ForeColor = Color.Red
            End If
            If (Error_Second_Invalid = 0) Then
                MF.DataGridView_ER_Map.Item(3, Current_Row_Index).Style.ForeColor = Color.Black
            Else : MF.DataGridView_ER_Map.Item(3, Current_Row_Index).Style.ForeColor = Color.Red
            End If

        Next Current_Row_Index

    End Sub

    ''' <summary>
    ''' Refreshes the same 24 rows in place after Error_Map_Data changes, for instance after
    ''' Read_File_Buffer, using the same valid and red rules. It adds no rows, so the grid must
    ''' already be filled or Item throws.
    ''' </summary>
    Public Sub Load_Error_Output_Page(ByRef MF As EN6001)
        For Current_Row_Index As Integer = 0 To 23
            If Not Check_ErrorMap_Invalid(Error_Map_Data(Current_Row_Index * 2), 0) Then
                MF.DataGridView_ER_Map.Item(1, Current_Row_Index).Value = Error_Type_List(Error_Map_Data(Current_Row_Index * 2))
                MF.DataGridView_ER_Map.Item(1, Current_Row_Index).Style.ForeColor = Color.Black
            Else
                MF.DataGridView_ER_Map.Item(1, Current_Row_Index).Value = Error_Type_List(0)
                MF.DataGridView_ER_Map.Item(1, Current_Row_Index).Style.ForeColor = Color.Red
            End If
            If Not Check_ErrorMap_Invalid(Error_Map_Data(Current_Row_Index * 2 + 1), 0) Then
                MF.DataGridView_ER_Map.Item(3, Current_Row_Index).Value = Error_Type_List(Error_Map_Data(Current_Row_Index * 2 + 1))
                MF.DataGridView_ER_Map.Item(3, Current_Row_Index).Style.ForeColor = Color.Black
            Else
                MF.DataGridView_ER_Map.Item(3, Current_Row_Index).Value = Error_Type_List(0)
                MF.DataGridView_ER_Map.Item(3, Current_Row_Index).Style.ForeColor = Color.Red
            End If
        Next

    End Sub

End Module
