<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            VB6_RemoveADODataBinding()
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PrintButt = New System.Windows.Forms.Button()
        Me.UDACTMapIP = New System.Windows.Forms.Button()
        Me.UDACTMapOP = New System.Windows.Forms.Button()
        Me.IOCorr = New System.Windows.Forms.Button()
        Me.Close_Renamed = New System.Windows.Forms.Button()
        Me.LEDGroups = New System.Windows.Forms.Button()
        Me.InputMessages = New System.Windows.Forms.Button()
        Me.DuplicateOutputs = New System.Windows.Forms.Button()
        Me.DuplicateInputs = New System.Windows.Forms.Button()
        Me.DuplicateInputsOutputs = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TitleToolStrip = New System.Windows.Forms.ToolStrip()
        Me.TitleToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TitleToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrintButt
        '
        Me.PrintButt.BackColor = System.Drawing.SystemColors.Control
        Me.PrintButt.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintButt.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.PrintButt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrintButt.Location = New System.Drawing.Point(12, 4)
        Me.PrintButt.Name = "PrintButt"
        Me.PrintButt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PrintButt.Size = New System.Drawing.Size(84, 25)
        Me.PrintButt.TabIndex = 4
        Me.PrintButt.Text = "Print ..."
        Me.PrintButt.UseVisualStyleBackColor = False
        '
        'UDACTMapIP
        '
        Me.UDACTMapIP.BackColor = System.Drawing.SystemColors.Control
        Me.UDACTMapIP.Cursor = System.Windows.Forms.Cursors.Default
        Me.UDACTMapIP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UDACTMapIP.Location = New System.Drawing.Point(487, 4)
        Me.UDACTMapIP.Name = "UDACTMapIP"
        Me.UDACTMapIP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UDACTMapIP.Size = New System.Drawing.Size(99, 25)
        Me.UDACTMapIP.TabIndex = 9
        Me.UDACTMapIP.Text = "UDACT MapIP"
        Me.UDACTMapIP.UseVisualStyleBackColor = False
        '
        'UDACTMapOP
        '
        Me.UDACTMapOP.BackColor = System.Drawing.SystemColors.Control
        Me.UDACTMapOP.Cursor = System.Windows.Forms.Cursors.Default
        Me.UDACTMapOP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UDACTMapOP.Location = New System.Drawing.Point(487, 30)
        Me.UDACTMapOP.Name = "UDACTMapOP"
        Me.UDACTMapOP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UDACTMapOP.Size = New System.Drawing.Size(99, 25)
        Me.UDACTMapOP.TabIndex = 2
        Me.UDACTMapOP.Text = "UDACT MapOP"
        Me.UDACTMapOP.UseVisualStyleBackColor = False
        '
        'IOCorr
        '
        Me.IOCorr.BackColor = System.Drawing.SystemColors.Control
        Me.IOCorr.Cursor = System.Windows.Forms.Cursors.Default
        Me.IOCorr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IOCorr.Location = New System.Drawing.Point(383, 30)
        Me.IOCorr.Name = "IOCorr"
        Me.IOCorr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IOCorr.Size = New System.Drawing.Size(101, 25)
        Me.IOCorr.TabIndex = 1
        Me.IOCorr.Text = "I/O Correlation"
        Me.IOCorr.UseVisualStyleBackColor = False
        '
        'Close_Renamed
        '
        Me.Close_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.Close_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.Close_Renamed.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Close_Renamed.Location = New System.Drawing.Point(12, 30)
        Me.Close_Renamed.Name = "Close_Renamed"
        Me.Close_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Close_Renamed.Size = New System.Drawing.Size(84, 25)
        Me.Close_Renamed.TabIndex = 5
        Me.Close_Renamed.Text = "Close"
        Me.Close_Renamed.UseVisualStyleBackColor = False
        '
        'LEDGroups
        '
        Me.LEDGroups.BackColor = System.Drawing.SystemColors.Control
        Me.LEDGroups.Cursor = System.Windows.Forms.Cursors.Default
        Me.LEDGroups.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LEDGroups.Location = New System.Drawing.Point(383, 4)
        Me.LEDGroups.Name = "LEDGroups"
        Me.LEDGroups.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LEDGroups.Size = New System.Drawing.Size(101, 25)
        Me.LEDGroups.TabIndex = 8
        Me.LEDGroups.Text = "LED Groups"
        Me.LEDGroups.UseVisualStyleBackColor = False
        '
        'InputMessages
        '
        Me.InputMessages.BackColor = System.Drawing.SystemColors.Control
        Me.InputMessages.Cursor = System.Windows.Forms.Cursors.Default
        Me.InputMessages.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InputMessages.Location = New System.Drawing.Point(273, 30)
        Me.InputMessages.Name = "InputMessages"
        Me.InputMessages.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputMessages.Size = New System.Drawing.Size(107, 25)
        Me.InputMessages.TabIndex = 0
        Me.InputMessages.Text = "Input Messages"
        Me.InputMessages.UseVisualStyleBackColor = False
        '
        'DuplicateOutputs
        '
        Me.DuplicateOutputs.BackColor = System.Drawing.SystemColors.Control
        Me.DuplicateOutputs.Cursor = System.Windows.Forms.Cursors.Default
        Me.DuplicateOutputs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DuplicateOutputs.Location = New System.Drawing.Point(169, 30)
        Me.DuplicateOutputs.Name = "DuplicateOutputs"
        Me.DuplicateOutputs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DuplicateOutputs.Size = New System.Drawing.Size(101, 25)
        Me.DuplicateOutputs.TabIndex = 10
        Me.DuplicateOutputs.Text = "Dup Outputs"
        Me.DuplicateOutputs.UseVisualStyleBackColor = False
        '
        'DuplicateInputs
        '
        Me.DuplicateInputs.BackColor = System.Drawing.SystemColors.Control
        Me.DuplicateInputs.Cursor = System.Windows.Forms.Cursors.Default
        Me.DuplicateInputs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DuplicateInputs.Location = New System.Drawing.Point(169, 4)
        Me.DuplicateInputs.Name = "DuplicateInputs"
        Me.DuplicateInputs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DuplicateInputs.Size = New System.Drawing.Size(101, 25)
        Me.DuplicateInputs.TabIndex = 6
        Me.DuplicateInputs.Text = "Dup Inputs"
        Me.DuplicateInputs.UseVisualStyleBackColor = False
        '
        'DuplicateInputsOutputs
        '
        Me.DuplicateInputsOutputs.BackColor = System.Drawing.SystemColors.Control
        Me.DuplicateInputsOutputs.Cursor = System.Windows.Forms.Cursors.Default
        Me.DuplicateInputsOutputs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DuplicateInputsOutputs.Location = New System.Drawing.Point(273, 4)
        Me.DuplicateInputsOutputs.Name = "DuplicateInputsOutputs"
        Me.DuplicateInputsOutputs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DuplicateInputsOutputs.Size = New System.Drawing.Size(107, 25)
        Me.DuplicateInputsOutputs.TabIndex = 7
        Me.DuplicateInputsOutputs.Text = "Dup Ipts Outputs"
        Me.DuplicateInputsOutputs.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 89)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ShowCellErrors = False
        Me.DataGridView1.ShowCellToolTips = False
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.ShowRowErrors = False
        Me.DataGridView1.Size = New System.Drawing.Size(743, 392)
        Me.DataGridView1.TabIndex = 3
        '
        'TitleToolStrip
        '
        Me.TitleToolStrip.AllowMerge = False
        Me.TitleToolStrip.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TitleToolStrip.AutoSize = False
        Me.TitleToolStrip.BackColor = System.Drawing.Color.BurlyWood
        Me.TitleToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.TitleToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TitleToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TitleToolStripLabel})
        Me.TitleToolStrip.Location = New System.Drawing.Point(12, 63)
        Me.TitleToolStrip.Name = "TitleToolStrip"
        Me.TitleToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TitleToolStrip.ShowItemToolTips = False
        Me.TitleToolStrip.Size = New System.Drawing.Size(743, 25)
        Me.TitleToolStrip.TabIndex = 18
        Me.TitleToolStrip.Text = "ToolStrip1"
        '
        'TitleToolStripLabel
        '
        Me.TitleToolStripLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleToolStripLabel.Name = "TitleToolStripLabel"
        Me.TitleToolStripLabel.Size = New System.Drawing.Size(41, 22)
        Me.TitleToolStripLabel.Text = "Title"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'MainForm
        '
        Me.AcceptButton = Me.PrintButt
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.Close_Renamed
        Me.ClientSize = New System.Drawing.Size(767, 493)
        Me.Controls.Add(Me.TitleToolStrip)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PrintButt)
        Me.Controls.Add(Me.UDACTMapIP)
        Me.Controls.Add(Me.UDACTMapOP)
        Me.Controls.Add(Me.IOCorr)
        Me.Controls.Add(Me.Close_Renamed)
        Me.Controls.Add(Me.LEDGroups)
        Me.Controls.Add(Me.InputMessages)
        Me.Controls.Add(Me.DuplicateOutputs)
        Me.Controls.Add(Me.DuplicateInputs)
        Me.Controls.Add(Me.DuplicateInputsOutputs)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "MainForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report for PFC-9000"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TitleToolStrip.ResumeLayout(False)
        Me.TitleToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents PrintButt As System.Windows.Forms.Button
    Public WithEvents UDACTMapIP As System.Windows.Forms.Button
    Public WithEvents UDACTMapOP As System.Windows.Forms.Button
    Public WithEvents IOCorr As System.Windows.Forms.Button
    Public WithEvents Close_Renamed As System.Windows.Forms.Button
    Public WithEvents LEDGroups As System.Windows.Forms.Button
    Public WithEvents InputMessages As System.Windows.Forms.Button
    Public WithEvents DuplicateOutputs As System.Windows.Forms.Button
    Public WithEvents DuplicateInputs As System.Windows.Forms.Button
    Public WithEvents DuplicateInputsOutputs As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TitleToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents TitleToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
End Class
