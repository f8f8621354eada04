''' <summary>
''' Shows one database table at a time in a grid, filtered to the current job and version. Each
''' button handler passes a table name and a display title to ReQueryDB. ReQueryDB builds a SELECT
''' restricted by the module-wide JobID and VersionNo, then fills a new DataSet through the shared
''' adapter and command and rebinds DataGridView1. After that it hides the key columns and adjusts
''' headers and widths for particular tables. The Input Messages table is shown first, and printing
''' outputs whichever table is currently displayed.
''' </summary>
Friend Class MainForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        VB6_AddADODataBinding()
    End Sub
    Sub VB6_AddADODataBinding()
    End Sub
    Sub VB6_RemoveADODataBinding()
    End Sub
#End Region 
#Region "Form Events"

#Region "Load/close"
    Private Sub MainForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'run the form
        If Not Me.DesignMode Then
            ' Calling the button handler directly reuses the normal query path so the grid opens
            ' on Input Messages, and the DesignMode check keeps the designer from running a
            ' database query.
            InputMessages_Click(Me.InputMessages, New System.EventArgs())
        End If
    End Sub

    Private Sub Close_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Close_Renamed.Click
        Me.Close()
    End Sub

#End Region '/Load/Close

#Region "Main Buttons"
    Private Sub DuplicateInputs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DuplicateInputs.Click
        ReQueryDB("DupInputs", "Duplicate Inputs")
    End Sub
    Private Sub DuplicateInputsOutputs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DuplicateInputsOutputs.Click
        ReQueryDB("DupInputOutputs", "Duplicate Input Outputs")
    End Sub
    Private Sub DuplicateOutputs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DuplicateOutputs.Click
        ReQueryDB("DupOpts", "Duplicate Outputs")
    End Sub
    Private Sub InputMessages_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InputMessages.Click
        ReQueryDB("IptMsgs", "Input Messages")
    End Sub
    Private Sub IOCorr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IOCorr.Click
        ReQueryDB("IOCorr", "I/O Correlation")
    End Sub
    Private Sub LEDGroups_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LEDGroups.Click
        ReQueryDB("LedGroups", "LED Groups")
    End Sub
    Private Sub UDACTMapIP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UDACTMapIP.Click
        ReQueryDB("UDACTMapIP", "UDACT MapIP")
    End Sub
    Private Sub UDACTMapOP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UDACTMapOP.Click
        ReQueryDB("UDACTMapOP", "UDACT MapOP")
    End Sub
    Private Sub PrintButt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButt.Click
        Dim papertitle As String
        ' Joins the form caption with the title ReQueryDB last set, so caption "Report" and title
        ' "LED Groups" print as "Report  Table: LED Groups".
        papertitle = Me.Text & "  Table: " & Me.TitleToolStripLabel.Text
        ReportFx2000.PrintDGV.Print_DataGridView(DataGridView1, papertitle)
    End Sub
#End Region '/Main Buttons

#End Region '/Form Events

#Region "Form Methods (ReQueryDB)"
    ''' <summary>
    ''' With sortBy "Tag" and assending False the statement ends "ORDER BY Tag DESC;", while an
    ''' empty sortBy adds no ORDER BY clause; no caller here passes either argument.
    ''' </summary>
    Private Sub ReQueryDB(ByVal tableName As String, ByVal title As String, Optional ByVal sortBy As String = "", Optional ByVal assending As Boolean = True)
        Dim ds As New DataSet
        Try
            Dim SQL As String
            Me.TitleToolStripLabel.Text = title
            ' For tableName "LedGroups", JobID 5 and VersionNo 2 this gives "SELECT * FROM
            ' LedGroups WHERE JobID =5 AND VersionNo =2".
            SQL = "SELECT * FROM " & tableName & " WHERE JobID =" _
                & JobID & " AND VersionNo =" & VersionNo

            If sortBy <> "" Then
                SQL = SQL & " ORDER BY " & sortBy
                If assending = True Then
                    SQL = SQL & " ASC;"
                Else
                    SQL = SQL & " DESC;"
                End If
            End If

            'setup oledb
            olecmd.CommandType = CommandType.Text
            olecmd.CommandText = SQL
            ' The command and adapter are shared module-wide, so each query replaces the previous
            ' command text.
            oleda.SelectCommand = olecmd

            'fill the DB dataset with new items
            oleda.Fill(ds, "Results")

            'clear out old columns
            DataGridView1.Columns.Clear()
            'set the datasource to the dataset table
            DataGridView1.DataSource = ds
            ' Clearing columns first keeps the previous table's columns from lingering, and the
            ' Columns lookups below rely on the names generated from the table's fields.
            DataGridView1.DataMember = "Results"

            'hide freebies
            DataGridView1.Columns("JobID").Visible = False
            ' Every queried table must have JobID and VersionNo fields, since a missing column
            ' throws here and lands in the Catch.
            DataGridView1.Columns("VersionNo").Visible = False

            DataGridView1.AutoResizeColumns()

            ' These tweaks run after AutoResizeColumns so the fixed widths override the automatic
            ' sizing.
            If tableName = "IptMsgs" Or tableName = "UDACTMapIP" Then
                'rename device/process cols
                If tableName = "IptMsgs" Then
                    DataGridView1.Columns("SYSDevTypes.Tag").HeaderText = "DevType"
                    DataGridView1.Columns("SYSProcTypes.Tag").HeaderText = "ProcessType"
                End If
                DataGridView1.Columns("Message").Width = 150
            End If

            If tableName = "IOCorr" Or tableName = "UDACTMapOP" Then
                DataGridView1.Columns("Tag").Width = 200
            End If
        Catch ex As Exception
            ' Any failure, from the SQL through a missing column name, ends in this message box.
            MsgBox(ex.Message)
        Finally
            ds.Dispose()
        End Try
    End Sub
#End Region '/Form Methods
End Class
