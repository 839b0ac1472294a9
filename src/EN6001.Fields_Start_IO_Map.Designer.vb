Partial Class EN6001
    Inherits System.Windows.Forms.Form

    Friend WithEvents LinkLabel_Open_File As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_New_File As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Upload As System.Windows.Forms.LinkLabel
    Public WithEvents LinkLabel_Config_Communication As System.Windows.Forms.LinkLabel
    Friend WithEvents Label_Welcome As System.Windows.Forms.Label
    Friend WithEvents Label_What_to_do As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton_New As System.Windows.Forms.ToolStripButton
    Friend WithEvents ComboBox_Resource06 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Resource05 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Resource04 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Resource03 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Resource02 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Resource01 As System.Windows.Forms.ComboBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label_Function1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Input_05 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Input_04 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Input_03 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Input_02 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Input_01 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Input_06 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Input01 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Output_01 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Output_04 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Output_03 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Output_02 As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripButton_Print As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents NumericUpDown_Stepper_Prewarm_Count As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Timer_Communication As System.Windows.Forms.Timer
    Friend WithEvents NumericUpDown_Current_Offset As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Line_Voltage_Monitor As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_AVC As System.Windows.Forms.GroupBox
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_AVC_Nominal_Voltage As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox_Current_Offset_All As System.Windows.Forms.CheckBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Current_Offset As System.Windows.Forms.GroupBox

End Class
