''' <summary>
''' Lets the user edit one downloaded online appointment, chosen on frmOnlineApptsMain by
''' intOnlineApptID, and then save it or book it. On load the customer, service and employee combo
''' boxes are filled from the database. The appointment row is then read into the controls and into
''' the ID fields, and modify rights are applied to the save button last. Selection handlers keep
''' intEmployeeID and the five service ID fields in step with the lists. Those fields, not the combo
''' text, are what PassValidations checks and WriteData stores. Both save buttons validate and run a
''' single UPDATE, and the booking button then calls frmOnlineApptsMain.BookOnlineAppt.
''' </summary>
Public Class frmOnlineApptsMod
    ''' <summary>
    ''' Shared by ReadData and WriteData, each of which overwrites it with its whole statement
    ''' before use.
    ''' </summary>
    Dim strSQL As String
    Dim intCustomerID As Integer
    Dim intEmployeeID As Integer
    ''' <summary>
    ''' Hold the IDs of the services chosen in cmbService1 to cmbService5, set by ReadData from the
    ''' row and later by the SelectedIndexChanged handlers; they stay zero when nothing was read or
    ''' picked.
    ''' </summary>
    Dim intService1ID, intService2ID, intService3ID, intService4ID, intService5ID As Integer

    ''' <summary>
    ''' The lists are filled before ReadData so that the names it writes into the combo boxes can
    ''' match list items. ValidateSecurity runs last so its choice for the save button is final.
    ''' </summary>
    Private Sub frmOnlineApptsMod_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Makes the Esc key act like the Close button.
        Me.CancelButton = btnClose
        '---
        PopulateCustomers()
        PopulateServices()
        PopulateEmployees()
        '---
        ReadData()
        ValidateSecurity()
    End Sub

    Private Sub ReadData()
        Try
            '----------------------------------------------------
            'SETUP CONNECTION TO DATABASE
            '----------------------------------------------------
            Dim tConn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            tConn.Open()
            '----------------------------------------------------

            '----------------------------------------------------
            'SQL CODE TO READ VALUES FROM DATABASE
            '----------------------------------------------------
            strSQL = "select * from " & strPublicAppInitials & "AppointmentsDownloaded where ID=" & frmOnlineApptsMain.intOnlineApptID
            ' If no row matches, nothing is filled and every ID field stays zero, so
            ' PassValidations later refuses to save.
            Dim tCmd As New SqlServerCe.SqlCeCommand(strSQL, tConn)
            '----------------------------------------------------
            'EXECUTE THE SQL COMMAND
            '----------------------------------------------------
            Dim tRdr As SqlServerCe.SqlCeDataReader
            '----------------------------------------------------

            '----------------------------------------------------
            '1. Position to the only record
            tRdr = tCmd.ExecuteReader
            '----------------------------------------------------

            '----------------------------------------------------
            'Read data from matching record
            '----------------------------------------------------
            If tRdr.Read Then
                '----------------------------------------------------
                'Get data from the record
                '----------------------------------------------------
                Dim strName As String = GetCustomerName(frmOnlineApptsMain.intCustomerID)

                'If customer is from website then strName=Unknown.  Put the customer name from the appointment into the combo box.
                If strName = "Unknown" Then
                    Me.cmbCustomerName.Text = frmOnlineApptsMain.strCustomerClicked
                Else
                    Me.cmbCustomerName.Text = strName
                End If
                Me.dtStartDate.Value = tRdr("StartDate")
                Me.cmbEmployeeName.Text = GetEmployeeName(tRdr("EmployeeID"))
                ' The IDs are copied straight from the row because the service, employee and time
                ' values are what WriteData writes back, whether or not setting the combo text
                ' fires a selection handler.
                intService1ID = tRdr("Service1ID")
                intService2ID = tRdr("Service2ID")
                intService3ID = tRdr("Service3ID")
                intService4ID = tRdr("Service4ID")
                intService5ID = tRdr("Service5ID")
                Me.cmbService1.Text = GetServiceName(tRdr("Service1ID"))
                Me.cmbService2.Text = GetServiceName(tRdr("Service2ID"))
                Me.cmbService3.Text = GetServiceName(tRdr("Service3ID"))
                Me.cmbService4.Text = GetServiceName(tRdr("Service4ID"))
                Me.cmbService5.Text = GetServiceName(tRdr("Service5ID"))
                ' Stored so an unchanged employee passes the non-zero check in PassValidations
                ' without the user reselecting.
                intEmployeeID = tRdr("EmployeeID")
                Me.txtPhone.Text = tRdr("ContactPhone")
                ' The time is shown as long-time text in the current culture, for example 2:30:00
                ' PM under en-US, and WriteData stores this text as it stands.
                Me.cmbStartTime.Text = FormatDateTime(tRdr("StartTime"), DateFormat.LongTime)
            End If
            '----------------------------------------------------
            'All done, so close everything down
            '----------------------------------------------------
            tRdr.Close()
            tConn.Close()
            '----------------------------------------------------
        Catch ex As Exception
            ' Any failure while reading is only logged, so the form still opens with whatever
            ' fields were filled before the error.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            ' The log entry reads as form name, then ReadData, then the exception message.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' When a check fails, PassValidations has already shown its message and the form stays open
    ''' for correction.
    ''' </summary>
    Private Sub btnSaveAndClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        If PassValidations() = True Then
            WriteData()
            Me.Close()
        End If
    End Sub

    Private Sub WriteData()
        ' Builds one UPDATE for the row read in ReadData; text values have each single quote
        ' doubled, so a name like O'Neil is written as O''Neil and the literal stays closed.
        strSQL = "Update " & strPublicAppInitials & "AppointmentsDownloaded SET "
        ' The customer is stored by the typed name rather than a list ID, so a name not in
        ' CustomersMain is kept as entered.
        strSQL = strSQL + "CustomerName='" & Replace(Me.cmbCustomerName.Text, "'", "''") & "', "
        strSQL = strSQL + "ContactPhone='" & Replace(Me.txtPhone.Text, "'", "''") & "', "
        ' Taken from the field kept by the employee handler, not from the combo text.
        strSQL = strSQL + "EmployeeID=" & intEmployeeID & ", "
        ' The date goes in as year-month-day text, the same under every culture.
        strSQL = strSQL + "StartDate='" & Me.dtStartDate.Value.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "', "
        ' Stores the time as the combo box text, in the same form ReadData displayed it.
        strSQL = strSQL + "StartTime='" & Replace(Me.cmbStartTime.Text, "'", "''") & "', "
        ' Every service slot is written, including zero for slots with no selection.
        strSQL = strSQL + "Service1ID='" & intService1ID & "', "
        strSQL = strSQL + "Service2ID='" & intService2ID & "', "
        strSQL = strSQL + "Service3ID=" & intService3ID & ", "
        strSQL = strSQL + "Service4ID='" & intService4ID & "',"
        strSQL = strSQL + "Service5ID='" & intService5ID & "' "
        ' Uses the same ID as ReadData, so only that single appointment row changes.
        strSQL = strSQL + "where ID=" & frmOnlineApptsMain.intOnlineApptID
        ' RunSQL receives the statement with a label of form name and WriteData.
        RunSQL(strSQL, Me.Name.ToString & ": " & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, so only one message appears; the
    ''' result is True only when all four checks pass.
    ''' </summary>
    Private Function PassValidations()
        PassValidations = True

        ' Zero means no employee was read from the row or picked from the list.
        If intEmployeeID = 0 Then
            PassValidations = False
            MsgBox("Invalid Employee.")
            Exit Function
        End If

        ' Trim makes a name of only spaces count as empty.
        If Me.cmbCustomerName.Text.Trim = "" Then
            PassValidations = False
            MsgBox("Invalid Client Name.")
            Exit Function
        End If

        If Me.cmbStartTime.Text.Trim = "" Then
            PassValidations = False
            MsgBox("Invalid Appt Time.")
            Exit Function
        End If

        ' Only the first service is required; services 2 to 5 may stay zero.
        If intService1ID = 0 Then
            PassValidations = False
            MsgBox("Invalid Service 1.")
            Exit Function
        End If
    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' When login validation is off, the save button is left exactly as it is.
    ''' </summary>
    Private Sub ValidateSecurity()
        'Check to see if login has been verified and validated
        If booPublicValidateLogin = False Then
            Exit Sub
        End If
        '----------------------------------------------------
        SecurityModifyCheck("Online")
        '----------------
        'MODIFY
        '----------------
        If booPublicSecurityAllowModify Then
            ' SecurityModifyCheck runs just before this, and the button is enabled exactly when
            ' booPublicSecurityAllowModify is set afterward.
            Me.btnSaveAndClose.Enabled = True
        Else
            Me.btnSaveAndClose.Enabled = False
        End If
        '----------------
    End Sub

    ''' <summary>
    ''' One query fills all five service lists. Each list is cleared first, so calling this again
    ''' does not add duplicates. LIKE with % on both sides matches any AppID containing
    ''' strPublicAppID, and only rows of type Services are read, sorted by name.
    ''' </summary>
    Public Sub PopulateServices()
        Me.cmbService1.Items.Clear()
        Me.cmbService2.Items.Clear()
        Me.cmbService3.Items.Clear()
        Me.cmbService4.Items.Clear()
        Me.cmbService5.Items.Clear()
        '----------------------------------------------------
        Try
            'SETUP THE SQL COMMAND TO READ DATA FROM DATABASE
            '----------------------------------------------------
            Dim strSQLx As String = "select ID, ItemName" & _
                                 " from ItemsMainSalon" & _
                                 " where AppID LIKE '%" & strPublicAppID & "%' and ItemType='Services'" & _
                                 " order by ItemName"
            '----------------------------------------------------
            'SETUP CONNECTION TO DATABASE
            '----------------------------------------------------
            Dim tConn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            tConn.Open()
            '----------------------------------------------------
            Dim tCmd As New SqlServerCe.SqlCeCommand(strSQLx, tConn)
            '----------------------------------------------------
            'EXECUTE THE SQL COMMAND
            '----------------------------------------------------
            Dim tRdr As SqlServerCe.SqlCeDataReader
            tRdr = tCmd.ExecuteReader
            '----------------------------------------------------
            While tRdr.Read
                ' Each list gets its own VDPair built from the ID and name; the selection handlers
                ' read its Value back as the service ID.
                Me.cmbService1.Items.Add(New VDPair(tRdr("ID"), tRdr("ItemName")))
                Me.cmbService2.Items.Add(New VDPair(tRdr("ID"), tRdr("ItemName")))
                Me.cmbService3.Items.Add(New VDPair(tRdr("ID"), tRdr("ItemName")))
                Me.cmbService4.Items.Add(New VDPair(tRdr("ID"), tRdr("ItemName")))
                Me.cmbService5.Items.Add(New VDPair(tRdr("ID"), tRdr("ItemName")))
            End While
            '----------------------------------------------------
            tRdr.Close()
            tConn.Close()
            '----------------------------------------------------
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Only employees whose IncludeInApptNotebook column for this app (its name ends with
    ''' strPublicAppInitials) equals 1 are listed. They are sorted by last name but shown by full
    ''' name.
    ''' </summary>
    Private Sub PopulateEmployees()
        Me.cmbEmployeeName.Items.Clear()
        '----------------------------------------------------
        Try
            'SETUP THE SQL COMMAND TO READ DATA FROM DATABASE
            '----------------------------------------------------
            Dim strSQLx As String = "select * from EmployeesMain where AppID LIKE '%" & strPublicAppID & _
                "%' and IncludeInApptNotebook" & strPublicAppInitials & "=1 order by LastName"
            '----------------------------------------------------
            'SETUP CONNECTION TO DATABASE
            '----------------------------------------------------
            Dim tConn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            tConn.Open()
            '----------------------------------------------------
            Dim tCmd As New SqlServerCe.SqlCeCommand(strSQLx, tConn)
            '----------------------------------------------------
            'EXECUTE THE SQL COMMAND
            '----------------------------------------------------
            Dim tRdr As SqlServerCe.SqlCeDataReader
            tRdr = tCmd.ExecuteReader
            '----------------------------------------------------
            While tRdr.Read
                ' Joining with "" turns a null FullName into an empty string, so the add does not
                ' fail on a missing name.
                Me.cmbEmployeeName.Items.Add(New VDPair(tRdr("ID"), "" & tRdr("FullName")))
            End While
            '----------------------------------------------------
            tRdr.Close()
            tConn.Close()
            '----------------------------------------------------
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Lists every customer whose AppID contains strPublicAppID, sorted by last name and shown by
    ''' full name.
    ''' </summary>
    Private Sub PopulateCustomers()
        Me.cmbCustomerName.Items.Clear()
        '----------------------------------------------------
        Try
            'SETUP THE SQL COMMAND TO READ DATA FROM DATABASE
            '----------------------------------------------------
            Dim strSQLx As String = "select ID, FullName" & _
                                 " from CustomersMain" & _
                                 " where AppID LIKE '%" & strPublicAppID & "%'" & _
                                 " order by LastName"
            '----------------------------------------------------
            'SETUP CONNECTION TO DATABASE
            '----------------------------------------------------
            Dim tConn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            tConn.Open()
            '----------------------------------------------------
            Dim tCmd As New SqlServerCe.SqlCeCommand(strSQLx, tConn)
            '----------------------------------------------------
            'EXECUTE THE SQL COMMAND
            '----------------------------------------------------
            Dim tRdr As SqlServerCe.SqlCeDataReader
            tRdr = tCmd.ExecuteReader
            '----------------------------------------------------
            While tRdr.Read
                Me.cmbCustomerName.Items.Add(New VDPair(tRdr("ID"), "" & tRdr("FullName")))
            End While
            '----------------------------------------------------
            tRdr.Close()
            tConn.Close()
            '----------------------------------------------------
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same checks and save as Save and Close, but the row is updated before BookOnlineAppt is
    ''' called, so the edits are already stored when booking runs.
    ''' </summary>
    Private Sub btnBookAppointment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBookAppointment.Click
        If PassValidations() = True Then
            WriteData()
            frmOnlineApptsMain.BookOnlineAppt()
            Me.Close()
        End If
    End Sub

    Private Sub cmbEmployeeName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEmployeeName.SelectedIndexChanged
        Try
            ' The selected VDPair's Value becomes the employee ID. Errors are swallowed, so an
            ' empty selection leaves the last picked ID unchanged, and text typed without picking
            ' does not change it.
            intEmployeeID = CType(CType(cmbEmployeeName.SelectedItem, VDPair).Value, Integer)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmbService1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbService1.SelectedIndexChanged
        Try
            ' Same pattern as the employee handler: only a pick from the list changes
            ' intService1ID, which PassValidations requires to be non-zero.
            intService1ID = CType(CType(cmbService1.SelectedItem, VDPair).Value, Integer)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmbService2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbService2.SelectedIndexChanged
        Try
            ' Keeps intService2ID equal to the last service picked in the second list.
            intService2ID = CType(CType(cmbService2.SelectedItem, VDPair).Value, Integer)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmbService3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbService3.SelectedIndexChanged
        Try
            ' Keeps intService3ID equal to the last service picked in the third list.
            intService3ID = CType(CType(cmbService3.SelectedItem, VDPair).Value, Integer)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmbService4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbService4.SelectedIndexChanged
        Try
            ' Keeps intService4ID equal to the last service picked in the fourth list.
            intService4ID = CType(CType(cmbService4.SelectedItem, VDPair).Value, Integer)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmbService5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbService5.SelectedIndexChanged
        Try
            ' Keeps intService5ID equal to the last service picked in the fifth list.
            intService5ID = CType(CType(cmbService5.SelectedItem, VDPair).Value, Integer)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        '----------------------------------------------------
        'Start external program.  This can be a program, text file, web browser, etc.  Whatever you 
        'want to open using its native Windows program
        '----------------------------------------------------
        Dim strPath As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' RunExternalProgram is handed the full path to ssOnlineBooking.pdf in that folder.
        RunExternalProgram(strPath & "\ssOnlineBooking.pdf")
    End Sub

End Class
