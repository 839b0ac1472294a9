Imports System.Windows
Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.ComponentModel
Imports System.IO.Ports
Imports Microsoft.VisualBasic.PowerPacks.ShapeContainer
Imports System.Windows.Threading
Imports System.Collections.Generic
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class EN6001
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EN6001))
        'OvalShape_HW_In22
        Me.OvalShape_HW_In22.Location = New System.Drawing.Point(38, 139)
        Me.OvalShape_HW_In22.Name = "OvalShape_HW_In22"
        Me.OvalShape_HW_In22.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In21
        Me.OvalShape_HW_In21.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In21.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In21.BorderWidth = 2
        Me.OvalShape_HW_In21.Location = New System.Drawing.Point(38, 114)
        Me.OvalShape_HW_In21.Name = "OvalShape_HW_In21"
        Me.OvalShape_HW_In21.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In29
        Me.OvalShape_HW_In29.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In29.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In29.BorderWidth = 2
        Me.OvalShape_HW_In29.Location = New System.Drawing.Point(38, 314)
        Me.OvalShape_HW_In29.Name = "OvalShape_HW_In29"
        Me.OvalShape_HW_In29.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In30
        Me.OvalShape_HW_In30.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In30.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In30.BorderWidth = 2
        Me.OvalShape_HW_In30.Location = New System.Drawing.Point(38, 339)
        Me.OvalShape_HW_In30.Name = "OvalShape_HW_In30"
        Me.OvalShape_HW_In30.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In32
        Me.OvalShape_HW_In32.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In32.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In32.BorderWidth = 2
        Me.OvalShape_HW_In32.Location = New System.Drawing.Point(38, 389)
        Me.OvalShape_HW_In32.Name = "OvalShape_HW_In32"
        Me.OvalShape_HW_In32.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In31
        Me.OvalShape_HW_In31.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In31.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In31.BorderWidth = 2
        Me.OvalShape_HW_In31.Location = New System.Drawing.Point(38, 364)
        Me.OvalShape_HW_In31.Name = "OvalShape_HW_In31"
        Me.OvalShape_HW_In31.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In27
        Me.OvalShape_HW_In27.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In27.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In27.BorderWidth = 2
        Me.OvalShape_HW_In27.Location = New System.Drawing.Point(38, 264)
        Me.OvalShape_HW_In27.Name = "OvalShape_HW_In27"
        Me.OvalShape_HW_In27.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In28
        Me.OvalShape_HW_In28.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In28.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In28.BorderWidth = 2
        Me.OvalShape_HW_In28.Location = New System.Drawing.Point(38, 289)
        Me.OvalShape_HW_In28.Name = "OvalShape_HW_In28"
        Me.OvalShape_HW_In28.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In26
        Me.OvalShape_HW_In26.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In26.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In26.BorderWidth = 2
        Me.OvalShape_HW_In26.Location = New System.Drawing.Point(38, 239)
        Me.OvalShape_HW_In26.Name = "OvalShape_HW_In26"
        Me.OvalShape_HW_In26.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In17
        Me.OvalShape_HW_In17.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In17.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In17.BorderWidth = 2
        Me.OvalShape_HW_In17.Location = New System.Drawing.Point(38, 15)
        Me.OvalShape_HW_In17.Name = "OvalShape_HW_In17"
        Me.OvalShape_HW_In17.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_Out09
        Me.OvalShape_HW_Out09.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out09.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out09.BorderWidth = 2
        Me.OvalShape_HW_Out09.Location = New System.Drawing.Point(38, 214)
        Me.OvalShape_HW_Out09.Name = "OvalShape_HW_Out09"
        Me.OvalShape_HW_Out09.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_Out02
        Me.OvalShape_HW_Out02.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out02.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out02.BorderWidth = 2
        Me.OvalShape_HW_Out02.Location = New System.Drawing.Point(38, 39)
        Me.OvalShape_HW_Out02.Name = "OvalShape_HW_Out02"
        Me.OvalShape_HW_Out02.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_Out04
        Me.OvalShape_HW_Out04.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out04.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out04.BorderWidth = 2
        Me.OvalShape_HW_Out04.Location = New System.Drawing.Point(38, 89)
        Me.OvalShape_HW_Out04.Name = "OvalShape_HW_Out04"
        Me.OvalShape_HW_Out04.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_Out03
        Me.OvalShape_HW_Out03.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out03.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out03.BorderWidth = 2
        Me.OvalShape_HW_Out03.Location = New System.Drawing.Point(38, 64)
        Me.OvalShape_HW_Out03.Name = "OvalShape_HW_Out03"
        Me.OvalShape_HW_Out03.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_Out07
        Me.OvalShape_HW_Out07.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out07.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out07.BorderWidth = 2
        Me.OvalShape_HW_Out07.Location = New System.Drawing.Point(38, 164)
        Me.OvalShape_HW_Out07.Name = "OvalShape_HW_Out07"
        Me.OvalShape_HW_Out07.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_Out08
        Me.OvalShape_HW_Out08.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out08.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out08.BorderWidth = 2
        Me.OvalShape_HW_Out08.Location = New System.Drawing.Point(38, 189)
        Me.OvalShape_HW_Out08.Name = "OvalShape_HW_Out08"
        Me.OvalShape_HW_Out08.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_Out06
        Me.OvalShape_HW_Out06.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out06.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out06.BorderWidth = 2
        Me.OvalShape_HW_Out06.Location = New System.Drawing.Point(38, 139)
        Me.OvalShape_HW_Out06.Name = "OvalShape_HW_Out06"
        Me.OvalShape_HW_Out06.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_Out05
        Me.OvalShape_HW_Out05.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out05.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out05.BorderWidth = 2
        Me.OvalShape_HW_Out05.Location = New System.Drawing.Point(38, 114)
        Me.OvalShape_HW_Out05.Name = "OvalShape_HW_Out05"
        Me.OvalShape_HW_Out05.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_Out13
        Me.OvalShape_HW_Out13.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out13.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out13.BorderWidth = 2
        Me.OvalShape_HW_Out13.Location = New System.Drawing.Point(38, 314)
        Me.OvalShape_HW_Out13.Name = "OvalShape_HW_Out13"
        Me.OvalShape_HW_Out13.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_Out14
        Me.OvalShape_HW_Out14.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out14.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out14.BorderWidth = 2
        Me.OvalShape_HW_Out14.Location = New System.Drawing.Point(38, 339)
        Me.OvalShape_HW_Out14.Name = "OvalShape_HW_Out14"
        Me.OvalShape_HW_Out14.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_Out16
        Me.OvalShape_HW_Out16.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out16.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out16.BorderWidth = 2
        Me.OvalShape_HW_Out16.Location = New System.Drawing.Point(38, 389)
        Me.OvalShape_HW_Out16.Name = "OvalShape_HW_Out16"
        Me.OvalShape_HW_Out16.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_Out15
        Me.OvalShape_HW_Out15.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out15.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out15.BorderWidth = 2
        Me.OvalShape_HW_Out15.Location = New System.Drawing.Point(38, 364)
        Me.OvalShape_HW_Out15.Name = "OvalShape_HW_Out15"
        Me.OvalShape_HW_Out15.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_Out11
        Me.OvalShape_HW_Out11.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out11.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out11.BorderWidth = 2
        Me.OvalShape_HW_Out11.Location = New System.Drawing.Point(38, 264)
        Me.OvalShape_HW_Out11.Name = "OvalShape_HW_Out11"
        Me.OvalShape_HW_Out11.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_Out12
        Me.OvalShape_HW_Out12.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out12.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out12.BorderWidth = 2
        Me.OvalShape_HW_Out12.Location = New System.Drawing.Point(38, 289)
        Me.OvalShape_HW_Out12.Name = "OvalShape_HW_Out12"
        Me.OvalShape_HW_Out12.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_Out10
        Me.OvalShape_HW_Out10.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out10.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out10.BorderWidth = 2
        Me.OvalShape_HW_Out10.Location = New System.Drawing.Point(38, 239)
        Me.OvalShape_HW_Out10.Name = "OvalShape_HW_Out10"
        Me.OvalShape_HW_Out10.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_Out01
        Me.OvalShape_HW_Out01.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out01.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out01.BorderWidth = 2
        Me.OvalShape_HW_Out01.Location = New System.Drawing.Point(38, 15)
        Me.OvalShape_HW_Out01.Name = "OvalShape_HW_Out01"
        Me.OvalShape_HW_Out01.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In09
        Me.OvalShape_HW_In09.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In09.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In09.BorderWidth = 2
        Me.OvalShape_HW_In09.Location = New System.Drawing.Point(38, 215)
        Me.OvalShape_HW_In09.Name = "OvalShape_HW_In09"
        Me.OvalShape_HW_In09.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In02
        Me.OvalShape_HW_In02.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In02.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In02.BorderWidth = 2
        Me.OvalShape_HW_In02.Location = New System.Drawing.Point(38, 40)
        Me.OvalShape_HW_In02.Name = "OvalShape_HW_In02"
        Me.OvalShape_HW_In02.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In04
        Me.OvalShape_HW_In04.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In04.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In04.BorderWidth = 2
        Me.OvalShape_HW_In04.Location = New System.Drawing.Point(38, 90)
        Me.OvalShape_HW_In04.Name = "OvalShape_HW_In04"
        Me.OvalShape_HW_In04.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In03
        Me.OvalShape_HW_In03.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In03.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In03.BorderWidth = 2
        Me.OvalShape_HW_In03.Location = New System.Drawing.Point(38, 65)
        Me.OvalShape_HW_In03.Name = "OvalShape_HW_In03"
        Me.OvalShape_HW_In03.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In07
        Me.OvalShape_HW_In07.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In07.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In07.BorderWidth = 2
        Me.OvalShape_HW_In07.Location = New System.Drawing.Point(38, 165)
        Me.OvalShape_HW_In07.Name = "OvalShape_HW_In07"
        Me.OvalShape_HW_In07.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In08
        Me.OvalShape_HW_In08.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In08.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In08.BorderWidth = 2
        Me.OvalShape_HW_In08.Location = New System.Drawing.Point(38, 190)
        Me.OvalShape_HW_In08.Name = "OvalShape_HW_In08"
        Me.OvalShape_HW_In08.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In06
        Me.OvalShape_HW_In06.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In06.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In06.BorderWidth = 2
        Me.OvalShape_HW_In06.Location = New System.Drawing.Point(38, 140)
        Me.OvalShape_HW_In06.Name = "OvalShape_HW_In06"
        Me.OvalShape_HW_In06.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In05
        Me.OvalShape_HW_In05.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In05.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In05.BorderWidth = 2
        Me.OvalShape_HW_In05.Location = New System.Drawing.Point(38, 115)
        Me.OvalShape_HW_In05.Name = "OvalShape_HW_In05"
        Me.OvalShape_HW_In05.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In13
        Me.OvalShape_HW_In13.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In13.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In13.BorderWidth = 2
        Me.OvalShape_HW_In13.Location = New System.Drawing.Point(38, 315)
        Me.OvalShape_HW_In13.Name = "OvalShape_HW_In13"
        Me.OvalShape_HW_In13.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In14
        Me.OvalShape_HW_In14.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In14.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In14.BorderWidth = 2
        Me.OvalShape_HW_In14.Location = New System.Drawing.Point(38, 340)
        Me.OvalShape_HW_In14.Name = "OvalShape_HW_In14"
        Me.OvalShape_HW_In14.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In16
        Me.OvalShape_HW_In16.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In16.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In16.BorderWidth = 2
        Me.OvalShape_HW_In16.Location = New System.Drawing.Point(38, 390)
        Me.OvalShape_HW_In16.Name = "OvalShape_HW_In16"
        Me.OvalShape_HW_In16.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In15
        Me.OvalShape_HW_In15.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In15.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In15.BorderWidth = 2
        Me.OvalShape_HW_In15.Location = New System.Drawing.Point(38, 365)
        Me.OvalShape_HW_In15.Name = "OvalShape_HW_In15"
        Me.OvalShape_HW_In15.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In11
        Me.OvalShape_HW_In11.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In11.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In11.BorderWidth = 2
        Me.OvalShape_HW_In11.Location = New System.Drawing.Point(38, 265)
        Me.OvalShape_HW_In11.Name = "OvalShape_HW_In11"
        Me.OvalShape_HW_In11.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In12
        Me.OvalShape_HW_In12.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In12.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In12.BorderWidth = 2
        Me.OvalShape_HW_In12.Location = New System.Drawing.Point(38, 290)
        Me.OvalShape_HW_In12.Name = "OvalShape_HW_In12"
        Me.OvalShape_HW_In12.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In10
        Me.OvalShape_HW_In10.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In10.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In10.BorderWidth = 2
        Me.OvalShape_HW_In10.Location = New System.Drawing.Point(38, 240)
        Me.OvalShape_HW_In10.Name = "OvalShape_HW_In10"
        Me.OvalShape_HW_In10.Size = New System.Drawing.Size(15, 15)
        'OvalShape_HW_In01
        Me.OvalShape_HW_In01.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In01.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In01.BorderWidth = 2
        Me.OvalShape_HW_In01.Location = New System.Drawing.Point(38, 15)
        Me.OvalShape_HW_In01.Name = "OvalShape_HW_In01"
        Me.OvalShape_HW_In01.Size = New System.Drawing.Size(15, 15)
        'Button_Communication_In_Progress
        Me.Button_Communication_In_Progress.BackColor = System.Drawing.Color.Blue
        Me.Button_Communication_In_Progress.Enabled = False
        Me.Button_Communication_In_Progress.Location = New System.Drawing.Point(957, 665)
        Me.Button_Communication_In_Progress.Name = "Button_Communication_In_Progress"
        Me.Button_Communication_In_Progress.Size = New System.Drawing.Size(20, 15)
        Me.Button_Communication_In_Progress.TabIndex = 127
        Me.Button_Communication_In_Progress.UseVisualStyleBackColor = False
        'ImageList1
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "1_Red.bmp")
        Me.ImageList1.Images.SetKeyName(1, "1_Green.bmp")
        Me.ImageList1.Images.SetKeyName(2, "2_Red.bmp")
        Me.ImageList1.Images.SetKeyName(3, "2_green.bmp")
        Me.ImageList1.Images.SetKeyName(4, "3_red.JPG")
        Me.ImageList1.Images.SetKeyName(5, "3_green.JPG")
        Me.ImageList1.Images.SetKeyName(6, "4_red.JPG")
        Me.ImageList1.Images.SetKeyName(7, "4_green.JPG")
        'ToolStrip1
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_New, Me.ToolStripButton_Open, Me.ToolStripButton_Save, Me.ToolStripButton_Upload, Me.ToolStripButton_Download, Me.ToolStripButton_Reset_Error, Me.ToolStripButton_Reset_Counter, Me.ToolStripButton_Reset_Stepper, Me.ToolStripButton_Set_Weld_Noweld, Me.ToolStripButton_Print})
        Me.ToolStrip1.Location = New System.Drawing.Point(1, 26)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(831, 57)
        Me.ToolStrip1.TabIndex = 122
        Me.ToolStrip1.Text = "ToolStrip1"
        'ToolStripButton_New
        Me.ToolStripButton_New.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripButton_New.Image = CType(resources.GetObject("ToolStripButton_New.Image"), System.Drawing.Image)
        Me.ToolStripButton_New.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_New.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_New.Name = "ToolStripButton_New"
        Me.ToolStripButton_New.Size = New System.Drawing.Size(36, 54)
        Me.ToolStripButton_New.Text = "New"
        Me.ToolStripButton_New.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'ToolStripButton_Open
        Me.ToolStripButton_Open.Image = CType(resources.GetObject("ToolStripButton_Open.Image"), System.Drawing.Image)
        Me.ToolStripButton_Open.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_Open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Open.Name = "ToolStripButton_Open"
        Me.ToolStripButton_Open.Size = New System.Drawing.Size(40, 54)
        Me.ToolStripButton_Open.Text = "Open"
        Me.ToolStripButton_Open.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'ToolStripButton_Save
        Me.ToolStripButton_Save.Image = CType(resources.GetObject("ToolStripButton_Save.Image"), System.Drawing.Image)
        Me.ToolStripButton_Save.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Save.Name = "ToolStripButton_Save"
        Me.ToolStripButton_Save.Size = New System.Drawing.Size(36, 54)
        Me.ToolStripButton_Save.Text = "Save"
        Me.ToolStripButton_Save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'ToolStripButton_Upload
        Me.ToolStripButton_Upload.Image = CType(resources.GetObject("ToolStripButton_Upload.Image"), System.Drawing.Image)
        Me.ToolStripButton_Upload.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_Upload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Upload.Name = "ToolStripButton_Upload"
        Me.ToolStripButton_Upload.Size = New System.Drawing.Size(37, 54)
        Me.ToolStripButton_Upload.Text = "Read"
        Me.ToolStripButton_Upload.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolStripButton_Upload.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton_Upload.ToolTipText = "Read data from control"
        'ToolStripButton_Download
        Me.ToolStripButton_Download.Image = CType(resources.GetObject("ToolStripButton_Download.Image"), System.Drawing.Image)
        Me.ToolStripButton_Download.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_Download.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Download.Name = "ToolStripButton_Download"
        Me.ToolStripButton_Download.Size = New System.Drawing.Size(39, 54)
        Me.ToolStripButton_Download.Text = "Write"
        Me.ToolStripButton_Download.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton_Download.ToolTipText = "Write data to control"
        'ToolStripButton_Reset_Error
        Me.ToolStripButton_Reset_Error.Image = CType(resources.GetObject("ToolStripButton_Reset_Error.Image"), System.Drawing.Image)
        Me.ToolStripButton_Reset_Error.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_Reset_Error.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Reset_Error.Name = "ToolStripButton_Reset_Error"
        Me.ToolStripButton_Reset_Error.Size = New System.Drawing.Size(36, 54)
        Me.ToolStripButton_Reset_Error.Text = "Error"
        Me.ToolStripButton_Reset_Error.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton_Reset_Error.ToolTipText = "Reset error"
        'ToolStripButton_Reset_Counter
        Me.ToolStripButton_Reset_Counter.Image = CType(resources.GetObject("ToolStripButton_Reset_Counter.Image"), System.Drawing.Image)
        Me.ToolStripButton_Reset_Counter.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_Reset_Counter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Reset_Counter.Name = "ToolStripButton_Reset_Counter"
        Me.ToolStripButton_Reset_Counter.Size = New System.Drawing.Size(54, 54)
        Me.ToolStripButton_Reset_Counter.Text = "Counter"
        Me.ToolStripButton_Reset_Counter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton_Reset_Counter.ToolTipText = "Reset counter"
        'ToolStripButton_Reset_Stepper
        Me.ToolStripButton_Reset_Stepper.Image = CType(resources.GetObject("ToolStripButton_Reset_Stepper.Image"), System.Drawing.Image)
        Me.ToolStripButton_Reset_Stepper.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_Reset_Stepper.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Reset_Stepper.Name = "ToolStripButton_Reset_Stepper"
        Me.ToolStripButton_Reset_Stepper.Size = New System.Drawing.Size(51, 54)
        Me.ToolStripButton_Reset_Stepper.Text = "Stepper"
        Me.ToolStripButton_Reset_Stepper.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton_Reset_Stepper.ToolTipText = "Reset stepper"
        'ToolStripButton_Set_Weld_Noweld
        Me.ToolStripButton_Set_Weld_Noweld.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripButton_Set_Weld_Noweld.Image = CType(resources.GetObject("ToolStripButton_Set_Weld_Noweld.Image"), System.Drawing.Image)
        Me.ToolStripButton_Set_Weld_Noweld.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_Set_Weld_Noweld.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Set_Weld_Noweld.Name = "ToolStripButton_Set_Weld_Noweld"
        Me.ToolStripButton_Set_Weld_Noweld.Size = New System.Drawing.Size(55, 54)
        Me.ToolStripButton_Set_Weld_Noweld.Text = "No weld"
        Me.ToolStripButton_Set_Weld_Noweld.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton_Set_Weld_Noweld.ToolTipText = "Set Weld/No weld"
        'ToolStripButton_Print
        Me.ToolStripButton_Print.Image = CType(resources.GetObject("ToolStripButton_Print.Image"), System.Drawing.Image)
        Me.ToolStripButton_Print.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_Print.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Print.Name = "ToolStripButton_Print"
        Me.ToolStripButton_Print.Size = New System.Drawing.Size(36, 54)
        Me.ToolStripButton_Print.Text = "Print"
        Me.ToolStripButton_Print.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton_Print.ToolTipText = "Print"
        'OpenFileDialog_main
        Me.OpenFileDialog_main.DefaultExt = "EN6"
        'PictureBox1
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(835, 26)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(165, 57)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 123
        Me.PictureBox1.TabStop = False
        'Timer_Communication
        Me.Timer_Communication.Enabled = True
        Me.Timer_Communication.Interval = 500
        'TextBox_Status
        Me.TextBox_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Status.Location = New System.Drawing.Point(77, 665)
        Me.TextBox_Status.Name = "TextBox_Status"
        Me.TextBox_Status.ReadOnly = True
        Me.TextBox_Status.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_Status.TabIndex = 124
        'Label235
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(30, 668)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(41, 15)
        Me.Label235.TabIndex = 125
        Me.Label235.Text = "Status"

    End Sub

End Class
