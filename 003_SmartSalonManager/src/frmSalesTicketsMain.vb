' Lists the salon sales tickets for the current app ID in a grid, either open (Closed=0) or closed
' (Closed=1), and opens the modal forms that add, edit, check out, return or print a ticket. Every
' list query selects the same five columns, which FillDataGrid binds and SetupGrid then styles by
' position. A cell click stores the row's hidden ID in intCurrentRowDBID and
' intSalesTicketsMainID, and the button handlers read those fields. Public fields such as
' strButtonClicked, intCustomerID and booReturn are set before each modal form opens. On load the
' form deletes the current login's starred tickets, shows the open tickets and applies the Sales
' security check.
Imports System.IO
Imports System.Data.SqlServerCe
Imports Smart_Salon_Manager.modPublicVars
Imports Smart_Salon_Manager.modDataAccess
Public Class frmSalesTicketsMain
    Dim TranslateDates As New TranslateDates
    ''' <summary>
    ''' ID of the clicked row, read from hidden column 0. A value of 0 means no row is selected;
    ''' FillDataGrid and a failed cell click both reset it to 0.
    ''' </summary>
    Dim intCurrentRowDBID As Integer
    ''' <summary>
    ''' Ticket ID handed to other forms. FillDataGrid does not reset it, so it can still hold the
    ''' last clicked ticket after the grid is refilled.
    ''' </summary>
    Public intSalesTicketsMainID As Integer
    Public strCustomerName As String
    ''' <summary>
    ''' Set to "Add", "Edit" or "Return" right before the matching modal form is shown.
    ''' </summary>
    Public strButtonClicked As String
    ''' <summary>
    ''' Read right after frmSalesTicketsFindCustomer closes to decide whether to go on; this form
    ''' never sets it.
    ''' </summary>
    Public booFoundCustomer As Boolean
    Private booGridClicked As Boolean
    Private intCurrentRowIndex As Integer
    Public intCustomerID As Integer
    Public intEmployee1ID As Integer
    Public intEmployee2ID As Integer
    Public intReportNumber As Integer
    Public intReturnCustomerID As Integer
    Public intReturnMainID As Integer
    Public booReturn As Boolean
    Dim strSQL As String
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder


    ''' <summary>
    ''' Sizes the form from the public screen resolution, removes starred tickets, lists open
    ''' tickets and then applies security.
    ''' </summary>
    Private Sub frmSalesTicketsMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '*** Set Form Layout
        DataGridView1.ClearSelection()
        Me.Size = New Size(1932, 1212)
        Me.Size = New Size(intPublicCurrentScreenResWidth - 20, intPublicCurrentScreenResHeight - 168)

        frmMain.Text = strPublicCaption & " - Sales Tickets"
        strPublicStartupDir = System.IO.Directory.GetCurrentDirectory()
        booGridClicked = False

        ' Setting Checked raises radOpenInvoices_CheckedChanged whenever the value actually
        ' changes, so that handler may fill the grid before the fill below does.
        radOpenInvoices.Checked = True

        '**** Run Routines
        DeleteBlankRecords()
        PauseTime(0)

        '**** Create list of Orders
        If radOpenInvoices.Checked = True Then
            ' LIKE with % on both sides matches any AppID that contains the current app ID
            ' anywhere in it.
            strSQL = "select ID, OrderNumber, CreationDateTime, CustomerName, TotalTotal as TotalAmt from SalesTicketsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and Closed=0 order by OrderNumber"
        Else
            strSQL = "select ID, OrderNumber, CreationDateTime, CustomerName, TotalTotal as TotalAmt from SalesTicketsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and Closed=1 order by OrderNumber"
        End If

        VisibleInvisibleControls(True)
        FillDataGrid(strSQL)

        ' Check Variable to see if user wants cash drawer code to fire
        If My.Settings.USBCashDrawer = True Then
            btnOpenCashDrawer.Enabled = True
        End If

        ' Logins matching either literal skip ValidateSecurity, so the Add and Delete buttons keep
        ' their designer state for them.
        If strPublicLoginID = "melraVio" Or strPublicLoginID = "admin" Then
        Else
            ValidateSecurity()
        End If

    End Sub
    Private Sub PopulateCombos()

        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        If radOpenInvoices.Checked = True Then
            strSQL = "select ID, OrderNumber, CreationDateTime, CustomerName, TotalTotal as TotalAmt from SalesTicketsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and Closed=0 order by OrderNumber"
        Else
            strSQL = "select ID, OrderNumber, CreationDateTime, CustomerName, TotalTotal as TotalAmt from SalesTicketsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and Closed=1 order by OrderNumber"
        End If


        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            Do While dr.Read
            Loop

            dr.Close()
            cn.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    Private Sub VisibleInvisibleControls(ByVal booEnable As Boolean)
        If booEnable = True Then
        Else
            radOpenInvoices.Visible = False
            radClosedInvoices.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Runs any query through a data adapter and binds its first table to the grid. The query must
    ''' return ID first and then four display columns, because SetupGrid addresses columns 0 to 4 by
    ''' index.
    ''' </summary>
    Public Sub FillDataGrid(ByVal SQL As String)

        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        Try
            PauseTime(1)

            Dim cn As New SqlCeConnection(strPublicConnectionString)

            Dim cmd As SqlCeCommand = cn.CreateCommand()
            cmd.CommandType = CommandType.Text
            cmd.CommandText = SQL

            Dim da As New SqlCeDataAdapter(cmd)

            Dim ds As New DataSet()

            cn.Open()
            da.Fill(ds)
            cn.Close()

            ' Binding a new source replaces the rows, so the old selection ID is cleared to force
            ' the user to click again before Edit, Delete or Print.
            DataGridView1.DataSource = ds.Tables(0)
            intCurrentRowDBID = 0

            SetupGrid()

            PauseTime(0)

        Catch ex As Exception
            ' On failure the grid keeps its previous data source and the error is logged with the
            ' form and procedure name.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Removes every ticket whose CustomerName is an asterisk followed by the current login ID.
    ''' Single quotes in the login ID are doubled, so an ID such as o'neil still matches as the
    ''' literal text.
    ''' </summary>
    Public Sub DeleteBlankRecords()

        strSQL = "DELETE from SalesTicketsMainSalon where CustomerName='*" & Replace(strPublicLoginID, "'", "''") & "'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
        PauseTime(0)

    End Sub
    ''' <summary>
    ''' Opens the customer search. A ticket editor then opens when a customer was found, after a Yes
    ''' confirmation if that customer already has an open ticket dated today.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim strMessage As String
        Dim Result As System.Windows.Forms.DialogResult

        ' Check to see if already created a Sales Ticket for this Customer on this date
        booReturn = False
        strButtonClicked = "Add"
        frmSalesTicketsFindCustomer.ShowDialog()
        If booFoundCustomer = True Then
            If IsAlreadyCreatedTicketForThisCustomerToday(intCustomerID) = True Then
                strMessage = "A Sales Ticket for this customer on this date already exists." & vbCrLf & "Continue?"
                Result = MessageBox.Show(strMessage, "", MessageBoxButtons.YesNo)
                If (Result = DialogResult.Yes) Then
                    frmSalesTicketsMod.ShowDialog()
                End If
            Else
                frmSalesTicketsMod.ShowDialog()
            End If
        End If

    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        ' For an Integer, Nothing equals 0, so this tests whether a row has been clicked since the
        ' last grid fill.
        If intCurrentRowDBID = Nothing Then
        Else
            strButtonClicked = "Edit"
            intSalesTicketsMainID = intCurrentRowDBID
            ' Loads intCustomerID from the selected ticket before the editor opens.
            GetCustomerID()
            frmSalesTicketsMod.ShowDialog()
        End If

    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click


        Dim Result As System.Windows.Forms.DialogResult
        Dim intSalesID As Integer
        Dim strMessage As String

        If intCurrentRowDBID = Nothing Then
            Exit Sub
        End If

        ' Looks up the SalesMain row before confirmation; it is used only when the closed view is
        ' showing.
        intSalesID = GetSalesID(intSalesTicketsMainID)

        strMessage = "Delete Ticket?" & vbCrLf
        Result = MessageBox.Show(strMessage, "", MessageBoxButtons.YesNo)
        If (Result = DialogResult.Yes) Then

            ' Delete from main
            strSQL = "DELETE from SalesTicketsMainSalon where ID=" & intCurrentRowDBID
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

            ' Delete from detail
            strSQL = "DELETE from SalesTicketsItemsSalon where SalesTicketsMainID=" & intCurrentRowDBID
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

            ' Closed tickets also have rows in SalesMain and SalesItems, so those are deleted by
            ' the sales ID found above.
            If radClosedInvoices.Checked = True Then
                ' Delete from main
                strSQL = "DELETE from SalesMain where ID=" & intSalesID
                RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)


                ' Delete from detail
                strSQL = "DELETE from SalesItems where SalesID=" & intSalesID
                RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

            End If


            PauseTime(0)

            ' Reloads whichever view is showing so the deleted ticket leaves the grid.
            If radClosedInvoices.Checked = True Then
                strSQL = "select ID, OrderNumber, CreationDateTime, CustomerName, TotalTotal as TotalAmt from SalesTicketsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and Closed=1 order by OrderNumber"
            Else
                strSQL = "select ID, OrderNumber, CreationDateTime, CustomerName, TotalTotal as TotalAmt from SalesTicketsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and Closed=0 order by OrderNumber"
            End If
            FillDataGrid(strSQL)

        End If


    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Hides the ID column, sets widths for the four visible columns, shows TotalAmt as
    ''' right-aligned currency, and makes the grid read-only with one full row selected at a time.
    ''' Any exception here, such as a result with fewer than five columns, is ignored.
    ''' </summary>
    Private Sub SetupGrid()

        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        Try
            With DataGridView1
                .Font = New Font("sans serif", 12, FontStyle.Regular)
                .Columns(0).Visible = False
                .Columns(1).Visible = True
                .Columns(1).Width = 50
                .Columns(2).Visible = True
                .Columns(2).Width = 175
                .Columns(3).Visible = True
                .Columns(3).Width = 125
                .Columns(4).Visible = True
                .Columns(4).Width = 100
                .Columns(4).DefaultCellStyle.Format = "C2"
                .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .MultiSelect = False
                .ReadOnly = True
            End With
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Stores the current row's ID in both selection fields. If reading the row fails, for example
    ''' on a null ID cell, the selection becomes 0.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        Try
            intCurrentRowIndex = DataGridView1.CurrentRow.Index
            intCurrentRowDBID = CInt(DataGridView1.Item(0, intCurrentRowIndex).Value)
            intSalesTicketsMainID = intCurrentRowDBID
        Catch ex As Exception
            intCurrentRowDBID = 0
        End Try

    End Sub
    ''' <summary>
    ''' Double-clicking acts like Edit, but only in the open view; closed tickets are not opened for
    ''' editing.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick


        If radClosedInvoices.Checked = True Then
        Else
            If intCurrentRowDBID = Nothing Then
            Else
                strButtonClicked = "Edit"
                intSalesTicketsMainID = intCurrentRowDBID
                GetCustomerID()
                frmSalesTicketsMod.ShowDialog()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Sets intCustomerID from the ticket whose ID is in intSalesTicketsMainID. If no row matches,
    ''' intCustomerID keeps its earlier value.
    ''' </summary>
    Private Sub GetCustomerID()

        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        Try

            strSQL = "select CustomerID from SalesTicketsMainSalon where ID=" & intSalesTicketsMainID
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                intCustomerID = CInt(dr("CustomerID"))
            End If

            dr.Close()
            cn.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Refills the grid for the checked view. Open view: Edit and Check Out on, Print off. Closed
    ''' view: Edit and Check Out off, Print on.
    ''' </summary>
    Private Sub radOpenInvoices_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOpenInvoices.CheckedChanged

        If radClosedInvoices.Checked = False Then
            If radOpenInvoices.Checked = True Then
                strSQL = "select ID, OrderNumber, CreationDateTime, CustomerName, TotalTotal as TotalAmt from SalesTicketsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and Closed=0 order by OrderNumber"
            Else
                strSQL = "select ID, OrderNumber, CreationDateTime, CustomerName, TotalTotal as TotalAmt from SalesTicketsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and Closed=1 order by OrderNumber"
            End If
            btnEdit.Enabled = True
            radOpenInvoices.Cursor = Cursors.WaitCursor
            FillDataGrid(strSQL)
            radOpenInvoices.Cursor = Cursors.Default
            btnPrint.Enabled = False
            btnCheckOut.Enabled = True
        Else
            If radOpenInvoices.Checked = True Then
                strSQL = "select ID, OrderNumber, CreationDateTime, CustomerName, TotalTotal as TotalAmt from SalesTicketsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and Closed=0 order by OrderNumber"
            Else
                strSQL = "select ID, OrderNumber, CreationDateTime, CustomerName, TotalTotal as TotalAmt from SalesTicketsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and Closed=1 order by OrderNumber"
            End If
            btnEdit.Enabled = False
            radOpenInvoices.Cursor = Cursors.WaitCursor
            FillDataGrid(strSQL)
            radOpenInvoices.Cursor = Cursors.Default
            btnPrint.Enabled = True
            btnCheckOut.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Does the same refill as the open handler but leaves Check Out unchanged. The open radio's
    ''' cursor is used as the wait cursor in both branches.
    ''' </summary>
    Private Sub radClosedInvoices_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radClosedInvoices.CheckedChanged


        If radClosedInvoices.Checked = False Then
            strSQL = "select ID, OrderNumber, CreationDateTime, CustomerName, TotalTotal as TotalAmt from SalesTicketsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and Closed=0 order by OrderNumber"
            btnEdit.Enabled = True
            radOpenInvoices.Cursor = Cursors.WaitCursor
            FillDataGrid(strSQL)
            radOpenInvoices.Cursor = Cursors.Default
            btnPrint.Enabled = False
        Else
            strSQL = "select ID, OrderNumber, CreationDateTime, CustomerName, TotalTotal as TotalAmt from SalesTicketsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and Closed=1 order by OrderNumber"
            btnEdit.Enabled = False
            radOpenInvoices.Cursor = Cursors.WaitCursor
            FillDataGrid(strSQL)
            radOpenInvoices.Cursor = Cursors.Default
            btnPrint.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Tests intSalesTicketsMainID rather than intCurrentRowDBID, so a ticket clicked before a grid
    ''' refresh still passes this check.
    ''' </summary>
    Private Sub btnCheckOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckOut.Click

        If intSalesTicketsMainID = Nothing Then
            MsgBox("Please choose a ticket by clicking on it.")
            Exit Sub
        End If

        ' Tells the check-out form which form opened it.
        strPublicFrmSalesTicketsCheckOutCalledFrom = "frmSalesTicketsMain"
        GetCustomerID()
        frmSalesTicketsCheckOut.ShowDialog()

    End Sub
    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
    Private Sub btnOpenCashDrawer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenCashDrawer.Click
        OpenTheMSDrawer()
    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Print uses only the current grid selection; values below 1, including the 0 set after
        ' each refill, are refused.
        intSalesTicketsMainID = intCurrentRowDBID

        If intSalesTicketsMainID < 1 Then
            MsgBox("Please select a Sales Ticket.")
            Exit Sub
        End If

        frmRptPaymentReceipt.ShowDialog()

    End Sub
    ''' <summary>
    ''' Enables Add and Delete only when SecurityModifyCheck for "Sales" sets
    ''' booPublicSecurityAllowModify to True.
    ''' </summary>
    Private Sub ValidateSecurity()

        SecurityModifyCheck("Sales")

        If booPublicSecurityAllowModify = True Then
            btnAdd.Enabled = True
            btnDelete.Enabled = True
        Else
            btnAdd.Enabled = False
            btnDelete.Enabled = False
        End If

    End Sub
    Private Sub btnReopenClosedInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub btnClosedTickets_Click(sender As System.Object, e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Non-numeric text leaves the grid unchanged. A number lists tickets with exactly that
    ''' OrderNumber and Removed=0, open or closed, whatever option is selected.
    ''' </summary>
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Dim intFindOrderNumber As Integer
        If Integer.TryParse(txtFindOrderID.Text, intFindOrderNumber) Then
            FillDataGrid("select ID, OrderNumber, CreationDateTime, CustomerName, TotalTotal as TotalAmt from SalesTicketsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and Removed=0 and OrderNumber=" & intFindOrderNumber & " order by OrderNumber")
        End If
    End Sub
    Private Function GetOrderID(ByVal SalesTicketID As Integer) As Integer

        Dim intOrderID As Integer
        intOrderID = Nothing

        Try

            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            Dim strSQL As String
            strSQL = "select ID, OrderID from SalesTicketsMainSalon where ID=" & SalesTicketID
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                intOrderID = CInt(dr("OrderID"))
            End If

            dr.Close()
            cn.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Return intOrderID

    End Function
    ''' <summary>
    ''' Returns the ID of the first SalesMain row whose OrderID equals the given value, or 0 when
    ''' there is no match or the query fails.
    ''' </summary>
    Private Function GetSalesID(ByVal SalesTicketID As Integer) As Integer

        Dim intSalesID As Integer
        intSalesID = Nothing

        Try

            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            Dim strSQL As String
            strSQL = "select ID from SalesMain where OrderID=" & SalesTicketID
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                intSalesID = CInt(dr("ID"))
            End If

            dr.Close()
            cn.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Return intSalesID

    End Function
    ''' <summary>
    ''' Mirrors Add, but sets the return flag and opens the returns editor once a customer is found.
    ''' </summary>
    Private Sub btnReturns_Click(sender As System.Object, e As System.EventArgs) Handles btnReturns.Click

        booReturn = True
        strButtonClicked = "Return"
        frmSalesTicketsFindCustomer.ShowDialog()
        If booFoundCustomer = True Then
            frmSalesTicketsReturnsMod.ShowDialog()
        End If

    End Sub
    Private Sub btnHelp_Click(sender As System.Object, e As System.EventArgs) Handles btnHelp.Click

        ' The help PDF is expected in the same folder as the running assembly.
        Dim strDirectoryAndFileName As String = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location) & "\SSSalesTickets.pdf"
        RunExternalProgram(strDirectoryAndFileName)

    End Sub
    ''' <summary>
    ''' Scans the customer's open tickets and stops at the first one whose CreationDateTime text,
    ''' cut at the first space, equals MakeUSDate of today's date string. Returns False when none
    ''' match or the query fails.
    ''' </summary>
    Private Function IsAlreadyCreatedTicketForThisCustomerToday(ByVal CustomerID As Integer) As Boolean

        Dim booFound As Boolean = False
        Dim cmd As SqlCeCommand
        Dim cn As SqlCeConnection
        Dim dr As SqlCeDataReader
        Dim strSQL As String

        Try
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            strSQL = "select ID, CreationDateTime from SalesTicketsMainSalon where CustomerID=" & CustomerID & " AND Closed=0"
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader
            Do While dr.Read
                If ParseDate(CStr(dr("CreationDateTime"))) = TranslateDates.MakeUSDate(CStr(DateTime.Today)) Then
                    booFound = True
                    Exit Do
                End If
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' Closing again here also runs after an exception, so the reader and connection are
            ' released on both paths; closing an already closed reader or connection has no
            ' effect.
            If dr IsNot Nothing Then dr.Close()
            If cn IsNot Nothing Then cn.Close()
        End Try
        Return booFound
    End Function
    ''' <summary>
    ''' Returns the text before the first space; for example, "d t" gives "d". A string with no
    ''' space comes back whole, and a null input raises an exception that makes the method return
    ''' Nothing.
    ''' </summary>
    Private Function ParseDate(ByVal DateToParse As String) As String
        Try
            Dim strDateSplit() As String = DateToParse.Split(" ".ToCharArray)
            Return strDateSplit(0)
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

End Class
