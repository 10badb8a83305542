Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What every test of the program needs: a fresh database from the install step
''' (stubs/SqlServerCe/install-db.sh) in its own folder standing for drive C:, the program started
''' as a user starts it (splash, then OK), and answers for the forms and message boxes a job shows.
''' </summary>
Module SalonTestKit

    Private ReadOnly RepoRoot As String = Path.GetFullPath(Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(SalonTestKit).Assembly.CodeBase).LocalPath), "..", "..", "..", "..", ".."))
    Private ReadOnly Template As New Lazy(Of String)(AddressOf Install)
    Private ReadOnly Pending As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private Watcher As Timer

    ''' <summary>The text of every message box shown since the last FreshDatabase, in order.</summary>
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>How message boxes are answered (OK, Yes, No, Cancel...).</summary>
    Public MessageAnswer As DialogResult = DialogResult.OK

    Private Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "salon-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(folder, "CalvaTor", "db"))
        Return folder
    End Function

    Private Function DataFile(ByVal folder As String) As String
        Return Path.Combine(folder, "CalvaTor", "db", "CalvaTor.sdf")
    End Function

    Private Function Install() As String
        Dim folder As String = NewFolder()
        Dim script As New ProcessStartInfo("sh", """" & Path.Combine(RepoRoot, "stubs", "SqlServerCe", "install-db.sh") & """")
        script.UseShellExecute = False
        script.RedirectStandardOutput = True
        script.EnvironmentVariables("SQLCE_DRIVE_C") = folder
        Dim run As Process = Process.Start(script)
        run.StandardOutput.ReadToEnd()
        Assert.True(run.WaitForExit(180000) AndAlso run.ExitCode = 0, "install step failed")
        Return DataFile(folder)
    End Function

    ''' <summary>Closes what an earlier test left open, and points the program at a new copy of the empty database.</summary>
    Public Function FreshDatabase() As String
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Dispose()
        Next
        ' Forms an earlier test closed are finalized now, while their fonts still exist, not when the run unloads.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Dim folder As String = NewFolder()
        File.Copy(Template.Value, DataFile(folder), True)
        Environment.SetEnvironmentVariable("SQLCE_DRIVE_C", folder)
        Smart_Salon_Manager.My.MySettings.Default.PathToData = ""
        Messages.Clear()
        Pending.Clear()
        MessageAnswer = DialogResult.OK
        If Watcher IsNot Nothing Then Watcher.Dispose()
        Watcher = New Timer With {.Interval = 50}
        AddHandler Watcher.Tick, AddressOf Watch
        Watcher.Start()
        Return folder
    End Function

    ''' <summary>Starts the program on the current database as its startup form does, and returns the main window.</summary>
    Public Function StartProgram() As frmMain
        Dim splash As frmToolsSplash = Smart_Salon_Manager.My.MyProject.Forms.frmToolsSplash
        splash.Show()
        Application.DoEvents()
        splash.btnOK.PerformClick()
        Application.DoEvents()
        Return Smart_Salon_Manager.My.MyProject.Forms.frmMain
    End Function

    ''' <summary>The next time a form of type T is shown, runs the action on it (after the code that showed it has returned to its message loop).</summary>
    Public Sub Answer(Of T As Form)(ByVal action As Action(Of T))
        Pending.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) action(CType(f, T))))
    End Sub

    ''' <summary>The open form of type T, or Nothing.</summary>
    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    Private Sub Watch(ByVal sender As Object, ByVal e As EventArgs)
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not open.Visible Then Continue For
            If open.GetType().Name = "MessageBoxForm" Then
                Dim text As FieldInfo = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(If(text Is Nothing, open.Text, CStr(text.GetValue(open))))
                open.DialogResult = MessageAnswer
                Continue For
            End If
            Dim match = Pending.FirstOrDefault(Function(p) p.Key Is open.GetType())
            If match.Key IsNot Nothing Then
                Pending.Remove(match)
                Dim target As Form = open
                Dim act As Action(Of Form) = match.Value
                open.BeginInvoke(Sub() act(target))
            End If
        Next
    End Sub

End Module
