' Builds a product sales report from the sales tables into the rptProductSales table and shows it
' in a report viewer. On Generate, the table is dropped and recreated, then UpdateData reads each
' sale in the chosen date range. It can be limited to the employee picked in ComboBox1. For each
' sale, GetItemInfo totals that sale's product lines into the form-level item fields, and
' UpdateData reads them back at once to work out profits. WriteReportInfo then inserts one report
' row, and the table adapter loads the finished table into the viewer.
Imports System.Data.SqlServerCe

Public Class frmRptProductSales
    ''' <summary>
    ''' Formats each sale date before it is embedded in the insert statement.
    ''' </summary>
    Private TranslateDates As New TranslateDates
    ''' <summary>
    ''' The item fields are written by GetItemInfo and read by UpdateData straight after, so they
    ''' only hold the sale most recently looked up.
    ''' </summary>
    Private intItemQty As Integer
    Private dblItemCost As Double
    Private strItemItemCode As String
    Private strItemItemName As String
    Private dblItemTotalPrice As Double
    ''' <summary>
    ''' The ID of the employee chosen in ComboBox1, where 0 is the "All Employees" entry and means
    ''' no employee filter.
    ''' </summary>
    Private intComboBox1ID As Integer

    Private Sub UpdateData()
        Dim strSQL As String
        Dim cmdToExecute As SqlCeCommand
        Dim cnnToDatabase As SqlCeConnection = Nothing
        Dim dblGrossProfit As Double
        Dim dblNetProfit As Double
        Dim adoReader As SqlCeDataReader = Nothing

        ' A nonzero ID matches EmployeeID1 only, so sales where the chosen employee is EmployeeID2
        ' are left out.
        If intComboBox1ID = 0 Then
            strSQL = "select * from SalesMain where DateOfSale BETWEEN @StartDate AND @EndDate order by DateOfSale"
        Else
            strSQL = "select * from SalesMain where EmployeeID1=" & intComboBox1ID & " AND DateOfSale BETWEEN @StartDate AND @EndDate order by DateOfSale"
        End If

        Try
            cnnToDatabase = New SqlCeConnection(strPublicConnectionString)
            cnnToDatabase.Open()
            cmdToExecute = New SqlCeCommand(strSQL, cnnToDatabase)
            ' The lower bound is moved one day earlier, so a start date of the 10th is sent as the
            ' 9th at the same time of day; BETWEEN includes both ends.
            cmdToExecute.Parameters.AddWithValue("@StartDate", dtStartDate.Value.AddDays(-1))
            cmdToExecute.Parameters.AddWithValue("@EndDate", dtEndDate.Value)
            adoReader = cmdToExecute.ExecuteReader

            Do While adoReader.Read
                'GROSS PROFIT = Total price - total cost   (product cost+no tax)
                'NET PROFIT - Total price - total cost - tax (product cost)
                GetItemInfo(adoReader!ID)
                ' One item row with TotalCost 4, Qty 3 and TotalPrice 20 gives 20 - 4 = 16.
                dblGrossProfit = dblItemTotalPrice - dblItemCost
                ' A null tax column becomes "" and Val gives 0; with the gross of 16 above and
                ' taxes 1.2 and 0.8, net profit is 14.
                dblNetProfit = dblGrossProfit - (Val("" & adoReader!TotalTax1) + Val("" & adoReader!TotalTax2))


                ' One row is written per sale, even one with no product lines, which then shows
                ' zero totals and empty code and name. The summed cost fills both the ItemCost and
                ' TTLCost columns.
                WriteReportInfo(adoReader!DateOfSale, GetCustomerName(adoReader!CustomerID), GetEmployeeName(adoReader!EmployeeID1), GetEmployeeName(adoReader!EmployeeID2), _
                                strItemItemCode, strItemItemName, _
                                intItemQty, dblItemCost, dblItemCost, dblItemTotalPrice, dblGrossProfit, dblNetProfit, _
                                GetStringSetting("SettingsMain", "BusinessName"), "")
            Loop
            adoReader.Close()
            cnnToDatabase.Close()
        Catch ex As Exception
            ' Errors are logged and not rethrown, so the report still shows the rows inserted
            ' before the failure. A failure rethrown by GetItemInfo also ends the loop here.
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' Closing again here covers the path where an exception skipped the closes inside Try.
            If adoReader IsNot Nothing Then adoReader.Close()
            If cnnToDatabase IsNot Nothing Then cnnToDatabase.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Opens its own connection for each sale and sums Qty, TotalCost and TotalPrice over that
    ''' sale's 'Products' lines. For example, lines with Qty 2 and 1 and TotalPrice 10 and 5 give
    ''' Qty 3 and price 15. It rethrows after logging, so UpdateData stops processing further sales.
    ''' </summary>
    Private Sub GetItemInfo(ByVal SalesTicketID As Integer)
        Try
            Dim strSQL As String
            Dim cmdToExecute As SqlCeCommand
            Dim cnnToDatabase As SqlCeConnection
            Dim adoReader As SqlCeDataReader

            cnnToDatabase = New SqlCeConnection(strPublicConnectionString)
            cnnToDatabase.Open()
            strSQL = "select ID, ItemCode, ItemName, SinglePrice, Qty, TotalCost, TotalPrice from SalesItems where ItemType='Products' AND SalesID=" & SalesTicketID
            cmdToExecute = New SqlCeCommand(strSQL, cnnToDatabase)
            adoReader = cmdToExecute.ExecuteReader
            ' Totals, item code and name are reset so they do not carry over from the previous sale.
            strItemItemCode = ""
            strItemItemName = ""
            intItemQty = 0
            dblItemCost = 0
            dblItemTotalPrice = 0
            Do While adoReader.Read
                intItemQty = intItemQty + adoReader!Qty
                dblItemCost = dblItemCost + adoReader!TotalCost
                ' Overwritten on every row, so only the code and name of the last line read are
                ' kept.
                strItemItemCode = adoReader!ItemCode
                strItemItemName = adoReader!ItemName
                dblItemTotalPrice = dblItemTotalPrice + adoReader!TotalPrice
            Loop
            adoReader.Close()
            cnnToDatabase.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Reduces the two employee names to one, builds the insert with quoted text and
    ''' invariant-culture numbers, and runs it through RunSQL.
    ''' </summary>
    Private Sub WriteReportInfo(ByVal SalesDate As Date, ByVal CustomerName As String, ByVal EmployeeName1 As String, ByVal EmployeeName2 As String, _
                        ByVal ItemCode As String, ByVal ItemName As String, ByVal Qty As Integer, ByVal ItemCost As Double, ByVal TTLCost As Double, ByVal TTLPrice As Double, ByVal GrossProfit As Double, ByVal NetProfit As Double, _
                        ByVal BusinessName As String, ByVal Logo1 As String)
        Dim sql As String
        Dim strEmployee As String = ""

        ' With both names set, the first wins; with only the second set, the second is used; with
        ' both empty, the result is empty.
        If EmployeeName2 = "" Then
            strEmployee = EmployeeName1
        ElseIf EmployeeName1 = "" Then
            strEmployee = EmployeeName2
        ElseIf EmployeeName1 <> "" And EmployeeName2 <> "" Then
            strEmployee = EmployeeName1
        End If

        sql = "Insert into rptProductSales ("
        sql = sql & "SalesDate, "
        sql = sql & "CustomerName, "
        sql = sql & "EmployeeName, "
        sql = sql & "ItemCode, "
        sql = sql & "ItemName, "
        sql = sql & "Qty, "
        sql = sql & "ItemCost, "
        sql = sql & "TTLCost, "
        sql = sql & "TTLPrice, "
        sql = sql & "GrossProfit, "
        sql = sql & "NetProfit, "
        sql = sql & "BusinessName,"
        sql = sql & "Logo1"
        sql = sql & ") Values ( "

        ' The short date string is passed through MakeUSDate before being quoted as a literal.
        sql = sql & "'" & TranslateDates.MakeUSDate(SalesDate.ToShortDateString) & "',"
        ' Single quotes are doubled so that a name containing an apostrophe does not end the SQL
        ' string literal early.
        sql = sql & "'" & Replace(CustomerName, "'", "''") & "',"
        sql = sql & "'" & Replace(strEmployee, "'", "''") & "',"
        sql = sql & "'" & Replace(ItemCode, "'", "''") & "',"
        sql = sql & "'" & Replace(ItemName, "'", "''") & "',"
        sql = sql & "" & Qty & ","
        ' Invariant culture always writes a point as the decimal separator, so 16.5 is not written
        ' as 16,5, which would add an extra value to the list.
        sql = sql & "" & ItemCost.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
        sql = sql & "" & TTLCost.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
        sql = sql & "" & TTLPrice.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
        sql = sql & "" & GrossProfit.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
        sql = sql & "" & NetProfit.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
        sql = sql & "'" & Replace(BusinessName, "'", "''") & "',"
        sql = sql & "'" & Replace(Logo1, "'", "''") & "'"
        sql = sql & ")"

        RunSQL(sql, Me.Name.ToString & System.Reflection.MethodBase.GetCurrentMethod().Name)
    End Sub
    ''' <summary>
    ''' The column list matches the insert in WriteReportInfo, and ID is filled by the identity. The
    ''' Generate button calls this after dropping the table, so each report starts empty.
    ''' </summary>
    Public Sub CreateTables()
        Dim strSQL As String

        strSQL = "CREATE TABLE rptProductSales ("
        strSQL = strSQL & "ID INTEGER IDENTITY(1,1) NOT NULL, "
        strSQL = strSQL & "SalesDate datetime,"
        strSQL = strSQL & "CustomerName nvarchar(75),"
        strSQL = strSQL & "EmployeeName nvarchar(75),"
        strSQL = strSQL & "ItemCode nvarchar(50),"
        strSQL = strSQL & "ItemName nvarchar(50),"
        strSQL = strSQL & "Qty int,"
        strSQL = strSQL & "ItemCost money,"
        strSQL = strSQL & "TTLCost money,"
        strSQL = strSQL & "TTLPrice money,"
        strSQL = strSQL & "GrossProfit money,"
        strSQL = strSQL & "NetProfit money,"
        strSQL = strSQL & "BusinessName nvarchar(50),"
        strSQL = strSQL & "Logo1 ntext"
        strSQL = strSQL & ")"

        RunSQL(strSQL, Me.Name.ToString & System.Reflection.MethodBase.GetCurrentMethod().Name)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Escape is mapped to the Close button, and the employee list is filled before the first
    ''' render.
    ''' </summary>
    Private Sub frmRptProductSales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.Clear()
        Me.CancelButton = Me.btnClose

        PopulateCombos()
        ReportViewer1.RefreshReport()
        ReportViewer1.RefreshReport()

    End Sub
    ''' <summary>
    ''' "All Employees" with ID 0 is always first; employees follow ordered by LastName but shown by
    ''' FullName. The AppID is matched as a substring through the surrounding % wildcards.
    ''' </summary>
    Private Sub PopulateCombos()
        Dim cnnToDatabase As SqlCeConnection
        Dim strSQL As String
        Dim cmdToExecute As SqlCeCommand
        Dim adoReader As SqlCeDataReader

        Me.ComboBox1.Items.Clear()

        Me.ComboBox1.Items.Add(New VDPair(0, "All Employees"))
        strSQL = "select ID, FullName, LastName from EmployeesMain where AppID LIKE @AppID order by LastName"
        Try
            cnnToDatabase = New SqlCeConnection(strPublicConnectionString)
            cnnToDatabase.Open()
            cmdToExecute = New SqlCeCommand(strSQL, cnnToDatabase)
            cmdToExecute.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            adoReader = cmdToExecute.ExecuteReader

            Do While adoReader.Read()
                Me.ComboBox1.Items.Add(New VDPair(adoReader!ID, adoReader!FullName))
            Loop

            adoReader.Close()
            cnnToDatabase.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Any failure to read the selection is ignored, so the previously stored ID stays in
            ' effect.
            intComboBox1ID = DirectCast(ComboBox1.SelectedItem, VDPair).Value

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The order matters: the table must be recreated before UpdateData inserts into it. The
    ''' adapter must fill only after the inserts, so the viewer reads the finished rows.
    ''' </summary>
    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click
        PopulateCombos()

        PublicDropTable("rptProductSales")
        CreateTables()
        PauseTime(1)

        UpdateData()
        PauseTime(1)

        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        ' Points the adapter at the same database the rows were just written to.
        Me.rptProductSalesTableAdapter.Connection.ConnectionString = strPublicConnectionString
        Me.rptProductSalesTableAdapter.Fill(Me.ReportViewerSqlCE.rptProductSales)

        Me.ReportViewer1.RefreshReport()

    End Sub

End Class
