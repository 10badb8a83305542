Imports System.Data.SqlServerCe
''' <summary>
''' The tanning appointment book: one column per tanning bed for the chosen day, with the bookings
''' of the app's TanAppointmentsMain table. Book opens frmTanApptsEdit for the chosen bed and time;
''' frmTanApptsEdit reads and fills the public values below.
''' </summary>
Public Class frmTanApptsMain
    Public dtStartDate As Date
    Public dtStartTime As Date
    Public strRoom As String
    Public intEmployeeID As Integer
    Public strButtonClicked As String
    Public strRefID As String
    Public strClientName As String
    Public strCustomerNameAdd As String
    Public intCustomerID As Integer
    Public intCustomerIDAdd As Integer
    Public intDurationAdd As Integer
    Public booLoadAddForm As Boolean
    Public strService1NameAdd As String
    Public intService1IDAdd As Integer
    Public intServiceCategory1ID As Integer
    Private lstRoomNames As New List(Of String)

    Private Sub frmTanApptsMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Size(intPublicResizeWidth, intPublicResizeHeight)
        SetupSchedule(Schedule1)
        PopulateTimes(cmbTime)
        dtStartDate = Date.Today
        MonthCalendar1.SetDate(dtStartDate)
        Schedule1.MinDate = dtStartDate
        SetupCaption()
        RefreshGrid()
        If booPublicValidateLogin Then
            SecurityModifyCheck("TanAppts")
            btnBook.Enabled = booPublicSecurityAllowModify
            btnDelete.Enabled = booPublicSecurityAllowModify
        End If
    End Sub

    Private Sub SetupCaption()
        frmMain.Text = strPublicCaption & " - Tanning Appointments for -- " & Format(dtStartDate, "Long Date")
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
            Dim cmd As New SqlCeCommand("select ID, BedName from TanningBeds" & strPublicAppInitials & " order by NotebookSortOrder, BedName", cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                Dim strName As String = "" & dr("BedName")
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
            Dim cmd As New SqlCeCommand("select * from " & strPublicAppInitials & "TanAppointmentsMain " & _
                "where StartDate BETWEEN @StartDate and @EndDate and Deleted=0", cn)
            cmd.Parameters.AddWithValue("@StartDate", dtStartDate.Date)
            cmd.Parameters.AddWithValue("@EndDate", dtStartDate.Date.AddDays(1).AddSeconds(-1))
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Dim intIndex As Integer = 0
            Do While dr.Read
                Dim intRoom As Integer = lstRoomNames.IndexOf("" & dr("BedName"))
                If intRoom >= 0 Then
                    Dim app As Gravitybox.Objects.Appointment = Schedule1.AppointmentCollection.Add( _
                        "" & dr("RefID"), dtStartDate, Schedule1.RoomCollection.Item(intRoom), CDate(dr("StartTime")), _
                        Math.Max(CInt(Val("" & dr("Length"))), 15), intIndex)
                    app.Subject = ("" & dr("CustomerName") & " " & dr("TanServiceName")).Trim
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
        intCustomerID = 0
        txtServiceDescription.Text = ""
    End Sub

    Private Sub Schedule1_AppointmentClick(ByVal sender As Object, ByVal e As Gravitybox.Objects.EventArgs.AppointmentMouseEventArgs) Handles Schedule1.AppointmentClick
        If e.Appointment Is Nothing Then Exit Sub
        SelectAppointment(e.Appointment.Key.ToString)
    End Sub

    Private Sub Schedule1_BeforePropertyDialog(ByVal sender As Object, ByVal e As Gravitybox.Objects.EventArgs.BeforePropertyDialogEventArgs) Handles Schedule1.BeforePropertyDialog
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Makes the booking with this RefID the current one and shows its bed and time in the lists.
    ''' </summary>
    Public Sub SelectAppointment(ByVal RefID As String)
        ClearSelection()
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select * from " & strPublicAppInitials & "TanAppointmentsMain where RefID=@RefID", cn)
            cmd.Parameters.AddWithValue("@RefID", RefID)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                strRefID = RefID
                intCustomerID = CInt(Val("" & dr("CustomerID")))
                strRoom = "" & dr("BedName")
                dtStartTime = dtStartDate.Date + CDate(dr("StartTime")).TimeOfDay
                cmbRoom.SelectedIndex = lstRoomNames.IndexOf(strRoom)
                cmbTime.Text = dtStartTime.ToString("h:mm tt")
                txtServiceDescription.Text = ("" & dr("CustomerName") & vbCrLf & dr("TanServiceName") & " (" & dr("ServiceType") & ")").Trim
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": SelectAppointment: " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBook.Click
        If cmbRoom.SelectedItem Is Nothing Then
            MsgBox("Please choose a bed.")
            Exit Sub
        End If
        If cmbTime.Text = "" Then
            MsgBox("Please choose a time.")
            Exit Sub
        End If
        strRoom = cmbRoom.Text
        dtStartTime = dtStartDate.Date + CDate(cmbTime.Text).TimeOfDay
        intCustomerIDAdd = 0
        strCustomerNameAdd = ""
        strButtonClicked = "Add"
        frmTanApptsEdit.ShowDialog()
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
            Dim cmd As New SqlCeCommand("Update " & strPublicAppInitials & "TanAppointmentsMain SET Deleted=1 where RefID=@RefID", cn)
            cmd.Parameters.AddWithValue("@RefID", strRefID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": btnDelete_Click: " & ex.Message & " ")
        End Try
        ClearSelection()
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
