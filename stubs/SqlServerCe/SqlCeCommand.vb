' Stand-in for SQL Server Compact's SqlCeCommand and its parameters: runs the statement on SQLite after SqlCeSql.Translate.
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeCommand
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Public Property CommandText As String = ""
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Connection As SqlCeConnection
        Public ReadOnly Property Parameters As New SqlCeParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Function ExecuteReader() As SqlCeDataReader
            Return New SqlCeDataReader(Prepare().ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Dim altered As Integer
            If SqlCeSql.AlterColumn(Open(), CommandText, altered) Then Return altered
            Return Prepare().ExecuteNonQuery()
        End Function

        Private Function Open() As SqliteConnection
            If Connection Is Nothing OrElse Connection.Sqlite Is Nothing Then
                Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            End If
            Return Connection.Sqlite
        End Function

        Friend Function Prepare() As SqliteCommand
            Dim command As New SqliteCommand(SqlCeSql.Translate(CommandText), Open())
            For Each p As SqlCeParameter In Parameters.Items
                command.Parameters.Add(New SqliteParameter(p.ParameterName, SqlCeSql.ToStored(p.Value)))
            Next
            Return command
        End Function

    End Class

    Public Class SqlCeParameterCollection

        Friend ReadOnly Items As New List(Of SqlCeParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, value))
        End Function

        Public Function Add(ByVal parameter As SqlCeParameter) As SqlCeParameter
            Items.Add(parameter)
            Return parameter
        End Function

    End Class

    Public Class SqlCeParameter

        Public Property ParameterName As String
        Public Property Value As Object
        Public Property SqlDbType As SqlDbType

        Public Sub New(ByVal parameterName As String, ByVal value As Object)
            Me.ParameterName = parameterName
            Me.Value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType)
            Me.ParameterName = parameterName
            SqlDbType = dbType
        End Sub

    End Class

End Namespace
