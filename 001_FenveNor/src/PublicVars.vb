''' <summary>
''' Static holders for the chosen database type and its connection string.
''' </summary>
Public Class PublicVars
    Public Shared strPublicConnectionString As String
    Public Shared strPublicDatabaseType As String
End Class
