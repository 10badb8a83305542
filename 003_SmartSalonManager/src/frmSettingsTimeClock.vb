' Loads the time-clock settings from the Settings table into the form's controls, and saves them
' back with one UPDATE. The table name is suffixed with strPublicAppInitials. On load, the form
' sets defaults, fills the pay-period combo, and lets ReadData overwrite the controls from the
' first row. The overtime radio handlers keep strOverTimeType in step with the checked button, and
' WriteData saves that field. After a save, EmployeePINMessage warns about employees without a
' PIN, and any close reloads the shared public values through frmMain.
Imports System.Data.SqlServerCe

Public Class frmSettingsTimeClock
    ''' <summary>
    ''' Set by Validations and checked by btnSaveAndClose_Click before anything is written.
    ''' </summary>
    Dim booPassValidations As Boolean
    Dim booPayPeriodOvertime As Boolean
    Dim intDailyWeeklyOvertimeHours As Integer
    ''' <summary>
    ''' Holds "Daily", "Pay Period" or "None", set only by the overtime radio handlers. It is
    ''' written verbatim to OvertimeType, and ReadData matches these same strings.
    ''' </summary>
    Dim strOverTimeType As String

    Dim strSQL As String

    Private Sub frmSettingsTimeClock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CancelButton = btnClose
        ' Daily is the starting overtime choice. ReadData replaces it only when the stored
        ' OvertimeType is one of the three known values.
        radDailyOvertime.Checked = True
        strPublicOvertimeType = "Daily"
        ' The combo is filled before ReadData, which does not touch it.
        PopulateCombos()
        ReadData()
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click

        ' If validation fails, nothing is saved and the form stays open.
        Validations()

        If booPassValidations = True Then
            WriteData()
            Me.Close()
        End If

    End Sub

    Private Sub WriteData()
        Dim strRoundingType As String
        Dim intAllowViewPrintHours As Integer
        Dim intPayPeriodOvertime As Integer
        Dim intUseSSN As Integer


        ' These texts are the exact values ReadData compares against; anything else is stored as
        ' "None" and reads back as no rounding.
        If radRound15Minutes.Checked = True Then
            strRoundingType = "15 Minute"
        ElseIf radRound30Minutes.Checked = True Then
            strRoundingType = "30 Minute"
        Else
            strRoundingType = "None"
        End If


        ' Val reads only the leading number, and assigning it to an Integer rounds to even: "8.5"
        ' gives 8, "9.5" gives 10, and "abc" gives 0.
        intDailyWeeklyOvertimeHours = Val(txtDailyWeeklyOvertimeHours.Text)
        intPayPeriodOvertime = 0
        If booPayPeriodOvertime = True Then intPayPeriodOvertime = 1

        If radUseSSN.Checked = True Then
            intUseSSN = 1
        Else
            intUseSSN = 0
        End If


        If chkAllowViewPrintHours.Checked = True Then intAllowViewPrintHours = 1 Else intAllowViewPrintHours = 0
        ' The UPDATE has no WHERE, so it sets every row, while ReadData shows only the first row.
        strSQL = "Update Settings" & strPublicAppInitials & " SET "
        ' CheckState of a two-state check box is 0 or 1, so it is stored as the same integer flag
        ' ReadData reads back.
        strSQL = strSQL & "RequireEmployeeLogin=" & chkRequireEmployeeLogin.CheckState & ", "
        strSQL = strSQL & "RoundingType='" & strRoundingType & "', "
        strSQL = strSQL & "DailyWeeklyOvertimeHours=" & intDailyWeeklyOvertimeHours & ", "
        strSQL = strSQL & "AllowViewPrintHours=" & intAllowViewPrintHours & ", "
        strSQL = strSQL & "OvertimeType='" & strOverTimeType & "', "
        strSQL = strSQL & "UseSSN=" & intUseSSN & ""
        ' The second argument labels the caller as "formName:WriteData".
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

        ' Runs after the update, using the same control states that were just saved.
        EmployeePINMessage()
    End Sub
    Private Sub ClearFields()
        radDailyOvertime.Checked = True
        txtDailyWeeklyOvertimeHours.Text = ""
        chkRequireEmployeeLogin.Checked = False
        radUseSSN.Checked = True
        chkAllowViewPrintHours.Checked = False
        radRound15Minutes.Checked = True
    End Sub

    Private Sub frmSettingsTimeClock_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs however the form closes, including Escape via CancelButton, so shared values are
        ' reread even when nothing was saved.
        frmMain.LoadPublicVars()
    End Sub
    Private Sub PopulateCombos()
        ' Clearing first keeps repeated calls from duplicating the four entries.
        cmbPayPeriodType.Items.Clear()
        cmbPayPeriodType.Items.Add("Weekly")
        cmbPayPeriodType.Items.Add("Bi-Weekly")
        cmbPayPeriodType.Items.Add("Semi-Monthly")
        cmbPayPeriodType.Items.Add("Monthly")
    End Sub
    ''' <summary>
    ''' The SSN/PIN choice is only editable when login is required, but the checked radio is still
    ''' saved while disabled.
    ''' </summary>
    Private Sub chkRequireEmployeeLogin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRequireEmployeeLogin.CheckedChanged
        If chkRequireEmployeeLogin.Checked = True Then
            radUseSSN.Enabled = True
            radUsePIN.Enabled = True
        Else
            radUseSSN.Enabled = False
            radUsePIN.Enabled = False
        End If
    End Sub
    Private Sub Validations()
        ' No checks are made here, so every save proceeds.
        booPassValidations = True
    End Sub
    Private Sub ReadData()
        Dim strSQL As String
        Try
            strSQL = "SELECT * from Settings" & strPublicAppInitials
            Using cnn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            cnn.Open()
            Dim cmd As SqlCeCommand = New SqlCeCommand(strSQL, cnn)
            Using drSettings As SqlCeDataReader = cmd.ExecuteReader()

            ' Only the first row returned is used; if there is no row, the controls keep their
            ' defaults.
            If drSettings.Read Then

                ' The check box is only ever set on, never cleared here; "" & True yields "True",
                ' which converts back to Boolean True.
                If drSettings.Item("RequireEmployeeLogin") = True Then chkRequireEmployeeLogin.Checked = "" & True
                If drSettings.Item("UseSSN") Then
                    radUseSSN.Checked = True
                    radUsePIN.Checked = False
                Else
                    radUsePIN.Checked = True
                    radUseSSN.Checked = False
                End If

                ' Prefixing "" turns DBNull into an empty string, so a null RoundingType falls
                ' through to no rounding instead of throwing.
                If "" & drSettings.Item("RoundingType") = "15 Minute" Then
                    radRound15Minutes.Checked = True
                ElseIf "" & drSettings.Item("RoundingType") = "30 Minute" Then
                    radRound30Minutes.Checked = True
                Else
                    radNoRounding.Checked = True

                End If
                ' An unrecognised or null OvertimeType leaves both the radio and the hours text as
                ' they were.
                If "" & drSettings.Item("OvertimeType") = "None" Then
                    radNoOvertime.Checked = True
                    txtDailyWeeklyOvertimeHours.Text = 0
                ElseIf "" & drSettings.Item("OvertimeType") = "Daily" Then
                    radDailyOvertime.Checked = True
                    txtDailyWeeklyOvertimeHours.Text = Val("" & drSettings.Item("DailyWeeklyOvertimeHours"))
                ElseIf "" & drSettings.Item("OvertimeType") = "Pay Period" Then
                    radWeeklyOvertime.Checked = True
                    txtDailyWeeklyOvertimeHours.Text = Val("" & drSettings.Item("DailyWeeklyOvertimeHours"))
                End If


                ' A DBNull here cannot convert to Boolean and is reported by the Catch below.
                chkAllowViewPrintHours.Checked = drSettings.Item("AllowViewPrintHours")

            End If
            drSettings.Close()
            End Using
            cnn.Close()
            End Using
        Catch ex As Exception
            ' On any read error, the message names this method and the form still opens with
            ' whatever was filled so far.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            MsgBox(strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' Repeats the check box handler's logic, so the radios' enabled state matches even when
        ' loading did not change the check box.
        If chkRequireEmployeeLogin.Checked = True Then
            radUseSSN.Enabled = True
            radUsePIN.Enabled = True
        Else
            radUseSSN.Enabled = False
            radUsePIN.Enabled = False
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtDailyWeeklyOvertimeHours_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDailyWeeklyOvertimeHours.LostFocus
        ' Normalises the text to its numeric value: "12abc" becomes "12" and an empty box becomes
        ' "0".
        txtDailyWeeklyOvertimeHours.Text = Val(txtDailyWeeklyOvertimeHours.Text)

    End Sub
    Private Sub EmployeePINMessage()

        Dim intNumEmployeesWithNoPIN As Integer
        Dim strSQL As String
        ' The warning only matters when login is required and PINs, not SSNs, are used.
        If chkRequireEmployeeLogin.Checked = True And radUseSSN.Checked = False Then
            Try

                strSQL = "SELECT PIN from EmployeesMain where AppID LIKE @AppID"
                Dim cnn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
                cnn.Open()
                Dim cmd As SqlCeCommand = New SqlCeCommand(strSQL, cnn)
                ' The wildcards match every employee whose AppID contains the current app ID
                ' anywhere.
                cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
                Dim drEmployeesMain As SqlCeDataReader = cmd.ExecuteReader()
                intNumEmployeesWithNoPIN = 0
                Do While drEmployeesMain.Read
                    ' A null or whitespace-only PIN counts as missing; for example, three such
                    ' rows produce "3 Employee(s) with no PIN."
                    If Trim("" & drEmployeesMain.Item("PIN")) = "" Then intNumEmployeesWithNoPIN = intNumEmployeesWithNoPIN + 1
                Loop
                drEmployeesMain.Close()
                cnn.Close()
                If intNumEmployeesWithNoPIN > 0 Then MsgBox(intNumEmployeesWithNoPIN & " Employee(s) with no PIN." _
                                                            & vbNewLine & "Employees with no PIN will not be able to login.", MsgBoxStyle.Exclamation)


            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
                MsgBox(strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If

    End Sub

    Private Sub radDailyOvertime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDailyOvertime.CheckedChanged
        ' Unchecking the previous button also raises CheckedChanged, so each handler acts only
        ' when its own button becomes checked.
        If radDailyOvertime.Checked = True Then strOverTimeType = "Daily"
    End Sub

    Private Sub radWeeklyOvertime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radWeeklyOvertime.CheckedChanged
        If radWeeklyOvertime.Checked = True Then strOverTimeType = "Pay Period"
    End Sub

    Private Sub radNoOvertime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radNoOvertime.CheckedChanged
        If radNoOvertime.Checked = True Then strOverTimeType = "None"
    End Sub
End Class
