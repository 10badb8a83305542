' Applies licensing and access rules to the main form: it works out the product tier and seat
' count, enforces trial expiry and the seat limit, keeps this station's row in the LiveLogins
' table fresh, and enables report menus from security checks. GetMultiUserAndSoftwareType fills
' strMultiUser and intMultiUser, which CheckLicenseCompliance then reads, so it has to run first.
' CheckLicenseCompliance sets strSoftwareExpiredMessage, which the timSoftwareExpired handler
' later displays. Each SecurityViewCheck call sets booPublicSecurityAllowView, which is read
' straight after it.
Imports System.Reflection
Imports Gravitybox.Schedule
Imports System.Convert
Imports System.Data.SqlServerCe

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub tim5Minute_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim5Minute.Tick

    End Sub


    ''' <summary>
    ''' Stamps the current time on this station's LiveLogins row, keyed by login, machine and an
    ''' AppID that merely contains the current app ID. Single quotes are doubled so the values can
    ''' sit inside SQL string literals.
    ''' </summary>
    Private Sub PingLiveLogins()
        Dim tdsPing As New TranslateDates
        strSQL = "Update LiveLogins SET LastPing = '" & tdsPing.MakeUSDateLongDate(Now) & "' where LoginID='" & Replace(modPublicVars.strPublicLoginID, "'", "''") & "' and AppID LIKE '%" & Replace(modPublicVars.strPublicAppID, "'", "''") _
        & "%' and MachineName='" & Replace(Environment.MachineName.ToString, "'", "''") & "'"
        RunSQL(strSQL, Me.Name.ToString & ":" & MethodInfo.GetCurrentMethod.Name)
    End Sub

    ''' <summary>
    ''' Drops this station's LiveLogins row once it has gone stale. The rows are ordered by LastPing
    ''' and only the first one read, the oldest, is checked. The admin login is never checked.
    ''' </summary>
    Private Sub CheckLoginPingTime()
        If modPublicVars.strPublicLoginID = "admin" Then Exit Sub
        Dim strSQL As String
        Dim cmd As SqlCeCommand
        Dim cn As SqlCeConnection = Nothing
        Dim rsData As SqlCeDataReader = Nothing
        Try
            strSQL = "select * from LiveLogins where AppID LIKE @AppID and LoginID=@LoginID and MachineName=@MachineName order by LastPing"
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            ' Binds an empty string when the login ID is Nothing.
            cmd.Parameters.AddWithValue("@LoginID", If(modPublicVars.strPublicLoginID, String.Empty))
            cmd.Parameters.AddWithValue("@MachineName", Environment.MachineName.ToString)
            rsData = cmd.ExecuteReader
            If rsData.Read Then
                ' "n" adds minutes. For example, a LastPing of 9:00 becomes 9:10, which is earlier
                ' than a current time of 9:11, so the row is deleted.
                If DateAdd("n", 10, rsData.Item("LastPing")) < Now Then
                    RunSQL("DELETE from LiveLogins where ID=" & rsData.Item("ID"), Me.Name.ToString & ":" & MethodInfo.GetCurrentMethod.Name)
                End If
                rsData.Close()
                cn.Close()
            End If
            rsData.Close()
            cn.Close()
        Catch ex As Exception
            modPublicVars.strPublicProcedureName = MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' Runs even after an exception, so the reader and connection are closed whichever path
            ' was taken.
            If rsData IsNot Nothing Then rsData.Close()
            If cn IsNot Nothing Then cn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Reads encrypted values from the "Settings2" section plus the app initials and decrypts them.
    ''' A trial past its stored date is locked down, and the seat limit is enforced afterwards.
    ''' </summary>
    Private Sub CheckLicenseCompliance()

        modPublicVars.strPublicProcedureName = MethodInfo.GetCurrentMethod.Name
        strAppType = GetStringSetting("Settings2" & strPublicAppInitials, "LD2")
        strAppType = modNcryptDcrypt.Dcrypt(strAppType)
        Dim strRegName As String
        Dim strSWL As String
        Dim strLicExpiration As String = modNcryptDcrypt.Dcrypt(GetStringSetting("Settings2" & strPublicAppInitials, "LD1"))
        ' Moves the decrypted license date forward 30 days before passing it through AlphaTranss3.
        strLicExpiration = modNcryptDcrypt.AlphaTranss3(DateAdd("d", 30, CDate(strLicExpiration)))
        strRegName = modNcryptDcrypt.Dcrypt(GetStringSetting("Settings2" & strPublicAppInitials, "UC"))

        strSWL = modNcryptDcrypt.Dcrypt(GetStringSetting("Settings2" & strPublicAppInitials, "XT3"))

        If strAppType = "trial" Then


            Dim intAppExpiration As String = modNcryptDcrypt.Dcrypt(GetStringSetting("Settings2" & strPublicAppInitials, "GD1"))
            ' Locks the app and starts the expired routine only when the stored trial date is
            ' already past.
            If intAppExpiration < Date.Now Then
                LockItDown()
                strSoftwareExpiredMessage = "This '" & "Trialware' has expired." & vbNewLine & "Go to www.ralratec.com to obtain Purchasing information."
                SetupSoftwareExpiredRoutine()

            Else

            End If
        Else

        End If

        ' The seat check runs only when the label matches the count plus " user". For Enterprise,
        ' "unlimited user" never equals "100 user", so that tier skips the check.
        If strMultiUser = intMultiUser & " user" Then
            ' Counts every LiveLogins row, whatever its app. The comparison is strictly
            ' greater-than, so reaching the limit is allowed: an Express limit of 3 shuts this
            ' station down only at 4 rows.
            If DBGetSet.GetRecordCount("select ID from LiveLogins") > intMultiUser Then
                MsgBox("Your " & intMultiUser & " Client License limit has been exceeded." & vbNewLine & "This Client station will now shut down.", MsgBoxStyle.Critical)
                ' Logs out before End, which stops the whole application at once.
                LogOut()
                End
            End If

        End If

    End Sub

    ''' <summary>
    ''' Shows the message prepared by CheckLicenseCompliance every time the timer fires.
    ''' </summary>
    Private Sub timSoftwareExpired_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timSoftwareExpired.Tick
        MsgBox(strSoftwareExpiredMessage, MsgBoxStyle.Exclamation)
    End Sub

    ''' <summary>
    ''' Turns the decrypted setting into a tier name, a seat label and a seat count. Each tier's
    ''' monthly value maps to the same tier as its plain value. Any value that doesn't match,
    ''' including an empty one, falls through to trial with one seat.
    ''' </summary>
    Private Sub GetMultiUserAndSoftwareType()

        Dim strMulti As String = GetStringSetting("Settings2" & strPublicAppInitials, "XT4")
        'now Dcrypt it
        strMulti = modNcryptDcrypt.Dcrypt(strMulti)
        If strMulti = "freqownlite" Then
            modPublicVars.strPublicAppType = "Lite"
            strMultiUser = "1 user"
            intMultiUser = 1
        Else
            If strMulti = "freqownuno" Or strMulti = "freqownunomonthly" Then
                modPublicVars.strPublicAppType = "Uno"
                strMultiUser = "1 user"
                intMultiUser = 1
            Else
                If strMulti = "freqownexpress" Or strMulti = "freqownexpressmonthly" Then
                    modPublicVars.strPublicAppType = "Express"
                    strMultiUser = "3 user"
                    intMultiUser = 3
                Else
                    If strMulti = "freqownpro" Or strMulti = "freqownpromonthly" Then
                        modPublicVars.strPublicAppType = "Pro"
                        strMultiUser = "5 user"
                        intMultiUser = 5
                    Else
                        If strMulti = "freqownstudio" Or strMulti = "freqownstudiomonthly" Then
                            modPublicVars.strPublicAppType = "Studio"
                            strMultiUser = "7 user"
                            intMultiUser = 7
                        Else
                            If strMulti = "freqownenterprise" Or strMulti = "freqownenterprisemonthly" Then
                                modPublicVars.strPublicAppType = "Enterprise"
                                strMultiUser = "unlimited user"
                                ' The count is 100, but the label reads "unlimited user", which
                                ' keeps CheckLicenseCompliance from enforcing it.
                                intMultiUser = 100
                            Else
                                modPublicVars.strPublicAppType = "trial"
                                strMultiUser = "1 User"
                                intMultiUser = 1
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' SecurityViewCheck leaves its answer in booPublicSecurityAllowView, so each check must come
    ''' just before the menus it governs. The first check controls five report menus, the second
    ''' only the financial report.
    ''' </summary>
    Private Sub CheckMenuSecurity()
        'Check any menu items not in LetUserDO
        SecurityViewCheck("OtherReports")
        Dim blnTF As Boolean = True
        If modPublicVars.booPublicSecurityAllowView = True Then
            blnTF = True
        Else
            blnTF = False
        End If
        AppointmentReportsToolStripMenuItem.Enabled = blnTF
        ClientReportsToolStripMenuItem.Enabled = blnTF
        EmployeeReportsToolStripMenuItem.Enabled = blnTF
        ProductReportsToolStripMenuItem.Enabled = blnTF
        ServicesReportsToolStripMenuItem.Enabled = blnTF

        SecurityViewCheck("FinancialReports")
        If modPublicVars.booPublicSecurityAllowView = True Then
            blnTF = True
        Else
            blnTF = False
        End If
        FinancialReportToolStripMenuItem.Enabled = blnTF

    End Sub
    ''' <summary>
    ''' Public, so other forms can show the same denial message for a named module.
    ''' </summary>
    Public Sub AccessDenied(ByVal ModuleToAccess As String)
        MsgBox("Access to " & ModuleToAccess & " is Denied." & vbNewLine & "Please contact your Administrator to obtain access permissions.", MsgBoxStyle.Exclamation)
    End Sub


End Class
