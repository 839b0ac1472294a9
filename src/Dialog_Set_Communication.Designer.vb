<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_Set_Communication
    Inherits System.Windows.Forms.Form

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
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.ProgressBar_Communication = New System.Windows.Forms.ProgressBar()
        Me.Button_Ethernet_Search = New System.Windows.Forms.Button()
        Me.Button_Apply = New System.Windows.Forms.Button()
        Me.DataGridView_Set_Communication = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label_Status = New System.Windows.Forms.Label()
        CType(Me.DataGridView_Set_Communication, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(418, 450)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(580, 450)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'ProgressBar_Communication
        '
        Me.ProgressBar_Communication.Location = New System.Drawing.Point(21, 450)
        Me.ProgressBar_Communication.Maximum = 10
        Me.ProgressBar_Communication.Name = "ProgressBar_Communication"
        Me.ProgressBar_Communication.Size = New System.Drawing.Size(111, 20)
        Me.ProgressBar_Communication.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_Communication.TabIndex = 4
        Me.ProgressBar_Communication.Visible = False
        '
        'Button_Ethernet_Search
        '
        Me.Button_Ethernet_Search.Location = New System.Drawing.Point(20, 8)
        Me.Button_Ethernet_Search.Name = "Button_Ethernet_Search"
        Me.Button_Ethernet_Search.Size = New System.Drawing.Size(160, 42)
        Me.Button_Ethernet_Search.TabIndex = 0
        Me.Button_Ethernet_Search.Text = "Search controls on network"
        Me.Button_Ethernet_Search.UseVisualStyleBackColor = True
        '
        'Button_Apply
        '
        Me.Button_Apply.Location = New System.Drawing.Point(502, 450)
        Me.Button_Apply.Name = "Button_Apply"
        Me.Button_Apply.Size = New System.Drawing.Size(67, 23)
        Me.Button_Apply.TabIndex = 2
        Me.Button_Apply.Text = "Apply"
        Me.Button_Apply.UseVisualStyleBackColor = True
        '
        'DataGridView_Set_Communication
        '
        Me.DataGridView_Set_Communication.AllowUserToAddRows = False
        Me.DataGridView_Set_Communication.AllowUserToDeleteRows = False
        Me.DataGridView_Set_Communication.AllowUserToResizeRows = False
        Me.DataGridView_Set_Communication.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridView_Set_Communication.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Set_Communication.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.DataGridView_Set_Communication.Location = New System.Drawing.Point(21, 79)
        Me.DataGridView_Set_Communication.Name = "DataGridView_Set_Communication"
        Me.DataGridView_Set_Communication.RowHeadersVisible = False
        Me.DataGridView_Set_Communication.Size = New System.Drawing.Size(626, 353)
        Me.DataGridView_Set_Communication.TabIndex = 6
        '
        'Column1
        '
        Me.Column1.HeaderText = "IP address"
        Me.Column1.Name = "Column1"
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 150
        '
        'Column2
        '
        Me.Column2.HeaderText = "MAC address"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 150
        '
        'Column3
        '
        Me.Column3.HeaderText = "Description"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 300
        '
        'Label_Status
        '
        Me.Label_Status.AutoSize = True
        Me.Label_Status.Location = New System.Drawing.Point(24, 480)
        Me.Label_Status.Name = "Label_Status"
        Me.Label_Status.Size = New System.Drawing.Size(37, 13)
        Me.Label_Status.TabIndex = 7
        Me.Label_Status.Text = "Status"
        '
        'Dialog_Set_Communication
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(677, 506)
        Me.Controls.Add(Me.Label_Status)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.DataGridView_Set_Communication)
        Me.Controls.Add(Me.Button_Ethernet_Search)
        Me.Controls.Add(Me.Button_Apply)
        Me.Controls.Add(Me.ProgressBar_Communication)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_Set_Communication"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Set network communication"
        CType(Me.DataGridView_Set_Communication, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ProgressBar_Communication As System.Windows.Forms.ProgressBar
    Friend WithEvents Button_Ethernet_Search As System.Windows.Forms.Button
    Friend WithEvents Button_Apply As System.Windows.Forms.Button
    Friend WithEvents DataGridView_Set_Communication As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label_Status As System.Windows.Forms.Label

End Class
