<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_Stepper_Preset
    Inherits Global.System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog_Stepper_Preset))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.CheckBox_Stepper_Preset_Heat = New System.Windows.Forms.CheckBox
        Me.NumericUpDown_Stepper_Preset_Heat_Inc = New System.Windows.Forms.NumericUpDown
        Me.CheckBox_Stepper_Preset_Current = New System.Windows.Forms.CheckBox
        Me.NumericUpDown_Stepper_Preset_Current_Inc = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.NumericUpDown_Stepper_Preset_Count = New System.Windows.Forms.NumericUpDown
        Me.GroupBox_Stepper_Curve = New System.Windows.Forms.GroupBox
        Me.Label_Stepper_Preset_Description = New System.Windows.Forms.Label
        Me.TextBox_Stepper_Des10 = New System.Windows.Forms.TextBox
        Me.TextBox_Stepper_Des9 = New System.Windows.Forms.TextBox
        Me.TextBox_Stepper_Des8 = New System.Windows.Forms.TextBox
        Me.TextBox_Stepper_Des7 = New System.Windows.Forms.TextBox
        Me.TextBox_Stepper_Des6 = New System.Windows.Forms.TextBox
        Me.TextBox_Stepper_Des5 = New System.Windows.Forms.TextBox
        Me.TextBox_Stepper_Des4 = New System.Windows.Forms.TextBox
        Me.TextBox_Stepper_Des3 = New System.Windows.Forms.TextBox
        Me.TextBox_Stepper_Des2 = New System.Windows.Forms.TextBox
        Me.TextBox_Stepper_Des1 = New System.Windows.Forms.TextBox
        Me.RadioButton_Stepper_Preset10 = New System.Windows.Forms.RadioButton
        Me.RadioButton_Stepper_Preset9 = New System.Windows.Forms.RadioButton
        Me.RadioButton_Stepper_Preset8 = New System.Windows.Forms.RadioButton
        Me.RadioButton_Stepper_Preset7 = New System.Windows.Forms.RadioButton
        Me.RadioButton_Stepper_Preset6 = New System.Windows.Forms.RadioButton
        Me.RadioButton_Stepper_Preset5 = New System.Windows.Forms.RadioButton
        Me.RadioButton_Stepper_Preset4 = New System.Windows.Forms.RadioButton
        Me.RadioButton_Stepper_Preset3 = New System.Windows.Forms.RadioButton
        Me.RadioButton_Stepper_Preset2 = New System.Windows.Forms.RadioButton
        Me.RadioButton_Stepper_Preset1 = New System.Windows.Forms.RadioButton
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.NumericUpDown_Stepper_Preset_Heat_Inc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Stepper_Preset_Current_Inc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Stepper_Preset_Count, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Stepper_Curve.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(458, 420)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(219, 36)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(4, 4)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(100, 28)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(114, 4)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(100, 28)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'CheckBox_Stepper_Preset_Heat
        '
        Me.CheckBox_Stepper_Preset_Heat.AutoSize = True
        Me.CheckBox_Stepper_Preset_Heat.Location = New System.Drawing.Point(349, 148)
        Me.CheckBox_Stepper_Preset_Heat.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Stepper_Preset_Heat.Name = "CheckBox_Stepper_Preset_Heat"
        Me.CheckBox_Stepper_Preset_Heat.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox_Stepper_Preset_Heat.TabIndex = 3
        Me.CheckBox_Stepper_Preset_Heat.Text = "Apply to heat curve"
        Me.CheckBox_Stepper_Preset_Heat.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Stepper_Preset_Heat_Inc
        '
        Me.NumericUpDown_Stepper_Preset_Heat_Inc.Location = New System.Drawing.Point(500, 186)
        Me.NumericUpDown_Stepper_Preset_Heat_Inc.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown_Stepper_Preset_Heat_Inc.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Stepper_Preset_Heat_Inc.Name = "NumericUpDown_Stepper_Preset_Heat_Inc"
        Me.NumericUpDown_Stepper_Preset_Heat_Inc.Size = New System.Drawing.Size(90, 22)
        Me.NumericUpDown_Stepper_Preset_Heat_Inc.TabIndex = 4
        '
        'CheckBox_Stepper_Preset_Current
        '
        Me.CheckBox_Stepper_Preset_Current.AutoSize = True
        Me.CheckBox_Stepper_Preset_Current.Location = New System.Drawing.Point(349, 256)
        Me.CheckBox_Stepper_Preset_Current.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Stepper_Preset_Current.Name = "CheckBox_Stepper_Preset_Current"
        Me.CheckBox_Stepper_Preset_Current.Size = New System.Drawing.Size(177, 20)
        Me.CheckBox_Stepper_Preset_Current.TabIndex = 5
        Me.CheckBox_Stepper_Preset_Current.Text = "Apply to current curve"
        Me.CheckBox_Stepper_Preset_Current.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Stepper_Preset_Current_Inc
        '
        Me.NumericUpDown_Stepper_Preset_Current_Inc.DecimalPlaces = 2
        Me.NumericUpDown_Stepper_Preset_Current_Inc.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Preset_Current_Inc.Location = New System.Drawing.Point(506, 286)
        Me.NumericUpDown_Stepper_Preset_Current_Inc.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown_Stepper_Preset_Current_Inc.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Preset_Current_Inc.Name = "NumericUpDown_Stepper_Preset_Current_Inc"
        Me.NumericUpDown_Stepper_Preset_Current_Inc.Size = New System.Drawing.Size(122, 22)
        Me.NumericUpDown_Stepper_Preset_Current_Inc.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(346, 188)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(146, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Max increasing heat"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(346, 289)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(163, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Max increasing current"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(629, 192)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "%"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(635, 288)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "KA"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(357, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 16)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Step Count"
        '
        'NumericUpDown_Stepper_Preset_Count
        '
        Me.NumericUpDown_Stepper_Preset_Count.Location = New System.Drawing.Point(479, 69)
        Me.NumericUpDown_Stepper_Preset_Count.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Stepper_Preset_Count.Name = "NumericUpDown_Stepper_Preset_Count"
        Me.NumericUpDown_Stepper_Preset_Count.Size = New System.Drawing.Size(120, 22)
        Me.NumericUpDown_Stepper_Preset_Count.TabIndex = 12
        '
        'GroupBox_Stepper_Curve
        '
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.Label_Stepper_Preset_Description)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.TextBox_Stepper_Des10)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.TextBox_Stepper_Des9)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.TextBox_Stepper_Des8)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.TextBox_Stepper_Des7)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.TextBox_Stepper_Des6)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.TextBox_Stepper_Des5)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.TextBox_Stepper_Des4)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.TextBox_Stepper_Des3)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.TextBox_Stepper_Des2)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.TextBox_Stepper_Des1)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.RadioButton_Stepper_Preset10)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.RadioButton_Stepper_Preset9)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.RadioButton_Stepper_Preset8)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.RadioButton_Stepper_Preset7)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.RadioButton_Stepper_Preset6)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.RadioButton_Stepper_Preset5)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.RadioButton_Stepper_Preset4)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.RadioButton_Stepper_Preset3)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.RadioButton_Stepper_Preset2)
        Me.GroupBox_Stepper_Curve.Controls.Add(Me.RadioButton_Stepper_Preset1)
        Me.GroupBox_Stepper_Curve.Location = New System.Drawing.Point(12, 22)
        Me.GroupBox_Stepper_Curve.Name = "GroupBox_Stepper_Curve"
        Me.GroupBox_Stepper_Curve.Size = New System.Drawing.Size(295, 419)
        Me.GroupBox_Stepper_Curve.TabIndex = 15
        Me.GroupBox_Stepper_Curve.TabStop = False
        Me.GroupBox_Stepper_Curve.Text = "Select preset Curves"
        '
        'Label_Stepper_Preset_Description
        '
        Me.Label_Stepper_Preset_Description.AutoSize = True
        Me.Label_Stepper_Preset_Description.Location = New System.Drawing.Point(160, 27)
        Me.Label_Stepper_Preset_Description.Name = "Label_Stepper_Preset_Description"
        Me.Label_Stepper_Preset_Description.Size = New System.Drawing.Size(87, 16)
        Me.Label_Stepper_Preset_Description.TabIndex = 38
        Me.Label_Stepper_Preset_Description.Text = "Description"
        '
        'TextBox_Stepper_Des10
        '
        Me.TextBox_Stepper_Des10.Location = New System.Drawing.Point(138, 380)
        Me.TextBox_Stepper_Des10.MaxLength = 12
        Me.TextBox_Stepper_Des10.Name = "TextBox_Stepper_Des10"
        Me.TextBox_Stepper_Des10.Size = New System.Drawing.Size(131, 22)
        Me.TextBox_Stepper_Des10.TabIndex = 37
        '
        'TextBox_Stepper_Des9
        '
        Me.TextBox_Stepper_Des9.Location = New System.Drawing.Point(138, 346)
        Me.TextBox_Stepper_Des9.MaxLength = 12
        Me.TextBox_Stepper_Des9.Name = "TextBox_Stepper_Des9"
        Me.TextBox_Stepper_Des9.Size = New System.Drawing.Size(131, 22)
        Me.TextBox_Stepper_Des9.TabIndex = 36
        '
        'TextBox_Stepper_Des8
        '
        Me.TextBox_Stepper_Des8.Location = New System.Drawing.Point(138, 308)
        Me.TextBox_Stepper_Des8.MaxLength = 12
        Me.TextBox_Stepper_Des8.Name = "TextBox_Stepper_Des8"
        Me.TextBox_Stepper_Des8.Size = New System.Drawing.Size(131, 22)
        Me.TextBox_Stepper_Des8.TabIndex = 35
        '
        'TextBox_Stepper_Des7
        '
        Me.TextBox_Stepper_Des7.Location = New System.Drawing.Point(138, 274)
        Me.TextBox_Stepper_Des7.MaxLength = 12
        Me.TextBox_Stepper_Des7.Name = "TextBox_Stepper_Des7"
        Me.TextBox_Stepper_Des7.Size = New System.Drawing.Size(131, 22)
        Me.TextBox_Stepper_Des7.TabIndex = 34
        '
        'TextBox_Stepper_Des6
        '
        Me.TextBox_Stepper_Des6.Location = New System.Drawing.Point(138, 236)
        Me.TextBox_Stepper_Des6.MaxLength = 12
        Me.TextBox_Stepper_Des6.Name = "TextBox_Stepper_Des6"
        Me.TextBox_Stepper_Des6.Size = New System.Drawing.Size(131, 22)
        Me.TextBox_Stepper_Des6.TabIndex = 33
        '
        'TextBox_Stepper_Des5
        '
        Me.TextBox_Stepper_Des5.Location = New System.Drawing.Point(138, 202)
        Me.TextBox_Stepper_Des5.MaxLength = 12
        Me.TextBox_Stepper_Des5.Name = "TextBox_Stepper_Des5"
        Me.TextBox_Stepper_Des5.Size = New System.Drawing.Size(131, 22)
        Me.TextBox_Stepper_Des5.TabIndex = 32
        '
        'TextBox_Stepper_Des4
        '
        Me.TextBox_Stepper_Des4.Location = New System.Drawing.Point(138, 164)
        Me.TextBox_Stepper_Des4.MaxLength = 12
        Me.TextBox_Stepper_Des4.Name = "TextBox_Stepper_Des4"
        Me.TextBox_Stepper_Des4.Size = New System.Drawing.Size(131, 22)
        Me.TextBox_Stepper_Des4.TabIndex = 31
        '
        'TextBox_Stepper_Des3
        '
        Me.TextBox_Stepper_Des3.Location = New System.Drawing.Point(138, 130)
        Me.TextBox_Stepper_Des3.MaxLength = 12
        Me.TextBox_Stepper_Des3.Name = "TextBox_Stepper_Des3"
        Me.TextBox_Stepper_Des3.Size = New System.Drawing.Size(131, 22)
        Me.TextBox_Stepper_Des3.TabIndex = 30
        '
        'TextBox_Stepper_Des2
        '
        Me.TextBox_Stepper_Des2.Location = New System.Drawing.Point(138, 90)
        Me.TextBox_Stepper_Des2.MaxLength = 12
        Me.TextBox_Stepper_Des2.Name = "TextBox_Stepper_Des2"
        Me.TextBox_Stepper_Des2.Size = New System.Drawing.Size(131, 22)
        Me.TextBox_Stepper_Des2.TabIndex = 29
        '
        'TextBox_Stepper_Des1
        '
        Me.TextBox_Stepper_Des1.Location = New System.Drawing.Point(138, 56)
        Me.TextBox_Stepper_Des1.MaxLength = 12
        Me.TextBox_Stepper_Des1.Name = "TextBox_Stepper_Des1"
        Me.TextBox_Stepper_Des1.Size = New System.Drawing.Size(131, 22)
        Me.TextBox_Stepper_Des1.TabIndex = 28
        '
        'RadioButton_Stepper_Preset10
        '
        Me.RadioButton_Stepper_Preset10.AutoSize = True
        Me.RadioButton_Stepper_Preset10.Image = CType(resources.GetObject("RadioButton_Stepper_Preset10.Image"), System.Drawing.Image)
        Me.RadioButton_Stepper_Preset10.Location = New System.Drawing.Point(6, 378)
        Me.RadioButton_Stepper_Preset10.Name = "RadioButton_Stepper_Preset10"
        Me.RadioButton_Stepper_Preset10.Size = New System.Drawing.Size(124, 30)
        Me.RadioButton_Stepper_Preset10.TabIndex = 26
        Me.RadioButton_Stepper_Preset10.Text = "Preset 10"
        Me.RadioButton_Stepper_Preset10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadioButton_Stepper_Preset10.UseVisualStyleBackColor = True
        '
        'RadioButton_Stepper_Preset9
        '
        Me.RadioButton_Stepper_Preset9.AutoSize = True
        Me.RadioButton_Stepper_Preset9.Image = CType(resources.GetObject("RadioButton_Stepper_Preset9.Image"), System.Drawing.Image)
        Me.RadioButton_Stepper_Preset9.Location = New System.Drawing.Point(6, 342)
        Me.RadioButton_Stepper_Preset9.Name = "RadioButton_Stepper_Preset9"
        Me.RadioButton_Stepper_Preset9.Size = New System.Drawing.Size(116, 30)
        Me.RadioButton_Stepper_Preset9.TabIndex = 25
        Me.RadioButton_Stepper_Preset9.Text = "Preset 9"
        Me.RadioButton_Stepper_Preset9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadioButton_Stepper_Preset9.UseVisualStyleBackColor = True
        '
        'RadioButton_Stepper_Preset8
        '
        Me.RadioButton_Stepper_Preset8.AutoSize = True
        Me.RadioButton_Stepper_Preset8.Image = CType(resources.GetObject("RadioButton_Stepper_Preset8.Image"), System.Drawing.Image)
        Me.RadioButton_Stepper_Preset8.Location = New System.Drawing.Point(6, 306)
        Me.RadioButton_Stepper_Preset8.Name = "RadioButton_Stepper_Preset8"
        Me.RadioButton_Stepper_Preset8.Size = New System.Drawing.Size(116, 30)
        Me.RadioButton_Stepper_Preset8.TabIndex = 24
        Me.RadioButton_Stepper_Preset8.Text = "Preset 8"
        Me.RadioButton_Stepper_Preset8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadioButton_Stepper_Preset8.UseVisualStyleBackColor = True
        '
        'RadioButton_Stepper_Preset7
        '
        Me.RadioButton_Stepper_Preset7.AutoSize = True
        Me.RadioButton_Stepper_Preset7.Image = CType(resources.GetObject("RadioButton_Stepper_Preset7.Image"), System.Drawing.Image)
        Me.RadioButton_Stepper_Preset7.Location = New System.Drawing.Point(6, 270)
        Me.RadioButton_Stepper_Preset7.Name = "RadioButton_Stepper_Preset7"
        Me.RadioButton_Stepper_Preset7.Size = New System.Drawing.Size(116, 30)
        Me.RadioButton_Stepper_Preset7.TabIndex = 23
        Me.RadioButton_Stepper_Preset7.Text = "Preset 7"
        Me.RadioButton_Stepper_Preset7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadioButton_Stepper_Preset7.UseVisualStyleBackColor = True
        '
        'RadioButton_Stepper_Preset6
        '
        Me.RadioButton_Stepper_Preset6.AutoSize = True
        Me.RadioButton_Stepper_Preset6.Image = CType(resources.GetObject("RadioButton_Stepper_Preset6.Image"), System.Drawing.Image)
        Me.RadioButton_Stepper_Preset6.Location = New System.Drawing.Point(6, 234)
        Me.RadioButton_Stepper_Preset6.Name = "RadioButton_Stepper_Preset6"
        Me.RadioButton_Stepper_Preset6.Size = New System.Drawing.Size(116, 30)
        Me.RadioButton_Stepper_Preset6.TabIndex = 22
        Me.RadioButton_Stepper_Preset6.Text = "Preset 6"
        Me.RadioButton_Stepper_Preset6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadioButton_Stepper_Preset6.UseVisualStyleBackColor = True
        '
        'RadioButton_Stepper_Preset5
        '
        Me.RadioButton_Stepper_Preset5.AutoSize = True
        Me.RadioButton_Stepper_Preset5.Image = CType(resources.GetObject("RadioButton_Stepper_Preset5.Image"), System.Drawing.Image)
        Me.RadioButton_Stepper_Preset5.Location = New System.Drawing.Point(6, 198)
        Me.RadioButton_Stepper_Preset5.Name = "RadioButton_Stepper_Preset5"
        Me.RadioButton_Stepper_Preset5.Size = New System.Drawing.Size(116, 30)
        Me.RadioButton_Stepper_Preset5.TabIndex = 21
        Me.RadioButton_Stepper_Preset5.Text = "Preset 5"
        Me.RadioButton_Stepper_Preset5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadioButton_Stepper_Preset5.UseVisualStyleBackColor = True
        '
        'RadioButton_Stepper_Preset4
        '
        Me.RadioButton_Stepper_Preset4.AutoSize = True
        Me.RadioButton_Stepper_Preset4.Image = CType(resources.GetObject("RadioButton_Stepper_Preset4.Image"), System.Drawing.Image)
        Me.RadioButton_Stepper_Preset4.Location = New System.Drawing.Point(6, 162)
        Me.RadioButton_Stepper_Preset4.Name = "RadioButton_Stepper_Preset4"
        Me.RadioButton_Stepper_Preset4.Size = New System.Drawing.Size(116, 30)
        Me.RadioButton_Stepper_Preset4.TabIndex = 20
        Me.RadioButton_Stepper_Preset4.Text = "Preset 4"
        Me.RadioButton_Stepper_Preset4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadioButton_Stepper_Preset4.UseVisualStyleBackColor = True
        '
        'RadioButton_Stepper_Preset3
        '
        Me.RadioButton_Stepper_Preset3.AutoSize = True
        Me.RadioButton_Stepper_Preset3.Image = CType(resources.GetObject("RadioButton_Stepper_Preset3.Image"), System.Drawing.Image)
        Me.RadioButton_Stepper_Preset3.Location = New System.Drawing.Point(6, 126)
        Me.RadioButton_Stepper_Preset3.Name = "RadioButton_Stepper_Preset3"
        Me.RadioButton_Stepper_Preset3.Size = New System.Drawing.Size(116, 30)
        Me.RadioButton_Stepper_Preset3.TabIndex = 19
        Me.RadioButton_Stepper_Preset3.Text = "Preset 3"
        Me.RadioButton_Stepper_Preset3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadioButton_Stepper_Preset3.UseVisualStyleBackColor = True
        '
        'RadioButton_Stepper_Preset2
        '
        Me.RadioButton_Stepper_Preset2.AutoSize = True
        Me.RadioButton_Stepper_Preset2.Image = CType(resources.GetObject("RadioButton_Stepper_Preset2.Image"), System.Drawing.Image)
        Me.RadioButton_Stepper_Preset2.Location = New System.Drawing.Point(6, 90)
        Me.RadioButton_Stepper_Preset2.Name = "RadioButton_Stepper_Preset2"
        Me.RadioButton_Stepper_Preset2.Size = New System.Drawing.Size(116, 30)
        Me.RadioButton_Stepper_Preset2.TabIndex = 18
        Me.RadioButton_Stepper_Preset2.Text = "Preset 2"
        Me.RadioButton_Stepper_Preset2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadioButton_Stepper_Preset2.UseVisualStyleBackColor = True
        '
        'RadioButton_Stepper_Preset1
        '
        Me.RadioButton_Stepper_Preset1.AutoSize = True
        Me.RadioButton_Stepper_Preset1.Checked = True
        Me.RadioButton_Stepper_Preset1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.RadioButton_Stepper_Preset1.Image = CType(resources.GetObject("RadioButton_Stepper_Preset1.Image"), System.Drawing.Image)
        Me.RadioButton_Stepper_Preset1.Location = New System.Drawing.Point(6, 51)
        Me.RadioButton_Stepper_Preset1.Name = "RadioButton_Stepper_Preset1"
        Me.RadioButton_Stepper_Preset1.Size = New System.Drawing.Size(116, 33)
        Me.RadioButton_Stepper_Preset1.TabIndex = 17
        Me.RadioButton_Stepper_Preset1.TabStop = True
        Me.RadioButton_Stepper_Preset1.Text = "Preset 1"
        Me.RadioButton_Stepper_Preset1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadioButton_Stepper_Preset1.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(694, 471)
        Me.ShapeContainer1.TabIndex = 16
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BorderColor = System.Drawing.Color.Navy
        Me.RectangleShape3.BorderWidth = 3
        Me.RectangleShape3.CornerRadius = 5
        Me.RectangleShape3.Location = New System.Drawing.Point(330, 55)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(331, 51)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Green
        Me.RectangleShape2.BorderWidth = 3
        Me.RectangleShape2.CornerRadius = 5
        Me.RectangleShape2.Location = New System.Drawing.Point(329, 245)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(334, 80)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BorderColor = System.Drawing.Color.Olive
        Me.RectangleShape1.BorderWidth = 2
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(329, 137)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(336, 82)
        '
        'Dialog_Stepper_Preset
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(694, 471)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox_Stepper_Curve)
        Me.Controls.Add(Me.NumericUpDown_Stepper_Preset_Count)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown_Stepper_Preset_Current_Inc)
        Me.Controls.Add(Me.CheckBox_Stepper_Preset_Current)
        Me.Controls.Add(Me.NumericUpDown_Stepper_Preset_Heat_Inc)
        Me.Controls.Add(Me.CheckBox_Stepper_Preset_Heat)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_Stepper_Preset"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Preset Stepper"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.NumericUpDown_Stepper_Preset_Heat_Inc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Stepper_Preset_Current_Inc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Stepper_Preset_Count, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Stepper_Curve.ResumeLayout(False)
        Me.GroupBox_Stepper_Curve.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents CheckBox_Stepper_Preset_Heat As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown_Stepper_Preset_Heat_Inc As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox_Stepper_Preset_Current As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown_Stepper_Preset_Current_Inc As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_Stepper_Preset_Count As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox_Stepper_Curve As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_Stepper_Preset1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Stepper_Preset2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Stepper_Preset10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Stepper_Preset9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Stepper_Preset8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Stepper_Preset7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Stepper_Preset6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Stepper_Preset5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Stepper_Preset4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Stepper_Preset3 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_Stepper_Des1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Stepper_Des10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Stepper_Des9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Stepper_Des8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Stepper_Des7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Stepper_Des6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Stepper_Des5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Stepper_Des4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Stepper_Des3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Stepper_Des2 As System.Windows.Forms.TextBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label_Stepper_Preset_Description As System.Windows.Forms.Label

End Class
