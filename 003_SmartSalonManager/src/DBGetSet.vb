Imports System.Data.SqlServerCe
Public Class DBGetSet

    ''' <summary>
    ''' Counts rows by reading each one the statement returns. On any error the error is logged and
    ''' the count reached so far is returned, which is 0 if none were read.
    ''' </summary>
    Function GetRecordCount(ByVal SQLStatement As String)
        Dim result As Object = 0

        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            Dim cmd As SqlCeCommand
            Dim dr As SqlCeDataReader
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
        End Try

        Return result
    End Function


End Class
