' Loads, edits and saves the text-message settings kept in a SQL Server Compact table whose name
' is Settings plus the application initials. On load the form clears its controls, fills the
' carrier list and two half-hour time lists, then reads the first settings row into the controls.
' Choosing a carrier maps its display text to an address suffix held in strSMSSuffix, which
' ReadData also seeds from the stored row and WriteData saves with the other values. Saving runs
' Validations, which sets booPassValidations, then issues an UPDATE and refreshes shared public
' flags and times; the test button sends a message built from the current, unsaved form values.
Imports System.Data.SqlServerCe

Public Class frmSettingsTextMessage
    ''' <summary>
    ''' Carrier address suffix shared by three methods: the carrier handler and ReadData write it,
    ''' and WriteData saves it. It stays Nothing until one of the writers runs.
    ''' </summary>
    Dim strSMSSuffix As String
    ''' <summary>
    ''' Result of the last Validations call; btnSaveAndClose_Click reads it right after calling
    ''' Validations, so its value only means something in that order.
    ''' </summary>
    Dim booPassValidations As Boolean
    ''' <summary>
    ''' Holds the SQL text of whichever of ReadData or WriteData ran last; each builds it from
    ''' scratch.
    ''' </summary>
    Dim strSQL As String

    Private Sub frmSettingsTextMessage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clearing must come before ReadData. ReadData only ever sets the check boxes to checked,
        ' so their unchecked state for false or null columns comes from here.
        Call ClearFields()
        ' Pressing Escape now clicks btnClose, which closes the form without saving.
        Me.CancelButton = btnClose

        Call PopulateInstructions()
        ' The lists are filled before ReadData so that stored carrier and time text can match an
        ' existing item when it is assigned.
        Call PopulateCombos()

        Call ReadData()
    End Sub

    ''' <summary>
    ''' Each list is cleared before filling, so a repeated call does not duplicate items. The two
    ''' time lists get the same 48 entries, every half hour from 12:00 AM to 11:30 PM (24 hours
    ''' times 2).
    ''' </summary>
    Private Sub PopulateCombos()

        cmbMgr1CellPhoneCarrier.Items.Clear()
        cmbMgr1CellPhoneCarrier.Items.Add("Aliant")
        cmbMgr1CellPhoneCarrier.Items.Add("Alltel")
        cmbMgr1CellPhoneCarrier.Items.Add("Ameritech")
        cmbMgr1CellPhoneCarrier.Items.Add("AT&T")
        cmbMgr1CellPhoneCarrier.Items.Add("Arch Wireless")
        cmbMgr1CellPhoneCarrier.Items.Add("Bell Mobility Canada")
        cmbMgr1CellPhoneCarrier.Items.Add("Bellsouth")
        cmbMgr1CellPhoneCarrier.Items.Add("Bellsouth Mobility")
        cmbMgr1CellPhoneCarrier.Items.Add("Cellular South")
        cmbMgr1CellPhoneCarrier.Items.Add("CellularOne (Dobson)")
        cmbMgr1CellPhoneCarrier.Items.Add("CellularOne West")
        cmbMgr1CellPhoneCarrier.Items.Add("Cincinnati Bell")
        cmbMgr1CellPhoneCarrier.Items.Add("Manitoba Telecom Systems")
        cmbMgr1CellPhoneCarrier.Items.Add("Metro PCS")
        cmbMgr1CellPhoneCarrier.Items.Add("MobileOne")
        cmbMgr1CellPhoneCarrier.Items.Add("Nextel")
        cmbMgr1CellPhoneCarrier.Items.Add("Pagenet")
        cmbMgr1CellPhoneCarrier.Items.Add("PSC Wireless")
        cmbMgr1CellPhoneCarrier.Items.Add("Qualcomm")
        cmbMgr1CellPhoneCarrier.Items.Add("Qwest")
        cmbMgr1CellPhoneCarrier.Items.Add("Sprint PCS")
        cmbMgr1CellPhoneCarrier.Items.Add("T-Mobile UK")
        cmbMgr1CellPhoneCarrier.Items.Add("T-Mobile USA")
        cmbMgr1CellPhoneCarrier.Items.Add("US Cellular")
        cmbMgr1CellPhoneCarrier.Items.Add("Verizon Wireless")
        cmbMgr1CellPhoneCarrier.Items.Add("Virgin Mobile Canada")

        ' Times are kept as display text, so a choice of 5:30 PM is saved to the table exactly as
        ' the string "5:30 PM", not as a time value.
        cmbSMSDayCloseReportTime.Items.Clear()
        cmbSMSDayCloseReportTime.Items.Add("12:00 AM")
        cmbSMSDayCloseReportTime.Items.Add("12:30 AM")
        cmbSMSDayCloseReportTime.Items.Add("1:00 AM")
        cmbSMSDayCloseReportTime.Items.Add("1:30 AM")
        cmbSMSDayCloseReportTime.Items.Add("2:00 AM")
        cmbSMSDayCloseReportTime.Items.Add("2:30 AM")
        cmbSMSDayCloseReportTime.Items.Add("3:00 AM")
        cmbSMSDayCloseReportTime.Items.Add("3:30 AM")
        cmbSMSDayCloseReportTime.Items.Add("4:00 AM")
        cmbSMSDayCloseReportTime.Items.Add("4:30 AM")
        cmbSMSDayCloseReportTime.Items.Add("5:00 AM")
        cmbSMSDayCloseReportTime.Items.Add("5:30 AM")
        cmbSMSDayCloseReportTime.Items.Add("6:00 AM")
        cmbSMSDayCloseReportTime.Items.Add("6:30 AM")
        cmbSMSDayCloseReportTime.Items.Add("7:00 AM")
        cmbSMSDayCloseReportTime.Items.Add("7:30 AM")

        cmbSMSDayCloseReportTime.Items.Add("8:00 AM")
        cmbSMSDayCloseReportTime.Items.Add("8:30 AM")
        cmbSMSDayCloseReportTime.Items.Add("9:00 AM")
        cmbSMSDayCloseReportTime.Items.Add("9:30 AM")
        cmbSMSDayCloseReportTime.Items.Add("10:00 AM")
        cmbSMSDayCloseReportTime.Items.Add("10:30 AM")
        cmbSMSDayCloseReportTime.Items.Add("11:00 AM")
        cmbSMSDayCloseReportTime.Items.Add("11:30 AM")
        cmbSMSDayCloseReportTime.Items.Add("12:00 PM")
        cmbSMSDayCloseReportTime.Items.Add("12:30 PM")

        cmbSMSDayCloseReportTime.Items.Add("1:00 PM")
        cmbSMSDayCloseReportTime.Items.Add("1:30 PM")
        cmbSMSDayCloseReportTime.Items.Add("2:00 PM")
        cmbSMSDayCloseReportTime.Items.Add("2:30 PM")
        cmbSMSDayCloseReportTime.Items.Add("3:00 PM")
        cmbSMSDayCloseReportTime.Items.Add("3:30 PM")
        cmbSMSDayCloseReportTime.Items.Add("4:00 PM")
        cmbSMSDayCloseReportTime.Items.Add("4:30 PM")
        cmbSMSDayCloseReportTime.Items.Add("5:00 PM")
        cmbSMSDayCloseReportTime.Items.Add("5:30 PM")

        cmbSMSDayCloseReportTime.Items.Add("6:00 PM")
        cmbSMSDayCloseReportTime.Items.Add("6:30 PM")
        cmbSMSDayCloseReportTime.Items.Add("7:00 PM")
        cmbSMSDayCloseReportTime.Items.Add("7:30 PM")
        cmbSMSDayCloseReportTime.Items.Add("8:00 PM")
        cmbSMSDayCloseReportTime.Items.Add("8:30 PM")
        cmbSMSDayCloseReportTime.Items.Add("9:00 PM")
        cmbSMSDayCloseReportTime.Items.Add("9:30 PM")
        cmbSMSDayCloseReportTime.Items.Add("10:00 PM")
        cmbSMSDayCloseReportTime.Items.Add("10:30 PM")

        cmbSMSDayCloseReportTime.Items.Add("11:00 PM")
        cmbSMSDayCloseReportTime.Items.Add("11:30 PM")

        ' Same 48 half-hour entries as the day-close list; the chosen reminder time is saved as
        ' its text.
        txtSMSAppointmentReminderTime.Items.Clear()
        txtSMSAppointmentReminderTime.Items.Add("12:00 AM")
        txtSMSAppointmentReminderTime.Items.Add("12:30 AM")
        txtSMSAppointmentReminderTime.Items.Add("1:00 AM")
        txtSMSAppointmentReminderTime.Items.Add("1:30 AM")
        txtSMSAppointmentReminderTime.Items.Add("2:00 AM")
        txtSMSAppointmentReminderTime.Items.Add("2:30 AM")
        txtSMSAppointmentReminderTime.Items.Add("3:00 AM")
        txtSMSAppointmentReminderTime.Items.Add("3:30 AM")
        txtSMSAppointmentReminderTime.Items.Add("4:00 AM")
        txtSMSAppointmentReminderTime.Items.Add("4:30 AM")
        txtSMSAppointmentReminderTime.Items.Add("5:00 AM")
        txtSMSAppointmentReminderTime.Items.Add("5:30 AM")
        txtSMSAppointmentReminderTime.Items.Add("6:00 AM")
        txtSMSAppointmentReminderTime.Items.Add("6:30 AM")
        txtSMSAppointmentReminderTime.Items.Add("7:00 AM")
        txtSMSAppointmentReminderTime.Items.Add("7:30 AM")

        txtSMSAppointmentReminderTime.Items.Add("8:00 AM")
        txtSMSAppointmentReminderTime.Items.Add("8:30 AM")
        txtSMSAppointmentReminderTime.Items.Add("9:00 AM")
        txtSMSAppointmentReminderTime.Items.Add("9:30 AM")
        txtSMSAppointmentReminderTime.Items.Add("10:00 AM")
        txtSMSAppointmentReminderTime.Items.Add("10:30 AM")
        txtSMSAppointmentReminderTime.Items.Add("11:00 AM")
        txtSMSAppointmentReminderTime.Items.Add("11:30 AM")
        txtSMSAppointmentReminderTime.Items.Add("12:00 PM")
        txtSMSAppointmentReminderTime.Items.Add("12:30 PM")

        txtSMSAppointmentReminderTime.Items.Add("1:00 PM")
        txtSMSAppointmentReminderTime.Items.Add("1:30 PM")
        txtSMSAppointmentReminderTime.Items.Add("2:00 PM")
        txtSMSAppointmentReminderTime.Items.Add("2:30 PM")
        txtSMSAppointmentReminderTime.Items.Add("3:00 PM")
        txtSMSAppointmentReminderTime.Items.Add("3:30 PM")
        txtSMSAppointmentReminderTime.Items.Add("4:00 PM")
        txtSMSAppointmentReminderTime.Items.Add("4:30 PM")
        txtSMSAppointmentReminderTime.Items.Add("5:00 PM")
        txtSMSAppointmentReminderTime.Items.Add("5:30 PM")

        txtSMSAppointmentReminderTime.Items.Add("6:00 PM")
        txtSMSAppointmentReminderTime.Items.Add("6:30 PM")
        txtSMSAppointmentReminderTime.Items.Add("7:00 PM")
        txtSMSAppointmentReminderTime.Items.Add("7:30 PM")
        txtSMSAppointmentReminderTime.Items.Add("8:00 PM")
        txtSMSAppointmentReminderTime.Items.Add("8:30 PM")
        txtSMSAppointmentReminderTime.Items.Add("9:00 PM")
        txtSMSAppointmentReminderTime.Items.Add("9:30 PM")
        txtSMSAppointmentReminderTime.Items.Add("10:00 PM")
        txtSMSAppointmentReminderTime.Items.Add("10:30 PM")

        txtSMSAppointmentReminderTime.Items.Add("11:00 PM")
        txtSMSAppointmentReminderTime.Items.Add("11:30 PM")

    End Sub

    ''' <summary>
    ''' Maps the carrier text to the suffix kept in strSMSSuffix by comparing it with each fixed
    ''' name in turn. Text that matches no branch leaves strSMSSuffix at its previous value, so the
    ''' last matched or stored suffix is what WriteData saves.
    ''' </summary>
    Private Sub cmbCellPhoneCarrier_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMgr1CellPhoneCarrier.SelectedIndexChanged
        If cmbMgr1CellPhoneCarrier.Text = "Aliant" Then
            strSMSSuffix = "@chat.wirefree.ca"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "Alltel" Then
            strSMSSuffix = "@message.alltel.com"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "Ameritech" Then
            strSMSSuffix = "@paging.acswireless.com"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "AT&T" Then
            strSMSSuffix = "@txt.att.net"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "Bell Mobility Canada" Then
            strSMSSuffix = "@txt.bellmobility.ca"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "Bellsouth" Then
            strSMSSuffix = "@bellsouth.cl"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "Bellsouth Mobility" Then
            strSMSSuffix = "@blsdcs.net"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "Cellular South" Then
            strSMSSuffix = "@csouth1.com"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "CellularOne (Dobson)" Then
            strSMSSuffix = "@mobile.celloneusa.com"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "CellularOne West" Then
            strSMSSuffix = "@mycellone.com"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "Cincinnati Bell" Then
            strSMSSuffix = "@gocbw.com"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "Manitoba Telecom Systems" Then
            strSMSSuffix = "@text.mtsmobility.com"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "Metro PCS" Then
            strSMSSuffix = "@mymetropcs.com"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "MobileOne" Then
            strSMSSuffix = "@m1.com.sg"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "Nextel" Then
            strSMSSuffix = "messaging.nextel.com"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "Pagenet" Then
            strSMSSuffix = "@pagenet.net"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "PSC Wireless" Then
            strSMSSuffix = ".pscel.com"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "Qualcomm" Then
            strSMSSuffix = "pager.qualcomm.com"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "Qwest" Then
            strSMSSuffix = "@qwestmp.com"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "Sprint PCS" Then
            strSMSSuffix = "@messaging.sprintpcs.com"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "T-Mobile UK" Then
            strSMSSuffix = "@t-mobile.uk.net"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "T-Mobile USA" Then
            strSMSSuffix = "@tmomail.net"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "US Cellular" Then
            strSMSSuffix = "@email.uscc.net"
        ElseIf cmbMgr1CellPhoneCarrier.Text = "Verizon Wireless" Then
            strSMSSuffix = ""
        ElseIf cmbMgr1CellPhoneCarrier.Text = "Virgin Mobile Canada" Then
            strSMSSuffix = "@vtext.com"
        End If


    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validations must run first; when it fails the form stays open with the user's edits and
    ''' nothing is written.
    ''' </summary>
    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Call Validations()
        If booPassValidations = True Then
            WriteData()
            Me.Close()
        End If
    End Sub

    Private Sub ReadData()

        Try
            ' The table name is Settings followed directly by strPublicAppInitials with no
            ' separator; for example, initials XY give SettingsXY.
            strSQL = "SELECT * from Settings" & strPublicAppInitials
            Dim conn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As SqlCeCommand = New SqlCeCommand(strSQL, conn)

            Dim dtr As SqlCeDataReader = cmd.ExecuteReader
            ' Only the first row returned is used. An empty table leaves the controls as
            ' ClearFields set them.
            If dtr.Read Then

                cmbMgr1CellPhoneCarrier.Text = GetSMSSuffix("" & cmbMgr1CellPhoneCarrier.Text)
                ' The stored suffix is taken first. If assigning the carrier text on the next line
                ' selects a list item, the SelectedIndexChanged handler runs and replaces it with
                ' the suffix mapped from that carrier.
                strSMSSuffix = "" & dtr("SMSSuffix1")
                cmbMgr1CellPhoneCarrier.Text = "" & dtr("SMSCarrier1")
                ' Prefixing "" with & turns a null column into an empty string, so the text boxes
                ' never receive DBNull.
                txtMgr1CellPhoneNumber.Text = "" & dtr("Mgr1CellPhoneNumber")

                ' The null test comes first so the Boolean comparison is only made on a real
                ' value; a null or false column leaves the box unchecked from ClearFields.
                If IsDBNull(dtr("EnableSMSDayCloseReports")) = False Then
                    If dtr("EnableSMSDayCloseReports") = True Then
                        chkEnableSMSDayCloseReports.Checked = True
                    End If
                End If

                cmbSMSDayCloseReportTime.Text = "" & dtr("SMSDayCloseReportTime")

                'Read SMSAppointmentReminderConfig
                If IsDBNull(dtr("EnableSMAppointmentReminder")) = False Then
                    If dtr("EnableSMAppointmentReminder") = True Then
                        chkEnableSMAppointmentReminder.Checked = True
                    End If
                End If

                txtSMSAppointmentReminderMessage.Text = "" & dtr("SMSAppointmentReminderMessage")
                txtSMSAppointmentReminderTime.Text = "" & dtr("SMSAppointmentReminderTime")
            End If
            dtr.Close()
            conn.Close()

        Catch ex As Exception
            ' Errors are logged with the form and method name rather than shown to the user; the
            ' form then opens with whatever values were read before the failure.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub WriteData()
        ' Each check box becomes 1 or 0 for the SQL literal. The matching public flags are
        ' refreshed here, so other code sees the new choice without rereading the table.
        Dim intEnableSMSDayCloseReports As Integer = 0
        Dim intEnableSMAppointmentReminder As Integer = 0

        If chkEnableSMSDayCloseReports.Checked = True Then
            intEnableSMSDayCloseReports = 1
            booPublicEnableDayCloseSMS = True
        Else
            booPublicEnableDayCloseSMS = False
        End If

        If chkEnableSMAppointmentReminder.Checked = True Then
            intEnableSMAppointmentReminder = 1
            booPublicEnableSMAppointmentReminder = True
        Else
            booPublicEnableSMAppointmentReminder = False
        End If

        ' The UPDATE has no WHERE clause, so it sets these columns on every row of the table,
        ' while ReadData only looks at the first row.
        strSQL = "Update Settings" & strPublicAppInitials & " SET "
        ' Single quotes in user text are doubled so the value stays inside its SQL string literal;
        ' for example, it's becomes it''s.
        strSQL = strSQL & "SMSCarrier1='" & cmbMgr1CellPhoneCarrier.Text.Replace("'", "''") & "', "
        strSQL = strSQL & "SMSSuffix1='" & strSMSSuffix & "', "
        ' Flags are written as bare integers without quotes, for example
        ' EnableSMSDayCloseReports=1.
        strSQL = strSQL & "EnableSMSDayCloseReports=" & intEnableSMSDayCloseReports & ","
        strSQL = strSQL & "Mgr1CellPhoneNumber='" & txtMgr1CellPhoneNumber.Text.Replace("'", "''") & "',"
        strSQL = strSQL & "SMSDayCloseReportTime='" & cmbSMSDayCloseReportTime.Text.Replace("'", "''") & "', "
        strSQL = strSQL & "EnableSMAppointmentReminder=" & intEnableSMAppointmentReminder & ","
        strSQL = strSQL & "SMSAppointmentReminderTime='" & txtSMSAppointmentReminderTime.Text.Replace("'", "''") & "',"
        strSQL = strSQL & "SMSAppointmentReminderMessage='" & txtSMSAppointmentReminderMessage.Text.Replace("'", "''") & "'"

        ' The second argument passes this form's name and the method name to RunSQL as context
        ' alongside the SQL text.
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())

        'cache these public variables for access while program is running
        strPublicSMSDayCloseReportTime = cmbSMSDayCloseReportTime.Text
        strPublicSMSAppointmentReminderTime = txtSMSAppointmentReminderTime.Text
    End Sub

    ''' <summary>
    ''' Only the carrier is required to save. A blank phone number passes here, unlike in
    ''' ValidateCarrierAndNumber, which the test button uses.
    ''' </summary>
    Private Sub Validations()

        booPassValidations = True

        If cmbMgr1CellPhoneCarrier.Text.Trim = "" Then
            booPassValidations = False
            MsgBox("Invalid CellPhone Carrier.")
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Opens the wild-card settings form modally; this handler does not return until that form
    ''' closes.
    ''' </summary>
    Private Sub btnWildCards_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWildCards.Click
        frmSettingsWildCards.ShowDialog()
    End Sub


    ''' <summary>
    ''' Builds two lines of fixed help text joined by a CRLF and puts them in the read-only
    ''' instructions box.
    ''' </summary>
    Private Sub PopulateInstructions()

        Dim strTempNotes As String
        strTempNotes = "Use these text messaging options to automatically send information to a manager's cell phone." & vbCrLf
        strTempNotes = strTempNotes & "If your cell phone carrier is not listed, please contact us."
        txtInstructions.Text = strTempNotes
    End Sub

    ''' <summary>
    ''' The test uses the current unsaved number and carrier, and gets the suffix from GetSMSSuffix
    ''' on the carrier text rather than from strSMSSuffix. Answering No sends nothing.
    ''' </summary>
    Private Sub btnSendTestMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendTestMessage.Click
        If ValidateCarrierAndNumber() = False Then
            Exit Sub
        Else
            Dim strMyMessage As String = "Send Test Message to " & txtMgr1CellPhoneNumber.Text & "?" & vbCrLf
            Dim Answer As DialogResult
            Answer = MessageBox.Show(strMyMessage, "", MessageBoxButtons.YesNo)
            If Answer.Equals(System.Windows.Forms.DialogResult.Yes) Then
                SendSMSMessage(txtMgr1CellPhoneNumber.Text, CStr(GetSMSSuffix(cmbMgr1CellPhoneCarrier.Text)), "This is a test Message from Smart Salon Manager.")
            Else
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' The number is checked before the carrier, so when both are blank only the number message
    ''' appears. Trim makes whitespace-only input count as blank.
    ''' </summary>
    Private Function ValidateCarrierAndNumber() As Boolean
        Dim booPass As Boolean = True

        If txtMgr1CellPhoneNumber.Text.Trim = "" Then
            booPass = False
            MsgBox("Invalid Cell Phone Number.")
            Return False
        End If

        If cmbMgr1CellPhoneCarrier.Text.Trim = "" Then
            booPass = False
            MsgBox("Invalid Cell Phone Carrier.")
            Return False
        End If

        Return booPass
    End Function


    ''' <summary>
    ''' Resets the value controls only; the carrier combo and strSMSSuffix are not touched here and
    ''' keep whatever ReadData or the user later sets.
    ''' </summary>
    Private Sub ClearFields()
        txtSMSAppointmentReminderTime.Text = ""
        txtMgr1CellPhoneNumber.Text = ""
        chkEnableSMSDayCloseReports.Checked = False
        cmbSMSDayCloseReportTime.Text = ""
        chkEnableSMAppointmentReminder.Checked = False
        txtSMSAppointmentReminderMessage.Text = ""

    End Sub

End Class
