''' <summary>
''' Holds the connection string and database type that IsValidDBConnection reads to pick a provider.
''' </summary>
Module PublicVars
    Public strPublicConnectionString As String
    Public strPublicDatabaseType As String

End Module
