''' <summary>
''' Exit ends the process (End), so the run that presses it is a second run of this same test in a
''' child process (SALON_EXIT_RUN names the file it writes its database folder to); this run checks
''' what the child's Exit left behind.
''' </summary>
Public Class ExitTests

    <Fact>
    Public Sub ExitLogsOutAndBacksUpTheOpenDatabase()
        Dim report As String = Environment.GetEnvironmentVariable("SALON_EXIT_RUN")
        If report IsNot Nothing Then
            PressExit(report)
            Return
        End If
        Dim home As String = IO.Path.Combine(IO.Path.GetTempPath(), "salon-exit-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(home)
        report = IO.Path.Combine(home, "folder.txt")
        Dim child As New ProcessStartInfo("mono", """" & Environment.GetCommandLineArgs()(0) & """ """ & GetType(ExitTests).Assembly.Location & """ -nologo -noappdomain -method " & GetType(ExitTests).FullName & "." & NameOf(ExitLogsOutAndBacksUpTheOpenDatabase))
        child.UseShellExecute = False
        child.RedirectStandardOutput = True
        child.EnvironmentVariables("SALON_EXIT_RUN") = report
        child.EnvironmentVariables("HOME") = home
        Dim run As Process = Process.Start(child)
        Dim output As String = run.StandardOutput.ReadToEnd()
        Assert.True(run.WaitForExit(120000), "the child run did not end")
        ' Exit ends the child before its runner can report the test.
        Assert.DoesNotContain("Finished:", output)
        Dim folder As String = IO.File.ReadAllText(report)
        Dim backups As String() = IO.Directory.GetFiles(IO.Path.Combine(folder, "backups"), "CalvaTorBackup*.sdf")
        Assert.Single(backups)
        Assert.Equal(New IO.FileInfo(IO.Path.Combine(folder, "salon.sdf")).Length, New IO.FileInfo(backups(0)).Length)
        Environment.SetEnvironmentVariable("SQLCE_DRIVE_C", folder)
        strPublicConnectionString = "Data Source=" & IO.Path.Combine(folder, "salon.sdf") & ";"
        Dim db As New DBGetSet()
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from LiveLogins where LoginID='FRONTDESK2'")))
        Assert.Equal(0, CInt(db.GetRecordCount("select ID from LiveLogins where LoginID='melraVio'")))
    End Sub

    ''' <summary>The child's part: a salon on its own database file with a backup folder set, then Exit.</summary>
    Private Shared Sub PressExit(ByVal report As String)
        Dim main As frmMain = SettingsTests.FirstStart()
        Dim folder As String = Environment.GetEnvironmentVariable("SQLCE_DRIVE_C")
        IO.File.WriteAllText(report, folder)
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "backups"))
        RunSQL("Insert into LiveLogins (LastPing, LoginID, MachineName, AppID) Values ('" & Date.Now & "', 'FRONTDESK2', 'FRONTDESK2', '" & strPublicAppID & "')", "test")
        IO.File.Copy(IO.Path.Combine(folder, "CalvaTor", "db", "CalvaTor.sdf"), IO.Path.Combine(folder, "salon.sdf"))
        Answer(Of frmToolsSelectAccessDatabase)(Sub(f)
                                                    f.txtPathToData.Text = IO.Path.Combine(folder, "salon.sdf")
                                                    f.btnConnectToDB.PerformClick()
                                                End Sub)
        main.SelectDatabaseToolStripMenuItem.PerformClick()
        Answer(Of frmSettingsMain)(Sub(f)
                                       f.TabControl1.SelectedTab = f.TabPage3
                                       ' What the folder button's dialog puts in the box.
                                       f.txtAutoBackupLocation.Text = IO.Path.Combine(folder, "backups")
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        main.SettingsToolStripMenuItem.PerformClick()
        main.ToolStripButtonExit.PerformClick()
    End Sub

End Class
