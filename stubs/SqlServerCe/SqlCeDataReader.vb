' Stand-in for SQL Server Compact's SqlCeDataReader: reads SQLite rows and gives each column its declared SQL Server Compact type.
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeDataReader

        Private ReadOnly _reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            _reader = reader
        End Sub

        Public Function Read() As Boolean
            Return _reader.Read()
        End Function

        Public Sub Close()
            _reader.Close()
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Value(_reader.GetOrdinal(name))
            End Get
        End Property

        Friend ReadOnly Property FieldCount As Integer
            Get
                Return _reader.FieldCount
            End Get
        End Property

        Friend Function Name(ByVal ordinal As Integer) As String
            Return _reader.GetName(ordinal)
        End Function

        Friend Function DeclaredType(ByVal ordinal As Integer) As String
            Return ("" & _reader.GetDataTypeName(ordinal)).ToLowerInvariant()
        End Function

        Friend Function Value(ByVal ordinal As Integer) As Object
            Dim stored As Object
            Try
                stored = _reader.GetValue(ordinal)
            Catch ex As FormatException
                ' SQLite's provider reads a datetime column's text as a date itself; other text comes as it is.
                stored = _reader.GetString(ordinal)
            End Try
            Return SqlCeSql.FromStored(stored, DeclaredType(ordinal))
        End Function

    End Class

End Namespace
