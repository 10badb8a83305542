' Shows two lists side by side: waiting-list entries from WaitingListMain whose Serviced flag is
' 0, and customers currently in service, read from a per-login scratch table named tmpInService
' plus strPublicLoginID. The in-service table is rebuilt on every refresh: it is dropped, created
' again by CreateTables, and filled by UpdateTempTables from today's appointments marked
' CustomerInService. Grid clicks store the chosen row IDs in intWaitingListMainID and
' intInServiceID, and the buttons act on those IDs. Removing someone from service deletes their
' appointment and sets the waiting-list entry back to Serviced=0, so the entry shows in the
' waiting grid again.
Imports System.Data.SqlServerCe
Public Class frmApptsWaitingListMain

    ''' <summary>
    ''' Used only by UpdateTempTables, to turn today's short date into the string that is compared
    ''' with StartDate.
    ''' </summary>
    Dim TranslateDates As New TranslateDates
    ''' <summary>
    ''' Holds the temp-table ID of the in-service row last clicked, or 0 if the click could not read
    ''' one or the temp table has been rebuilt since.
    ''' </summary>
    Dim intInServiceID As Integer
    ''' <summary>
    ''' Set from column 0 of the clicked waiting-grid row and set back to 0 after a delete.
    ''' btnStartService_Click needs a value above 0 before it opens its dialog.
    ''' </summary>
    Public intWaitingListMainID As Integer
    Public intCustomerID As Integer

    ''' <summary>
    ''' Form-level SQL buffer shared by the two Write methods, btnDelete_Click and the update in
    ''' btnRemoveFromServiceList_Click. Several other methods declare a local strSQL that hides this
    ''' one.
    ''' </summary>
    Dim strSQL As String

    Private Sub frmApptsWaitingListMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PopulateGrids()
    End Sub
    ''' <summary>
    ''' Setting CancelButton makes the Escape key fire btnClose.
    ''' </summary>
    Private Sub PopulateGrids()
        CancelButton = btnClose
        PublicDropTable("tmpInService" & strPublicLoginID)
        FillDataGrids()
    End Sub
    ''' <summary>
    ''' Order matters here. The table must be dropped before FillDataGridInService recreates it;
    ''' otherwise CREATE TABLE fails quietly and UpdateTempTables appends a second copy of today's
    ''' rows. intInServiceID is cleared because the new table's IDENTITY restarts at 1, so an old ID
    ''' could now point at a different customer.
    ''' </summary>
    Public Sub FillDataGrids()
        PublicDropTable("tmpInService" & strPublicLoginID)
        intInServiceID = 0
        FillDataGridWaitingForService()
        FillDataGridInService()
    End Sub
    ''' <summary>
    ''' On any error the message is logged and the grid keeps whatever data source it had before.
    ''' </summary>
    Private Sub FillDataGridWaitingForService()
        Try
            PauseTime(1)
            Dim conn As New SqlCeConnection(strPublicConnectionString)
            Dim cmd As SqlCeCommand = conn.CreateCommand
            cmd.CommandType = CommandType.Text
            Dim strSQL As String = "select * from WaitingListMain where Serviced=0"
            cmd.CommandText = strSQL
            Dim da As New SqlCeDataAdapter(cmd)
            Dim ds As New DataSet
            conn.Open()
            da.Fill(ds)
            conn.Close()


            ' SetupGrid hides columns by position, so what the grid shows depends on the column
            ' order of WaitingListMain.
            dgvWaitingForService.DataSource = ds.Tables(0)

            SetupGrid("WaitingForService")

            PauseTime(0)
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString() + ": " + strPublicProcedureName + ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub FillDataGridInService()
        ' Create, then fill, then select: the SELECT below reads the table that the two previous
        ' calls have just built.
        CreateTables()
        UpdateTempTables()
        Try
            PauseTime(1)
            Dim conn As New SqlCeConnection(strPublicConnectionString)
            Dim cmd As SqlCeCommand = conn.CreateCommand
            cmd.CommandType = CommandType.Text
            Dim strSQL As String = "select * from tmpInService" + strPublicLoginID
            cmd.CommandText = strSQL
            Dim da As New SqlCeDataAdapter(cmd)
            Dim ds As New DataSet
            conn.Open()
            da.Fill(ds)
            conn.Close()

            dgvInService.DataSource = ds.Tables(0)

            SetupGrid("tmpInService" & strPublicLoginID)

            PauseTime(0)
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString() + ": " + strPublicProcedureName + ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Any GridType other than "WaitingForService" configures dgvInService. Exceptions are
    ''' swallowed, so if a grid has fewer columns than indexed, the columns after the failing index
    ''' keep their old visibility.
    ''' </summary>
    Private Sub SetupGrid(ByVal GridType As String)
        If GridType = "WaitingForService" Then
            Try
                With dgvWaitingForService
                    .Columns.Item(0).Visible() = False
                    .Columns.Item(1).Visible() = False
                    .Columns.Item(2).Visible() = False
                    .Columns.Item(3).Visible() = False
                    .Columns.Item(4).Visible() = True
                    .Columns.Item(5).Visible() = False
                    .Columns.Item(6).Visible() = False
                    .Columns.Item(7).Visible() = False
                    .Columns.Item(8).Visible() = False
                    .Columns.Item(9).Visible() = False
                    .Columns.Item(10).Visible() = True

                    ' Full-row, single selection makes CurrentRow the clicked row, and the
                    ' CellClick handlers read from CurrentRow.
                    .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    .MultiSelect = False
                    .ReadOnly = True
                End With
            Catch ex As Exception

            End Try
        Else
            Try
                With dgvInService
                    .Columns.Item(0).Visible() = False  'ID
                    .Columns.Item(1).Visible() = False  'ApptID
                    .Columns.Item(1).Visible() = False
                    .Columns.Item(2).Visible() = False
                    ' With the column order from CreateTables, the visible columns 3, 5 and 7 are
                    ' CustomerName, ServiceName and EmployeeName.
                    .Columns.Item(3).Visible() = True
                    .Columns.Item(4).Visible() = False
                    .Columns.Item(5).Visible() = True
                    .Columns.Item(6).Visible() = False
                    .Columns.Item(7).Visible() = True
                    .Columns.Item(8).Visible() = False

                    .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    .MultiSelect = False
                    .ReadOnly = True
                End With
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Rows are copied in StartTime order, one INSERT per appointment through WriteInService. The
    ''' employee ID is looked up from the employee name with GetEmployeeID, and the table name
    ''' carries the strPublicAppInitials prefix.
    ''' </summary>
    Private Sub UpdateTempTables()
        'Import any appts from today into the tmpInService table
        Try
            ' The date goes into the SQL as a quoted string, so a row matches only if StartDate is
            ' stored in that same text form.
            Dim strSQL As String = "SELECT * from " + strPublicAppInitials + _
                "AppointmentsMain where StartDate='" & TranslateDates.MakeUSDate(Date.Now.ToShortDateString) & _
                "' and CustomerInService=1 order by StartTime"

            Using conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand(strSQL, conn)
            Using dr As SqlCeDataReader = cmd.ExecuteReader
            While dr.Read = True
                ' Each reader value is converted to the typed parameter. A DBNull in an Integer or
                ' Date column throws, which ends the loop and is logged; rows inserted before that
                ' stay in the table.
                WriteInService(dr("StartDate"), dr("StartTime"), dr("ID"), _
                dr("CustomerID"), dr("CustomerName"), GetEmployeeID(dr("EmployeeName").ToString), _
                dr("EmployeeName"), dr("Service1ID"), dr("Service1Name"), _
                dr("WaitingListID"))
            End While

            dr.Close()
            End Using
            conn.Close()
            End Using

        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString() + ": " + strPublicProcedureName + ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Builds one INSERT into tmpWaitingForService plus the login ID. Single quotes in text values
    ''' are doubled, numbers go in unquoted, and the date uses Visual Basic's default Date-to-String
    ''' conversion.
    ''' </summary>
    Private Sub WriteWaitingForService(ByVal DateTimeEntered As Date, _
                            ByVal CustomerID As Integer, ByVal CustomerName As String, _
                            ByVal EmployeeRequestedID As Integer, _
                             ByVal EmployeeName As String, _
                            ByVal ServiceID As Integer, ByVal ServiceName As String, ByVal WaitingListMainID As Integer)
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
        RunSQL(strSQL, Me.Name.ToString() + ":" + System.Reflection.MethodBase.GetCurrentMethod().Name)
    End Sub
    Private Sub WriteInService(ByVal DateTimeArrived As Date, ByVal DateTimeServiced As Date, _
                              ByVal ApptID As Integer, _
                            ByVal CustomerID As Integer, ByVal CustomerName As String, _
                            ByVal EmployeeID As Integer, _
                            ByVal EmployeeName As String, _
                             ByVal ServiceID As Integer, ByVal ServiceName As String, ByVal WaitingListMainID As Integer)
        ' ID is left out because it is the IDENTITY column, so the database numbers rows 1, 2, 3
        ' in insert order.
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
        RunSQL(strSQL, Me.Name.ToString() + ":" + System.Reflection.MethodBase.GetCurrentMethod().Name)
    End Sub
    ''' <summary>
    ''' If the table already exists, CREATE TABLE throws. The catch only records the procedure name
    ''' and logs nothing, so the existing table and its rows are used as they are. The connection is
    ''' disposed in Finally either way.
    ''' </summary>
    Private Sub CreateTables()
        Dim strSQL As String
        Dim cmd As SqlCeCommand
        Dim conn As SqlCeConnection
        Try
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            strSQL = "CREATE TABLE tmpInService" & strPublicLoginID & " ("
            strSQL = strSQL & "ID INTEGER IDENTITY(1,1) NOT NULL, "
            strSQL = strSQL & "ApptID int,"
            strSQL = strSQL & "CustomerID int,"
            strSQL = strSQL & "CustomerName nvarchar(50),"
            strSQL = strSQL & "ServiceID int,"
            strSQL = strSQL & "ServiceName nvarchar(50),"
            strSQL = strSQL & "EmployeeID int,"
            strSQL = strSQL & "EmployeeName nvarchar(50),"
            strSQL = strSQL & "WaitingListMainID int"
            strSQL = strSQL & ")"
            cmd = New SqlCeCommand(strSQL, conn)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
        Finally
            If conn IsNot Nothing Then conn.Dispose()
        End Try
    End Sub

    Private Sub dgvWaitingForService_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub dgvInService_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Nothing is refreshed here after the dialog closes; the grids update on the next tim1Minute
    ''' tick.
    ''' </summary>
    Private Sub btnStartService_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartService.Click
        If intWaitingListMainID > 0 Then
            frmApptsWaitingListStartService.ShowDialog()
        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The dialog is modal, so PopulateGrids reloads both grids only after the add form closes.
        frmApptsWaitingListAdd.ShowDialog()
        PopulateGrids()
    End Sub

    ''' <summary>
    ''' Deletes the WaitingListMain row whose ID is in intWaitingListMainID and then reloads only
    ''' the waiting grid. Answering No deletes nothing, but the grid is still reloaded.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' Remove selected record
        Dim result As DialogResult
        Dim strMessage As String

        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        strMessage = "Delete from Waiting List?" & ControlChars.CrLf
        result = MessageBox.Show(strMessage, "", _
        MessageBoxButtons.YesNo)

        If result.Equals(DialogResult.Yes) Then
            strSQL = "DELETE FROM WaitingListMain where ID=" & intWaitingListMainID
            RunSQL(strSQL, Me.Name.ToString() + ":" + System.Reflection.MethodBase.GetCurrentMethod().Name)
            ' Clearing the ID means Start Service does nothing until another waiting row is
            ' clicked.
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

    Private Sub btnRemoveFromServiceList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveFromServiceList.Click
        ' This local variable hides the form field and starts at 0. If no temp row matches
        ' intInServiceID, the update below runs with ID=0.
        Dim intWaitingListMainID As Integer
        Try
            Dim strSQL As String = "SELECT * from " + _
                "tmpInService" + strPublicLoginID + " where ID=" & intInServiceID

            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand(strSQL, conn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            ' Example: with intInServiceID = 3, temp row 3 supplies its WaitingListMainID (say 12)
            ' and its ApptID. The appointment is removed, and row 12 is then set back to
            ' Serviced=0.
            If dr.Read = True Then
                intWaitingListMainID = dr("WaitingListMainID")
                RemoveAppointment(dr("ApptID"), strPublicAppInitials + "AppointmentsMain")
            End If

            dr.Close()
            conn.Close()

        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString() + ": " + strPublicProcedureName + ": " & ex.Message & " ")
        End Try

        ' Runs outside the Try, after the reader is closed, so it still runs if the lookup above
        ' failed.
        strSQL = "Update WaitingListMain " + _
                  "SET " + _
                  "Serviced=0" + _
                  " where ID=" & intWaitingListMainID
        RunSQL(strSQL, Me.Name.ToString() + ":" + System.Reflection.MethodBase.GetCurrentMethod().Name)
        ' A full rebuild drops the removed appointment from the in-service grid and shows the
        ' entry in the waiting grid again.
        FillDataGrids()
    End Sub

    Private Sub dgvWaitingForService_CellClick1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWaitingForService.CellClick
        ' Reset first, so a failed read leaves 0. Example: no current row, or a DBNull in column
        ' 0, throws, and the catch keeps the ID at 0.
        intWaitingListMainID = 0
        Try
            Dim RowSelected As Integer = dgvWaitingForService.CurrentRow.Index
            intWaitingListMainID = dgvWaitingForService.Item(0, RowSelected).Value

        Catch ex As Exception
            intWaitingListMainID = 0
        End Try
    End Sub

    Private Sub dgvWaitingForService_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWaitingForService.CellContentClick

    End Sub

    ''' <summary>
    ''' Column 0 is the temp table's IDENTITY ID. Unlike the waiting grid, there is no reset before
    ''' the read, but a failure sets the ID to 0.
    ''' </summary>
    Private Sub dgvInService_CellClick1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInService.CellClick
        Try
            Dim RowSelected As Integer = dgvInService.CurrentRow.Index
            intInServiceID = dgvInService.Item(0, RowSelected).Value

        Catch ex As Exception
            intInServiceID = 0
        End Try

    End Sub

    Private Sub dgvInService_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInService.CellContentClick

    End Sub

    ''' <summary>
    ''' On each tick both grids are rebuilt. This clears intInServiceID but leaves
    ''' intWaitingListMainID as it was.
    ''' </summary>
    Private Sub tim1Minute_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim1Minute.Tick
        FillDataGrids()
    End Sub
End Class
