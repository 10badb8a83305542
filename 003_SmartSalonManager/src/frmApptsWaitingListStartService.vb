' Turns one waiting-list entry into a same-day appointment. On load it fills the employee list and
' the time slots, then reads the entry chosen on frmApptsWaitingListMain into private fields and
' the customer box. Starting the service validates the inputs and inserts an appointment built
' from those fields. It then marks the entry serviced, refreshes the main list's grids and closes.
' The fields that ReadData sets are shared with btnStartService_Click, so they must be loaded
' before the button is used.
Imports System.Data.SqlServerCe

Public Class frmApptsWaitingListStartService
    Private booPassValidations As Boolean
    Private intCustomerID As Integer
    Private intEmployeeID As Integer
    Private intService1ID As Integer
    Private intServiceCategoryID As Integer
    Private strSQL As String

#Region "Form Events"
    Private Sub frmApptsWaitingListStartService_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ' The combos are filled before ReadData runs, because ReadData sets their text and the
        ' time list has to exist by then.
        PopulateCombos()
        ReadData()
    End Sub
#End Region

#Region "Form Methods"
    Private Sub PopulateCombos()
        Dim dtmStartTime As Date
        Dim dtmEndTime As Date
        Dim strSQL As String
        Dim sqlconn As SqlCeConnection
        Dim sqlcmd As SqlCeCommand
        Dim sqlrdr As SqlCeDataReader
        'Employees
        cmbEmployee.Items.Clear()
        Try
            strSQL = "SELECT ID, FullName, LastName from EmployeesMain where AppID LIKE @AppID order by LastName"
            sqlconn = New SqlCeConnection(strPublicConnectionString)
            sqlconn.Open()
            sqlcmd = New SqlCeCommand(strSQL, sqlconn)
            ' The AppID is wrapped in wildcards on both sides, so every employee whose AppID
            ' contains the current app ID is listed. Only FullName goes into the list, sorted by
            ' LastName.
            sqlcmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            sqlrdr = sqlcmd.ExecuteReader
            Do While sqlrdr.Read
                cmbEmployee.Items.Add(sqlrdr("FullName"))
            Loop
            sqlrdr.Close()
            sqlconn.Close()
        Catch ex As Exception
            ' On a failure the error is logged and the form carries on with whatever names were
            ' already loaded.
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        'Time
        dtmStartTime = CDate(GetStringSetting("SettingsMain", "WorkDayStartTime"))
        dtmEndTime = CDate(GetStringSetting("SettingsMain", "WorkDayEndTime"))
        cmbTime.Items.Clear()
        ' Slots are built every 15 minutes from the start time up to, but not including, the end
        ' time. For example, 9:00 to 10:00 gives 9:00, 9:15, 9:30 and 9:45, each in short time
        ' format.
        Do While dtmStartTime < dtmEndTime
            cmbTime.Items.Add(Format(dtmStartTime, "t"))
            dtmStartTime = dtmStartTime.AddMinutes(15)
        Loop
    End Sub
    Private Sub ReadData()
        Dim sqlconn As SqlCeConnection = Nothing
        Dim sqlrdr As SqlCeDataReader = Nothing
        Try
            Dim strSQL As String
            Dim sqlcmd As SqlCeCommand
            ' Reads the single waiting-list row whose ID was selected on the main waiting-list
            ' form.
            strSQL = "SELECT * from WaitingListMain where ID =" & frmApptsWaitingListMain.intWaitingListMainID
            sqlconn = New SqlCeConnection(strPublicConnectionString)
            sqlconn.Open()
            sqlcmd = New SqlCeCommand(strSQL, sqlconn)
            sqlrdr = sqlcmd.ExecuteReader
            If sqlrdr.Read Then
                ' The employee, customer, service and derived category IDs are kept in fields for
                ' the appointment insert. The category also picks the appointment colour.
                Me.cmbEmployee.Text = CStr(GetEmployeeName(sqlrdr("EmployeeRequestedID")))
                intCustomerID = CInt(sqlrdr("CustomerID"))
                intEmployeeID = CInt(sqlrdr("EmployeeRequestedID"))
                intService1ID = CInt(sqlrdr("ServiceID"))
                intServiceCategoryID = CInt(GetCategoryIDFromServiceID(intService1ID))
                Me.txtCustomer.Text = CStr(sqlrdr("CustomerName"))
            End If
            sqlrdr.Close()
            sqlconn.Close()
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' The Finally block closes the reader and connection even when the read throws partway
            ' through.
            If sqlrdr IsNot Nothing Then sqlrdr.Close()
            If sqlconn IsNot Nothing Then sqlconn.Close()
        End Try
        ' The time defaults to the current time. Because this runs after the Try block, it is set
        ' even if the read failed, and it need not match a 15-minute slot.
        Me.cmbTime.Text = Date.Now.ToShortTimeString

    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Returns its argument converted to a string. If that conversion throws, the function exits
    ''' and returns Nothing.
    ''' </summary>
    Function ParseTime(ByVal TimeToParse)
        Dim strHoldTime() As String
        Dim strEverything As String
        Try
            strEverything = CStr(TimeToParse)
            strHoldTime = strEverything.Split(" ")
            ParseTime = strEverything
        Catch ex As Exception
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' The checks run in order: employee, customer, then a time that parses as a date. The first
    ''' failure shows a message and leaves booPassValidations False for the caller.
    ''' </summary>
    Private Sub Validations()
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
        If Trim(cmbTime.Text) = "" OrElse Not IsDate(cmbTime.Text) Then
            booPassValidations = False
            MsgBox("Invalid Time.")
            Exit Sub
        End If

    End Sub
    Private Sub WriteData()

    End Sub
    Private Sub btnStartService_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartService.Click
        Dim strUniqueID As String
        Dim strAppLabel As String

        Validations()
        If booPassValidations = False Then Exit Sub
        ' The label joins the time, customer name and service name with spaces.
        strUniqueID = CreateUniqueID()
        strAppLabel = cmbTime.Text & " " & Me.txtCustomer.Text & " " & GetServiceName(intService1ID)
        ' The appointment is dated today, with the time part removed by the round trip through the
        ' short date string. It carries the chosen time text, the customer and employee IDs and
        ' names, the category colour and ID, the service, and the waiting-list ID.
        InsertApptRecord _
        (False, _
        CDate(Date.Now.ToShortDateString), _
        cmbTime.Text, _
        intCustomerID, _
        Me.txtCustomer.Text, _
        cmbEmployee.Text, _
        intEmployeeID, _
        "", _
        GetCategoryColor(intServiceCategoryID), _
        15, _
        0, _
        "Waiting List", _
        0, _
        0, _
        strUniqueID, _
        intServiceCategoryID, _
        Date.Now, _
        intService1ID, _
        GetServiceName(intService1ID), _
        0, "", _
        0, "", _
        0, "", _
        0, "", _
        0, _
        0, _
        0, _
        1, _
        frmApptsWaitingListMain.intWaitingListMainID, _
        strAppLabel, "", 0)
        ' The entry is marked serviced only after the insert, and the main grids are refreshed
        ' before closing so they show the change.
        MarkWaitingListServiced()
        frmApptsWaitingListMain.FillDataGrids()
        Me.Close()
    End Sub
    Private Sub MarkWaitingListServiced()
        ' RunSQL gets the form and method names as a context label.
        strSQL = "UPDATE WaitingListMain SET Serviced=1 where ID=" & frmApptsWaitingListMain.intWaitingListMainID
        RunSQL(strSQL, Me.Name.ToString & ":" & Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub
#End Region

End Class
