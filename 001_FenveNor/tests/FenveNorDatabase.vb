Imports System.IO
Imports FenveNor

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Fresh databases from the install step (stubs/SqlServerCe/install-db.sh, which runs FenveNor),
''' each in its own folder standing for drive C:, and FenveNor.exe started as the README starts it.
''' </summary>
Module FenveNorDatabase

    Private ReadOnly Here As String = AppDomain.CurrentDomain.BaseDirectory
    Private ReadOnly Template As New Lazy(Of String)(AddressOf Install)

    Public Function NewDriveC() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "fenvenor-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(folder, "CalvaTor", "db"))
        Return folder
    End Function

    ''' <summary>Runs the install step into a new folder, points the program's code at it and returns the folder.</summary>
    Public Function Install() As String
        Dim folder As String = NewDriveC()
        Dim script As New ProcessStartInfo("sh", """" & Path.GetFullPath(Path.Combine(Here, "..", "..", "..", "..", "..", "stubs", "SqlServerCe", "install-db.sh")) & """ """ & Path.Combine(Here, "FenveNor.exe") & """")
        script.UseShellExecute = False
        script.EnvironmentVariables("SQLCE_DRIVE_C") = folder
        Dim run As Process = Process.Start(script)
        Assert.True(run.WaitForExit(180000) AndAlso run.ExitCode = 0, "install step failed")
        UseDriveC(folder)
        Return folder
    End Function

    ''' <summary>A copy of the database one install step made, in a new folder.</summary>
    Public Function InstalledCopy() As String
        Dim folder As String = NewDriveC()
        File.Copy(DataFile(Template.Value), DataFile(folder))
        UseDriveC(folder)
        Return folder
    End Function

    Public Function DataFile(ByVal folder As String) As String
        Return Path.Combine(folder, "CalvaTor", "db", "CalvaTor.sdf")
    End Function

    Private Sub UseDriveC(ByVal folder As String)
        Environment.SetEnvironmentVariable("SQLCE_DRIVE_C", folder)
        strPublicDatabaseType = "Sql Server CE"
        strPublicConnectionString = "Data Source=C:\CalvaTor\db\CalvaTor.sdf;Encrypt Database=True;Password=<db-password>;File Mode=read write;Persist Security Info=False;"
    End Sub

    Public Function StartFenveNor(ByVal folder As String) As Process
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(Here, "FenveNor.exe") & """")
        start.UseShellExecute = False
        start.EnvironmentVariables("SQLCE_DRIVE_C") = folder
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        Return Process.Start(start)
    End Function

    Public Function Rows(ByVal sql As String) As DataRowCollection
        Return New GetData().ReadData(sql).Tables(0).Rows
    End Function

End Module
