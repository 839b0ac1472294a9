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
End Class
