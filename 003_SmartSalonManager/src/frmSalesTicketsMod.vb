''' <summary>
''' Edits or creates one salon sales ticket, using the ticket row ID, customer ID and employee IDs
''' held on frmSalesTicketsMain as shared state that this form reads and overwrites. On load,
''' frmSalesTicketsMain.strButtonClicked picks the Add or Edit path. Both paths fill the employee
''' lists and customer block, and Add also claims the next ticket number from settings.
''' SumEverything then rebuilds the product, service and tax totals from the line-item table and
''' writes them back to the ticket row. Saving rewrites the whole ticket row and reloads the main
''' grid, and check out first saves a ticket that was never saved. Closing writes the totals, zeros
''' the shared employee IDs and has the main form drop blank records and reload its open tickets.
''' </summary>
Public Class frmSalesTicketsMod
    Dim intSymptomID As Integer

    ''' <summary>
    ''' Number of line items of any type on the current ticket, set by GetPartCount;
    ''' RemoveFromInventory reads it only to return early when it is below 1.
    ''' </summary>
    Dim intRemoveFromInventoryPartCount As Integer
    ''' <summary>
    ''' Formats the timestamp that WriteOrderData stores as CreationDateTime.
    ''' </summary>
    Dim TranslateDates As New TranslateDates
    ''' <summary>
    ''' Form-level SQL buffer shared by many methods; several methods declare a local strSQL that
    ''' hides this one, so it holds only the last statement built by the methods that don't.
    ''' </summary>
    Dim strSQL As String
    Dim dblPartsDiscount As Double
    Dim dblLaborDiscount As Double
    ''' <summary>
    ''' Running tax sums that SumTax adds to for each item type; SumTotalTax sets them back to 0
    ''' before each pass and then copies them to the tax boxes.
    ''' </summary>
    Dim dblTotalTax1 As Double
    Dim dblTotalTax2 As Double
    ''' <summary>
    ''' Ticket number written by WriteOrderData. On Add it is the value claimed by GetOrderNumber;
    ''' on Edit it is read back from the row, so saving an existing ticket keeps its number.
    ''' </summary>
    Dim lngOrderNumber As Long
    ''' <summary>
    ''' Set to True by ValidateOrder; CheckIfNeedsToBeSaved reads it after its automatic save.
    ''' </summary>
    Dim booPassOrderValidation As Boolean
    Public booUpdateInventory As Boolean
    ''' <summary>
    ''' True only while btnSave_Click runs SaveOrder, so WriteOrderData shows "Order Saved." after
    ''' an explicit save but stays silent when check out saves on its own.
    ''' </summary>
    Public booClickedSaveButton As Boolean
    Public dblDepositAmount As Double


    ''' <summary>
    ''' Runs on every close path, including btnClose and the Close in GetCustomerAndEmployeeIDs.
    ''' Totals are written while the text boxes still hold them, ClearFields then zeros the shared
    ''' employee IDs, and the main form deletes blank records and reloads this app's open tickets by
    ''' order number.
    ''' </summary>
    Private Sub frmSalesTicketsMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteTotals()
        ClearFields()
        frmSalesTicketsMain.DeleteBlankRecords()
        frmSalesTicketsMain.FillDataGrid("select ID, OrderNumber, CreationDateTime, CustomerName from SalesTicketsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and Closed=0 order by OrderNumber")
    End Sub

    ''' <summary>
    ''' ClearFields runs first so a new ticket starts with employee IDs of 0; on Edit they are
    ''' reloaded from the row afterwards.
    ''' </summary>
    Private Sub frmSalesTicketsMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblOrderStatus.Text = ""
        ClearFields()
        PopulateTechnicians()
        Me.Text = "Sales Ticket"
        Me.CancelButton = Me.btnClose
        GetTaxNames()
        ' Every loyalty control is shown or hidden together according to the global loyalty
        ' setting.
        If booPublicEnableLoyaltyPoints = True Then
            lblLoyaltyPoints.Visible = True
            txtLoyaltyPoints.Visible = True
            btnRedeemLoyaltyPoints.Visible = True
            lblLoyaltyPointsRedemption.Visible = True
            txtLoyaltyPointsRedemption.Visible = True
        Else
            lblLoyaltyPoints.Visible = False
            txtLoyaltyPoints.Visible = False
            btnRedeemLoyaltyPoints.Visible = False
            lblLoyaltyPointsRedemption.Visible = False
            txtLoyaltyPointsRedemption.Visible = False
        End If

        ' Edit path: GetStringValue's result is compared with the text "True", and a closed ticket
        ' turns off Check Out and line items.
        If frmSalesTicketsMain.strButtonClicked = "Edit" Then
            Me.Text = frmSalesTicketsMain.strButtonClicked & " Sales Ticket"
            If GetStringValue("SalesTicketsMainSalon", "Closed", frmSalesTicketsMain.intSalesTicketsMainID) = "True" Then
                lblOrderStatus.Text = "Closed Sales Ticket"
                ClosedOrderEnableDisable(False)
            Else
                lblOrderStatus.Text = "Open Sales Ticket"
                ClosedOrderEnableDisable(True)

            End If
            ' IDs must be loaded first, because PopulateCustomerInfo queries by intCustomerID and
            ' the employee names are looked up from the IDs set here.
            GetCustomerAndEmployeeIDs()
            PopulateCustomerInfo()
            cmbEmployee1.Text = GetEmployeeName(frmSalesTicketsMain.intEmployee1ID)
            cmbEmployee2.Text = GetEmployeeName(frmSalesTicketsMain.intEmployee2ID)
            DisableEnableForAddEdit(True)
            ' Reads the ticket's existing number so a later save writes the same value instead of
            ' using a new one.
            lngOrderNumber = GetExistingOrderNumber(frmSalesTicketsMain.intSalesTicketsMainID)
        ElseIf frmSalesTicketsMain.strButtonClicked = "Add" Then
            ' Add path: the ticket ID from GetMainID is stored on the main form, so every later
            ' query and update in this form targets that row.
            lblOrderStatus.Text = "Open Sales Ticket"
            ' For this app type the first employee returned by GetSingleEmployeeName becomes
            ' Employee 1 with no choice needed.
            If strPublicAppType = "Uno" Then
                Call GetSingleEmployeeName()
            End If

            ClosedOrderEnableDisable(True)
            PopulateCustomerInfo()
            frmSalesTicketsMain.intSalesTicketsMainID = GetMainID("SalesTicketsMainSalon", "CustomerName")
            ' Must come after the main ID is set, because WriteOrderData later pairs this number
            ' with that row.
            GetOrderNumber()
            DisableEnableForAddEdit(True)
        End If
        ' Besides filling the boxes, SumEverything writes the totals to the row, so just opening a
        ' ticket refreshes its stored totals.
        SumEverything()
        ' Security is applied last so that its Enabled settings override those made above. The
        ' melraVio and admin logins skip it.
        If Not strPublicLoginID = "melraVio" And Not strPublicLoginID = "admin" Then
            Call ValidateSecurity()
        End If

    End Sub

    ''' <summary>
    ''' Takes only the first row returned. The query has no ORDER BY, so which employee that is
    ''' depends on the database's row order.
    ''' </summary>
    Private Sub GetSingleEmployeeName()
        Dim strSQL As String = "select ID, FullName from EmployeesMain where AppID LIKE @AppID"
        Try
            Dim cn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn)
            ' AppID is matched with LIKE and wrapped in %, so any stored AppID that contains this
            ' app's ID matches.
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim dr As SqlServerCe.SqlCeDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                frmSalesTicketsMain.intEmployee1ID = dr("ID")
                Me.cmbEmployee1.Text = dr("FullName")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Both combos are filled by the same query, each in its own Try, so a failed load of one list
    ''' is logged without stopping the other.
    ''' </summary>
    Private Sub PopulateTechnicians()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        cmbEmployee1.Items.Clear()
        Dim strSQL As String
        Try
            strSQL = "select ID, FullName, LastName from EmployeesMain where AppID LIKE @AppID order by LastName"
            Dim cn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim dr As SqlServerCe.SqlCeDataReader
            dr = cmd.ExecuteReader
            Do While dr.Read
                ' Each entry pairs the employee ID with the full name; the SelectedIndexChanged
                ' handlers read Value back as the employee ID.
                cmbEmployee1.Items.Add(New VDPair(dr("ID"), dr("FullName")))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        cmbEmployee2.Items.Clear()
        Try
            strSQL = "select ID, FullName, LastName from EmployeesMain where AppID LIKE @AppID order by LastName"
            Dim cn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim dr As SqlServerCe.SqlCeDataReader
            dr = cmd.ExecuteReader
            Do While dr.Read
                cmbEmployee2.Items.Add(New VDPair(dr("ID"), dr("FullName")))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the multi-line customer block from the customer row. If no row matches, the block is
    ''' set empty; if the query fails, the old text is left as it was.
    ''' </summary>
    Private Sub PopulateCustomerInfo()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Dim strCitySeparator As String
        Dim strCustomerInfo As String
        Try
            strCustomerInfo = ""
            strCitySeparator = ""
            ' The customer ID is put straight into the SQL text; intCustomerID is an Integer, so
            ' only a number can appear there.
            strSQL = "select ID, FullName, Street, City, State, PostalCode, ContactPhone, LoyaltyPoints from CustomersMain where ID=" & frmSalesTicketsMain.intCustomerID
            Dim cn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn)
            Dim dr As SqlServerCe.SqlCeDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                ' Example: City Springfield, State IL, PostalCode 62701 gives "Springfield, IL
                ' 62701", while the same address with no PostalCode gives "Springfield IL " with
                ' no comma.
                If "" & dr("City") <> "" And "" & dr("State") <> "" And "" & dr("PostalCode") <> "" Then 'If there's a City, a State, and a PostalCode, put a comma between City and State
                    strCitySeparator = ", "
                End If
                ' Prefixing "" turns a DBNull field into an empty string, so missing parts show as
                ' blank lines instead of raising an error.
                strCustomerInfo = "" & dr("FullName") & vbNewLine
                strCustomerInfo += "" & dr("Street") & vbNewLine
                strCustomerInfo += "" & dr("City") & strCitySeparator & "" & dr("State") & " " & "" & dr("PostalCode") & vbNewLine
                strCustomerInfo += "" & dr("ContactPhone") & vbNewLine
                If booPublicEnableLoyaltyPoints = True Then
                    ' The points line has no trailing newline.
                    strCustomerInfo = strCustomerInfo & "Loyalty Points " & GetNumberOfLoyaltyPointsForThisCustomer(dr("ID"))
                    ' Stores the ID from the row that was just queried by that same ID, then shows
                    ' the customer's point balance in its own box.
                    frmSalesTicketsMain.intCustomerID = dr("ID")
                    txtLoyaltyPoints.Text = GetNumberOfLoyaltyPointsForThisCustomer(frmSalesTicketsMain.intCustomerID)
                End If

            End If
            dr.Close()
            cn.Close()
            txtCustomerInfo.Text = strCustomerInfo
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' The second tax label and box appear only when TwoLevelsTaxation is on; both tax labels take
    ''' their text from settings either way.
    ''' </summary>
    Private Sub GetTaxNames()
        If GetBooleanSetting("SettingsMain", "TwoLevelsTaxation") = True Then
            lblTax2.Visible = True
            txtTax2.Visible = True
        Else
            lblTax2.Visible = False
            txtTax2.Visible = False
        End If
        lblTax1.Text = GetTextSetting("Tax1Name")
        lblTax2.Text = GetTextSetting("Tax2Name")
    End Sub


    ''' <summary>
    ''' Order matters. SumItems fills the product and service boxes and SumTotalTax fills the tax
    ''' boxes. GrandTotal adds those four boxes, and WriteTotalsToDB runs last so it stores the
    ''' numbers just computed.
    ''' </summary>
    Public Sub SumEverything()
        SumItems()
        SumTotalTax()
        GrandTotal()
        WriteTotalsToDB()
    End Sub

    ''' <summary>
    ''' Reads the four boxes through Val, which returns 0 for empty text. Unlike WriteTotals, this
    ''' also stores TotalTotal. A failure is logged under whatever procedure name was last recorded.
    ''' </summary>
    Private Sub WriteTotalsToDB()
        Try
            Dim cn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            strSQL = "Update SalesTicketsMainSalon SET "
            strSQL = strSQL & "TotalProducts=" & Val("" & txtProducts.Text) & ", "
            strSQL = strSQL & "TotalServices=" & Val("" & txtServices.Text) & ", "
            strSQL = strSQL & "TotalTax1=" & Val("" & txtTax1.Text) & ", "
            strSQL = strSQL & "TotalTax2=" & Val("" & txtTax2.Text) & ", "
            ' TotalTotal is summed here from the boxes again, not copied from txtTotal. Example:
            ' 20 + 50.5 + 3.55 + 0 gives 74.05.
            strSQL = strSQL & "TotalTotal=" & Val("" & txtProducts.Text) + Val("" & txtServices.Text) + Val("" & txtTax1.Text) + Val("" & txtTax2.Text) & " "
            strSQL = strSQL & "where ID=" & frmSalesTicketsMain.intSalesTicketsMainID
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub


    Private Sub SumItems()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        'Services
        txtServices.Text = Val(SumItems2("Services"))
        ' Plain services are taken as summed, but package, tanning and tan package sums go through
        ' Math.Round to the cent first, so a price with cents is kept. Example: 12.50 +
        ' Round(19.50, 2) + Round(18.50, 2) = 12.50 + 19.50 + 18.50 = 50.50.
        txtServices.Text = Val(txtServices.Text) + Math.Round(SumItems2("Service Packages"), 2)
        ' Tanning services and tan packages also go into the services box, rounded to the cent
        ' like service packages.
        txtServices.Text = Val(txtServices.Text) + Math.Round(SumItems2("Tanning Services"), 2)
        txtServices.Text = Val(txtServices.Text) + Math.Round(SumItems2("Tan Packages"), 2)

        'Products
        txtProducts.Text = Val(SumItems2("Products"))
        ' Gift certificates are counted under products.
        txtProducts.Text = Val(txtProducts.Text) + Math.Round(SumItems2("Gift Certificates"), 2)

        'Loyalty Redemption
        If booPublicEnableLoyaltyPoints = True Then
            ' The redemption sum only goes into its own box and is not subtracted from the product
            ' or service totals here.
            txtLoyaltyPointsRedemption.Text = FormatNumber2(SumItems2("Redemption"))
        End If


        ' Formatting waits until every addition is done, because each step above reads the box
        ' back through Val.
        txtProducts.Text = FormatNumber2(txtProducts.Text)
        txtServices.Text = FormatNumber2(txtServices.Text)
    End Sub

    ''' <summary>
    ''' Sums TotalPrice for one item type on the current ticket. SUM over no rows gives NULL, which
    ''' becomes 0, and a failed query is logged and also returns 0, the starting value of result.
    ''' </summary>
    Private Function SumItems2(ByVal ItemType As String) As Object
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Dim result As Object = 0
        Try
            ' The ticket ID is part of the SQL text, while the item type is passed as a parameter.
            strSQL = "select SUM(TotalPrice) as SumPrice from SalesTicketsItemsSalon where ItemType=@ItemType and SalesTicketsMainID = " & frmSalesTicketsMain.intSalesTicketsMainID
            Dim cn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@ItemType", ItemType)
            Dim dr As SqlServerCe.SqlCeDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                If Not IsDBNull(dr("SumPrice")) Then
                    result = dr("SumPrice")
                Else
                    result = 0
                End If
            Else
                result = 0
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Only Services, Products and Service Packages add tax to the totals; the Tax1 and Tax2
    ''' columns of other item types, such as tanning or gift certificates, are not summed here.
    ''' </summary>
    Public Sub SumTotalTax()  'Sums up tax from line items
        dblTotalTax1 = 0 'Always set these to 0. Otherwise it'll keep on adding to tax total
        dblTotalTax2 = 0

        SumTax("Services")
        SumTax("Products")
        SumTax("Service Packages")


        txtTax1.Text = FormatNumber2(dblTotalTax1)
        txtTax2.Text = FormatNumber2(dblTotalTax2)
    End Sub

    ''' <summary>
    ''' Runs two separate queries, one per tax column, so a failure in one is logged and the other
    ''' still adds to its total.
    ''' </summary>
    Private Sub SumTax(ByVal ItemType As String)
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Try
            strSQL = "select SUM(Tax1) as SumTax1 from SalesTicketsItemsSalon where ItemType=@ItemType and SalesTicketsMainID = " & frmSalesTicketsMain.intSalesTicketsMainID
            Dim cn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@ItemType", ItemType)
            Dim dr As SqlServerCe.SqlCeDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                ' Val of "" & NULL is 0, so a type with no items adds nothing. Example: two items
                ' with Tax1 0.80 and 1.20 give SumTax1 2.00, which is added to dblTotalTax1.
                dblTotalTax1 = dblTotalTax1 + Val("" & dr("SumTax1"))
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Try
            strSQL = "select SUM(Tax2) as SumTax2 from SalesTicketsItemsSalon where ItemType=@ItemType and SalesTicketsMainID = " & frmSalesTicketsMain.intSalesTicketsMainID
            Dim cn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@ItemType", ItemType)
            Dim dr As SqlServerCe.SqlCeDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                dblTotalTax2 = dblTotalTax2 + Val("" & dr("SumTax2"))
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the displayed boxes, so it must run after SumItems and SumTotalTax. Example: products
    ''' 10, services 40, Tax1 3.25, Tax2 0 gives 53.25.
    ''' </summary>
    Public Sub GrandTotal()
        txtTotal.Text = FormatNumber2(Val(txtProducts.Text) + Val(txtServices.Text) + Val(txtTax1.Text) + Val(txtTax2.Text))
    End Sub


    ''' <summary>
    ''' Loads the customer and employee IDs into the main form's shared fields. Employee IDs go
    ''' through Val so a NULL becomes 0, while CustomerID is assigned directly.
    ''' </summary>
    Private Sub GetCustomerAndEmployeeIDs()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Try
            strSQL = "select ID, CustomerID, Employee1ID, Employee2ID from SalesTicketsMainSalon where ID=" & frmSalesTicketsMain.intSalesTicketsMainID
            Dim cn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn)
            Dim dr As SqlServerCe.SqlCeDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                frmSalesTicketsMain.intCustomerID = dr("CustomerID")
                frmSalesTicketsMain.intEmployee1ID = Val("" & dr("Employee1ID"))
                frmSalesTicketsMain.intEmployee2ID = Val("" & dr("Employee2ID"))
            Else
                ' With no matching row the user is told, the fields are cleared and the form
                ' closes; Close fires FormClosing, which writes totals and reloads the main grid.
                MsgBox("Invalid or Sales Ticket." & vbNewLine & "You will need to recreate this order.")
                ClearFields()
                Me.Close()
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Clears only the display fields and the shared employee IDs; the customer ID and the ticket
    ''' ID are left as they are.
    ''' </summary>
    Private Sub ClearFields()
        txtCustomerInfo.Text = ""
        cmbEmployee1.Text = ""
        cmbEmployee2.Text = ""
        frmSalesTicketsMain.intEmployee1ID = 0
        frmSalesTicketsMain.intEmployee2ID = 0
    End Sub

    ''' <summary>
    ''' btnClose is also the form's CancelButton, so pressing Escape comes here too.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ClearFields()
        Me.Close()
    End Sub

    ''' <summary>
    ''' A closed ticket cannot be saved. The flag is raised only around SaveOrder so its
    ''' confirmation message shows for this button alone.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If lblOrderStatus.Text = "Closed Sales Ticket" Then
            MsgBox("Ticket is closed.")
            Exit Sub
        End If
        booClickedSaveButton = True
        SaveOrder()
        booClickedSaveButton = False
    End Sub

    Private Sub btnLineItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLineItems.Click
        frmSalesTicketsLineItems.ShowDialog()
    End Sub

    ''' <summary>
    ''' Refuses to open customer detail when no customer is set (ID 0) and sets the caller marker
    ''' before showing frmCustomersMod.
    ''' </summary>
    Private Sub btnViewCustomerDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewCustomerDetail.Click
        If frmSalesTicketsMain.intCustomerID = 0 Then
            MsgBox("Invalid.Customer.")
        Else
            strPublicfrmCustomersModCalledFrom = "frmOrdersMod"
            frmCustomersMod.ShowDialog()
            strPublicfrmCustomersModCalledFrom = "frmOrdersMod"
        End If
    End Sub

    ''' <summary>
    ''' Always sets the flag to True; no checks are made here.
    ''' </summary>
    Private Sub ValidateOrder()
        booPassOrderValidation = True
    End Sub


    ''' <summary>
    ''' Looks up the customer's names first, then rewrites the whole ticket row. Each save resets
    ''' CreationDateTime to now, sets TotalCost to 0, marks the ticket open and not removed, and
    ''' stores lngOrderNumber and the shared IDs.
    ''' </summary>
    Private Sub WriteOrderData()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Dim strFullName As String = ""
        Dim strLastName As String = ""
        ' If the customer row is missing or the lookup fails, both names stay empty and are
        ' written as empty strings.
        Try  'Get customer name
            Dim cn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim strSQL As String = "Select FullName, LastName from CustomersMain where ID=" & frmSalesTicketsMain.intCustomerID
            cn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn)
            Dim dr As SqlServerCe.SqlCeDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                strLastName = "" & dr("LastName")
                strFullName = "" & dr("FullName")
            End If
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Try     'Write Order Data
            Dim cn0 As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn0.Open()
            strSQL = "Update SalesTicketsMainSalon SET "

            ' This is the step that sets CreationDateTime, which CheckIfNeedsToBeSaved uses to
            ' tell a saved ticket from one that was never saved.
            strSQL = strSQL & "CreationDateTime='" & TranslateDates.MakeUSDateLongDate(DateTime.Now) & "', "
            strSQL = strSQL & "CustomerID=" & frmSalesTicketsMain.intCustomerID & ", "
            strSQL = strSQL & "CustomerName=@CustomerName, "
            strSQL = strSQL & "CustomerLastName=@CustomerLastName, "
            strSQL = strSQL & "TotalCost=0, "
            strSQL = strSQL & "TotalProducts=" & Val("" & txtProducts.Text) & ", "
            strSQL = strSQL & "TotalServices=" & Val("" & txtServices.Text) & ", "
            strSQL = strSQL & "TotalTax1=" & Val("" & txtTax1.Text) & ", "
            strSQL = strSQL & "TotalTax2=" & Val("" & txtTax2.Text) & ", "
            strSQL = strSQL & "Employee1ID=" & frmSalesTicketsMain.intEmployee1ID & ", "
            strSQL = strSQL & "Employee2ID=" & frmSalesTicketsMain.intEmployee2ID & ", "
            strSQL = strSQL & "Closed=0, Removed=0, "
            strSQL = strSQL & "OrderNumber=" & lngOrderNumber & " "

            strSQL = strSQL & "where ID=" & frmSalesTicketsMain.intSalesTicketsMainID

            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn0)
            ' The names are passed as parameters, so names containing apostrophes are stored as
            ' they are.
            cmd.Parameters.AddWithValue("@CustomerName", strFullName)
            cmd.Parameters.AddWithValue("@CustomerLastName", strLastName)
            cmd.ExecuteNonQuery()
            ' The confirmation appears only for an explicit Save, not for the save triggered by
            ' check out.
            If booClickedSaveButton = True Then
                MsgBox("Order Saved.", MsgBoxStyle.Information)
            End If

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the four totals from the boxes, without TotalTotal, through RunSQL, which gets a
    ''' "form:method" tag.
    ''' </summary>
    Private Sub WriteTotals()
        strSQL = "Update SalesTicketsMainSalon SET "
        strSQL = strSQL & "TotalProducts=" & Val("" & txtProducts.Text) & ", "
        strSQL = strSQL & "TotalServices=" & Val("" & txtServices.Text) & ", "
        strSQL = strSQL & "TotalTax1=" & Val("" & txtTax1.Text) & ", "
        strSQL = strSQL & "TotalTax2=" & Val("" & txtTax2.Text) & " "
        strSQL = strSQL & "where ID=" & frmSalesTicketsMain.intSalesTicketsMainID

        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub


    ''' <summary>
    ''' Uses the stored counter as this ticket's number and stores counter + 1 for the next one.
    ''' Example: a setting of 1005 gives this ticket 1005 and leaves 1006 in the setting.
    ''' </summary>
    Private Sub GetOrderNumber()
        'Here I will fetch the next order number. Then reset the "CurrentOrderNumber" in the settings
        lngOrderNumber = GetNumberSetting("Settings" & strPublicAppInitials, "CurrentSalesTicketNumber")
        IncrementOrderNumber("CurrentSalesTicketNumber", (lngOrderNumber + 1))
    End Sub

    ''' <summary>
    ''' Counts every line item on the ticket, whatever its type, by reading each returned row.
    ''' </summary>
    Private Sub GetPartCount()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        intRemoveFromInventoryPartCount = 0
        Try
            Dim cn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim strSQL As String = "Select ID from SalesTicketsItemsSalon where SalesTicketsMainID=" & frmSalesTicketsMain.intSalesTicketsMainID
            cn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn)
            Dim dr As SqlServerCe.SqlCeDataReader
            dr = cmd.ExecuteReader
            Do While dr.Read
                intRemoveFromInventoryPartCount = intRemoveFromInventoryPartCount + 1
            Loop
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub


    ''' <summary>
    ''' For each line of type Parts on the ticket, subtracts its quantity at each of the five
    ''' locations from that item's current on-hand count. Example: 10 on hand at location 1 and
    ''' Loc1PartQty 3 writes '7'. Returns at once when the ticket has no line items.
    ''' </summary>
    Private Sub RemoveFromInventory()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        GetPartCount()
        If intRemoveFromInventoryPartCount < 1 Then
            Exit Sub
        End If
        Try
            Dim cn0 As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn0.Open()
            Dim strSQL As String = "Select ItemCode, Loc1PartQty, Loc2PartQty, Loc3PartQty, Loc4PartQty, Loc5PartQty from SalesTicketsItemsSalon where ItemType='Parts' and SalesTicketsMainID=" & frmSalesTicketsMain.intSalesTicketsMainID
            Dim cn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn)
            Dim dr As SqlServerCe.SqlCeDataReader
            dr = cmd.ExecuteReader
            Do While dr.Read
                Dim strSQL2 As String
                strSQL2 = "Update ItemsMainSalon SET "
                strSQL2 += "Loc1QtyOnHand='" & GetLocationPartQty(dr("ItemCode"), 1) - Val("" & dr("Loc1PartQty")) & "', "
                strSQL2 += "Loc2QtyOnHand='" & GetLocationPartQty(dr("ItemCode"), 2) - Val("" & dr("Loc2PartQty")) & "', "
                strSQL2 += "Loc3QtyOnHand='" & GetLocationPartQty(dr("ItemCode"), 3) - Val("" & dr("Loc3PartQty")) & "', "
                strSQL2 += "Loc4QtyOnHand='" & GetLocationPartQty(dr("ItemCode"), 4) - Val("" & dr("Loc4PartQty")) & "', "
                strSQL2 += "Loc5QtyOnHand='" & GetLocationPartQty(dr("ItemCode"), 5) - Val("" & dr("Loc5PartQty")) & "' "
                ' Quotes inside ItemCode are doubled so the code stays inside one SQL string
                ' literal.
                strSQL2 += "where ItemType='Parts' and ItemCode='" & Replace("" & dr("ItemCode"), "'", "''") & "'"
                RunSQL(strSQL2, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
            Loop
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Writes only the order number to the ticket row, leaving every other column alone.
    ''' </summary>
    Private Sub UpdateOrderTypeAndNumber()
        strSQL = "Update SalesTicketsMainSalon SET OrderNumber=" & lngOrderNumber & " where ID=" & frmSalesTicketsMain.intSalesTicketsMainID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub


    ''' <summary>
    ''' Totals are written before the receipt dialog opens, so the report reads the current totals;
    ''' the wait cursor stays on while the modal dialog is open.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        WriteTotals()
        btnPrint.Cursor = Cursors.WaitCursor
        frmRptPaymentReceipt.ShowDialog()
        btnPrint.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' One flag turns line items, customer detail, the grp group, Print and Save on or off
    ''' together.
    ''' </summary>
    Private Sub DisableEnableForAddEdit(ByVal Enable As Boolean)
        btnLineItems.Enabled = Enable
        btnViewCustomerDetail.Enabled = Enable
        grp.Enabled = Enable
        btnPrint.Enabled = Enable
        btnSave.Enabled = Enable
    End Sub

    ''' <summary>
    ''' Checks run in this order: the ticket must have line items and be open, it is saved if it was
    ''' never saved, and a receipt printer name is required when printing receipts is on. Only then
    ''' does check out open, with its caller marker set.
    ''' </summary>
    Private Sub btnInvoicePayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTicketCheckOut.Click
        If CheckForLineItems() = False Then
            MsgBox("There are no line items for this ticket.")
            Exit Sub
        End If
        If lblOrderStatus.Text = "Closed Sales Ticket" Then
            MsgBox("Ticket is closed.")
            Exit Sub
        End If

        CheckIfNeedsToBeSaved()

        If My.Settings.PrintReceipts = True Then
            If My.Settings.ReceiptPrinterName.Trim = "" Then
                MsgBox("No Receipt Printer Selected." & vbNewLine & "Select a receipt printer in Settings.")
                Exit Sub
            End If
        End If
        strPublicFrmSalesTicketsCheckOutCalledFrom = "frmSalesTicketsMain"
        frmSalesTicketsCheckOut.ShowDialog()
    End Sub

    ''' <summary>
    ''' Returns True as soon as one line item row exists. It returns False when there are none and
    ''' also when the query fails.
    ''' </summary>
    Private Function CheckForLineItems() As Object
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Dim result As Object = False
        Try
            Dim strSQL As String = "select ID from SalesTicketsItemsSalon where SalesTicketsMainID=" & frmSalesTicketsMain.intSalesTicketsMainID
            Dim cn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn)
            Dim dr As SqlServerCe.SqlCeDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                result = True
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Saves only when the row's CreationDateTime is NULL, meaning WriteOrderData has never run for
    ''' this ticket; an already saved ticket is not rewritten.
    ''' </summary>
    Private Sub CheckIfNeedsToBeSaved()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Try
            Dim strSQL As String = "select ID, CreationDateTime from SalesTicketsMainSalon where ID=" & frmSalesTicketsMain.intSalesTicketsMainID
            Dim cn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn)
            Dim dr As SqlServerCe.SqlCeDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                If IsDBNull(dr("CreationDateTime")) Then
                    Call SaveOrder()
                    If booPassOrderValidation = False Then
                        Exit Sub
                    End If
                End If
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the row, then reloads the main grid with the same open-tickets query that FormClosing
    ''' uses.
    ''' </summary>
    Private Sub SaveOrder()
        WriteOrderData()
        frmSalesTicketsMain.FillDataGrid("select ID, OrderNumber, CreationDateTime, CustomerName from SalesTicketsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and Closed=0 order by OrderNumber")
    End Sub

    ''' <summary>
    ''' Check Out and line items follow the flag together; ValidateSecurity may later override both.
    ''' </summary>
    Sub ClosedOrderEnableDisable(ByVal Enable As Boolean)
        If Enable = True Then
            btnTicketCheckOut.Enabled = True
            btnLineItems.Enabled = True
        Else
            btnTicketCheckOut.Enabled = False
            btnLineItems.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' A selection that is not a VDPair, or no selection at all, makes the cast or the Value read
    ''' throw; the catch then sets the employee ID to 0.
    ''' </summary>
    Private Sub cmbEmployee1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEmployee1.SelectedIndexChanged
        Try
            frmSalesTicketsMain.intEmployee1ID = CType(cmbEmployee1.SelectedItem, VDPair).Value
        Catch ex As Exception
            frmSalesTicketsMain.intEmployee1ID = 0
        End Try
    End Sub

    Private Sub cmbEmployee2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEmployee2.SelectedIndexChanged
        Try
            frmSalesTicketsMain.intEmployee2ID = CType(cmbEmployee2.SelectedItem, VDPair).Value
        Catch ex As Exception
            frmSalesTicketsMain.intEmployee2ID = 0
        End Try

    End Sub

    ''' <summary>
    ''' After the redemption dialog, totals are recomputed and written so the redemption box and the
    ''' stored totals match the new line items.
    ''' </summary>
    Private Sub btnRedeemLoyaltyPoints_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRedeemLoyaltyPoints.Click
        frmSalesTicketsRedeemLoyaltyPoints.ShowDialog()
        SumEverything()
    End Sub

    ''' <summary>
    ''' Does nothing when login validation is off. Otherwise booPublicSecurityAllowModify is read
    ''' right after SecurityModifyCheck("Sales"), so that call must come first.
    ''' </summary>
    Private Sub ValidateSecurity()
        If booPublicValidateLogin = False Then
            Exit Sub
        End If
        Call SecurityModifyCheck("Sales")
        ' These settings override whatever ClosedOrderEnableDisable and DisableEnableForAddEdit
        ' set earlier in load, except that Check Out and line items stay off for a closed ticket.
        If booPublicSecurityAllowModify = True Then
            btnSave.Enabled = True
            btnTicketCheckOut.Enabled = lblOrderStatus.Text <> "Closed Sales Ticket"
            btnLineItems.Enabled = lblOrderStatus.Text <> "Closed Sales Ticket"
        Else
            btnSave.Enabled = False
            btnTicketCheckOut.Enabled = False
            btnLineItems.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Returns 0 when the row is missing, the number is NULL, or the query fails.
    ''' </summary>
    Private Function GetExistingOrderNumber(ByVal MainID As Integer) As Long
        Dim result As Long = 0
        Try
            Dim strSQL As String = "select ID, OrderNumber from SalesTicketsMainSalon where ID=" & MainID
            Dim cn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn)
            Dim dr As SqlServerCe.SqlCeDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                result = Val("" & dr("OrderNumber"))
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Opens the sales tickets help PDF through RunExternalProgram.
    ''' </summary>
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' The PDF is looked for in the directory the assembly is loaded from.
        Dim path As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        RunExternalProgram(path & "\SSSalesTickets.pdf")
    End Sub

End Class
