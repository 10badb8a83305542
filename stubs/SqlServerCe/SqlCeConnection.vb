' Stand-in for SQL Server Compact's SqlCeConnection: opens the .sdf file as an SQLite database through Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Private _connectionString As String = ""
        Private _file As String
        Friend Sqlite As SqliteConnection

        ' Open SQLite connections that Close handed back, per file, for the next Open.
        Private Shared ReadOnly Idle As New Dictionary(Of String, Stack(Of SqliteConnection))

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        ''' <summary>
        ''' The file named by Data Source; a path on drive C: is looked up under the folder that
        ''' SQLCE_DRIVE_C names ($HOME/C when unset). Password and encryption settings are ignored.
        ''' </summary>
        Friend Shared Function DataFile(ByVal connectionString As String) As String
            Dim source As String = ""
            For Each part As String In ("" & connectionString).Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    source = pair(1).Trim()
                End If
            Next
            If source.Length >= 2 AndAlso source.Substring(0, 2).Equals("C:", StringComparison.OrdinalIgnoreCase) Then
                source = DriveC() & source.Substring(2)
            End If
            Return source.Replace("\"c, "/"c)
        End Function

        Friend Shared Function DriveC() As String
            Dim folder As String = Environment.GetEnvironmentVariable("SQLCE_DRIVE_C")
            If String.IsNullOrEmpty(folder) Then
                folder = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "C")
            End If
            Return folder.TrimEnd("/"c)
        End Function

        Public Sub Open()
            Dim file As String = DataFile(_connectionString)
            If file = "" OrElse Not IO.File.Exists(file) Then
                Throw New InvalidOperationException("The database file cannot be found. [ Data Source = " & file & " ]")
            End If
            _file = file
            SyncLock Idle
                If Idle.ContainsKey(file) AndAlso Idle(file).Count > 0 Then
                    Sqlite = Idle(file).Pop()
                    Return
                End If
            End SyncLock
            Sqlite = New SqliteConnection("Data Source=" & file & ";FailIfMissing=True;Synchronous=Off;Pooling=False")
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then
                SyncLock Idle
                    If Not Idle.ContainsKey(_file) Then Idle(_file) = New Stack(Of SqliteConnection)
                    Idle(_file).Push(Sqlite)
                End SyncLock
                Sqlite = Nothing
            End If
        End Sub

        Public Function CreateCommand() As SqlCeCommand
            Return New SqlCeCommand("", Me)
        End Function

    End Class

End Namespace
