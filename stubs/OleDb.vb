' Stand-in for the Jet OLE DB provider, which runs only on Windows: just the OleDb members that
' the program calls. Fill opens the connection string's Data Source file with SQLite and runs
' the command text unchanged. Compiled in only where the build is not on Windows.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Class OleDbConnection
        Public Property ConnectionString As String

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand With {.Connection = Me}
        End Function
    End Class

    Friend Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandType As CommandType
        Public Property CommandText As String
    End Class

    Friend Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim settings As New Common.DbConnectionStringBuilder With {
                .ConnectionString = SelectCommand.Connection.ConnectionString}
            Using conn As New SqliteConnection("Data Source=" & CStr(settings("Data Source")))
                Using adapter As New SqliteDataAdapter(SelectCommand.CommandText, conn)
                    Return adapter.Fill(dataSet, srcTable)
                End Using
            End Using
        End Function
    End Class

End Namespace
