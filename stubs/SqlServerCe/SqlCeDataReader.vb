' Stand-in for SQL Server Compact's SqlCeDataReader: reads the SQLite rows at once (so an open reader holds no lock, as in SQL Server Compact) and gives each column its declared SQL Server Compact type.
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeDataReader
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Private ReadOnly _names As New List(Of String)
        Private ReadOnly _types As New List(Of String)
        Private ReadOnly _rows As New List(Of Object())
        Private _current As Integer = -1

        Friend Sub New(ByVal reader As SqliteDataReader)
            Try
                For i As Integer = 0 To reader.FieldCount - 1
                    _names.Add(reader.GetName(i))
                    _types.Add(("" & reader.GetDataTypeName(i)).ToLowerInvariant())
                Next
                While reader.Read()
                    Dim values(reader.FieldCount - 1) As Object
                    For i As Integer = 0 To values.Length - 1
                        Dim stored As Object
                        Try
                            stored = reader.GetValue(i)
                        Catch ex As FormatException
                            ' SQLite's provider reads a datetime column's text as a date itself; other text comes as it is.
                            stored = reader.GetString(i)
                        End Try
                        values(i) = SqlCeSql.FromStored(stored, _types(i))
                    Next
                    _rows.Add(values)
                End While
            Finally
                reader.Close()
            End Try
        End Sub

        Public Function Read() As Boolean
            _current += 1
            Return _current < _rows.Count
        End Function

        Public Sub Close()
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Dim ordinal As Integer = _names.FindIndex(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
                If ordinal < 0 Then Throw New IndexOutOfRangeException(name)
                Return Value(ordinal)
            End Get
        End Property

        Friend ReadOnly Property FieldCount As Integer
            Get
                Return _names.Count
            End Get
        End Property

        Friend Function Name(ByVal ordinal As Integer) As String
            Return _names(ordinal)
        End Function

        Friend Function DeclaredType(ByVal ordinal As Integer) As String
            Return _types(ordinal)
        End Function

        Friend Function Value(ByVal ordinal As Integer) As Object
            Return _rows(_current)(ordinal)
        End Function

    End Class

End Namespace
