<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class SelectForm
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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

	Public WithEvents AboutCommand As System.Windows.Forms.Button
	Public WithEvents Exit_Renamed As System.Windows.Forms.Button

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.AboutCommand = New System.Windows.Forms.Button
		Me.Exit_Renamed = New System.Windows.Forms.Button
		Me.JobGridView1 = New System.Windows.Forms.DataGridView
		Me.VersionGridView = New System.Windows.Forms.DataGridView
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.OpenButt = New System.Windows.Forms.Button
		Me.JobBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.VersionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.Label3 = New System.Windows.Forms.Label
		Me.DatabaseText = New System.Windows.Forms.TextBox
		CType(Me.JobGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.VersionGridView, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.JobBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.VersionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'AboutCommand
		'
		Me.AboutCommand.BackColor = System.Drawing.SystemColors.Control
		Me.AboutCommand.Cursor = System.Windows.Forms.Cursors.Default
		Me.AboutCommand.ForeColor = System.Drawing.SystemColors.ControlText
		Me.AboutCommand.Location = New System.Drawing.Point(186, 10)
		Me.AboutCommand.Name = "AboutCommand"
		Me.AboutCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AboutCommand.Size = New System.Drawing.Size(85, 24)
		Me.AboutCommand.TabIndex = 1
		Me.AboutCommand.Text = "About"
		Me.AboutCommand.UseVisualStyleBackColor = False
		'
		'Exit_Renamed
		'
		Me.Exit_Renamed.BackColor = System.Drawing.SystemColors.Control
		Me.Exit_Renamed.Cursor = System.Windows.Forms.Cursors.Default
		Me.Exit_Renamed.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.Exit_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Exit_Renamed.Location = New System.Drawing.Point(10, 10)
		Me.Exit_Renamed.Name = "Exit_Renamed"
		Me.Exit_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Exit_Renamed.Size = New System.Drawing.Size(82, 24)
		Me.Exit_Renamed.TabIndex = 4
		Me.Exit_Renamed.Text = "Exit"
		Me.Exit_Renamed.UseVisualStyleBackColor = False
		'
		'JobGridView1
		'
		Me.JobGridView1.AllowUserToAddRows = False
		Me.JobGridView1.AllowUserToDeleteRows = False
		Me.JobGridView1.AllowUserToResizeRows = False
		Me.JobGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.JobGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Me.JobGridView1.BackgroundColor = System.Drawing.SystemColors.Control
		Me.JobGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.JobGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
		Me.JobGridView1.Location = New System.Drawing.Point(10, 66)
		Me.JobGridView1.MultiSelect = False
		Me.JobGridView1.Name = "JobGridView1"
		Me.JobGridView1.ReadOnly = True
		Me.JobGridView1.RowHeadersVisible = False
		Me.JobGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
		Me.JobGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Me.JobGridView1.ShowCellErrors = False
		Me.JobGridView1.ShowCellToolTips = False
		Me.JobGridView1.ShowEditingIcon = False
		Me.JobGridView1.ShowRowErrors = False
		Me.JobGridView1.Size = New System.Drawing.Size(623, 138)
		Me.JobGridView1.TabIndex = 2
		'
		'VersionGridView
		'
		Me.VersionGridView.AllowUserToAddRows = False
		Me.VersionGridView.AllowUserToDeleteRows = False
		Me.VersionGridView.AllowUserToResizeRows = False
		Me.VersionGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.VersionGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Me.VersionGridView.BackgroundColor = System.Drawing.SystemColors.Control
		Me.VersionGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.VersionGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
		Me.VersionGridView.Location = New System.Drawing.Point(10, 232)
		Me.VersionGridView.MultiSelect = False
		Me.VersionGridView.Name = "VersionGridView"
		Me.VersionGridView.ReadOnly = True
		Me.VersionGridView.RowHeadersVisible = False
		Me.VersionGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Me.VersionGridView.ShowCellErrors = False
		Me.VersionGridView.ShowCellToolTips = False
		Me.VersionGridView.ShowEditingIcon = False
		Me.VersionGridView.ShowRowErrors = False
		Me.VersionGridView.Size = New System.Drawing.Size(623, 213)
		Me.VersionGridView.TabIndex = 3
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(12, 48)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(57, 13)
		Me.Label1.TabIndex = 8
		Me.Label1.Text = "Select Job"
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(12, 214)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(75, 13)
		Me.Label2.TabIndex = 8
		Me.Label2.Text = "Select Version"
		'
		'OpenButt
		'
		Me.OpenButt.BackColor = System.Drawing.SystemColors.Control
		Me.OpenButt.Location = New System.Drawing.Point(98, 10)
		Me.OpenButt.Name = "OpenButt"
		Me.OpenButt.Size = New System.Drawing.Size(82, 24)
		Me.OpenButt.TabIndex = 0
		Me.OpenButt.Text = "Open"
		Me.OpenButt.UseVisualStyleBackColor = False
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(291, 16)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(56, 13)
		Me.Label3.TabIndex = 9
		Me.Label3.Text = "Database:"
		'
		'DatabaseText
		'
		Me.DatabaseText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.DatabaseText.BackColor = System.Drawing.SystemColors.Control
		Me.DatabaseText.ForeColor = System.Drawing.SystemColors.MenuHighlight
		Me.DatabaseText.Location = New System.Drawing.Point(353, 13)
		Me.DatabaseText.Name = "DatabaseText"
		Me.DatabaseText.ReadOnly = True
		Me.DatabaseText.Size = New System.Drawing.Size(280, 20)
		Me.DatabaseText.TabIndex = 10
		Me.DatabaseText.Text = "Dbase"
		'
		'SelectForm
		'
		Me.AcceptButton = Me.OpenButt
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.Exit_Renamed
		Me.ClientSize = New System.Drawing.Size(645, 458)
		Me.Controls.Add(Me.DatabaseText)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.OpenButt)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.VersionGridView)
		Me.Controls.Add(Me.JobGridView1)
		Me.Controls.Add(Me.AboutCommand)
		Me.Controls.Add(Me.Exit_Renamed)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Name = "SelectForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Report for PFC-9000"
		CType(Me.JobGridView1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.VersionGridView, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.JobBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.VersionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Public Sub VB6_AddADODataBinding()
	End Sub
	Public Sub VB6_RemoveADODataBinding()
	End Sub
	Friend WithEvents JobGridView1 As System.Windows.Forms.DataGridView
	Friend WithEvents VersionGridView As System.Windows.Forms.DataGridView
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents OpenButt As System.Windows.Forms.Button
	Friend WithEvents JobBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents VersionBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents DatabaseText As System.Windows.Forms.TextBox
End Class
