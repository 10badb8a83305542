' Shows two grids of waiting-list data. One lists rows of ResourceWaitingListMain that are not yet
' serviced, read straight from the table. The other lists today's in-service appointments, copied
' into a per-login temporary table and read back from it. FillDataGrids drives each refresh: it
' drops the temp table, clears the selected in-service ID, loads the waiting grid, then
' FillDataGridInService recreates, refills and binds the temp table. Cell clicks store the clicked
' row's column-0 ID in intWaitingListMainID or intInServiceID, the buttons act on those IDs and
' then refresh, and a timer repeats the refresh.
Imports System.Data.SqlServerCe

Public Class frmResourceWaitingListMain
    ''' <summary>
    ''' Holds the ID of the selected tmpInService row, or 0 when the last click could not read one
    ''' or the temp table has been rebuilt since.
    ''' </summary>
    Dim intInServiceID As Integer

    ''' <summary>
    ''' Public and set from column 0 of the clicked waiting row; it is 0 after a failed read or a
    ''' confirmed delete, and btnStartService does nothing while it is 0 or less.
    ''' </summary>
    Public intWaitingListMainID As Integer
    Public intCustomerID As Integer
    ''' <summary>
    ''' Form-level SQL buffer used by the insert, delete and update statements; several methods
    ''' declare their own local strSQL, which hides this one inside them.
    ''' </summary>
    Dim strSQL As String

    Private Sub frmResourceWaitingListMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PopulateGrids()
    End Sub

    Private Sub PopulateGrids()
        ' Setting CancelButton makes the Esc key act as a click on btnClose.
        Me.CancelButton = btnClose
        ' The temporary table name carries the login ID, so each login has its own copy.
        PublicDropTable("tmpInService" & strPublicLoginID)

        FillDataGrids()
    End Sub
    Sub FillDataGrids()
        ' Dropped first so that each refresh rebuilds the in-service list instead of appending the
        ' same appointments again.
        PublicDropTable("tmpInService" & strPublicLoginID)
        ' Cleared because the rebuilt table numbers its IDENTITY column from 1 again, so an ID
        ' kept from before could now point at a different appointment.
        intInServiceID = 0
        FillDataGridWaitingForService()
        FillDataGridInService()
    End Sub
    Private Sub FillDataGridWaitingForService()
        Try
            PauseTime(1)

            Dim objConnection As New SqlCeConnection(strPublicConnectionString)
            Dim objCommand As SqlCeCommand = objConnection.CreateCommand
            objCommand.CommandType = CommandType.Text
            ' Serviced=0 picks the entries not yet marked serviced; btnRemoveFromServiceList sets
            ' Serviced back to 0, which puts a row back into this grid.
            Dim strSQL As String = "select * from " & strPublicAppInitials & "ResourceWaitingListMain where Serviced=0"
            objCommand.CommandText = strSQL
            Dim objAdapter As New SqlCeDataAdapter(objCommand)
            Dim objDataSet As New DataSet
            objConnection.Open()
            objAdapter.Fill(objDataSet)
            objConnection.Close()

            dgvWaitingForService.DataSource = objDataSet.Tables(0)

            ' SetupGrid hides columns by position, so it depends on the column order that select *
            ' returns for this table.
            SetupGrid("WaitingForService")

            PauseTime(0)

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub FillDataGridInService()

        ' The temp table must exist before UpdateTempTables inserts into it; if the CREATE fails,
        ' CreateTables ends without logging and the inserts go to whatever table is already there.
        CreateTables()
        ' Fills the temp table before the select below, so the grid shows the rows written on this
        ' pass.
        UpdateTempTables()

        Try
            PauseTime(1)

            Dim objConnection As New SqlCeConnection(strPublicConnectionString)
            Dim objCommand As SqlCeCommand = objConnection.CreateCommand
            objCommand.CommandType = CommandType.Text
            Dim strSQL As String = "select * from tmpInService" & strPublicLoginID
            objCommand.CommandText = strSQL
            Dim objAdapter As New SqlCeDataAdapter(objCommand)
            Dim objDataSet As New DataSet
            objConnection.Open()
            objAdapter.Fill(objDataSet)
            objConnection.Close()

            dgvInService.DataSource = objDataSet.Tables(0)

            ' Any GridType other than "WaitingForService" formats dgvInService, so passing the
            ' table name here selects that branch.
            SetupGrid("tmpInService" & strPublicLoginID)

            PauseTime(0)

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' The waiting grid shows only columns 4 and 10. The in-service grid shows columns 3, 5 and 7,
    ''' which in the CreateTables column order are CustomerName, ServiceName and EmployeeName. If a
    ''' grid has fewer columns than an index used here, the exception is caught and the remaining
    ''' settings in that block are skipped.
    ''' </summary>
    Private Sub SetupGrid(ByVal GridType As String)
        If GridType = "WaitingForService" Then
            Try
                With dgvWaitingForService
                    .Columns(0).Visible = False
                    .Columns(1).Visible = False
                    .Columns(2).Visible = False
                    .Columns(3).Visible = False
                    .Columns(4).Visible = True
                    .Columns(5).Visible = False
                    .Columns(6).Visible = False
                    .Columns(7).Visible = False
                    .Columns(8).Visible = False
                    .Columns(9).Visible = False
                    .Columns(10).Visible = True
                    .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    .MultiSelect = False
                    .ReadOnly = True
                End With
            Catch ex As Exception
            End Try
        Else
            Try
                With dgvInService
                    .Columns(0).Visible = False
                    .Columns(1).Visible = False
                    .Columns(1).Visible = False
                    .Columns(2).Visible = False
                    .Columns(3).Visible = True
                    .Columns(4).Visible = False
                    .Columns(5).Visible = True
                    .Columns(6).Visible = False
                    .Columns(7).Visible = True
                    .Columns(8).Visible = False
                    .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    .MultiSelect = False
                    .ReadOnly = True
                End With
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies today's in-service appointments into the temp table, one WriteInService insert per
    ''' row. GetEmployeeID turns each EmployeeName into the EmployeeID value. Because the rows are
    ''' read in StartTime order, the IDENTITY IDs in the temp table follow start time: the earliest
    ''' appointment gets ID 1.
    ''' </summary>
    Private Sub UpdateTempTables()
        Dim objConnection2 As SqlCeConnection = Nothing
        Dim objReader As SqlCeDataReader = Nothing
        Try
            ' StartDate is compared with today's date in the text form ToShortDateString gives,
            ' which follows the current culture's short date pattern.
            Dim strSQL As String = "SELECT * from " & strPublicAppInitials & "AppointmentsMain where StartDate='" & System.DateTime.Now.ToShortDateString & "' and CustomerInService=1 order by StartTime"
            objConnection2 = New SqlCeConnection(strPublicConnectionString)
            objConnection2.Open()
            Dim objCommand As New SqlCeCommand(strSQL, objConnection2)
            objReader = objCommand.ExecuteReader

            While objReader.Read
                ' StartDate and StartTime fill WriteInService's two date parameters, but its
                ' INSERT stores only the appointment, customer, service, employee and waiting-list
                ' values.
                WriteInService(objReader.Item("StartDate"), objReader.Item("StartTime"), objReader.Item("ID"), objReader.Item("CustomerID"), objReader.Item("CustomerName"), GetEmployeeID(objReader.Item("EmployeeName")), objReader.Item("EmployeeName"), objReader.Item("Service1ID"), objReader.Item("Service1Name"), objReader.Item("WaitingListID"))
            End While
            objReader.Close()
            objConnection2.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' The Finally block closes the reader and connection even when Read, GetEmployeeID or
            ' an insert throws partway through the loop.
            If objReader IsNot Nothing Then objReader.Close()
            If objConnection2 IsNot Nothing Then objConnection2.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Builds one INSERT for the per-login tmpWaitingForService table. Text values have each single
    ''' quote doubled, so a name such as O'Neil stays one valid SQL literal. The date is written in
    ''' its default string form inside quotes.
    ''' </summary>
    Private Sub WriteWaitingForService(ByVal DateTimeEntered As Date, ByVal CustomerID As Integer, ByVal CustomerName As String, ByVal EmployeeRequestedID As Integer, ByVal EmployeeName As String, ByVal ServiceID As Integer, ByVal ServiceName As String, ByVal WaitingListMainID As Integer)

        strSQL = "Insert into tmpWaitingForService" & strPublicLoginID & "("
        strSQL = strSQL & "DateTimeEntered, "
        strSQL = strSQL & "CustomerID, "
        strSQL = strSQL & "CustomerName, "
        strSQL = strSQL & "EmployeeRequestedID, "
        strSQL = strSQL & "EmployeeName, "
        strSQL = strSQL & "ServiceID, "
        strSQL = strSQL & "ServiceName, "
        strSQL = strSQL & "WaitingListMainID "

        strSQL = strSQL & ") Values ( "
        strSQL = strSQL & "'" & DateTimeEntered & "',"
        strSQL = strSQL & "" & CustomerID & ","
        strSQL = strSQL & "'" & Replace(CustomerName, "'", "''") & "',"
        strSQL = strSQL & "" & EmployeeRequestedID & ","
        strSQL = strSQL & "'" & Replace(EmployeeName, "'", "''") & "',"
        strSQL = strSQL & "" & ServiceID & ","
        strSQL = strSQL & "'" & Replace(ServiceName, "'", "''") & "',"
        strSQL = strSQL & "" & WaitingListMainID & ""
        strSQL = strSQL & ")"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
    End Sub
    ''' <summary>
    ''' Builds one INSERT for the per-login tmpInService table. ID is left out of the column list
    ''' because the table's IDENTITY column assigns it. Each name in the column list must stay in
    ''' the same position as its value below.
    ''' </summary>
    Private Sub WriteInService(ByVal DateTimeArrived As Date, ByVal DateTimeServiced As Date, ByVal ApptID As Integer, ByVal CustomerID As Integer, ByVal CustomerName As String, ByVal EmployeeID As Integer, ByVal EmployeeName As String, ByVal ServiceID As Integer, ByVal ServiceName As String, ByVal WaitingListMainID As Integer)

        strSQL = "Insert into tmpInService" & strPublicLoginID & "("
        strSQL = strSQL & "ApptID, "
        strSQL = strSQL & "CustomerID, "
        strSQL = strSQL & "CustomerName, "
        strSQL = strSQL & "ServiceID, "
        strSQL = strSQL & "ServiceName, "
        strSQL = strSQL & "EmployeeID, "
        strSQL = strSQL & "EmployeeName, "
        strSQL = strSQL & "WaitingListMainID "
        strSQL = strSQL & ") Values ( "
        strSQL = strSQL & "" & ApptID & ","
        strSQL = strSQL & "" & CustomerID & ","
        strSQL = strSQL & "'" & Replace(CustomerName, "'", "''") & "',"
        strSQL = strSQL & "" & ServiceID & ","
        strSQL = strSQL & "'" & Replace(ServiceName, "'", "''") & "',"
        strSQL = strSQL & "" & EmployeeID & ","
        strSQL = strSQL & "'" & Replace(EmployeeName, "'", "''") & "',"
        strSQL = strSQL & "'" & WaitingListMainID & "'"
        strSQL = strSQL & ")"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
    End Sub

    ''' <summary>
    ''' Creates the per-login temp table whose IDENTITY(1,1) ID becomes column 0 of dgvInService,
    ''' the value that dgvInService_CellClick1 stores in intInServiceID. The Catch only records the
    ''' procedure name, so a failed CREATE, for example because the table already exists, passes
    ''' silently.
    ''' </summary>
    Private Sub CreateTables()
        Dim objConnection As SqlCeConnection = Nothing
        Try


            Dim objCommand As SqlCeCommand
            objConnection = New SqlCeConnection(strPublicConnectionString)
            objConnection.Open()

            Dim CreateString As String = "CREATE TABLE tmpInService" & strPublicLoginID & " ("
            CreateString = CreateString & "ID INTEGER IDENTITY(1,1) NOT NULL, "
            CreateString = CreateString & "ApptID int,"
            CreateString = CreateString & "CustomerID int,"
            CreateString = CreateString & "CustomerName nvarchar(50),"
            CreateString = CreateString & "ServiceID int,"
            CreateString = CreateString & "ServiceName nvarchar(50),"
            CreateString = CreateString & "EmployeeID int,"
            CreateString = CreateString & "EmployeeName nvarchar(50),"
            CreateString = CreateString & "WaitingListMainID int"

            CreateString = CreateString & ")"
            objCommand = New SqlCeCommand(CreateString, objConnection)
            objCommand.ExecuteNonQuery()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Finally
            If objConnection IsNot Nothing Then objConnection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' No Handles clause ties this method to a grid event; clicks in the waiting grid are handled
    ''' by dgvWaitingForService_CellClick1.
    ''' </summary>
    Private Sub dgvWaitingForService_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub
    Private Sub dgvInService_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub btnStartService_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartService.Click
        ' A value of 0 or less means no waiting row was read on the last click.
        If intWaitingListMainID <= 0 Then
            Exit Sub
        End If
        ' The grids are not refreshed after this dialog closes; any change shows up on the next
        ' FillDataGrids call, such as the timer's.
        frmResourceWaitingListStartService.ShowDialog()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' ShowDialog blocks until the add form closes, so PopulateGrids runs afterwards and shows
        ' the new entry.
        frmResourceWaitingListAdd.ShowDialog()
        PopulateGrids()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim strMessage As String = "Delete from Waiting List?" & vbCrLf

        Dim Response As DialogResult
        Response = MessageBox.Show(strMessage, "", MessageBoxButtons.YesNo)
        ' Only a Yes answer deletes the row and clears the selection; either answer reloads the
        ' waiting grid, while the in-service grid is left as it is.
        If Response.Equals(DialogResult.Yes) Then
            strSQL = "DELETE FROM " & strPublicAppInitials & "ResourceWaitingListMain where ID=" & intWaitingListMainID
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
            intWaitingListMainID = 0
        End If

        PauseTime(0)
        FillDataGridWaitingForService()
    End Sub

    Private Sub dgvWaitingForService_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Looks up the selected temp row by intInServiceID and removes its appointment from
    ''' AppointmentsMain through RemoveAppointment. It then sets Serviced back to 0 on the linked
    ''' waiting-list row, and FillDataGrids rebuilds both grids. When no temp row matches, for
    ''' example while intInServiceID is 0, nothing is removed and WaitingApptID stays 0.
    ''' </summary>
    Private Sub btnRemoveFromServiceList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveFromServiceList.Click
        Dim WaitingApptID As Integer
        Dim strSQL As String

        Try
            strSQL = "SELECT * from tmpInService" & strPublicLoginID & " where ID=" & intInServiceID
            Dim objConnection2 As New SqlCeConnection(strPublicConnectionString)
            objConnection2.Open()
            Dim objCommand As New SqlCeCommand(strSQL, objConnection2)
            Dim objReader As SqlCeDataReader = objCommand.ExecuteReader

            If objReader.Read = True Then
                WaitingApptID = objReader.Item("WaitingListMainID")
                RemoveAppointment(objReader.Item("ApptID"), strPublicAppInitials & "AppointmentsMain")
            End If
            objReader.Close()
            objConnection2.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' This runs even when the lookup above failed or found nothing; WaitingApptID is then 0,
        ' so the update targets ID 0.
        strSQL = "Update " & strPublicAppInitials & "ResourceWaitingListMain SET Serviced=0 where ID=" & WaitingApptID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)

        FillDataGrids()
    End Sub

    Private Sub dgvWaitingForService_CellClick1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWaitingForService.CellClick
        ' Reset first so that a failed read, such as no current row or a DBNull in column 0,
        ' leaves no row selected.
        intWaitingListMainID = 0
        Try

            Dim intRowIndex As Integer = Me.dgvWaitingForService.CurrentRow.Index
            ' Column 0 is the waiting-list ID column, hidden by SetupGrid but still readable.
            intWaitingListMainID = dgvWaitingForService(0, intRowIndex).Value

        Catch ex As Exception
            intWaitingListMainID = 0
        End Try
    End Sub

    Private Sub dgvWaitingForService_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWaitingForService.CellContentClick

    End Sub

    Private Sub dgvInService_CellClick1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInService.CellClick
        Try

            Dim intRowIndex As Integer = Me.dgvInService.CurrentRow.Index
            ' Unlike the waiting grid's handler, the old value is not cleared before the read;
            ' only a failure sets it to 0.
            intInServiceID = dgvInService(0, intRowIndex).Value

        Catch ex As Exception
            intInServiceID = 0
        End Try
    End Sub

    Private Sub dgvInService_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInService.CellContentClick

    End Sub

    ''' <summary>
    ''' The designer sets the interval to 65,000 ms, about 65 s. Each tick refills both grids.
    ''' </summary>
    Private Sub tim1Minute_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim1Minute.Tick
        ' FillDataGrids resets intInServiceID, so each tick drops the in-service selection, while
        ' intWaitingListMainID keeps its value.
        FillDataGrids()
    End Sub
End Class
