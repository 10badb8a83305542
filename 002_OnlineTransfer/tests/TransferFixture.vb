Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Globalization
Imports System.IO

''' <summary>
''' One test's world: a fresh local database (FenveNor's schema), the online stand-in on a free
''' loopback port, and runs of OnlineTransfer as a child process.
''' </summary>
Public Class TransferFixture
    Implements IDisposable

    Public Const CustomerID As Integer = 4321
    Private Shared ReadOnly Bin As String = AppDomain.CurrentDomain.BaseDirectory
    Private Shared ReadOnly TemplateLock As New Object
    Private Shared template As String
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "ot-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly server As Process
    Private ReadOnly onlineConnection As String
    Private Const LocalConnection As String = "Data Source=C:\CalvaTor\db\CalvaTor.sdf;"

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Folder, "C/CalvaTor/db"))
        File.Copy(LocalTemplate(), Path.Combine(Folder, "C/CalvaTor/db/CalvaTor.sdf"))
        Environment.SetEnvironmentVariable("SQLCE_DRIVE_C", Path.Combine(Folder, "C"))
        server = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(Bin, "OnlineSqlServer.exe") & """ 0 """ & Path.Combine(Folder, "online.db") & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        onlineConnection = "Data Source=127.0.0.1," & server.StandardOutput.ReadLine().Split(" "c)(1) & ";Initial Catalog=OnlineApps;User Id=onlineappsuser;Password=test;Pooling=false"
    End Sub

    ''' <summary>The empty database: FenveNor run once on a new file (SettingsMain seeded for its check, then emptied).</summary>
    Private Shared Function LocalTemplate() As String
        SyncLock TemplateLock
            If template Is Nothing Then
                Dim drive As String = Path.Combine(Path.GetTempPath(), "ot-template-" & Guid.NewGuid().ToString("N"))
                Directory.CreateDirectory(Path.Combine(drive, "CalvaTor/db"))
                File.WriteAllBytes(Path.Combine(drive, "CalvaTor/db/CalvaTor.sdf"), New Byte() {})
                Environment.SetEnvironmentVariable("SQLCE_DRIVE_C", drive)
                LocalSql("CREATE TABLE SettingsMain (ID int IDENTITY(1,1) NOT NULL)")
                LocalSql("INSERT INTO SettingsMain (ID) VALUES (1)")
                Dim fenveNor As String = {"Debug", "Release"}.Select(Function(c) Path.GetFullPath(Path.Combine(Bin, "../../../../../001_FenveNor/src/bin", c, "net48/FenveNor.exe"))).First(AddressOf File.Exists)
                Dim info As New ProcessStartInfo("mono", """" & fenveNor & """") With {.UseShellExecute = False, .WorkingDirectory = drive, .RedirectStandardOutput = True, .RedirectStandardError = True}
                info.EnvironmentVariables("MONO_IOMAP") = "all"
                Using p As Process = Process.Start(info)
                    p.BeginErrorReadLine()
                    p.StandardOutput.ReadToEnd()
                End Using
                LocalSql("DELETE FROM SettingsMain")
                template = Path.Combine(drive, "CalvaTor/db/CalvaTor.sdf")
                AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() Directory.Delete(drive, True)
            End If
            Return template
        End SyncLock
    End Function

    Public Shared Sub LocalSql(ByVal sql As String)
        Dim cn As New SqlCeConnection(LocalConnection)
        cn.Open()
        Call New SqlCeCommand(sql, cn).ExecuteNonQuery()
        cn.Close()
    End Sub

    ''' <summary>The named columns of each row the local query returns, as text.</summary>
    Public Function LocalRows(ByVal sql As String, ByVal ParamArray columns() As String) As List(Of String())
        Dim rows As New List(Of String())
        Dim cn As New SqlCeConnection(LocalConnection)
        cn.Open()
        Dim dr As SqlCeDataReader = New SqlCeCommand(sql, cn).ExecuteReader()
        While dr.Read()
            rows.Add(columns.Select(Function(c) Text(dr(c))).ToArray())
        End While
        dr.Close()
        cn.Close()
        Return rows
    End Function

    Public Sub OnlineSql(ByVal sql As String)
        Using cn As New SqlConnection(onlineConnection)
            cn.Open()
            Call New SqlCommand(sql, cn).ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The named columns of each row the online query returns, as text.</summary>
    Public Function OnlineRows(ByVal sql As String, ByVal ParamArray columns() As String) As List(Of String())
        Dim rows As New List(Of String())
        Using cn As New SqlConnection(onlineConnection)
            cn.Open()
            Using dr As SqlDataReader = New SqlCommand(sql, cn).ExecuteReader()
                While dr.Read()
                    rows.Add(columns.Select(Function(c) Text(dr(c))).ToArray())
                End While
            End Using
        End Using
        Return rows
    End Function

    ''' <summary>Dates as M/d/yyyy H:mm, True/False as 1/0, numbers invariant.</summary>
    Private Shared Function Text(ByVal value As Object) As String
        If TypeOf value Is Date Then Return CDate(value).ToString("M/d/yyyy H:mm", CultureInfo.InvariantCulture)
        If TypeOf value Is Boolean Then Return If(CBool(value), "1", "0")
        Return Convert.ToString(value, CultureInfo.InvariantCulture)
    End Function

    ''' <summary>A US date literal for the SQL of the tests' data.</summary>
    Public Shared Function Day(ByVal daysFromToday As Integer, Optional ByVal time As String = "0:00") As String
        Return "'" & Date.Today.AddDays(daysFromToday).ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & " " & time & "'"
    End Function

    ''' <summary>Runs "OnlineTransfer args" to its end; returns the texts of the message boxes it showed.</summary>
    Public Function RunTransfer(ByVal ParamArray args() As String) As List(Of String)
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(Bin, "OnlineTransfer.Tests.exe") & """ " & String.Join(" ", args)) With {.UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = Folder}
        info.EnvironmentVariables("ONLINE_CONNECTION") = onlineConnection
        info.EnvironmentVariables("SQLCE_DRIVE_C") = Path.Combine(Folder, "C")
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p As Process = Process.Start(info)
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Where(Function(l) l.StartsWith("MSGBOX: ")).Select(Function(l) l.Substring(8).Trim()).ToList()
        End Using
    End Function

    ''' <summary>
    ''' A salon with online booking for app "ss 5": settings, the online account, two employees on
    ''' the appointment book and a third who is not, two online services and one that is not.
    ''' </summary>
    Public Sub SeedSalon(Optional ByVal onlineReports As Boolean = False, Optional ByVal disableMultiBooking As Boolean = True, Optional ByVal email As String = "desk@salon.test", Optional ByVal localCustomerID As Integer = CustomerID, Optional ByVal password As String = "pw1")
        LocalSql("INSERT INTO SettingsMain (BusinessName, EmailAddress, WorkdayStartTime, WorkdayEndTime) VALUES ('Nor''s Salon', '" & email & "', '9:00 AM', '6:00 PM')")
        LocalSql("INSERT INTO SettingsOnlineSs (CustomerID, CustomerPassword, EnableOnlineBooking, EnableOnlineReports, DisableMultiBooking, DisplayUnavailable, " &
                 "CustomerBookingSummaryMessageSubject, CustomerBookingSummaryMessageBody, CustomerConfirmationMessageSubject, CustomerConfirmationMessageBody, " &
                 "CustomerAppointmentsReminderMessageSubject, CustomerAppointmentsReminderMessageBody, SalonBookingSummaryMessageSubject, SalonBookingSummaryMessageBody, " &
                 "SalonApptWebMsg, NumberOfDaysSchedInAdvance, OnlineFontColor) VALUES (" & localCustomerID & ", '" & password & "', " & If(onlineReports, "0", "1") & ", " & If(onlineReports, "1", "0") & ", " & If(disableMultiBooking, "1", "0") & ", 0, " &
                 "'Your booking', 'You booked', 'Confirmed', 'See you', 'Reminder', 'Tomorrow', 'New booking', 'A client booked', 'Welcome online', 14, 'Navy')")
        OnlineSql("INSERT INTO BusinessSettings (SYSAFENCustomerID, Password, AllowApptsAccess, AllowReportsAccess, BusinessName) VALUES (" & CustomerID & ", 'pw1', 1, 1, 'Old name')")
        Dim days As String = ""
        For Each d As String In {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"}
            days &= ", " & d & "Work, " & d & "StartTime, " & d & "EndTime"
        Next
        LocalSql("INSERT INTO EmployeesMain (FirstName, LastName, FullName, Email, AppID, IncludeInApptNotebookSs, EnableOnline" & days & ") VALUES ('Ann', 'Lee', 'Ann Lee', 'ann@salon.test', '5', 1, 1, 0, '', '', 1, '9:00 AM', '5:00 PM', 1, '9:00 AM', '5:00 PM', 0, '', '', 0, '', '', 1, '10:00 AM', '6:00 PM', 0, '', '')")
        LocalSql("INSERT INTO EmployeesMain (FirstName, LastName, FullName, Email, AppID, IncludeInApptNotebookSs, EnableOnline" & days & ") VALUES ('Bob', 'Ray', 'Bob Ray', 'bob@salon.test', '3,5', 1, 1, 0, '', '', 0, '', '', 0, '', '', 1, '11:00 AM', '7:00 PM', 1, '11:00 AM', '7:00 PM', 0, '', '', 1, '8:00 AM', '2:00 PM')")
        LocalSql("INSERT INTO EmployeesMain (FirstName, LastName, FullName, Email, AppID, IncludeInApptNotebookSs, EnableOnline" & days & ") VALUES ('Cy', 'Off', 'Cy Off', 'cy@salon.test', '5', 0, 1, 0, '', '', 1, '9:00 AM', '5:00 PM', 0, '', '', 0, '', '', 0, '', '', 0, '', '', 0, '', '')")
        LocalSql("INSERT INTO ItemsMainSalon (ItemCode, ItemName, ItemType, AppID, EnableOnline, OnlineDuration, Price) VALUES ('S1', 'Cut', 'Services', '5', 1, 30, 25)")
        LocalSql("INSERT INTO ItemsMainSalon (ItemCode, ItemName, ItemType, AppID, EnableOnline, OnlineDuration, Price) VALUES ('S2', 'Color', 'Services', '5', 1, 90, 80.5)")
        LocalSql("INSERT INTO ItemsMainSalon (ItemCode, ItemName, ItemType, AppID, EnableOnline, OnlineDuration, Price) VALUES ('S3', 'Perm', 'Services', '5', 0, 60, 70)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not server.HasExited Then server.Kill()
        server.Dispose()
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
