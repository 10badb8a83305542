' The form lists the services the employee chosen in frmEmployeesMain does not perform, lets users
' who may modify delete an exclusion, and opens a dialog to add one. Each refresh drops and
' recreates a temp table whose name ends in the login ID. It copies the employee's exclusion
' ServiceIDs into that table with their names, then reads it back sorted by name into the list
' box. List items carry the temp table's identity ID rather than the ServiceID, so a delete first
' maps the selected ID back through the temp table. The class-level strSQL is overwritten by each
' method in turn.
Imports System.Data.SqlServerCe


Public Class frmEmployeeServiceExclusions
    Dim strSQL As String
    ''' <summary>
    ''' Temp-table ID of the selected list item; 0 means no selection, and btnDelete_Click then does
    ''' nothing.
    ''' </summary>
    Dim intServiceExclusionID As Integer

    Private Sub frmEmployeeServiceExclusions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        PopulateMessage()
        FillListBox()
        'make sure user can "write/delete" data
        If Not frmEmployeesMod.booAllowModify Then
            ' Only adding and deleting are blocked; the list still loads and the form can still be
            ' closed.
            btnAdd.Enabled = False
            btnDelete.Enabled = False
        End If
    End Sub

    Private Sub PopulateMessage()
        lblMsg.Text = "This list should contain Services that" & vbNewLine
        lblMsg.Text &= "this employee does not perform." & vbNewLine
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Public Sub FillListBox()
        ' The order matters: PopulateTable inserts into the table that CreateTable defines, so the
        ' table must be dropped and recreated before it is filled.
        PublicDropTable("tmpEmployeeServiceExclusions" & strPublicLoginID)
        CreateTable()
        PopulateTable()

        PauseTime(1)

        'reset listbox
        intServiceExclusionID = 0
        ' The temp table is rebuilt on every fill, so its IDs start again at 1 and an old
        ' selection ID could point at a different service.
        ListBox1.Items.Clear()

        'gets records array
        Try
            Dim strSQL As String
            Dim dbCommand As SqlCeCommand
            Dim dbConnection As SqlCeConnection
            Dim dbReader As SqlCeDataReader

            strSQL = "select * from tmpEmployeeServiceExclusions" & strPublicLoginID & " order by ServiceName"
            dbConnection = New SqlCeConnection(strPublicConnectionString)
            Using dbConnection
            dbConnection.Open()
            dbCommand = New SqlCeCommand(strSQL, dbConnection)
            dbReader = dbCommand.ExecuteReader()
            Using dbReader
            Do While dbReader.Read
                ' The value is the temp-table ID, which ListBox1_SelectedIndexChanged reads back;
                ' the display text is the service name.
                Me.ListBox1.Items.Add(New VDPair(dbReader("ID"), CStr(dbReader("ServiceName"))))
            Loop
            dbReader.Close()
            End Using
            dbConnection.Close()
            End Using

        Catch ex As Exception
            ' strPublicProcedureName is not set in this method, so the logged name is whatever was
            ' set last, usually PopulateTable.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub CreateTable()
        '---------------------------------------------------------------------
        'create tmp table
        '---------------------------------------------------------------------
        strSQL = "CREATE TABLE tmpEmployeeServiceExclusions" & strPublicLoginID & " ("
        ' IDENTITY(1,1) numbers rows from 1, so no listed item has ID 0, which leaves 0 free to
        ' mean "nothing selected".
        strSQL &= "ID INTEGER IDENTITY(1,1) NOT NULL, "
        strSQL &= " ServiceID int, "
        strSQL &= " ServiceName nvarchar(50)"
        strSQL &= ")"
        RunSQL(strSQL, (Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod().Name))
    End Sub
    Private Sub PopulateTable()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
        'gets all the records for this employee and puts it into temp table
        Try
            'get selected items into temp file
            strSQL = "SELECT ID, ServiceID from " & strPublicAppInitials & "EmployeesServiceExclusions where EmployeeID=" & frmEmployeesMain.intEmployeeID

            ' Reads the permanent exclusions table for the current employee and writes one temp
            ' row per exclusion.
            Using dbConnection As New SqlCeConnection(strPublicConnectionString)
            dbConnection.Open()
            Dim dbCommand As New SqlCeCommand(strSQL, dbConnection)
            Dim dbReader As SqlCeDataReader
            dbReader = dbCommand.ExecuteReader()
            Using dbReader
            Do While dbReader.Read
                AddToTempTable(dbReader("ServiceID"))
            Loop
            dbReader.Close()
            End Using
            dbConnection.Close()
            End Using

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub AddToTempTable(ByVal ServiceID As Integer)

        strSQL = "Insert into tmpEmployeeServiceExclusions" & strPublicLoginID & " ("
        strSQL &= "ServiceID, "
        strSQL &= "ServiceName "
        strSQL &= ") Values ( "

        strSQL &= "" & ServiceID & ","
        ' Single quotes in the looked-up name are doubled so that a name such as O'Neil cannot end
        ' the SQL string literal early.
        strSQL += "'" & CStr("" & GetServiceName(ServiceID)).Replace("'", "''") & "')"

        RunSQL(strSQL, (Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod().Name))
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            Dim SelectedPair As VDPair

            SelectedPair = ListBox1.SelectedItem
            ' If nothing is selected or the cast fails, the exception is swallowed and the
            ' previous ID is kept.
            intServiceExclusionID = SelectedPair.Value
            If intServiceExclusionID > 0 Then
            Else
                'dont reset because of error
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Opens modally. FillListBox is Public, so the list can be refreshed from outside this
        ' form.
        frmEmployeeServiceExclusionsAdd.ShowDialog()
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If intServiceExclusionID = 0 Then
            'do nothing
        Else
            ' For example, if the selected item has temp ID 3 and temp row 3 holds ServiceID 12,
            ' this deletes the row for this employee with ServiceID 12.
            strSQL = "DELETE FROM " & strPublicAppInitials & "EmployeesServiceExclusions where EmployeeID=" & frmEmployeesMain.intEmployeeID & " and ServiceID=" & GetTempTableServiceID(intServiceExclusionID)
            RunSQL(strSQL, (Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod().Name))
            PauseTime(0)
            ' Refilling renumbers the temp table and resets the selection to 0, so a second click
            ' deletes nothing until a new item is picked.
            FillListBox()
        End If
    End Sub
    Private Function GetTempTableServiceID(ByVal ID As Object) As Integer
        ' Returns 0 when no temp row has this ID or when the query fails.
        GetTempTableServiceID = 0
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
        Try
            Dim dbReader As SqlCeDataReader
            strSQL = "SELECT ID, ServiceID from tmpEmployeeServiceExclusions" & strPublicLoginID & " where ID=" & ID
            Using dbConnection As New SqlCeConnection(strPublicConnectionString)
            dbConnection.Open()
            Dim dbCommand As New SqlCeCommand(strSQL, dbConnection)
            dbReader = dbCommand.ExecuteReader()
            Using dbReader
            If dbReader.Read Then
                GetTempTableServiceID = dbReader("ServiceID")
            End If
            dbReader.Close()
            End Using
            dbConnection.Close()
            End Using
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function
End Class
