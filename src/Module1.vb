' Holds state shared by the forms: the database file name, the job and version that filter every
' query, and one OLE DB connection, adapter and command; GetConnectStr builds the connection
' string from FileName.
Imports System.Data.OleDb
Module Module1
    'Access to the db tables
    Public FileName As String
    Public JobID As Integer
    Public VersionNo As Integer
    Public JobDescription As String

    Public oleConn As New OleDbConnection
    Public oleda As New OleDbDataAdapter
    Public olecmd As OleDbCommand

    'build connection string
    Public Function GetConnectStr() As String
        Dim sRtn As String
        sRtn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & FileName & ";Persist Security Info=False"
        Return sRtn
    End Function
End Module
