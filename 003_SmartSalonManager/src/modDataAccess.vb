' Runs one non-query SQL statement against the SQL Server Compact database named by the shared
' connection string, opening and closing a new connection on each call. The two routines differ
' only in how they fail: RunSQL logs the error prefixed with the caller-supplied name, and
' RunSQLNoError discards it.
Imports System.Data.SqlServerCe
Module modDataAccess

    Public Sub RunSQL(ByVal SQL As String, ByVal ProcedureName As String)
        Try
            Dim sqlCon As New SqlCeConnection()
            Dim sqlCmd As New SqlCeCommand

            sqlCon = New SqlCeConnection(strPublicConnectionString)
            sqlCon.Open()
            Try
                sqlCmd = New SqlCeCommand(SQL, sqlCon)
                sqlCmd.ExecuteNonQuery()
            Finally
                ' Closing in Finally releases the connection even when the statement throws,
                ' before the outer Catch sees the error.
                sqlCon.Close()
            End Try
        Catch ex As Exception
            LogError(ProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Public Sub RunSQLNoError(ByVal SQL As String, ByVal ProcedureName As String)
        Try
            Dim sqlCon As New SqlCeConnection()
            Dim sqlCmd As New SqlCeCommand

            sqlCon = New SqlCeConnection(strPublicConnectionString)
            sqlCon.Open()
            Try
                sqlCmd = New SqlCeCommand(SQL, sqlCon)
                sqlCmd.ExecuteNonQuery()
            Finally
                sqlCon.Close()
            End Try
        Catch ex As Exception

        End Try
    End Sub
End Module
