' One test a job, through the program's own forms, run under an X display as
'   mono ReportFx2000.Tests.exe <sample database path>
' so that Command() hands SelectForm_Load the path just as when the program starts.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Reflection

Module Tests
    Private passed, failed As Integer

    Private Sub Check(ByVal name As String, ByVal ok As Boolean)
        If ok Then
            passed += 1
        Else
            failed += 1
            Console.WriteLine("FAILED: " & name)
        End If
    End Sub

    ''' <summary>
    ''' Runs action, which opens a modal window (a MsgBox or the print preview); a timer hands the
    ''' window to inspect once it shows, then closes it.
    ''' </summary>
    Private Sub WithModal(ByVal action As Action, ByVal inspect As Action(Of Form))
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    Dim modal As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                    If modal Is Nothing Then Exit Sub
                    timer.Stop()
                    inspect(modal)
                    modal.Close()
                End Sub
            timer.Start()
            action()
        End Using
    End Sub

    ''' <summary>The text of a MsgBox; Mono's message box draws it from a field of its own.</summary>
    Private Function MessageOf(ByVal box As Form) As String
        Return String.Join(vbLf, From field In box.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
                                 Where field.FieldType Is GetType(String) Select CStr(field.GetValue(box)))
    End Function

    Private Function MessageShownBy(ByVal action As Action) As String
        Dim shown As String = Nothing
        WithModal(action, Sub(box) shown = MessageOf(box))
        Return shown
    End Function

    <STAThread>
    Function Main() As Integer
        Dim selectForm As SelectForm = ReportFx2000.My.MyProject.Forms.SelectForm
        If File.Exists(Command()) Then
            AddHandler selectForm.Shown, Sub() RunJobs(selectForm)
            Application.Run(selectForm)
            ' A path that doesn't exist: the program, started on it, says so and ends.
            Check("a missing database aborts", ExitCodeStartedOn("/no/such/job.mdb") = 0)
            ' A path with a space, passed in quotes: the program lists its jobs.
            Dim spaced As String = Path.Combine(Path.GetTempPath(), "job db", "sample.db")
            Directory.CreateDirectory(Path.GetDirectoryName(spaced))
            File.Copy(Command(), spaced, True)
            Check("a quoted path with a space opens", ExitCodeStartedOn("""" & spaced & """") = 0)
            Console.WriteLine(passed & " passed, " & failed & " failed")
            Return If(failed = 0, 0, 1)
        End If
        ' Started by ExitCodeStartedOn. Mono's Command() quotes a path with a space, so the
        ' file-exists check above sends it here too.
        Dim listed As Boolean
        AddHandler selectForm.Shown, Sub()
                                         listed = selectForm.JobGridView1.Rows.Count = 2
                                         selectForm.Close()
                                     End Sub
        Dim message As String = MessageShownBy(Sub() Application.Run(selectForm))
        If message Is Nothing Then Return If(listed, 0, 1)
        Return If(message.Contains("The database file /no/such/job.mdb does not exist. Aborting.") AndAlso selectForm.IsDisposed, 0, 1)
    End Function

    Private Function ExitCodeStartedOn(ByVal arguments As String) As Integer
        Dim child As Process = Process.Start(New ProcessStartInfo("mono", """" & Assembly.GetExecutingAssembly().Location & """ " & arguments) With {.UseShellExecute = False})
        child.WaitForExit()
        Return child.ExitCode
    End Function

    Private Sub RunJobs(ByVal selectForm As SelectForm)
        Try
            ' The select window lists jobs with JobID > 0, the current job's versions and the path.
            Check("jobs listed", String.Join(",", From r As DataGridViewRow In selectForm.JobGridView1.Rows Select r.Cells("Description").Value) = "Pump House,Boiler Room")
            Check("versions of the current job", selectForm.VersionGridView.Rows.Count = 2 AndAlso Not selectForm.VersionGridView.Columns("JobID").Visible)
            Check("database path shown", selectForm.DatabaseText.Text = Command())

            ' About.
            Check("about", MessageShownBy(AddressOf selectForm.AboutCommand.PerformClick).Contains("Example Systems Ltd." & vbCrLf & "Report for PFC9000" & vbCrLf & "Version: 1.1.2"))

            ' Open shows Input Messages of the chosen job version.
            selectForm.OpenButt.PerformClick()
            Dim report As MainForm = ReportFx2000.My.MyProject.Forms.MainForm
            Dim grid As DataGridView = report.DataGridView1
            Check("report window opens", report.Visible AndAlso report.Text = "Job: Pump House   Version: 1")
            Check("input messages first", report.TitleToolStripLabel.Text = "Input Messages" AndAlso grid.Rows.Count = 2)
            Check("device and process headers", grid.Columns("SYSDevTypes.Tag").HeaderText = "DevType" AndAlso grid.Columns("SYSProcTypes.Tag").HeaderText = "ProcessType")

            ' Each report button shows its table's rows for the job version, keys hidden.
            Dim reports = {(report.DuplicateInputs, "Duplicate Inputs", 1), (report.DuplicateInputsOutputs, "Duplicate Input Outputs", 1),
                           (report.DuplicateOutputs, "Duplicate Outputs", 1), (report.InputMessages, "Input Messages", 2),
                           (report.IOCorr, "I/O Correlation", 2), (report.LEDGroups, "LED Groups", 2),
                           (report.UDACTMapIP, "UDACT MapIP", 1), (report.UDACTMapOP, "UDACT MapOP", 1)}
            For Each r In reports
                r.Item1.PerformClick()
                Check(r.Item2, report.TitleToolStripLabel.Text = r.Item2 AndAlso grid.Rows.Count = r.Item3 AndAlso
                      Not grid.Columns("JobID").Visible AndAlso Not grid.Columns("VersionNo").Visible)
            Next

            ' A query that fails shows its message, and the window stays: here an empty database.
            FileName = Path.GetTempFileName()
            oleConn.ConnectionString = GetConnectStr()
            Check("failed query shows its message", MessageShownBy(AddressOf report.LEDGroups.PerformClick).Contains("LedGroups") AndAlso report.Visible)
            File.Delete(FileName)
            FileName = Command()
            oleConn.ConnectionString = GetConnectStr()

            ' Close closes the report window; Open shows it again, here on version 2.
            report.Close_Renamed.PerformClick()
            Check("close", report.IsDisposed)
            selectForm.VersionGridView.CurrentCell = selectForm.VersionGridView.Rows(1).Cells("VersionNo")
            selectForm.OpenButt.PerformClick()
            report = ReportFx2000.My.MyProject.Forms.MainForm
            Check("open again", report.Visible AndAlso report.Text = "Job: Pump House   Version: 2" AndAlso report.DataGridView1.Rows.Count = 120)

            ' Print: the preview of the current report, its rows going on over further pages.
            Dim title As String = Nothing
            Dim pages As Integer
            WithModal(AddressOf report.PrintButt.PerformClick,
                      Sub(preview)
                          Dim doc As PrintDocument = CType(preview, PrintPreviewDialog).Document
                          title = doc.DocumentName
                          ' Laid out again, as a print from the preview would be.
                          Dim pagesOut As New PreviewPrintController
                          doc.PrintController = pagesOut
                          doc.Print()
                          pages = pagesOut.GetPreviewPageInfo().Length
                      End Sub)
            Check("print title", title = "Job: Pump House   Version: 2  Table: Input Messages")
            Check("print pages", pages = 3)

            ' Exit closes both windows.
            selectForm.Exit_Renamed.PerformClick()
            Check("exit", selectForm.IsDisposed AndAlso report.IsDisposed)
        Catch ex As Exception
            Check(ex.ToString(), False)
            selectForm.Close()
        End Try
    End Sub
End Module
