' Counts the rows a SQL query returns by reading them one at a time over a new connection built
' from the shared connection string.
Imports System.Data.SqlServerCe
Public Class DBGetSet

    ''' <summary>
    ''' An error is logged rather than raised, and the count reached so far is returned, so a query
    ''' that fails before its first row gives 0.
    ''' </summary>
    Function GetRecordCount(ByVal SQLStatement As String)
        Dim result As Object = 0
        Dim cn As SqlCeConnection = Nothing
        Dim dr As SqlCeDataReader = Nothing

        Try
            cn = New SqlCeConnection(strPublicConnectionString)
            Dim cmd As SqlCeCommand
            cn.Open()
            cmd = New SqlCeCommand(SQLStatement, cn)
            dr = cmd.ExecuteReader()
            While dr.Read()
                result += 1
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            modUtils.LogError("clsDBGetSet:" & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If dr IsNot Nothing Then dr.Close()
            If cn IsNot Nothing Then cn.Close()
        End Try

        Return result
    End Function


End Class
