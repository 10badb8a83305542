Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
''' <summary>
''' Reads rows into a DataSet from whichever engine strPublicDatabaseType names.
''' </summary>
Public Class GetData

    ''' <summary>
    ''' Runs the select and returns its rows as the DataSet's first table.
    ''' </summary>
    Public Function ReadData(ByVal SQL As String) As DataSet
        ReadData = New DataSet
        If strPublicDatabaseType = "Sql Server CE" Then
            Dim da As New SqlCeDataAdapter(SQL, New SqlCeConnection(strPublicConnectionString))
            da.Fill(ReadData)
        Else
            Dim da As New SqlDataAdapter(SQL, New SqlConnection(strPublicConnectionString))
            da.Fill(ReadData)
        End If
    End Function

End Class
