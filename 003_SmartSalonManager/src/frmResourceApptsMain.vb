Imports System.Data.SqlServerCe
''' <summary>
''' The resource schedule: one column per resource for the chosen day, with the bookings of the
''' app's ResourceAppointmentsMain table. Book opens frmResourceApptsEdit for the chosen resource
''' and time; frmResourceApptsEdit reads and fills the public values below.
''' </summary>
Public Class frmResourceApptsMain
    Public dtStartDate As Date
    Public dtStartTime As Date
    Public strRoom As String
    Public intResourceID As Integer
    Public strButtonClicked As String
    Public strRefID As String
    Public strClientName As String
    Public strContactPhone As String
    Public strCustomerNameAdd As String
    Public intCustomerID As Integer
    Public intCustomerIDAdd As Integer
    Public intDurationAdd As Integer
    Public intSalesTicketsMainID As Integer
    Public intApptIDClicked As Integer
    Public booLoadAddForm As Boolean
    Public booSetTimeOff As Boolean
    Public strService1NameAdd, strService2NameAdd, strService3NameAdd, strService4NameAdd, strService5NameAdd As String
    Public intService1IDAdd, intService2IDAdd, intService3IDAdd, intService4IDAdd, intService5IDAdd As Integer
    Public intServiceCategory1ID, intServiceCategory2ID, intServiceCategory3ID, intServiceCategory4ID, intServiceCategory5ID As Integer
    Private lstRoomNames As New List(Of String)

    Private Sub frmResourceApptsMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Size(intPublicResizeWidth, intPublicResizeHeight)
        SetupSchedule(Schedule1)
        PopulateTimes(cmbTime)
        dtStartDate = Date.Today
        MonthCalendar1.SetDate(dtStartDate)
        Schedule1.MinDate = dtStartDate
        SetupCaption()
        RefreshGrid()
        If booPublicValidateLogin Then
            SecurityModifyCheck("ResourceAppts")
            btnBook.Enabled = booPublicSecurityAllowModify
            btnEdit.Enabled = booPublicSecurityAllowModify
            btnDelete.Enabled = booPublicSecurityAllowModify
        End If
    End Sub

    Private Sub SetupCaption()
        frmMain.Text = strPublicCaption & " - Resource Schedule for -- " & Format(dtStartDate, "Long Date")
    End Sub

    Public Sub RefreshGrid()
        booLoadAddForm = False
        LoadRooms()
        LoadSchedule()
        booLoadAddForm = True
    End Sub

    Private Sub LoadRooms()
        Dim strSelected As String = cmbRoom.Text
        lstRoomNames.Clear()
        cmbRoom.Items.Clear()
        Schedule1.RoomCollection.Clear()
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select ID, ResourceName from ResourcesMain" & strPublicAppInitials & _
                " order by NotebookSortOrder" & strPublicAppInitials & ", ResourceName", cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                Dim strName As String = "" & dr("ResourceName")
                lstRoomNames.Add(strName)
                cmbRoom.Items.Add(New VDPair(dr("ID"), strName))
                Schedule1.RoomCollection.Add(lstRoomNames.Count, strName)
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": LoadRooms: " & ex.Message & " ")
        End Try
        cmbRoom.SelectedIndex = Math.Max(lstRoomNames.IndexOf(strSelected), If(cmbRoom.Items.Count > 0, 0, -1))
    End Sub

    Private Sub LoadSchedule()
        Schedule1.AutoRedraw = False
        Schedule1.AppointmentCollection.Clear()
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select * from " & strPublicAppInitials & "ResourceAppointmentsMain " & _
                "where StartDate BETWEEN @StartDate and @EndDate and Deleted=0", cn)
            cmd.Parameters.AddWithValue("@StartDate", dtStartDate.Date)
            cmd.Parameters.AddWithValue("@EndDate", dtStartDate.Date.AddDays(1).AddSeconds(-1))
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Dim intIndex As Integer = 0
            Do While dr.Read
                Dim intRoom As Integer = lstRoomNames.IndexOf("" & dr("ResourceName"))
                If intRoom >= 0 Then
                    Dim app As Gravitybox.Objects.Appointment = Schedule1.AppointmentCollection.Add( _
                        "" & dr("RefID"), dtStartDate, Schedule1.RoomCollection.Item(intRoom), CDate(dr("StartTime")), _
                        Math.Max(CInt(Val("" & dr("Length"))), 15), intIndex)
                    app.Subject = "" & dr("ServiceDescription")
                    If app.Subject = "" Then app.Subject = "" & dr("CustomerName")
                    app.Appearance.BackColor = ApptColor(dr("CellColor"))
                    intIndex += 1
                End If
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": LoadSchedule: " & ex.Message & " ")
        End Try
        Schedule1.AutoRedraw = True
        Schedule1.Refresh()
    End Sub

    Private Sub MonthCalendar1_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged
        dtStartDate = e.Start.Date
        Schedule1.MinDate = dtStartDate
        ClearSelection()
        SetupCaption()
        RefreshGrid()
    End Sub

    Private Sub ClearSelection()
        strRefID = ""
        intApptIDClicked = 0
        intCustomerID = 0
        intSalesTicketsMainID = 0
        txtServiceDescription.Text = ""
    End Sub

    Private Sub Schedule1_AppointmentClick(ByVal sender As Object, ByVal e As Gravitybox.Objects.EventArgs.AppointmentMouseEventArgs) Handles Schedule1.AppointmentClick
        If e.Appointment Is Nothing Then Exit Sub
        SelectAppointment(e.Appointment.Key.ToString)
    End Sub

    Private Sub Schedule1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Schedule1.MouseDoubleClick
        Dim ap As Gravitybox.Objects.Appointment = Schedule1.Visibility.GetAppointmentFromCor(e.X, e.Y)
        If ap Is Nothing Then Exit Sub
        SelectAppointment(ap.Key.ToString)
        If btnEdit.Enabled Then btnEdit.PerformClick()
    End Sub

    Private Sub Schedule1_BeforePropertyDialog(ByVal sender As Object, ByVal e As Gravitybox.Objects.EventArgs.BeforePropertyDialogEventArgs) Handles Schedule1.BeforePropertyDialog
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Makes the booking with this RefID the current one: its row's values fill the public fields
    ''' and the room and time lists.
    ''' </summary>
    Public Sub SelectAppointment(ByVal RefID As String)
        ClearSelection()
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select * from " & strPublicAppInitials & "ResourceAppointmentsMain where RefID=@RefID", cn)
            cmd.Parameters.AddWithValue("@RefID", RefID)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                strRefID = RefID
                intApptIDClicked = CInt(dr("ID"))
                intCustomerID = CInt(Val("" & dr("CustomerID")))
                intSalesTicketsMainID = CInt(Val("" & dr("SalesTicketsMainID")))
                strRoom = "" & dr("ResourceName")
                dtStartTime = dtStartDate.Date + CDate(dr("StartTime")).TimeOfDay
                cmbRoom.SelectedIndex = lstRoomNames.IndexOf(strRoom)
                cmbTime.Text = dtStartTime.ToString("h:mm tt")
                txtServiceDescription.Text = ("" & dr("CustomerName") & vbCrLf & dr("ServiceDescription") & vbCrLf & dr("Notes")).Trim
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": SelectAppointment: " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Takes the resource and the time from the lists; returns False with a message when either
    ''' is missing.
    ''' </summary>
    Private Function TakeSlot() As Boolean
        If cmbRoom.SelectedItem Is Nothing Then
            MsgBox("Please choose a resource.")
            Return False
        End If
        If cmbTime.Text = "" Then
            MsgBox("Please choose a time.")
            Return False
        End If
        strRoom = cmbRoom.Text
        intResourceID = CInt(CType(cmbRoom.SelectedItem, VDPair).Value)
        dtStartTime = dtStartDate.Date + CDate(cmbTime.Text).TimeOfDay
        Return True
    End Function

    Private Sub btnBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBook.Click
        If Not TakeSlot() Then Exit Sub
        strButtonClicked = "Add"
        frmResourceApptsEdit.ShowDialog()
        strButtonClicked = ""
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If "" & strRefID = "" Then
            MsgBox("Please choose an appointment.")
            Exit Sub
        End If
        strButtonClicked = "Edit"
        frmResourceApptsEdit.ShowDialog()
        strButtonClicked = ""
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If "" & strRefID = "" Then
            MsgBox("Please choose an appointment.")
            Exit Sub
        End If
        If MessageBox.Show("Delete this appointment?", "", MessageBoxButtons.YesNo) <> DialogResult.Yes Then Exit Sub
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("Update " & strPublicAppInitials & "ResourceAppointmentsMain SET Deleted=1 where RefID=@RefID", cn)
            cmd.Parameters.AddWithValue("@RefID", strRefID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": btnDelete_Click: " & ex.Message & " ")
        End Try
        ClearSelection()
        RefreshGrid()
    End Sub

    Private Sub btnNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNotes.Click
        If intCustomerID = 0 Then
            MsgBox("Please choose an appointment.")
            Exit Sub
        End If
        strPublicFrmCustomersNotesCalledFrom = "frmResourceApptsMain"
        strPublicNoteType = "Notes"
        frmCustomersNotes.ShowDialog()
    End Sub

    Private Sub btnWaitingList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWaitingList.Click
        frmResourceWaitingListMain.ShowDialog()
        RefreshGrid()
    End Sub

    ''' <summary>
    ''' Blocks the chosen resource from dtStartTime for intDurationAdd minutes with a Time Off
    ''' booking.
    ''' </summary>
    Public Sub SetTimeOff()
        strRefID = CreateUniqueID()
        InsertResourceApptRecord(False, dtStartDate.ToString("s"), dtStartTime, 0, "Time Off", strRoom, intResourceID, "", 0, _
            intDurationAdd, 1, "Normal", 0, 1, strRefID, 0, Date.Now, 0, "Time Off", 0, "", 0, "", 0, "", 0, "", _
            0, 0, 0, 0, 0, "Time Off", "", 0, "")
        booSetTimeOff = False
        RefreshGrid()
    End Sub

    ''' <summary>
    ''' Day view from the workday start in SettingsMain, for the workday length plus one hour.
    ''' </summary>
    Private Sub SetupSchedule(ByVal objSchedule As Gravitybox.Controls.Schedule)
        Try
            Dim strStart As String = "" & GetStringSetting("SettingsMain", "WorkdayStartTime")
            If strStart <> "" Then objSchedule.StartTime = CDate(strStart)
            objSchedule.DayLength = 9
            If Val("" & GetNumberSetting("SettingsMain", "WorkdayLength")) > 0 Then
                objSchedule.DayLength = CInt(Val("" & GetNumberSetting("SettingsMain", "WorkdayLength"))) + 1
            End If
        Catch ex As Exception
            LogError(Me.Name.ToString & ": SetupSchedule: " & ex.Message & " ")
        End Try
        objSchedule.ViewMode = Gravitybox.Controls.Schedule.ViewModeConstants.Day
        objSchedule.AllowAdd = False
        objSchedule.AllowMove = False
    End Sub

    ''' <summary>
    ''' Quarter-hour times of the workday (8:00 AM to 6:00 PM when no workday is set).
    ''' </summary>
    Private Sub PopulateTimes(ByVal cmbTimes As ComboBox)
        Dim dtFrom As Date = Date.Today.AddHours(8)
        Dim dtTo As Date = Date.Today.AddHours(18)
        Try
            Dim strStart As String = "" & GetStringSetting("SettingsMain", "WorkdayStartTime")
            Dim strEnd As String = "" & GetStringSetting("SettingsMain", "WorkdayEndTime")
            If strStart <> "" Then dtFrom = Date.Today + CDate(strStart).TimeOfDay
            If strEnd <> "" Then dtTo = Date.Today + CDate(strEnd).TimeOfDay
        Catch ex As Exception
        End Try
        cmbTimes.Items.Clear()
        Dim dtTime As Date = dtFrom
        Do While dtTime < dtTo
            cmbTimes.Items.Add(dtTime.ToString("h:mm tt"))
            dtTime = dtTime.AddMinutes(15)
        Loop
        If cmbTimes.Items.Count > 0 Then cmbTimes.SelectedIndex = 0
    End Sub

    Private Function ApptColor(ByVal CellColor As Object) As Color
        Dim intColor As Integer = CInt(Val("" & CellColor))
        If intColor = 0 Then Return Color.LightSteelBlue
        Return Color.FromArgb(intColor)
    End Function
End Class
