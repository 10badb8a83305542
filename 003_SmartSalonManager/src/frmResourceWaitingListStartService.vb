' Starts a service for one waiting-list entry. On load, PopulateCombos fills the employee and time
' lists, and then ReadData loads the waiting-list row whose ID comes from
' frmResourceWaitingListMain.intWaitingListMainID. ReadData keeps the customer, employee, service
' and category IDs in form-level fields. PopulateCombos must run before ReadData, because ReadData
' then sets the combo texts. The start button validates, inserts a today appointment from those
' fields, flags the row as serviced, refreshes the main form's grids and closes.
Imports System.Data.SqlServerCe
Imports System.Reflection

Public Class frmResourceWaitingListStartService
    ''' <summary>
    ''' Set by Validations and read straight after it by btnStartService_Click; False means a
    ''' message box was already shown.
    ''' </summary>
    Dim booPassValidations As Boolean
    ''' <summary>
    ''' These IDs are filled only by ReadData; on a fresh form they stay 0 if no matching row is
    ''' read.
    ''' </summary>
    Dim intCustomerID As Integer
    Dim intEmployeeID As Integer
    Dim intService1ID As Integer
    Dim intServiceCategoryID As Integer
    Dim strSQL As String

    Private Sub frmResourceWaitingListStartService_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        Call PopulateCombos()
        Call ReadData()
    End Sub

    Private Sub PopulateCombos()
        Dim dtmEndTime As Date
        Dim dtmStartTime As Date
        Dim strCommand As String
        Dim cmdTemp As SqlCeCommand
        Dim cnnDB As SqlCeConnection
        Dim rdrTemp As SqlCeDataReader
        Dim strError As String
        'cmbEmployee
        cmbEmployee.Items.Clear()
        Try
            'Display active employees in the drop down
            strCommand = "SELECT ID, FullName, LastName from EmployeesMain " & _
                         "where AppID LIKE '%" & strPublicAppID & "%' " & _
                         "order by LastName"
            cnnDB = New SqlCeConnection(strPublicConnectionString)
            cnnDB.Open()
            cmdTemp = New SqlCeCommand(strCommand, cnnDB)
            rdrTemp = cmdTemp.ExecuteReader()
            ' Loop through each row in the dataReader.
            Do While rdrTemp.Read()
                cmbEmployee.Items.Add(rdrTemp.Item("FullName"))
            Loop
            rdrTemp.Close()
            cnnDB.Close()
        Catch excError As Exception
            strPublicProcedureName = MethodInfo.GetCurrentMethod.Name
            strError = Me.Name.ToString & ": " & strPublicProcedureName & ": " & excError.Message & " "
            LogError(strError)
        End Try

        'cmbTime
        dtmStartTime = GetStringSetting("SettingsMain", "WorkDayStartTime")
        dtmEndTime = GetStringSetting("SettingsMain", "WorkDayEndTime")
        cmbTime.Items.Clear()
        Do Until dtmStartTime >= dtmEndTime
            cmbTime.Items.Add(Format(dtmStartTime, "t"))
            dtmStartTime = dtmStartTime.AddMinutes(15)
        Loop

    End Sub

    Private Sub ReadData()
        Dim cmdTemp As SqlCeCommand
        Dim cnnDB As SqlCeConnection = Nothing
        Dim rdrTemp As SqlCeDataReader = Nothing
        Dim strCommand As String
        Try
            'Fill the form with all available data
            strCommand = "SELECT * from " & strPublicAppInitials & "ResourceWaitingListMain " & _
                "where ID =" & frmResourceWaitingListMain.intWaitingListMainID

            cnnDB = New SqlCeConnection(strPublicConnectionString)
            cnnDB.Open()
            cmdTemp = New SqlCeCommand(strCommand, cnnDB)
            rdrTemp = cmdTemp.ExecuteReader()

            If rdrTemp.Read() Then
                txtCustomer.Text = rdrTemp.Item("CustomerName")
                ' The requested employee's name is set as plain text, so it shows even if it is
                ' not one of the loaded list items.
                cmbEmployee.Text = GetEmployeeName(rdrTemp.Item("EmployeeRequestedID"))
                intCustomerID = rdrTemp.Item("CustomerID")
                intEmployeeID = rdrTemp.Item("EmployeeRequestedID")
                intService1ID = rdrTemp.Item("ServiceID")
                ' The category is derived from the service; btnStartService_Click later uses it
                ' for the appointment colour and category.
                intServiceCategoryID = GetCategoryIDFromServiceID(intService1ID)
            End If
            rdrTemp.Close()
            cnnDB.Close()
        Catch excError As Exception
            strPublicProcedureName = MethodInfo.GetCurrentMethod.Name
            Dim strError As String
            strError = Me.Name.ToString & ": " & strPublicProcedureName & ": " & excError.Message & " "
            LogError(strError)
            txtCustomer.Text = ""
        Finally
            If rdrTemp IsNot Nothing Then rdrTemp.Close()
            If cnnDB IsNot Nothing Then cnnDB.Close()
        End Try
        ' Defaults to the current time, which need not match any 15-minute slot; only IsDate is
        ' checked later.
        cmbTime.Text = Date.Now.ToShortTimeString
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Public Function ParseTime(ByVal TimeToParse As Object) As Object
        Try
            Dim strDate As String
            strDate = TimeToParse
            Dim strArray() As String
            ' Break the string into an array of words
            strArray = strDate.Split(" ".ToCharArray())
            Return strDate
        Catch excError As Exception
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Stops at the first failing field, so each click shows at most one message.
    ''' </summary>
    Private Sub Validations()
        'This sub checks to make sure we are not going to enter an empty row in the database
        booPassValidations = True

        If Trim(cmbEmployee.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid Employee.")
            Exit Sub
        End If

        If Trim(txtCustomer.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid Customer.")
            Exit Sub
        End If

        ' IsDate rejects text typed into the combo that is not a readable time.
        If Trim(cmbTime.Text) = "" OrElse Not IsDate(cmbTime.Text) Then
            booPassValidations = False
            MsgBox("Invalid Time.")
            Exit Sub
        End If
    End Sub

    Private Sub WriteData()
    End Sub

    Private Sub btnStartService_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartService.Click
        Call Validations()
        If booPassValidations = True Then
            Dim strUniqueID As String
            Dim strApptDetails As String

            strUniqueID = CreateUniqueID()
            strApptDetails = cmbTime.Text & " " & txtCustomer.Text & " " & GetServiceName(intService1ID)

            ' The appointment is dated today at the chosen time and carries the waiting-list ID
            ' and the new unique ID. Its details join the time, customer name and service name
            ' with spaces.
            Call InsertApptRecord(False, Date.Now.ToShortDateString, cmbTime.Text, intCustomerID, txtCustomer.Text, cmbEmployee.Text, intEmployeeID, "", GetCategoryColor(intServiceCategoryID), 15, 0, "Waiting List", 0, 0, strUniqueID, intServiceCategoryID, DateTime.Now, intService1ID, GetServiceName(intService1ID), 0, "", 0, "", 0, "", 0, "", 0, 0, 0, 1, frmResourceWaitingListMain.intWaitingListMainID, strApptDetails, "", 0)

            'Mark the record as serviced in the waiting list table
            Call MarkWaitingListServiced()

            'Update the waiting list grid and close this form
            frmResourceWaitingListMain.FillDataGrids()
            Me.Close()
        End If
    End Sub

    Private Sub MarkWaitingListServiced()
        ' Updates the same row ID that ReadData loaded, and runs only after the appointment insert
        ' call has returned.
        strSQL = "UPDATE " & strPublicAppInitials & "ResourceWaitingListMain " & _
            "SET Serviced=1 " & _
            "where ID=" & frmResourceWaitingListMain.intWaitingListMainID
        RunSQL(strSQL, Me.Name.ToString & ":" & MethodInfo.GetCurrentMethod.Name)
    End Sub

End Class
