Imports System.Data.SqlServerCe
Module modDataAccess
    'Subroutine to execute SQL statements
    Public Sub RunSQL(ByVal SQL As String, ByVal ProcedureName As String)
        ' Declared outside Try so the Finally block can dispose whichever connection exists, even
        ' when applying the connection string or opening it fails.
        Dim cn As New SqlCeConnection
        Try
            Dim cm As New SqlCeCommand
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cm = New SqlCeCommand(SQL, cn)
            cm.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            ' Failures are logged with the caller's procedure name and then swallowed, so callers
            ' of this Sub get no indication that the statement failed.
            LogError(ProcedureName & ": " & ex.Message & " ")
        Finally
            cn.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same as RunSQL, but against the online SQL Server database through
    ''' strPublicOnlineConnectionString. Returns True when the statement ran.
    ''' </summary>
    Public Function RunOnlineSQL(ByVal SQL As String, ByVal ProcedureName As String) As Boolean
        Dim cn As New SqlClient.SqlConnection
        Try
            Dim cm As New SqlClient.SqlCommand
            cn = New SqlClient.SqlConnection(strPublicOnlineConnectionString)
            cn.Open()
            cm = New SqlClient.SqlCommand(SQL, cn)
            cm.ExecuteNonQuery()
            cn.Close()
            ' Finally still runs after this Return, so the connection is disposed on success as
            ' well.
            Return True
        Catch ex As Exception
            LogError(ProcedureName & ": " & ex.Message & " ")
            ' The error is already logged here, so callers only need to branch on the False
            ' result.
            Return False
        Finally
            cn.Dispose()
        End Try
    End Function
End Module
