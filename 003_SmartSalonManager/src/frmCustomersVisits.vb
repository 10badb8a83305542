Public Class frmCustomersVisits
    Dim TranslateDates As New TranslateDates
    ''' <summary>
    ''' Set on each cell click; the click handler resets intCurrentRowDBID to 0 when reading the row
    ''' fails.
    ''' </summary>
    Dim intCurrentRowIndex As Integer
    Dim intCurrentRowDBID As Integer
    Dim intVisitID As Integer
    Dim strSQL As String

    Private Sub frmCustomersVisits_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ClearFields()
    End Sub

    Private Sub frmCustomersVisits_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.CancelButton = btnClose
        ' If the button was not already checked, this raises radPreviousVisits_CheckedChanged,
        ' which fills the grid once before the two lines below fill it again with the same query.
        radPreviousVisits.Checked = True
        ' Past visits are those starting strictly before @Now that are not deleted, listed newest
        ' first.
        strSQL = "select ID, StartDate, StartTime, Service1Name from " & strPublicAppInitials & "AppointmentsMain where CustomerID=" & frmCustomersMod.intCustomerID & " and StartDate < @Now and Deleted =0 order by StartDate DESC"
        Call FillDataGrid()
    End Sub
    Public Sub FillDataGrid()
        Try
            Call PauseTime(1)
            Dim myConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            Dim myCommand As SqlServerCe.SqlCeCommand = myConnection.CreateCommand
            myCommand.CommandType = CommandType.Text
            myCommand.CommandText = strSQL
            ' Date.Now is taken each time the grid fills, so which list an appointment falls into
            ' depends on when the query runs.
            myCommand.Parameters.AddWithValue("@Now", Date.Now)
            Dim da As New SqlServerCe.SqlCeDataAdapter(myCommand)
            Dim ds As New DataSet
            myConnection.Open()
            da.Fill(ds)
            myConnection.Close()
            ' The first table holds the query's columns in select order: ID, StartDate, StartTime,
            ' Service1Name. SetupGrid refers to them only by position.
            DataGridView1.DataSource = ds.Tables(0)
            Call SetupGrid()
            Call PauseTime(0)
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub SetupGrid()
        With DataGridView1
            .Columns(0).Visible = False
            .Columns(1).Visible = True
            .Columns(2).Visible = True
            ' The "t" short-time format makes the StartTime column show only the time part.
            .Columns(2).DefaultCellStyle.Format = "t"
            .Columns(3).Visible = True
        End With
    End Sub
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' When there is no current row, the exception is caught, the ID is reset to 0 and
            ' GetDetail is not called.
            intCurrentRowIndex = DataGridView1.CurrentRow.Index
            intCurrentRowDBID = DataGridView1.Rows(intCurrentRowIndex).Cells(0).Value
            Call GetDetail(intCurrentRowDBID)
        Catch ex As Exception
            intCurrentRowDBID = 0
        End Try
    End Sub
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
    End Sub
    Private Sub GetDetail(ByVal ApptID As Integer)
        Dim strDetail As String
        txtDetail.Text = ""
        Try

            strSQL = "select ID, StartDate, StartTime, Service1Name, Service2Name, Service3Name, Service4Name, Service5Name from " & strPublicAppInitials & "AppointmentsMain where ID=@ApptID"
            Dim myConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            myConnection.Open()
            Dim myCommand As New SqlServerCe.SqlCeCommand(strSQL, myConnection)
            myCommand.Parameters.AddWithValue("@ApptID", ApptID)
            Dim myReader As SqlServerCe.SqlCeDataReader = myCommand.ExecuteReader()
            ' When no row matches the ID, txtDetail stays empty because it was cleared above.
            If myReader.Read Then
                ' Service1Name is always appended, while services 2 to 5 are skipped when null.
                ' For example, services "Cut", null, "Color" give a date/time line, then "Cut",
                ' then "Color".
                strDetail = "Date: " & CDate(myReader("StartDate")).ToShortDateString & " Time: " & CDate(myReader("StartTime")).ToShortTimeString & vbNewLine
                strDetail += myReader("Service1Name") & vbNewLine
                If Not IsDBNull(myReader("Service2Name")) Then strDetail += myReader("Service2Name") & vbNewLine
                If Not IsDBNull(myReader("Service3Name")) Then strDetail += myReader("Service3Name") & vbNewLine
                If Not IsDBNull(myReader("Service4Name")) Then strDetail += myReader("Service4Name") & vbNewLine
                If Not IsDBNull(myReader("Service5Name")) Then strDetail += myReader("Service5Name") & vbNewLine

                txtDetail.Text = strDetail
            End If
            myReader.Close()
            myConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub ClearFields()
        txtDetail.Text = ""
    End Sub

    Private Sub radPreviousVisits_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radPreviousVisits.CheckedChanged
        ' This handler runs both when the button is checked and when it is unchecked. Only the
        ' newly checked button reloads the grid, and the detail is cleared because it belongs to
        ' the previous list.
        txtDetail.Text = ""
        If radPreviousVisits.Checked Then
            strSQL = "select ID, StartDate, StartTime, Service1Name from " & strPublicAppInitials & "AppointmentsMain where CustomerID=" & frmCustomersMod.intCustomerID & " and StartDate < @Now and Deleted =0 order by StartDate DESC"
            Call FillDataGrid()
        End If
    End Sub

    Private Sub radFutureVisits_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radFutureVisits.CheckedChanged
        txtDetail.Text = ""
        If radFutureVisits.Checked Then
            ' Future visits start strictly after @Now and are also sorted newest first, so the
            ' furthest-off appointment is listed first.
            strSQL = "select ID, StartDate, StartTime, Service1Name from " & strPublicAppInitials & "AppointmentsMain where CustomerID=" & frmCustomersMod.intCustomerID & " and StartDate > @Now and Deleted =0 order by StartDate DESC"
            Call FillDataGrid()
        End If
    End Sub

    Private Sub radNoShows_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radNoShows.CheckedChanged
        txtDetail.Text = ""
        If radNoShows.Checked Then
            ' No-shows are past appointments with NoShow=1. Unlike the other two queries, this one
            ' has no Deleted filter.
            strSQL = "select ID, StartDate, StartTime, Service1Name from " & strPublicAppInitials & "AppointmentsMain where CustomerID=" & frmCustomersMod.intCustomerID & " and StartDate < @Now and NoShow=1 order by StartDate DESC"
            Call FillDataGrid()
        End If
    End Sub
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Call DisplayHelp("SSClients.pdf")
    End Sub
End Class
