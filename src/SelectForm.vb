' Reads a database path from the command line, loads its Jobs and JobVersions rows into one
' DataSet and shows them as master/detail grids, so the version grid follows the selected job.
' Picking a job and version with the Open button, a double-click or Enter in either grid copies
' the job ID, description and version number into fields and shows MainForm titled with them. If
' the file is missing, the form reports it and closes during load.
Option Strict Off
Option Explicit On

Imports System.IO

Partial Friend Class SelectForm

	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Sub New()
		MyBase.New()
		InitializeComponent()
		VB6_AddADODataBinding()
	End Sub

	'=========================================================================================

    Private Sub SelectForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim ds As New DataSet
        Dim cmd As String
        Dim job2Version As System.Data.DataRelation


        ' Skips all data loading when the form is hosted in the designer, so the designer never
        ' tries to open a database.
        If Not DesignMode Then

            ' The whole command-line tail, less the quotes around a path with spaces, is the database path.
            FileName = Command().Trim(""""c)
            If File.Exists(FileName) Then

                DatabaseText.Text = FileName

                oleConn.ConnectionString = GetConnectStr()

                olecmd = oleConn.CreateCommand()

                olecmd.CommandType = CommandType.Text

                ' Rows with a JobID of zero or less are left out of both tables.
                cmd = "SELECT * FROM Jobs WHERE JobID >0"

                olecmd.CommandText = cmd

                oleda.SelectCommand = olecmd


                ' Fill opens the connection itself when it is closed and closes it again
                ' afterwards.
                oleda.Fill(ds, "Jobs")

                cmd = "SELECT * FROM JobVersions WHERE JOBID >0"

                olecmd.CommandText = cmd

                oleda.SelectCommand = olecmd
                ' The table is named "Versions" here, and the relation below must use that name
                ' rather than JobVersions.
                oleda.Fill(ds, "Versions")


                ' Passing True adds a unique constraint on Jobs.JobID and a foreign key on
                ' Versions.JobID, so Add throws if two jobs share an ID or a loaded version has a
                ' JobID with no loaded job.
                job2Version = New System.Data.DataRelation("Job2Version",
                                                   ds.Tables("Jobs").Columns("JobID"),
                                                   ds.Tables("Versions").Columns("JobID"),
                                                   True)

                ds.Relations.Add(job2Version)

                JobBindingSource.DataSource = ds
                JobBindingSource.DataMember = "Jobs"
                JobGridView1.DataSource = JobBindingSource

                ' Binding to JobBindingSource through the relation name makes this a child list
                ' that refreshes whenever the current job changes.
                VersionBindingSource.DataSource = JobBindingSource
                VersionBindingSource.DataMember = "Job2Version"
                VersionGridView.DataSource = VersionBindingSource

                JobGridView1.AutoResizeColumns()
                JobGridView1.Columns("JobID").Width = 100
                VersionGridView.AutoResizeColumns()
                ' JobID is hidden here because it repeats the selected job.
                VersionGridView.Columns("JobID").Visible = False

                PrintDGV.ppvw.Width = 800
                PrintDGV.ppvw.Height = 600
                PrintDGV.ppvw.StartPosition = FormStartPosition.CenterScreen
                ' Width and Height give the restored size; the preview still opens maximized at
                ' 100% zoom.
                PrintDGV.ppvw.WindowState = FormWindowState.Maximized
                PrintDGV.ppvw.PrintPreviewControl.Zoom = 1.0


            Else
                MsgBox("The database file " & FileName & " does not exist. Aborting.", MsgBoxStyle.Critical)
                Me.Close()
            End If

        End If

    End Sub

    Private Sub OpenButt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenButt.Click
        ' Does nothing unless each grid has at least one selected row.
        If JobGridView1.SelectedRows.Count = 0 OrElse VersionGridView.SelectedRows.Count = 0 Then
            Exit Sub
        End If

        JobID = JobGridView1.SelectedRows(0).Cells("JobID").Value
        JobDescription = JobGridView1.SelectedRows(0).Cells("Description").Value
        VersionNo = VersionGridView.SelectedRows(0).Cells("VersionNo").Value

        ' For description "Pump" and version 3 the title is "Job: Pump   Version: 3".
        MainForm.Text = "Job: " & JobDescription & "   Version: " & VersionNo

        MainForm.Show()
        ' Activate brings MainForm to the front even if it was already shown.
        MainForm.Activate()

    End Sub

    Private Sub JobGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles JobGridView1.DoubleClick
        ' The grid shortcuts all route through OpenButt_Click, so every path applies the same
        ' selection check.
        Call OpenButt_Click(sender, e)
    End Sub

    Private Sub VersionGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles VersionGridView.DoubleClick
        Call OpenButt_Click(sender, e)
    End Sub

    Private Sub JobGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles JobGridView1.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            Call OpenButt_Click(sender, e)
        End If

    End Sub

    Private Sub VersionGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VersionGridView.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            Call OpenButt_Click(sender, e)
        End If
    End Sub



    Private Sub AboutCommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AboutCommand.Click
        MsgBox("Example Systems Ltd." & vbCrLf & "Report for PFC9000" & vbCrLf & "Version: 1.1.2", MsgBoxStyle.Information)
    End Sub

    Private Sub Exit_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Exit_Renamed.Click

        Me.Close()

        MainForm.Close()

    End Sub

End Class
