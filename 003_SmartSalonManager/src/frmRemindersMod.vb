''' <summary>
''' A Windows form that adds or edits one reminder row in the RemindersMain table, whose name is
''' prefixed with strPublicAppInitials, in a SQL Server Compact database, together with its schedule
''' rows in RemindersItems. On load it takes the mode and reminder ID from frmRemindersMain and
''' fills the combos; when editing, it also reads the stored row into the controls. The client and
''' employee radios decide which table fills the person combo. Saving validates the fields, updates
''' the main row, then inserts or updates item rows and refreshes the main form's list, with the
''' chosen person's ID carried in intClientEmployeeID.
''' </summary>
Public Class frmRemindersMod
    ''' <summary>
    ''' ID of the RemindersMain row this form reads and updates; taken from frmRemindersMain in Edit
    ''' mode and from GetMainIDNoAppID in Add mode.
    ''' </summary>
    Public intReminderID As Integer
    ''' <summary>
    ''' Holds the result of the last Validations call; the save handler writes only when it is True.
    ''' </summary>
    Private booPassValidations As Boolean
    Public strImageNameMain As String
    Public strImageNameBefore As String
    Public strImageNameAfter As String
    Public strContactPhone, strGender, strNoteType As String
    Private strSQL, strTypeOfRecur, strReminderType As String
    ''' <summary>
    ''' ID written to CustomerEmployeeID; set by ReadData, by GetClientEmployeeName and by a combo
    ''' selection, and left as it was when none of these runs.
    ''' </summary>
    Private intClientEmployeeID As Integer

    ''' <summary>
    ''' Resets the main form's list query to every reminder ordered by name before refilling, so
    ''' closing by any route, Cancel included, shows the full list.
    ''' </summary>
    Private Sub frmRemindersMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmRemindersMain.strSQL = "select ID, ReminderName from " & strPublicAppInitials & "RemindersMain order by ReminderName"
        frmRemindersMain.FillListBox()
    End Sub

    Private Sub frmRemindersMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.CancelButton = btnClose
        strReminderType = "Email"
        ' ClearFields checks the Popup radio, whose handler then overwrites the Email value just
        ' assigned.
        ClearFields()
        frmRemindersMain.DeleteBlankRecords()

        ' Combos must be filled before ReadData, because filling the person combo clears the text
        ' that ReadData sets.
        PopulateCombos()
        If frmRemindersMain.strButtonClicked = "Edit" Then
            Me.Text = "Edit Reminder"
            intReminderID = frmRemindersMain.intReminderID
            If frmRemindersMain.strButtonClicked = "Edit" Then
                ReadData()
            End If
        Else
            Me.Text = "Add Reminder"
            ' WriteData only issues an UPDATE on RemindersMain, so a new reminder's fields are
            ' stored only if a row with this ID already exists.
            intReminderID = CInt(GetMainIDNoAppID(strPublicAppInitials & "RemindersMain", "ReminderName"))
        End If
        ValidateSecurity()
    End Sub

    ''' <summary>
    ''' Loads the row for intReminderID into the controls; with no row the cleared fields stay, and
    ''' an error such as a null StartDate is logged and stops filling at that column.
    ''' </summary>
    Private Sub ReadData()
        Dim strSQL As String
        Dim cmd As SqlServerCe.SqlCeCommand
        Dim cn As SqlServerCe.SqlCeConnection
        Dim dr As SqlServerCe.SqlCeDataReader
        Try
            strSQL = "SELECT * from " & strPublicAppInitials & "RemindersMain where ID=" & intReminderID
            cn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader
            Dim strCustomerGender As String = ""
            If dr.Read Then
                intClientEmployeeID = dr("CustomerEmployeeID")
                ' The radio is checked before the combo text is set because its CheckedChanged
                ' handler repopulates the combo and clears the text; 0 means employee and any
                ' other value means client.
                If dr("CustomerReminder") = 0 Then
                    radReminderForEmployee.Checked = True
                    cmbClientEmployee.Text = GetClientEmployeeName("EmployeesMain", intClientEmployeeID)
                Else
                    radReminderForClient.Checked = True
                    cmbClientEmployee.Text = GetClientEmployeeName("CustomersMain", intClientEmployeeID)
                End If


                txtReminderName.Text = "" & dr("ReminderName")
                ' Only Popup and Text Message are matched, and Text Message maps to the Email
                ' radio; any other stored value leaves the type radios as they were.
                If ("" & dr("ReminderType")) = "Popup" Then
                    radReminderTypePopup.Checked = True
                End If
                If ("" & dr("ReminderType")) = "Text Message" Then
                    radReminderTypeEmail.Checked = True
                End If
                dtStartDate.Value = dr("StartDate")
                cmbStartTime.Text = dr("StartTime")
                txtNotes.Text = "" & dr("ReminderNotes")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Checks name, notes and start time in that order and reports only the first empty one;
    ''' whitespace-only text counts as empty, and the person and date are not checked.
    ''' </summary>
    Private Sub Validations()
        booPassValidations = True
        If txtReminderName.Text.Trim = "" Then
            booPassValidations = False
            MsgBox("Invalid Reminder Name.", MsgBoxStyle.Information)
        ElseIf txtNotes.Text.Trim = "" Then
            booPassValidations = False
            MsgBox("Invalid Reminder Notes.", MsgBoxStyle.Information)
        ElseIf cmbStartTime.Text.Trim = "" Then
            booPassValidations = False
            MsgBox("Invalid Start Time.", MsgBoxStyle.Information)
        Else
            'All validations passed successfully

        End If


    End Sub
    ''' <summary>
    ''' Saves over one connection with no Try block, so a database error propagates out of the save
    ''' click handler before Me.Close is reached.
    ''' </summary>
    Private Sub WriteData()
        Dim intRepeat As Integer = 0
        Dim intCustomerReminder As Integer = 0
        Dim strReminderType As String
        ' CustomerReminder is 1 for a client and 0 for an employee, matching the test in ReadData.
        If radReminderForClient.Checked Then
            intCustomerReminder = 1
        End If

        ' The Email radio is stored as Text Message, the value ReadData maps back to that radio.
        If radReminderTypePopup.Checked Then
            strReminderType = "Popup"
        Else
            strReminderType = "Text Message"
        End If
        strSQL = "Update " & strPublicAppInitials & "RemindersMain SET "
        strSQL = strSQL & "ReminderType='" & strReminderType & "',"
        ' Doubling single quotes stops a typed apostrophe from ending the SQL literal, e.g. O'Neil
        ' becomes 'O''Neil'.
        strSQL = strSQL & "ReminderName='" & txtReminderName.Text.Replace("'", "''") & "', "
        strSQL = strSQL & "StartDate=@StartDate, "
        strSQL = strSQL & "StartTime='" & cmbStartTime.Text.Replace("'", "''") & "', "
        strSQL = strSQL & "CustomerEmployeeID=" & intClientEmployeeID & ", "
        strSQL = strSQL & "ReminderNotes='" & txtNotes.Text.Replace("'", "''") & "', "
        strSQL = strSQL & "CustomerReminder=" & intCustomerReminder & " "
        strSQL = strSQL & "where ID=" & intReminderID
        ' The date goes in as a parameter, so the current culture cannot change it.
        Dim cn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
        cn.Open()
        Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn)
        cmd.Parameters.AddWithValue("@StartDate", dtStartDate.Value)
        cmd.ExecuteNonQuery()
        ' In Add mode one RemindersItems row is inserted with Dismissed 0; the reused command
        ' still carries the @StartDate parameter added above.
        If frmRemindersMain.strButtonClicked = "Add" Then
            strSQL = "Insert INTO " & strPublicAppInitials & "RemindersItems ("
            strSQL &= "RemindersMainID,"
            strSQL &= "StartDate,"
            strSQL &= "StartTime,"
            strSQL &= "Dismissed"
            strSQL &= ")VALUES("
            strSQL = strSQL & intReminderID & ","
            strSQL = strSQL & "@StartDate,"
            strSQL = strSQL & "'" & cmbStartTime.Text.Replace("'", "''") & "',"
            strSQL = strSQL & "0"
            strSQL = strSQL & ")"
            cmd.CommandText = strSQL
            cmd.ExecuteNonQuery()
        Else
            ' An edited reminder's items fall due at its new date and time.
            strSQL = "Update " & strPublicAppInitials & "RemindersItems SET "
            strSQL = strSQL & "StartDate=@StartDate"
            cmd.CommandText = strSQL & ", StartTime=@StartTime where RemindersMainID=@ID"
            ' @StartDate is still attached from the first statement, so only the time and ID
            ' parameters are added here.
            cmd.Parameters.AddWithValue("@StartTime", cmbStartTime.Text)
            cmd.Parameters.AddWithValue("@ID", intReminderID)
            cmd.ExecuteNonQuery()
        End If
        cn.Close()

    End Sub
    ''' <summary>
    ''' Checking the Popup radio fires its handler, so strReminderType becomes Popup as a side
    ''' effect.
    ''' </summary>
    Private Sub ClearFields()
        txtReminderName.Text = ""
        radReminderTypePopup.Checked = True
        dtStartDate.Value = Date.Now
        cmbClientEmployee.Text = ""
        txtNotes.Text = ""
        cmbStartTime.Text = ""
    End Sub

    ''' <summary>
    ''' The list is refilled here with the main form's current query, and again by FormClosing with
    ''' the full list query once Me.Close runs.
    ''' </summary>
    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click

        Validations()
        If booPassValidations Then
            WriteData()
            ClearFields()
            frmRemindersMain.FillListBox()
            Me.Close()
        End If


    End Sub
    ''' <summary>
    ''' Recurrence options are fixed strings; the person combo's source depends on which person
    ''' radio is checked at call time.
    ''' </summary>
    Private Sub PopulateCombos()

        PopulateClientEmployee()
        cmbRecurrence.Items.Clear()
        cmbRecurrence.Items.Add("Daily")
        cmbRecurrence.Items.Add("Weekly")
        cmbRecurrence.Items.Add("Monthly")
        PopulateStartTime()

    End Sub
    ''' <summary>
    ''' Refills the person combo from customers or employees according to the client radio; each
    ''' item pairs a row ID with its FullName, and the ID is read back as Value when an item is
    ''' selected. Errors are logged and can leave the combo partly filled.
    ''' </summary>
    Private Sub PopulateClientEmployee()
        cmbClientEmployee.Text = ""
        cmbClientEmployee.Items.Clear()
        If radReminderForClient.Checked Then


            Try
                Dim strSQL As String
                Dim cmd As SqlServerCe.SqlCeCommand
                Dim cn As SqlServerCe.SqlCeConnection
                Dim dr As SqlServerCe.SqlCeDataReader
                ' Customers match an AppID ending in strPublicAppID and are ordered by LastName,
                ' though FullName is what is shown.
                strSQL = "SELECT ID, FullName from CustomersMain where AppID LIKE '%" & strPublicAppID & "' order by LastName"
                cn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
                cn.Open()
                cmd = New SqlServerCe.SqlCeCommand(strSQL, cn)
                dr = cmd.ExecuteReader
                Dim strCustomerFullName As String = ""
                Do While dr.Read
                    cmbClientEmployee.Items.Add(New VDPair(dr("ID"), "" & dr("FullName")))

                Loop
                dr.Close()
                cn.Close()

            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try

        Else
            Try
                Dim strSQL As String
                Dim cmd As SqlServerCe.SqlCeCommand
                Dim cn As SqlServerCe.SqlCeConnection
                Dim dr As SqlServerCe.SqlCeDataReader
                ' Employees match an AppID containing strPublicAppID anywhere in it.
                strSQL = "SELECT ID, FullName from EmployeesMain where APPID LIKE '%" & strPublicAppID & "%' order by LastName"
                cn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
                cn.Open()
                cmd = New SqlServerCe.SqlCeCommand(strSQL, cn)
                dr = cmd.ExecuteReader
                Dim strEmployeeFullName As String = ""
                Do While dr.Read
                    cmbClientEmployee.Items.Add(New VDPair(dr("ID"), "" & dr("FullName")))

                Loop
                dr.Close()
                cn.Close()

            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try

        End If
    End Sub
    ''' <summary>
    ''' When login validation is off the method returns at once and leaves the save button
    ''' untouched; otherwise SecurityModifyCheck runs first, and booPublicSecurityAllowModify then
    ''' enables or disables saving.
    ''' </summary>
    Private Sub ValidateSecurity()
        If Not booPublicValidateLogin Then
            Exit Sub
        End If
        SecurityModifyCheck("Reminders")

        If booPublicSecurityAllowModify Then
            btnSaveAndClose.Enabled = True
        Else
            btnSaveAndClose.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Client reminders cannot be popups: the Popup radio is disabled and Email is checked, which
    ''' WriteData stores as Text Message.
    ''' </summary>
    Private Sub radReminderForClient_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radReminderForClient.CheckedChanged
        PopulateClientEmployee()
        radReminderTypePopup.Enabled = False
        radReminderTypeEmail.Checked = True
    End Sub


    ''' <summary>
    ''' Switching back to employee re-enables Popup but leaves the Email choice checked.
    ''' </summary>
    Private Sub radReminderForEmployee_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radReminderForEmployee.CheckedChanged
        PopulateClientEmployee()
        radReminderTypePopup.Enabled = True
    End Sub
    ''' <summary>
    ''' Returns the FullName for ID from TableName, or an empty string when no row matches or the
    ''' query fails; on a match it also sets intClientEmployeeID to that row's ID.
    ''' </summary>
    Private Function GetClientEmployeeName(ByVal TableName As String, ByVal ID As Integer) As String
        GetClientEmployeeName = ""
        Try
            Dim strSQL As String
            Dim cmd As SqlServerCe.SqlCeCommand
            Dim cn As SqlServerCe.SqlCeConnection
            Dim dr As SqlServerCe.SqlCeDataReader
            strSQL = "SELECT ID, FullName from " & TableName & " where ID=" & ID
            cn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader
            If dr.Read Then
                GetClientEmployeeName = "" & dr("FullName")
                intClientEmployeeID = dr("ID")
            End If
            dr.Close()
            cn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' If the cast or the Value read fails, e.g. with nothing selected, the empty Catch keeps the
    ''' previous ID, so typing a name without picking an item leaves the saved person unchanged.
    ''' </summary>
    Private Sub cmbClientEmployee_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbClientEmployee.SelectedIndexChanged
        Try

            intClientEmployeeID = CType(cmbClientEmployee.SelectedItem, VDPair).Value
        Catch ex As Exception

        End Try
    End Sub
    Private Function GetEndRecurDate(ByVal NumberOfAppointments As Integer) As Date
        Dim dteReturn As Date
        Return dteReturn
    End Function



    Private Sub radReminderTypeEmail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radReminderTypeEmail.CheckedChanged
        strReminderType = "Email"
    End Sub

    Private Sub radReminderTypePopup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radReminderTypePopup.CheckedChanged
        strReminderType = "Popup"
    End Sub
    ''' <summary>
    ''' Adds 48 half-hour slots from 12:00 AM to 11:30 PM; WriteData stores the combo text as typed
    ''' and ReadData puts the stored text back without parsing it.
    ''' </summary>
    Private Sub PopulateStartTime()
        cmbStartTime.Items.Clear()
        cmbStartTime.Items.Add("12:00 AM")
        cmbStartTime.Items.Add("12:30 AM")
        cmbStartTime.Items.Add("1:00 AM")
        cmbStartTime.Items.Add("1:30 AM")
        cmbStartTime.Items.Add("2:00 AM")
        cmbStartTime.Items.Add("2:30 AM")
        cmbStartTime.Items.Add("3:00 AM")
        cmbStartTime.Items.Add("3:30 AM")
        cmbStartTime.Items.Add("4:00 AM")
        cmbStartTime.Items.Add("4:30 AM")
        cmbStartTime.Items.Add("5:00 AM")
        cmbStartTime.Items.Add("5:30 AM")
        cmbStartTime.Items.Add("6:00 AM")
        cmbStartTime.Items.Add("6:30 AM")
        cmbStartTime.Items.Add("7:00 AM")
        cmbStartTime.Items.Add("7:30 AM")
        cmbStartTime.Items.Add("8:00 AM")
        cmbStartTime.Items.Add("8:30 AM")
        cmbStartTime.Items.Add("9:00 AM")
        cmbStartTime.Items.Add("9:30 AM")
        cmbStartTime.Items.Add("10:00 AM")
        cmbStartTime.Items.Add("10:30 AM")
        cmbStartTime.Items.Add("11:00 AM")
        cmbStartTime.Items.Add("11:30 AM")
        cmbStartTime.Items.Add("12:00 PM")
        cmbStartTime.Items.Add("12:30 PM")
        cmbStartTime.Items.Add("1:00 PM")
        cmbStartTime.Items.Add("1:30 PM")
        cmbStartTime.Items.Add("2:00 PM")
        cmbStartTime.Items.Add("2:30 PM")
        cmbStartTime.Items.Add("3:00 PM")
        cmbStartTime.Items.Add("3:30 PM")
        cmbStartTime.Items.Add("4:00 PM")
        cmbStartTime.Items.Add("4:30 PM")
        cmbStartTime.Items.Add("5:00 PM")
        cmbStartTime.Items.Add("5:30 PM")
        cmbStartTime.Items.Add("6:00 PM")
        cmbStartTime.Items.Add("6:30 PM")
        cmbStartTime.Items.Add("7:00 PM")
        cmbStartTime.Items.Add("7:30 PM")
        cmbStartTime.Items.Add("8:00 PM")
        cmbStartTime.Items.Add("8:30 PM")
        cmbStartTime.Items.Add("9:00 PM")
        cmbStartTime.Items.Add("9:30 PM")
        cmbStartTime.Items.Add("10:00 PM")
        cmbStartTime.Items.Add("10:30 PM")
        cmbStartTime.Items.Add("11:00 PM")
        cmbStartTime.Items.Add("11:30 PM")

    End Sub
End Class
