' Copies local SQL Server Compact data into online report tables for the customer held in
' intPublicSYSAFENCustomerID. Sales go first: each row not yet uploaded is read, its ID columns
' are turned into names, it is inserted online through RunOnlineSQL, and it is flagged locally
' only when that insert reports success. Appointments are replaced as a whole: the customer's
' online rows are deleted, then the next thirty days of undeleted local appointments are inserted
' again. Each pass catches and logs its own errors, so a failed sales pass still lets the
' appointment pass run.
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Module modOnlineReportsRoutines
    ''' <summary>
    ''' Entry point for the reports transfer; sales are processed before appointments.
    ''' </summary>
    Public Sub RunReportsTransfer()
        StartXfrRoutine()
        PauseTime(0)
        ProcessSalesMain()
        ProcessAppts()
    End Sub
    Private Sub ProcessAppts()
        ' The online appointment table is rebuilt for this customer on every run, so the old rows
        ' are cleared first. This delete sits outside the Try, and if the local read below then
        ' fails, the customer has no online appointments until a later run succeeds.
        Dim strSQL As String = "DELETE FROM SalonRptsAppts where SYSAFENCustomerID=" & intPublicSYSAFENCustomerID
        RunOnlineSQL(strSQL, "modOnlineReportsRoutines: " & strPublicProcedureName)
        Try
            ' The window runs from today to thirty days ahead, with both ends included by BETWEEN.
            ' The dates go into the query as text in the default Date-to-string format. Rows with
            ' Deleted other than 0 are left out.
            strSQL = "Select * from " & strPublicAppInitialstoXFR & "AppointmentsMain where StartDate BETWEEN '" & Date.Today() & "' AND '" & Date.Today.AddDays(30) & "' AND Deleted=0"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cm As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader
            dr = cm.ExecuteReader()
            ' Each row triggers a separate insert through RunOnlineSQL, which opens its own
            ' connection while this reader's connection stays open.
            While (dr.Read() = True)
                ' Columns are passed as they are into typed parameters, with no Val or ""
                ' conversion. A null in a number or date column throws, and the Catch then ends
                ' the loop. Rows inserted before that point stay online.
                Call WriteToSalonRptsAppts(intPublicSYSAFENCustomerID, dr("StartDate"), dr("StartTime"), dr("CustomerID"), dr("CustomerName"), dr("ContactPhone"), dr("CellColor"), dr("Length"), dr("Service1ID"), dr("Service1Name"), dr("Service2ID"), dr("Service2Name"), dr("Service3ID"), dr("Service3Name"), dr("Service4ID"), dr("Service4Name"), dr("Service5ID"), dr("Service5Name"), dr("ServiceDescription"), dr("Notes"))
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            ' The procedure name is set here only to label the log entry. The RunOnlineSQL tags
            ' use whatever value strPublicProcedureName already held.
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name
            LogError("modOnlineReportsRoutines: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Builds one INSERT for one appointment and sends it through RunOnlineSQL. The result is not
    ''' checked, since the whole table is rebuilt on each run anyway.
    ''' </summary>
    Private Sub WriteToSalonRptsAppts(ByVal SYSAFENCustomerID As Integer, ByVal StartDate As Date, ByVal StartTime As Date, ByVal CustomerID As Integer, ByVal CustomerName As String, ByVal ContactPhone As String, ByVal CellColor As Integer, ByVal Length As Integer, ByVal Service1ID As Integer, ByVal Service1Name As String, ByVal Service2ID As Integer, ByVal Service2Name As String, ByVal Service3ID As Integer, ByVal Service3Name As String, ByVal Service4ID As Integer, ByVal Service4Name As String, ByVal Service5ID As Integer, ByVal Service5Name As String, ByVal ServiceDescription As String, ByVal Notes As String)
        'Insert into SalonRptsAppts
        Dim strSQL As String
        ' The column list and the VALUES list must stay in the same order with the same count, so
        ' adding a column means editing both halves.
        strSQL = "Insert into SalonRptsAppts ("
        strSQL += "SYSAFENCustomerID, "
        strSQL += "StartDate, "
        strSQL += "StartTime, "
        strSQL += "CustomerID, "
        strSQL += "CustomerName, "
        strSQL += "ContactPhone, "
        strSQL += "CellColor, "
        strSQL += "Length, "
        strSQL += "Service1ID, "
        strSQL += "Service1Name, "
        strSQL += "Service2ID, "
        strSQL += "Service2Name, "
        strSQL += "Service3ID, "
        strSQL += "Service3Name, "
        strSQL += "Service4ID, "
        strSQL += "Service4Name, "
        strSQL += "Service5ID, "
        strSQL += "Service5Name, "
        strSQL += "ServiceDescription, "
        strSQL += "Notes "
        strSQL += ")VALUES ("
        ' The global intPublicSYSAFENCustomerID is written here, not the SYSAFENCustomerID
        ' argument.
        strSQL += "" & intPublicSYSAFENCustomerID & ","
        ' Dates are written as quoted text produced by the implicit Date-to-String conversion.
        strSQL += "'" & StartDate & "',"
        strSQL += "'" & StartTime & "',"
        strSQL += "" & CustomerID & ","
        ' Doubling single quotes keeps each text value as one SQL literal, so O'Neil becomes
        ' 'O''Neil'.
        strSQL += "'" & Replace(CustomerName, "'", "''") & "',"
        strSQL += "'" & Replace(ContactPhone, "'", "''") & "',"
        strSQL += "" & CellColor & ","
        strSQL += "" & Length & ","
        strSQL += "" & Service1ID & ","
        strSQL += "'" & Replace(Service1Name, "'", "''") & "',"
        strSQL += "" & Service2ID & ","
        strSQL += "'" & Replace(Service2Name, "'", "''") & "',"
        strSQL += "" & Service3ID & ","
        strSQL += "'" & Replace(Service3Name, "'", "''") & "',"
        strSQL += "" & Service4ID & ","
        strSQL += "'" & Replace(Service4Name, "'", "''") & "',"
        strSQL += "" & Service5ID & ","
        strSQL += "'" & Replace(Service5Name, "'", "''") & "',"
        strSQL += "'" & Replace(ServiceDescription, "'", "''") & "',"
        strSQL += "'" & Replace(Notes, "'", "''") & "'"
        strSQL += ")"
        ' A failed insert is logged by RunOnlineSQL and skipped, and the caller's loop moves on to
        ' the next row.
        Call RunOnlineSQL(strSQL, "modOnlineReportsRoutines:" & strPublicProcedureName)
    End Sub
    ''' <summary>
    ''' Resolving IDs to names here means the online table stores readable names rather than local
    ''' keys.
    ''' </summary>
    Private Sub ProcessSalesMain()       'Copy all sales records where UPLOAD=0 into the SALES_MAIN table
        Try
            Dim strSQL As String
            strSQL = "Select * from SalesMain where Uploaded=" & 0
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cm As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader
            dr = cm.ExecuteReader()
            While (dr.Read() = True)
                ' Concatenating with "" turns a DBNull into an empty string, and Val of that gives
                ' 0. Val also keeps only the leading number, so "12a" becomes 12. For example, a
                ' null CustomerID reaches GetCustomerName as 0. The DateOfSale column gets no such
                ' conversion.
                If AddToOnLineSalesMain(dr("DateOfSale"), GetCustomerName(Val("" & dr("CustomerID"))), Val("" & dr("OrderID")), GetEmployeeName(Val("" & dr("EmployeeID1"))), GetEmployeeName(Val("" & dr("EmployeeID2"))), GetVehicleName(Val("" & dr("VehicleID"))), Val("" & dr("TotalLaborHours")), Val("" & dr("TotalCost")), "" & dr("PaymentType"), Val("" & dr("TotalTax1")), Val("" & dr("TotalTax2")), Val("" & dr("TotalAmount")), Val("" & dr("TotalamountWithTax")), "" & dr("CreditCardType"), Val("" & dr("CreditCardAmount")), Val("" & dr("CashAmount")), Val("" & dr("CheckAmount")), Val("" & dr("GrossProfit")), Val("" & dr("NetProfit")), "" & dr("OrderType"), Val("" & dr("Employee1Commission")), Val("" & dr("Employee2Commission"))) Then
                    ' The sale copied online is marked as uploaded, so the next run does not copy it again.
                    Dim cmUploaded As New SqlCeCommand("Update SalesMain set Uploaded=1 where ID=@ID", cn)
                    ' The update runs on the reader's own connection while the reader is still
                    ' open, keyed by the current row's ID. A sale whose insert does not report
                    ' success keeps Uploaded=0 and is tried again on the next run.
                    cmUploaded.Parameters.AddWithValue("@ID", dr("ID"))
                    cmUploaded.ExecuteNonQuery()
                End If
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name
            LogError("modOnlineReportsRoutines: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Builds the online SalesMain INSERT from values already converted by the caller. It returns
    ''' RunOnlineSQL's result, which decides whether the local row gets flagged.
    ''' </summary>
    Private Function AddToOnLineSalesMain(ByVal DateOfSale As Date, ByVal CustomerName As String, ByVal OrderID As Integer, ByVal EmployeeName1 As String, ByVal EmployeeName2 As String, ByVal VehicleName As String, ByVal TotalLaborHours As Double, ByVal TotalCost As Double, ByVal PaymentType As String, ByVal TotalTax1 As Double, ByVal TotalTax2 As Double, ByVal TotalAmount As Double, ByVal TotalAmountWithTax As Double, ByVal CreditCardType As String, ByVal CreditCardAmount As Double, ByVal CashAmount As Double, ByVal CheckAmount As Double, ByVal GrossProfit As Double, ByVal netProfit As Double, ByVal OrderType As String, ByVal Employee1Commission As Double, ByVal Employee2Commission As Double)
        'Insert into SalesMain
        Dim strSQL As String
        strSQL = "Insert into SalesMain ("
        strSQL += "SYSAFENCustomerID, "
        strSQL += "DateOfSale, "
        strSQL += "CustomerName, "
        strSQL += "OrderID, "
        strSQL += "EmployeeName1, "
        strSQL += "EmployeeName2, "
        strSQL += "VehicleName, "
        strSQL += "TotalLaborHours, "
        strSQL += "TotalCost, "
        strSQL += "PaymentType, "
        strSQL += "TotalTax1, "
        strSQL += "TotalTax2, "
        strSQL += "TotalAmount, "
        strSQL += "TotalAmountWithTax, "
        strSQL += "CreditCardType, "
        strSQL += "CreditCardAmount, "
        strSQL += "CashAmount, "
        strSQL += "CheckAmount, "
        strSQL += "GrossProfit, "
        strSQL += "NetProfit, "
        strSQL += "OrderType, "
        strSQL += "Employee1Commission, "
        strSQL += "Employee2Commission "
        strSQL += ")VALUES ("
        ' The online row is tied to the customer through the global ID, since no customer ID is
        ' passed in.
        strSQL += "" & intPublicSYSAFENCustomerID & ","
        strSQL += "'" & DateOfSale & "',"
        strSQL += "'" & Replace(CustomerName, "'", "''") & "',"
        strSQL += "" & OrderID & ","
        strSQL += "'" & Replace(EmployeeName1, "'", "''") & "',"
        strSQL += "'" & Replace(EmployeeName2, "'", "''") & "',"
        strSQL += "'" & Replace(VehicleName, "'", "''") & "',"
        ' Number values are written unquoted, in the text form that the implicit Double-to-String
        ' conversion produces.
        strSQL += "" & TotalLaborHours & ","
        strSQL += "" & TotalCost & ","
        strSQL += "'" & Replace(PaymentType, "'", "''") & "',"
        strSQL += "" & TotalTax1 & ","
        strSQL += "" & TotalTax2 & ","
        strSQL += "" & TotalAmount & ","
        strSQL += "" & TotalAmountWithTax & ","
        strSQL += "'" & Replace(CreditCardType, "'", "''") & "',"
        strSQL += "" & CreditCardAmount & ","
        strSQL += "" & CashAmount & ","
        strSQL += "" & CheckAmount & ","
        strSQL += "" & GrossProfit & ","
        strSQL += "" & netProfit & ","
        strSQL += "'" & Replace(OrderType, "'", "''") & "',"
        strSQL += "" & Employee1Commission & ","
        strSQL += "" & Employee2Commission & ""
        strSQL += ")"
        ' The log tag passed here starts with "modUtils:", unlike the tags used elsewhere in this
        ' module.
        Return RunOnlineSQL(strSQL, "modUtils:" & strPublicProcedureName)
    End Function
End Module
