' Runs a one-shot transfer when the form loads, then ends the process. It reads two command-line
' arguments (app initials and app ID) and fixes the connection strings and log folder. For
' initials "ss", it validates the local company email and customer credentials against the hosted
' BusinessSettings table. It then runs the appointment and report transfers that the local
' settings and the server's access flag allow. Missing arguments, other initials or failed
' validation end the process with no transfer. PassMainValidations must run before the transfers
' because it fills the public customer ID and the access flags.
Imports System.Reflection
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient

Public Class frmMain
    ''' <summary>
    ''' Read from the local settings table and compared with the server's Password column.
    ''' </summary>
    Private strSYSAFENCustomerPassword As String
    Private strSQL As String
    ''' <summary>
    ''' Access flags are only filled by PassMainValidations and stay False when the server column is
    ''' null.
    ''' </summary>
    Private booOnlineApptsAccess As Boolean
    Private booOnlineReportsAccess As Boolean
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Arguments: 1 the app initials, 2 the app id
        ParseArguments()
        LoadPublicVars()
        'Passing in Strings of Employees or Appts
        If LCase(strPublicAppInitialstoXFR) = "ss" Then      ' if Salon Suite Employees  Or Salon Suite Appts...
            If PassMainValidations() = False Then
                End
            End If

            ' The table name is built by appending the initials; for example, "ss" gives
            ' "SettingsOnliness".
            If GetOffLineBooleanValue("SettingsOnline" & strPublicAppInitialstoXFR, "EnableOnlineBooking") = True Then
                RunApptsTransfer()
            End If
            ' Reports need both the local setting and the server-granted access. AndAlso skips the
            ' access check when the setting is off.
            If GetOffLineBooleanValue("SettingsOnline" & strPublicAppInitialstoXFR, "EnableOnlineReports") = True AndAlso booOnlineReportsAccess = True Then
                RunReportsTransfer()
            End If

            ' End terminates the application right after the message, so the form is never shown.
            MsgBox("Online Transfer is Complete." & vbNewLine & "You may need to click Refresh to view new appts.", MsgBoxStyle.Information, "SYSAFEN Online Transfer")
            End
        Else
            End
        End If

    End Sub

    Private Sub ParseArguments()
        Try
            ' Item throws when fewer than two arguments are given, and the Catch then ends the app
            ' silently.
            strPublicAppInitialstoXFR = My.Application.CommandLineArgs.Item(0)
            strPublicAppIDtoXFR = My.Application.CommandLineArgs.Item(1)
        Catch ex As Exception
            End
        End Try
    End Sub

    ''' <summary>
    ''' Fixed paths for the encrypted local database and the log folder; the hosted server comes from
    ''' the OnlineConnectionString setting.
    ''' </summary>
    Private Sub LoadPublicVars()
        'All Fixed for creating hosted env 
        strPublicConnectionString = "Data Source=C:\CalvaTor\db\CalvaTor.sdf;" & _
                                    "Encrypt Database=True;" & _
                                    "Password=<local-db-password>;" & _
                                    "File Mode=read write;" & _
                                    "Persist Security Info=false;"
        strPublicOnlineConnectionString = My.Settings.OnlineConnectionString
        strPublicAppName = "sysafenSoft.com Online Transfer"
        strPublicLogFileLocation = "c:\calvator\logs"
    End Sub

    ''' <summary>
    ''' Returns False for a blank or null company email or a failed online check. An unknown
    ''' customer ID or a wrong password ends the process outright.
    ''' </summary>
    Private Function PassMainValidations() As Boolean
        ' Starts True and turns False only on a blank email, a password mismatch or a server
        ' error.
        Dim booResult As Boolean = True
        ' Must have an email or we bail because it is to be Company Email used by all Apps.
        If IsDBNull(GetOffLineStringValue("SettingsMain", "EmailAddress")) Or Trim(GetOffLineStringValue("SettingsMain", "EmailAddress")) = "" Then
            MsgBox("Invalid Company Email Address." & vbNewLine & _
                    "Enter a valid Company Email Address from the Settings Menu.", MsgBoxStyle.Information)
            booResult = False
        Else
            ' These are reset so that a failed local read leaves customer ID 0 for the server
            ' lookup.
            intPublicSYSAFENCustomerID = 0
            strSYSAFENCustomerPassword = ""
            Try
                ' Only the first row of the per-app settings table is used.
                strSQL = "Select ID, CustomerID, CustomerPassword from SettingsOnline" & strPublicAppInitialstoXFR

                'Set up our connections and data readers etc etc 
                Using cnSSODB As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
                cnSSODB.Open()
                Dim cmdSSODB As New SqlCeCommand(strSQL, cnSSODB)
                Using drSSODB As SqlCeDataReader = cmdSSODB.ExecuteReader()

                'Using two data readers and connections to meet the requirements of each DB.
                If drSSODB.Read Then
                    ' Concatenating with "" turns DBNull into an empty string, and Val of that
                    ' gives 0 instead of throwing.
                    intPublicSYSAFENCustomerID = Val("" & drSSODB.Item("CustomerID"))
                    strSYSAFENCustomerPassword = "" & drSSODB.Item("CustomerPassword")
                Else
                    ' A missing row only warns, and validation goes on with customer ID 0.
                    MsgBox("Invalid Online Settings." & vbNewLine & _
                        "Please check your Online Settings by clicking Tools/Settings.")
                End If

                End Using
                End Using

            Catch exprocedure As Exception
                ' A local read error is logged without changing booResult, so the server check
                ' still runs.
                strPublicProcedureName = MethodBase.GetCurrentMethod.Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exprocedure.Message & " ")
            End Try

            Try
                Dim strMainSQL As String
                ' The ID is an Integer, so only digits reach the SQL text.
                strMainSQL = "select * from BusinessSettings where SYSAFENCustomerID = " & intPublicSYSAFENCustomerID
                Using cnBBTDB As SqlConnection = New SqlConnection(strPublicOnlineConnectionString)
                cnBBTDB.Open()
                Dim cmdBBTDB As New SqlCommand(strMainSQL, cnBBTDB)
                Using drBBTDB As SqlDataReader = cmdBBTDB.ExecuteReader()
                ' No BusinessSettings row for the ID ends the whole process, not just this check.
                If drBBTDB.Read = False Then
                    MsgBox("Invalid Customer ID." & vbNewLine & _
                        "If you are unsure of your customer id, please contact SYSAFEN support.", MsgBoxStyle.Information)
                    End
                Else
                    ' A mismatch ends the process, so the False assigned next is never returned.
                    If "" & drBBTDB.Item("Password") <> strSYSAFENCustomerPassword Then
                        booResult = False
                        End
                    End If

                    'Retrieving the access of allow online appts and reports.
                    'If access is true then passed 
                    If IsDBNull(drBBTDB.Item("AllowApptsAccess")) = False Then
                        booOnlineApptsAccess = CBool(drBBTDB.Item("AllowApptsAccess"))
                    Else
                        booOnlineApptsAccess = False
                    End If
                    If IsDBNull(drBBTDB.Item("AllowReportsAccess")) = False Then
                        booOnlineReportsAccess = CBool(drBBTDB.Item("AllowReportsAccess"))
                    Else
                        booOnlineReportsAccess = False
                    End If
                End If
                End Using
                End Using
            Catch exprocedure As Exception
                ' A server connection or query failure returns False, which makes frmMain_Load end
                ' without transferring.
                booResult = False
                strPublicProcedureName = MethodBase.GetCurrentMethod.Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exprocedure.Message & " ")
            End Try
        End If
        Return booResult
    End Function

    ''' <summary>
    ''' Checks in order that booking is enabled, then that an online employee exists, then that an
    ''' online service exists. The first failing check shows a message and returns False.
    ''' </summary>
    Private Function PassOnlineBookingValidations() As Boolean
        Dim booResult As Boolean = True
        If GetOffLineBooleanValue("SettingsOnline" & strPublicAppInitialstoXFR, "EnableOnlineBooking") = False Then
            MsgBox("Online Booking is not enabled." & vbNewLine & _
                "Enable Online Booking from the Options Menu.", MsgBoxStyle.Information)
            booResult = False
        ElseIf GetOffLineRecordCount("select * from EmployeesMain where AppID Like '%" & Replace("" & strPublicAppIDtoXFR, "'", "''") & "%' and EnableOnline=true") < 1 Then
            MsgBox("No Online Employees to upload.", MsgBoxStyle.Information)
            booResult = False
        ElseIf GetOffLineRecordCount("select * from ItemsMainSalon where ItemType='Services' and AppID Like '%" & Replace("" & strPublicAppIDtoXFR, "'", "''") & "%' and EnableOnline=true") < 1 Then
            MsgBox("No Online Services to upload.", MsgBoxStyle.Information)
            booResult = False
        End If
        Return booResult
    End Function

End Class
