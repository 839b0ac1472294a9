Partial Class EN6001
    Inherits System.Windows.Forms.Form

    Friend WithEvents OvalShape_HW_Out07 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out08 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out06 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out05 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out13 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out14 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out16 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out15 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out11 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out12 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out10 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out01 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_START2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_START4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_START3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_NW As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_PS As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_TLS As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_ES As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_START1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out25 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out18 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out20 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out19 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out23 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out24 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out22 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out21 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out29 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out30 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out32 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out31 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out27 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out28 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out26 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_Out17 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_In25 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_In18 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_In20 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_In19 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_In23 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_In24 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_In22 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_In21 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_In29 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_In30 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_In32 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_In31 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_In27 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_In28 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_In26 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape_HW_In17 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Label_Cycle_Mode As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Cycle_Mode As System.Windows.Forms.ComboBox
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    '-----------------------------------------------------
    ' Ver4..3g Add Error Map Panel
    '-----------------------------------------------------
    Friend WithEvents TabPage_Error_Map As System.Windows.Forms.TabPage


    Friend WithEvents DataGridView_ER_Map As System.Windows.Forms.DataGridView
    Friend WithEvents OpenFileDialog_main As System.Windows.Forms.OpenFileDialog

    Friend WithEvents SaveFileDialog_Weld_Log As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog_Error_Log As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TabPage_Start As System.Windows.Forms.TabPage

End Class
