Imports System.Data.SqlServerCe
''' <summary>
''' Lists the booking requests that the online transfer downloaded into the app's
''' AppointmentsDownloaded table. A request can be edited (frmOnlineApptsMod), its client added
''' (frmCustomersMod), booked into the appointment book, confirmed by e-mail or deleted.
''' </summary>
Public Class frmOnlineApptsMain
    Public intOnlineApptID As Integer
    Public intCustomerID As Integer
    Public strCustomerClicked As String
    Public strFirstName As String
    Public strLastName As String
    Public strDownloadedCustomerEmail As String
    ' Values for frmToolsSendEmail when it is opened from here.
    Public strSubject As String
    Public strBody As String
    Public strSendEmailToAddress As String
    Public strEmailApptCustomerName As String
    Public strEmailApptDate As String
    Public strEmailApptTime As String
    Public strEmailEmployeeName As String
    Public strEmailPhone As String
    Public strEmailService1, strEmailService2, strEmailService3, strEmailService4, strEmailService5 As String

    Private Sub frmOnlineApptsMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        lvAppts.Columns.Clear()
        lvAppts.Columns.Add("Client", 150)
        lvAppts.Columns.Add("Date", 90)
        lvAppts.Columns.Add("Time", 80)
        lvAppts.Columns.Add("Employee", 120)
        lvAppts.Columns.Add("Service", 140)
        lvAppts.Columns.Add("Phone", 90)
        lvAppts.Columns.Add("Booked", 60)
        FillList()
        If booPublicValidateLogin Then
            SecurityModifyCheck("Online")
            btnBook.Enabled = booPublicSecurityAllowModify
            btnAddClient.Enabled = booPublicSecurityAllowModify
            btnDelete.Enabled = booPublicSecurityAllowModify
        End If
    End Sub

    Public Sub FillList()
        ClearSelection()
        lvAppts.Items.Clear()
        Try
            Dim strSQL As String = "select * from " & strPublicAppInitials & "AppointmentsDownloaded"
            If Not chkShowBooked.Checked Then strSQL &= " where Booked=0 or Booked is null"
            strSQL &= " order by StartDate, StartTime"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                Dim item As New ListViewItem(CStr("" & dr("CustomerName")))
                item.Tag = dr("ID")
                item.SubItems.Add(If(IsDBNull(dr("StartDate")), "", CDate(dr("StartDate")).ToShortDateString))
                item.SubItems.Add(If(IsDBNull(dr("StartTime")), "", CDate(dr("StartTime")).ToShortTimeString))
                item.SubItems.Add(CStr("" & GetEmployeeName(CInt(Val("" & dr("EmployeeID"))))))
                item.SubItems.Add(CStr("" & GetServiceName(CInt(Val("" & dr("Service1ID"))))))
                item.SubItems.Add(CStr("" & dr("ContactPhone")))
                item.SubItems.Add(If(Val("" & dr("Booked")) <> 0, "Yes", "No"))
                lvAppts.Items.Add(item)
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": FillList: " & ex.Message & " ")
        End Try
    End Sub

    Private Sub ClearSelection()
        intOnlineApptID = 0
        intCustomerID = 0
        strCustomerClicked = ""
        strFirstName = ""
        strLastName = ""
        strDownloadedCustomerEmail = ""
    End Sub

    Private Sub chkShowBooked_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowBooked.CheckedChanged
        FillList()
    End Sub

    Private Sub lvAppts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvAppts.SelectedIndexChanged
        If lvAppts.SelectedItems.Count = 0 Then Exit Sub
        ClearSelection()
        intOnlineApptID = CInt(lvAppts.SelectedItems(0).Tag)
        ReadRequest()
    End Sub

    ''' <summary>
    ''' Reads the selected request into the public values and looks its client up by full name.
    ''' </summary>
    Private Sub ReadRequest()
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select * from " & strPublicAppInitials & "AppointmentsDownloaded where ID=@ID", cn)
            cmd.Parameters.AddWithValue("@ID", intOnlineApptID)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                strCustomerClicked = ("" & dr("CustomerName")).Trim
                Dim intSpace As Integer = strCustomerClicked.LastIndexOf(" ")
                If intSpace > 0 Then
                    strFirstName = strCustomerClicked.Substring(0, intSpace)
                    strLastName = strCustomerClicked.Substring(intSpace + 1)
                Else
                    strFirstName = strCustomerClicked
                    strLastName = ""
                End If
                strDownloadedCustomerEmail = "" & dr("EmailAddress")
                strSendEmailToAddress = strDownloadedCustomerEmail
                strEmailApptCustomerName = strCustomerClicked
                strEmailApptDate = If(IsDBNull(dr("StartDate")), Date.Today.ToShortDateString, CDate(dr("StartDate")).ToShortDateString)
                strEmailApptTime = If(IsDBNull(dr("StartTime")), "", CDate(dr("StartTime")).ToShortTimeString)
                strEmailEmployeeName = "" & GetEmployeeName(CInt(Val("" & dr("EmployeeID"))))
                strEmailPhone = "" & dr("ContactPhone")
                strEmailService1 = ServiceName(dr("Service1ID"))
                strEmailService2 = ServiceName(dr("Service2ID"))
                strEmailService3 = ServiceName(dr("Service3ID"))
                strEmailService4 = ServiceName(dr("Service4ID"))
                strEmailService5 = ServiceName(dr("Service5ID"))
            End If
            dr.Close()
            cmd = New SqlCeCommand("select ID from CustomersMain where FullName=@FullName and AppID LIKE @AppID", cn)
            cmd.Parameters.AddWithValue("@FullName", strCustomerClicked)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            dr = cmd.ExecuteReader
            If dr.Read Then intCustomerID = CInt(dr("ID"))
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": ReadRequest: " & ex.Message & " ")
        End Try
    End Sub

    Private Function ServiceName(ByVal ServiceID As Object) As String
        If Val("" & ServiceID) = 0 Then Return ""
        Return "" & GetServiceName(CInt(Val("" & ServiceID)))
    End Function

    Private Function ServiceDuration(ByVal ServiceID As Integer) As Integer
        If ServiceID = 0 Then Return 0
        Return CInt(Val("" & GetNumberValue("ItemsMainSalon", "OnlineDuration", ServiceID)))
    End Function

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If intOnlineApptID = 0 Then Exit Sub
        frmOnlineApptsMod.ShowDialog()
        FillList()
    End Sub

    Private Sub btnAddClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddClient.Click
        If intOnlineApptID = 0 Then Exit Sub
        AddClient()
    End Sub

    Private Sub AddClient()
        strPublicfrmCustomersModCalledFrom = "frmOnlineApptsMain"
        frmCustomersMod.ShowDialog()
        strPublicfrmCustomersModCalledFrom = ""
    End Sub

    Private Sub btnBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBook.Click
        If intOnlineApptID = 0 Then Exit Sub
        BookOnlineAppt()
    End Sub

    ''' <summary>
    ''' Books the selected request as a Normal appointment for its employee, date, time and
    ''' services, then marks the request as booked. A client with no record is offered Add Client
    ''' first.
    ''' </summary>
    Public Sub BookOnlineAppt()
        Try
            ReadRequest()
            If intCustomerID = 0 Then
                If MessageBox.Show("Client " & strCustomerClicked & " not found." & vbCrLf & "Add Client?", "", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                    AddClient()
                End If
            End If
            Dim dtStartDate, dtStartTime As Date
            Dim intEmployeeID As Integer
            Dim strPhone, strComments As String
            Dim intServiceIDs(4) As Integer
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select * from " & strPublicAppInitials & "AppointmentsDownloaded where ID=@ID", cn)
            cmd.Parameters.AddWithValue("@ID", intOnlineApptID)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If Not dr.Read Then
                dr.Close()
                cn.Close()
                Exit Sub
            End If
            dtStartDate = CDate(dr("StartDate")).Date
            dtStartTime = CDate(dr("StartTime"))
            intEmployeeID = CInt(Val("" & dr("EmployeeID")))
            strPhone = "" & dr("ContactPhone")
            strComments = "" & dr("Comments")
            For i As Integer = 0 To 4
                intServiceIDs(i) = CInt(Val("" & dr("Service" & (i + 1) & "ID")))
            Next
            dr.Close()
            cn.Close()

            Dim strNames(4) As String
            Dim intLength As Integer = 0
            For i As Integer = 0 To 4
                strNames(i) = ServiceName(intServiceIDs(i))
                intLength += ServiceDuration(intServiceIDs(i))
            Next
            If intLength < 15 Then intLength = 60
            Dim intCategoryID As Integer = CInt(Val("" & GetCategoryIDFromServiceID(intServiceIDs(0))))
            Dim strEmployeeName As String = "" & GetEmployeeName(intEmployeeID)
            Dim strCustomerName As String = If(intCustomerID > 0, "" & GetCustomerName(intCustomerID), strCustomerClicked)
            Dim strDescription As String = dtStartTime.ToString("t") & " " & strCustomerName & " " & strNames(0)
            InsertApptRecord(False, dtStartDate, dtStartTime, intCustomerID, strCustomerName, strEmployeeName, intEmployeeID, _
                strPhone, GetCategoryColor(intCategoryID), intLength, 0, "Normal", 0, 0, CreateUniqueID(), intCategoryID, Date.Now, _
                intServiceIDs(0), strNames(0), intServiceIDs(1), strNames(1), intServiceIDs(2), strNames(2), _
                intServiceIDs(3), strNames(3), intServiceIDs(4), strNames(4), 0, 0, 0, 0, 0, strDescription, strComments, 0)

            RunSQL("Update " & strPublicAppInitials & "AppointmentsDownloaded SET Booked=1 where ID=" & intOnlineApptID, _
                Me.Name.ToString & ":BookOnlineAppt")
            MsgBox("Appointment booked for " & strCustomerName & " on " & dtStartDate.ToShortDateString & " at " & dtStartTime.ToString("t") & ".")
        Catch ex As Exception
            LogError(Me.Name.ToString & ": BookOnlineAppt: " & ex.Message & " ")
        End Try
        FillList()
    End Sub

    Private Sub btnSendConfirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendConfirmation.Click
        If intOnlineApptID = 0 Then Exit Sub
        strSubject = "" & GetStringSetting("SettingsOnline" & strPublicAppInitials, "CustomerConfirmationMessageSubject")
        strBody = "" & GetStringSetting("SettingsOnline" & strPublicAppInitials, "CustomerConfirmationMessageBody")
        strPublicFrmToolsSendEmailCalledFrom = "frmOnlineApptsMain"
        frmToolsSendEmail.ShowDialog()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If intOnlineApptID = 0 Then Exit Sub
        If MessageBox.Show("Delete request from " & strCustomerClicked & "?", "", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            RunSQL("DELETE FROM " & strPublicAppInitials & "AppointmentsDownloaded where ID=" & intOnlineApptID, Me.Name.ToString & ":btnDelete_Click")
            FillList()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
