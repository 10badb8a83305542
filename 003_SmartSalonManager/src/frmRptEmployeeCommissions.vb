' Builds a per-employee commission report from the SalesMain table and shows it in a ReportViewer.
' On load, the employee combo is filled and the chosen employee's ID is kept in a field. Generate
' then drops and recreates the rptEmployeeCommissions table and fills it with one row per sale in
' the date range where that employee is first or second employee. Finally, a table adapter loads
' those rows into the report's dataset. The table must exist before UpdateData inserts into it, so
' the order in btnGenerate_Click matters.
Imports System.Data.SqlServerCe

Public Class frmRptEmployeeCommissions

    ''' <summary>
    ''' Turns dates into text through MakeUSDate, both for the WHERE clauses and for the inserted
    ''' TransactionDate values.
    ''' </summary>
    Dim TranslateDates As New TranslateDates
    ''' <summary>
    ''' ID of the selected employee, read by both queries in UpdateData. It is 0 until a combo item
    ''' is chosen, so generating with no selection queries for employee ID 0.
    ''' </summary>
    Dim intCombobox1ID As Integer

    Private Sub frmRptEmployeeCommissions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Resets the selection every time the form loads, so an ID from an earlier session is not
        ' reused.
        intCombobox1ID = 0

        ReportViewer1.Clear()
        Me.CancelButton = btnClose
        ComboBox1.Text = ""
        ReportViewer1.Clear()

        PopulateCombos()
        ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Runs two passes over SalesMain. The first pass takes sales where the employee is EmployeeID1
    ''' and reads Employee1Commission. The second takes sales where the employee is EmployeeID2 and
    ''' reads Employee2Commission. A sale naming the same employee in both slots gives two report
    ''' rows. Each pass has its own Try, so a failure in the first is logged and the second still
    ''' runs.
    ''' </summary>
    Private Sub UpdateData()
        Dim servicecommrate As Double
        Dim prodcommrate As Double

        ' Read once and copied into every inserted row, so the report header can show it.
        Dim BusinessName As String = GetStringSetting("SettingsMain", "BusinessName")

        Dim strSQL As String

        Try
            servicecommrate = GetNumberValue("EmployeesMain", "ServiceCommission", intCombobox1ID)
            prodcommrate = GetNumberValue("EmployeesMain", "ProductCommission", intCombobox1ID)

            ' Both ends drop the time of day. For example, picking 10 March to 20 March queries
            ' from 10 March to 20 March.
            strSQL = "select * from SalesMain where DateOfSale BETWEEN '" & TranslateDates.MakeUSDate(dtStartDate.Value.ToShortDateString) & "' AND " & _
                                                                         "'" & TranslateDates.MakeUSDate(dtEndDate.Value.ToShortDateString) & "' And EmployeeID1 = " & _
                                                                         intCombobox1ID & " AND AppID = @AppID"

            Dim cn1 As New SqlCeConnection(strPublicConnectionString)
            cn1.Open()
            Dim cmdSales As New SqlCeCommand(strSQL, cn1)
            ' Passes an empty string rather than Nothing when no AppID is set.
            cmdSales.Parameters.AddWithValue("@AppID", If(strPublicAppID, ""))
            Dim rdsSales As SqlCeDataReader = cmdSales.ExecuteReader

            Do While rdsSales.Read = True
                ' Only the date, customer name, commission amount and business name carry data.
                ' The item fields are blank, quantity is "0", and prices and rate are 0. The
                ' commission goes through invariant-culture text and then Val, so a stored 12.5
                ' becomes "12.5" and then 12.5. A DBNull becomes "" and then 0.
                WriteReportInfo(CDate(rdsSales("DateOfSale")), CStr(GetCustomerName(rdsSales("CustomerID"))), "", "", CStr(0), 0, 0, 0, Val(Convert.ToString(rdsSales("Employee1Commission"), System.Globalization.CultureInfo.InvariantCulture)), "", BusinessName, "")
            Loop
            rdsSales.Close()
            cn1.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' Same date range and AppID filter as the first pass, but matched on the second employee
        ' slot.
        strSQL = "select * from SalesMain where DateOfSale BETWEEN '" & TranslateDates.MakeUSDate(dtStartDate.Value.ToShortDateString) & "' AND " & _
                                                                "'" & TranslateDates.MakeUSDate(dtEndDate.Value.ToShortDateString) & "' And EmployeeID2 = " & _
                                                                intCombobox1ID & " AND AppID = @AppID"

        Try
            Dim cn1 As New SqlCeConnection(strPublicConnectionString)
            cn1.Open()
            Dim cmdSales As New SqlCeCommand(strSQL, cn1)
            cmdSales.Parameters.AddWithValue("@AppID", If(strPublicAppID, ""))
            Dim rdsSales As SqlCeDataReader = cmdSales.ExecuteReader

            Do While rdsSales.Read = True
                WriteReportInfo(CDate(rdsSales("DateOfSale")), CStr(GetCustomerName(rdsSales("CustomerID"))), "", "", CStr(0), 0, 0, 0, Val(Convert.ToString(rdsSales("Employee2Commission"), System.Globalization.CultureInfo.InvariantCulture)), "", BusinessName, "")
            Loop
            rdsSales.Close()
            cn1.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Builds an INSERT by joining strings. Text values have single quotes doubled, so O'Brien is
    ''' written as O''Brien. EmployeeName comes from ComboBox1.Text, not from a parameter.
    ''' </summary>
    Private Sub WriteReportInfo(TransactionDate As Date, CustomerName As String, ItemType As String, ItemName As String, Quantity As String, SalePrice As Double, totalsale As Double, CommissionRate As Double, CommissionAmt As Double, ReportName As String, BusinessName As String, Logo1 As String)

        Dim strSQL2 As String = "Insert into rptEmployeeCommissions ("

        strSQL2 = strSQL2 & "TransactionDate, "
        strSQL2 = strSQL2 & "CustomerName, "
        strSQL2 = strSQL2 & "EmployeeName, "
        strSQL2 = strSQL2 & "ItemType, "
        strSQL2 = strSQL2 & "ItemName, "
        strSQL2 = strSQL2 & "Quantity, "
        strSQL2 = strSQL2 & "SalePrice, "
        strSQL2 = strSQL2 & "TotalSale, "
        strSQL2 = strSQL2 & "CommissionRate, "
        strSQL2 = strSQL2 & "CommissionAmt, "
        strSQL2 = strSQL2 & "BusinessName,"
        strSQL2 = strSQL2 & "Logo1"

        strSQL2 = strSQL2 & ") Values ( "

        strSQL2 = strSQL2 & "'" & TranslateDates.MakeUSDate(TransactionDate.ToShortDateString) & "',"
        strSQL2 = strSQL2 & "'" & Replace(CustomerName, "'", "''") & "',"
        strSQL2 = strSQL2 & "'" & Replace(ComboBox1.Text, "'", "''") & "',"
        strSQL2 = strSQL2 & "'" & Replace(ItemType, "'", "''") & "',"
        strSQL2 = strSQL2 & "'" & Replace(ItemName, "'", "''") & "',"
        ' Quantity is inserted without quotes, so it must be numeric text. The callers pass "0".
        strSQL2 = strSQL2 & "" & Quantity & ","
        strSQL2 = strSQL2 & "" & SalePrice & ","
        strSQL2 = strSQL2 & "" & totalsale & ","
        strSQL2 = strSQL2 & "" & CommissionRate & ","
        ' Invariant culture keeps a period as the decimal mark, so 12.5 is written as 12.5
        ' whatever the machine locale.
        strSQL2 = strSQL2 & "" & CommissionAmt.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
        strSQL2 = strSQL2 & "'" & Replace(BusinessName, "'", "''") & "',"
        strSQL2 = strSQL2 & "'" & Replace(Logo1, "'", "''") & "'"
        strSQL2 = strSQL2 & ")"
        ' The context label is the form name joined directly to the method name, with no
        ' separator.
        RunSQL(strSQL2, Me.Name.ToString & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    ''' <summary>
    ''' The column list must match the INSERT in WriteReportInfo and the columns the table adapter
    ''' reads. ID is numbered automatically from 1, and CommissionRate is stored as int.
    ''' </summary>
    Public Sub CreateTables()

        Dim strSQL2 As String

        strSQL2 = "CREATE TABLE rptEmployeeCommissions ("
        strSQL2 = strSQL2 & "ID INTEGER IDENTITY(1,1) NOT NULL, "
        strSQL2 = strSQL2 & "TransactionDate datetime,"
        strSQL2 = strSQL2 & "CustomerName nvarchar(100),"
        strSQL2 = strSQL2 & "EmployeeName nvarchar(100),"
        strSQL2 = strSQL2 & "ItemType nvarchar(50),"
        strSQL2 = strSQL2 & "ItemName nvarchar(50),"
        strSQL2 = strSQL2 & "Quantity int,"
        strSQL2 = strSQL2 & "SalePrice money,"
        strSQL2 = strSQL2 & "TotalSale money,"
        strSQL2 = strSQL2 & "CommissionRate int,"
        strSQL2 = strSQL2 & "CommissionAmt money,"
        strSQL2 = strSQL2 & "BusinessName nvarchar(50),"
        strSQL2 = strSQL2 & "Logo1 ntext"
        strSQL2 = strSQL2 & ")"
        RunSQL(strSQL2, Me.Name.ToString & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Lists employees whose AppID contains the current AppID, because the LIKE pattern is wrapped
    ''' in % wildcards. Each item pairs ID with FullName, ordered by name. The ID is read back from
    ''' Value when an item is selected.
    ''' </summary>
    Private Sub PopulateCombos()
        ComboBox1.Items.Clear()
        Try

            Dim strSQL As String
            strSQL = "select ID, FullName from EmployeesMain where AppID LIKE @AppID order by FullName"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim rds As SqlCeDataReader = cmd.ExecuteReader

            Do While rds.Read
                ComboBox1.Items.Add(New VDPair(rds("ID"), rds("FullName")))
            Loop
            rds.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' If SelectedItem is Nothing, the cast yields Nothing and reading Value throws. The
            ' empty Catch then leaves the previous ID in place.
            intCombobox1ID = CInt(DirectCast(ComboBox1.SelectedItem, VDPair).Value)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dtStartDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtStartDate.ValueChanged
    End Sub

    Private Sub lblStartDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStartDate.Click
    End Sub

    Private Sub dtEndDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtEndDate.ValueChanged
    End Sub

    Private Sub lblEndDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEndDate.Click
    End Sub

    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click
        ' Dropping and recreating the table clears the rows of any earlier run before the new
        ' inserts.
        PublicDropTable("rptEmployeeCommissions")
        CreateTables()
        PauseTime(1)
        UpdateData()
        PauseTime(1)

        ' Lets the local report show images from external sources.
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        ' Loads the freshly rebuilt table into the report dataset before the viewer redraws.
        Me.rptEmployeeCommissionsTableAdapter.Fill(Me.ReportViewerSqlCE.rptEmployeeCommissions)
        Me.ReportViewer1.RefreshReport()

    End Sub

End Class
