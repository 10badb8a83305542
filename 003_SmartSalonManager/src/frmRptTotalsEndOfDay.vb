''' <summary>
''' Builds an end-of-day takings report for today, either for the whole business or for one employee
''' picked in the combo box. Generating drops and recreates two report tables. It then sums today's
''' SalesMain cash, check and credit-card amounts plus today's tips, and writes the totals as a row
''' in rptTotalsEndOfDay, which the report viewer is then filled from. For one employee, sales where
''' they are EmployeeID1 and sales where they are EmployeeID2 are first written as separate rows to
''' rptTotalsEndOfDayTmpSingleEmployee, and those rows are then summed into the report row. The
''' chosen employee is held in intEmployeeID, which the per-employee queries read, so the combo must
''' be set before generating.
''' </summary>
Public Class frmRptTotalsEndOfDay
    ''' <summary>
    ''' Used only by PopulateCombos; the other methods declare a local strSQL that hides this field.
    ''' </summary>
    Dim strSQL As String
    ''' <summary>
    ''' ID of the employee chosen in the combo; 0 stands for the All Employees entry and is also the
    ''' value GetTips treats as no employee filter.
    ''' </summary>
    Dim intEmployeeID As Integer

    ''' <summary>
    ''' Helper whose MakeUSDate formats every date placed into SQL text in this form, so all date
    ''' literals here take the same shape.
    ''' </summary>
    Dim TranslateDates As New TranslateDates

    Private Sub frmRptTotalsEndOfDay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The viewer starts empty; it only fills when Generate is clicked.
        ReportViewer1.Clear()
        ' Pressing Esc closes the form through btnClose.
        Me.CancelButton = btnClose
        ReportViewer1.LocalReport.EnableExternalImages = True

        ' Setting Text before the list is filled makes the default match the text
        ' btnGenerate_Click tests, and intEmployeeID is set to 0 by hand because no item is
        ' selected yet.
        cmbEmployee.Text = "All Employees"
        intEmployeeID = 0

        PopulateCombos()

    End Sub


    ''' <summary>
    ''' Whole-business path. If today's window holds at least one sale, it writes one report row of
    ''' summed cash, check and card amounts with all employees' tips. With no sales nothing is
    ''' written, and the report has no row.
    ''' </summary>
    Private Sub UpdateDataAllEmps()
        Dim BusinessName As String = GetStringSetting("SettingsMain", "BusinessName")

        ' Employee ID 0 makes GetTips sum every tip for today.
        Dim gTips As Double = GetTips(Date.Now, 0)

        Dim ReportName As String = "End Of Day - All"

        Dim strSQL As String
        ' The sales window runs from today to tomorrow. Checkout dates a sale at midnight, so an
        ' earlier day's sales stay out. Tips in GetTips use only DatePurchased equal to today.
        strSQL = "select * from SalesMain where DateOfSale between  '" _
            & TranslateDates.MakeUSDate(Date.Now.ToShortDateString) _
            & "' and '" _
            & TranslateDates.MakeUSDate(Date.Now.AddDays(1).ToShortDateString()) _
            & "'"

        Try
            Dim gConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            gConnection.Open()
            Dim gCommand As New SqlServerCe.SqlCeCommand(strSQL, gConnection)
            Dim gReader As SqlServerCe.SqlCeDataReader = gCommand.ExecuteReader()
            ' The reader only tests that a sale exists; the totals come from separate SUM queries
            ' in GetData, so no column of this row is read.
            If gReader.Read Then
                WriteReportInfo(Date.Now, GetData("CashAmount"), GetData("CheckAmount"), GetData("CreditCardAmount"), gTips, BusinessName, ReportName, "")
            End If
            gReader.Close()
            gConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' One-employee path in three stages. First it stages sales where the employee is EmployeeID1,
    ''' then sales where they are EmployeeID2, each as its own temp row. Last it collapses the temp
    ''' table into report rows. Each stage has its own Try, so a failing query is logged and the
    ''' later stages still run.
    ''' </summary>
    Private Sub UpdateDataSingleEmployee()
        Dim BusinessName As String = GetStringSetting("SettingsMain", "BusinessName")

        ' Tips are filtered to this employee, and this same value goes into every row written
        ' below.
        Dim gTips As Double = GetTips(Date.Now, intEmployeeID)

        Dim ReportName As String = "End Of Day - " & GetEmployeeName(intEmployeeID)

        Dim strSQL As String
        strSQL = "select * from SalesMain where DateOfSale between '" _
            & TranslateDates.MakeUSDate(Date.Now.ToShortDateString) _
            & "' and '" _
            & TranslateDates.MakeUSDate(Date.Now.AddDays(1).ToShortDateString()) _
            & "' and EmployeeID1=" & intEmployeeID

        Try
            Dim gConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            gConnection.Open()
            Dim gCommand As New SqlServerCe.SqlCeCommand(strSQL, gConnection)
            Dim gReader As SqlServerCe.SqlCeDataReader = gCommand.ExecuteReader()
            If gReader.Read Then
                ' These are whole sale amounts for every sale where this employee is EmployeeID1;
                ' SUM adds the full CashAmount, CheckAmount and CreditCardAmount columns with no
                ' sharing between employees.
                WriteTempReportInfo(Date.Now, GetDataEmp1("CashAmount"), GetDataEmp1("CheckAmount"), GetDataEmp1("CreditCardAmount"), gTips, intEmployeeID)
            End If
            gReader.Close()
            gConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' Second stage: same window, but matching the employee as EmployeeID2, so sales they
        ' worked as second employee get their own temp row.
        strSQL = "select * from SalesMain where DateOfSale between '" _
            & TranslateDates.MakeUSDate(Date.Now.ToShortDateString) _
            & "' and '" _
            & TranslateDates.MakeUSDate(Date.Now.AddDays(1).ToShortDateString()) _
            & "' and EmployeeID2=" & intEmployeeID
        Try
            Dim gConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            gConnection.Open()
            Dim gCommand As New SqlServerCe.SqlCeCommand(strSQL, gConnection)
            Dim gReader As SqlServerCe.SqlCeDataReader = gCommand.ExecuteReader()
            If gReader.Read Then
                WriteTempReportInfo(Date.Now, GetDataEmp2("CashAmount"), GetDataEmp2("CheckAmount"), GetDataEmp2("CreditCardAmount"), gTips, intEmployeeID)
            End If
            gReader.Close()
            gConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try


        ' The temp table was recreated by btnGenerate_Click, so it holds only the rows staged
        ' above; a row for this employee means at least one stage found sales.
        strSQL = "select * from rptTotalsEndOfDayTmpSingleEmployee where EmployeeID=" & intEmployeeID
        Try
            Dim gConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            gConnection.Open()
            Dim gCommand As New SqlServerCe.SqlCeCommand(strSQL, gConnection)
            Dim gReader As SqlServerCe.SqlCeDataReader = gCommand.ExecuteReader()
            If gReader.Read Then
                ' GetDataSingleEmployee sums every temp row. For example, Cash of 100 staged as
                ' first employee and 40 staged as second gives a report Cash of 140.
                WriteReportInfo(Date.Now, GetDataSingleEmployee("Cash"), GetDataSingleEmployee("Checks"), GetDataSingleEmployee("CreditCard"), gTips, BusinessName, ReportName, "")
            End If
            gReader.Close()
            gConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' Repeats the check against the temp table's EmployeeID2 column; any match writes another
        ' report row from the same whole-table sums.
        strSQL = "select * from rptTotalsEndOfDayTmpSingleEmployee where EmployeeID2=" & intEmployeeID
        Try
            Dim gConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            gConnection.Open()
            Dim gCommand As New SqlServerCe.SqlCeCommand(strSQL, gConnection)
            Dim gReader As SqlServerCe.SqlCeDataReader = gCommand.ExecuteReader()
            If gReader.Read Then
                WriteReportInfo(Date.Now, GetDataSingleEmployee("Cash"), GetDataSingleEmployee("Checks"), GetDataSingleEmployee("CreditCard"), gTips, BusinessName, ReportName, "")
            End If
            gReader.Close()
            gConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Sums one SalesMain money column over today's window for all employees. FieldName is pasted
    ''' into the SQL, so it must be a real column name; callers pass only CashAmount, CheckAmount
    ''' and CreditCardAmount. It returns 0 if the query fails or yields no row, else whatever SUM
    ''' gives.
    ''' </summary>
    Private Function GetData(ByVal FieldName As String) As Object
        Dim objTotal As Object
        objTotal = 0
        Try
            Dim strSQL As String
            strSQL = "select SUM(" & FieldName & ") as TotalAmount from SalesMain where DateOfSale between '" _
                & TranslateDates.MakeUSDate(Date.Now.ToShortDateString) _
                & "' and '" _
                & TranslateDates.MakeUSDate(Date.Now.AddDays(1).ToShortDateString()) _
                & "'"

            Dim gConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            gConnection.Open()
            Dim gCommand As New SqlServerCe.SqlCeCommand(strSQL, gConnection)
            Dim gReader As SqlServerCe.SqlCeDataReader = gCommand.ExecuteReader()
            If gReader.Read Then
                objTotal = gReader("TotalAmount")
            End If
            gReader.Close()
            gConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return objTotal
    End Function

    ''' <summary>
    ''' Same as GetData but limited to sales whose EmployeeID1 equals the form's intEmployeeID; the
    ''' ID comes from that field, not from a parameter.
    ''' </summary>
    Private Function GetDataEmp1(ByVal FieldName As String) As Object
        Dim objTotal As Object
        objTotal = 0
        Try
            Dim strSQL As String
            strSQL = "select SUM(" & FieldName & ") as TotalAmount from SalesMain where DateOfSale between '" _
                & TranslateDates.MakeUSDate(Date.Now.ToShortDateString) _
                & "' and '" _
                & TranslateDates.MakeUSDate(Date.Now.AddDays(1).ToShortDateString()) _
                & "' and EmployeeID1=" & intEmployeeID

            Dim gConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            gConnection.Open()
            Dim gCommand As New SqlServerCe.SqlCeCommand(strSQL, gConnection)
            Dim gReader As SqlServerCe.SqlCeDataReader = gCommand.ExecuteReader()
            If gReader.Read Then
                objTotal = gReader("TotalAmount")
            End If
            gReader.Close()
            gConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return objTotal
    End Function
    ''' <summary>
    ''' Same sum as GetDataEmp1, but matching the chosen employee as EmployeeID2.
    ''' </summary>
    Private Function GetDataEmp2(ByVal FieldName As String) As Object
        Dim objTotal As Object
        objTotal = 0
        Try
            Dim strSQL As String
            strSQL = "select SUM(" & FieldName & ") as TotalAmount from SalesMain where DateOfSale between '" _
                & TranslateDates.MakeUSDate(Date.Now.ToShortDateString) _
                & "' and '" _
                & TranslateDates.MakeUSDate(Date.Now.AddDays(1).ToShortDateString()) _
                & "' and EmployeeID2=" & intEmployeeID

            Dim gConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            gConnection.Open()
            Dim gCommand As New SqlServerCe.SqlCeCommand(strSQL, gConnection)
            Dim gReader As SqlServerCe.SqlCeDataReader = gCommand.ExecuteReader()
            If gReader.Read Then
                objTotal = gReader("TotalAmount")
            End If
            gReader.Close()
            gConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return objTotal
    End Function

    ''' <summary>
    ''' Sums one temp-table column over rows dated from yesterday to tomorrow. WriteTempReportInfo
    ''' stamps temp rows with today's date, so every row staged in this run falls inside the range.
    ''' There is no employee filter, because the table holds only this run's rows.
    ''' </summary>
    Private Function GetDataSingleEmployee(ByVal FieldName As String) As Object
        Dim objTotal As Object
        objTotal = 0
        Try
            Dim strSQL As String
            strSQL = "select SUM(" & FieldName & ") as TotalAmount from rptTotalsEndOfDayTmpSingleEmployee where TransactionDate between '" _
                & TranslateDates.MakeUSDate(Date.Now.AddDays(-1).ToShortDateString) _
                & "' and '" _
                & TranslateDates.MakeUSDate(Date.Now.AddDays(1).ToShortDateString()) _
                & "'"

            Dim gConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            gConnection.Open()
            Dim gCommand As New SqlServerCe.SqlCeCommand(strSQL, gConnection)
            Dim gReader As SqlServerCe.SqlCeDataReader = gCommand.ExecuteReader()
            If gReader.Read Then
                objTotal = gReader("TotalAmount")
            End If
            gReader.Close()
            gConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return objTotal
    End Function
    ''' <summary>
    ''' Sums today's tips from the TipsMain table whose name ends with strPublicAppInitials.
    ''' EmployeeID 0 means all employees; any other value adds an EmployeeID filter. The date in the
    ''' query is built from Date.Now.
    ''' </summary>
    Private Function GetTips(ByVal TipDate As Date, ByVal EmployeeID As Integer) As Object
        Dim gTipsAmount As Object
        gTipsAmount = 0
        Dim strSQL As String

        Try

            If EmployeeID = 0 Then
                strSQL = "select SUM(Amount) as Amt from TipsMain" & strPublicAppInitials & " where DatePurchased = '" _
                    & TranslateDates.MakeUSDate(Date.Now.ToShortDateString) _
                    & "'"
            Else
                strSQL = "select SUM(Amount) as Amt from TipsMain" & strPublicAppInitials & " where DatePurchased = '" _
                    & TranslateDates.MakeUSDate(Date.Now.ToShortDateString) _
                    & "' and EmployeeID=" & EmployeeID
            End If

            Dim gConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            gConnection.Open()
            Dim gCommand As New SqlServerCe.SqlCeCommand(strSQL, gConnection)
            Dim gReader As SqlServerCe.SqlCeDataReader = gCommand.ExecuteReader()
            If gReader.Read Then
                ' A SUM over no tips gives DBNull. Joining it to an empty string gives "", and
                ' Val("") is 0, so no tips yields 0 rather than an error; a sum of 12.5 comes back
                ' as 12.5.
                gTipsAmount = Val("" & gReader("Amt"))
            End If
            gReader.Close()
            gConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return gTipsAmount
    End Function

    ''' <summary>
    ''' Appends one row to rptTotalsEndOfDay, the table the report viewer is filled from. Money
    ''' values are written as quoted text of each Double, and Tips is written unquoted. In the text
    ''' fields each single quote is doubled, so a business name such as A'B becomes A''B in the SQL
    ''' instead of ending the literal.
    ''' </summary>
    Private Sub WriteReportInfo(ByVal TransactionDate As Date, ByVal Cash As Double, ByVal Checks As Double, ByVal CreditCard As Double, ByVal Tips As Double, ByVal BusinessName As String, ByVal ReportName As String, ByVal Logo1 As String)

        Dim gSQLString As String
        gSQLString = "Insert into rptTotalsEndOfDay ("
        gSQLString = gSQLString & "TransactionDate, "
        gSQLString = gSQLString & "Cash, "
        gSQLString = gSQLString & "Checks, "
        gSQLString = gSQLString & "CreditCard, "
        gSQLString = gSQLString & "Tips, "
        gSQLString = gSQLString & "BusinessName,"
        gSQLString = gSQLString & "ReportName,"
        gSQLString = gSQLString & "Logo1"
        gSQLString = gSQLString & ") Values ( "
        ' Only the date part is kept: ToShortDateString drops the time before MakeUSDate formats
        ' it.
        gSQLString = gSQLString & "'" & TranslateDates.MakeUSDate(TransactionDate.ToShortDateString) & "',"
        gSQLString = gSQLString & "'" & Cash & "',"
        gSQLString = gSQLString & "'" & Checks & "',"
        gSQLString = gSQLString & "'" & CreditCard & "',"
        gSQLString = gSQLString & "" & Tips & ","
        gSQLString = gSQLString & "'" & Replace(BusinessName, "'", "''") & "',"
        gSQLString = gSQLString & "'" & Replace(ReportName, "'", "''") & "',"
        gSQLString = gSQLString & "'" & Replace(Logo1, "'", "''") & "'"
        gSQLString = gSQLString & ")"

        RunSQL(gSQLString, Me.Name.ToString & System.Reflection.MethodBase.GetCurrentMethod().Name)

    End Sub

    ''' <summary>
    ''' Stages one per-employee total in rptTotalsEndOfDayTmpSingleEmployee, stamped with the given
    ''' date's day and with the employee written as a bare number in EmployeeID.
    ''' </summary>
    Private Sub WriteTempReportInfo(ByVal TransactionDate As Date, ByVal Cash As Double, ByVal Checks As Double, ByVal CreditCard As Double, ByVal Tips As Double, ByVal EmployeeID As Integer)

        Dim gSQLString As String
        gSQLString = "Insert into rptTotalsEndOfDayTmpSingleEmployee ("
        gSQLString = gSQLString & "TransactionDate, "
        gSQLString = gSQLString & "Cash, "
        gSQLString = gSQLString & "Checks, "
        gSQLString = gSQLString & "CreditCard, "
        gSQLString = gSQLString & "Tips, "
        gSQLString = gSQLString & "EmployeeID"
        gSQLString = gSQLString & ") Values ( "
        gSQLString = gSQLString & "'" & TranslateDates.MakeUSDate(TransactionDate.ToShortDateString) & "',"
        gSQLString = gSQLString & "'" & Cash & "',"
        gSQLString = gSQLString & "'" & Checks & "',"
        gSQLString = gSQLString & "'" & CreditCard & "',"
        gSQLString = gSQLString & "" & Tips & ","
        gSQLString = gSQLString & "" & EmployeeID & ""
        gSQLString = gSQLString & ")"

        RunSQL(gSQLString, Me.Name.ToString & System.Reflection.MethodBase.GetCurrentMethod().Name)

    End Sub

    ''' <summary>
    ''' Recreates both report tables after btnGenerate_Click drops them. Each CREATE runs in its own
    ''' Try with an empty Catch, so a failure such as a table that already exists is ignored without
    ''' a log entry, and the second table is still attempted.
    ''' </summary>
    Sub CreateTables()
        Try
            Dim gConnection As New SqlServerCe.SqlCeConnection
            Dim gCommand As New SqlServerCe.SqlCeCommand
            gConnection = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            gConnection.Open()

            Dim strSQL As String
            strSQL = "CREATE TABLE rptTotalsEndOfDay ("
            strSQL = strSQL & "ID INTEGER IDENTITY(1,1) NOT NULL, "
            strSQL = strSQL & "TransactionDate datetime,"
            strSQL = strSQL & "Cash money,"
            strSQL = strSQL & "Checks money,"
            strSQL = strSQL & "CreditCard money,"
            strSQL = strSQL & "Tips money,"
            strSQL = strSQL & "BusinessName nvarchar(100),"
            strSQL = strSQL & "ReportName nvarchar(100),"
            ' Every caller in this form passes an empty string for Logo1.
            strSQL = strSQL & "Logo1 ntext"
            strSQL = strSQL & ")"
            gCommand = New SqlServerCe.SqlCeCommand(strSQL, gConnection)
            gCommand.ExecuteNonQuery()
            gConnection.Close()
        Catch ex As Exception

        End Try

        Try
            Dim gConnection As New SqlServerCe.SqlCeConnection
            Dim gCommand As New SqlServerCe.SqlCeCommand
            gConnection = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            gConnection.Open()

            Dim strSQL As String
            strSQL = "CREATE TABLE rptTotalsEndOfDayTmpSingleEmployee ("
            strSQL = strSQL & "ID INTEGER IDENTITY(1,1) NOT NULL, "
            strSQL = strSQL & "TransactionDate datetime,"
            strSQL = strSQL & "Cash money,"
            strSQL = strSQL & "Checks money,"
            strSQL = strSQL & "CreditCard money,"
            strSQL = strSQL & "Tips money,"
            strSQL = strSQL & "EmployeeID int,"
            strSQL = strSQL & "EmployeeID2 int"
            strSQL = strSQL & ")"
            gCommand = New SqlServerCe.SqlCeCommand(strSQL, gConnection)
            gCommand.ExecuteNonQuery()
            gConnection.Close()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the employee list with an All Employees entry of value 0 first, then each employee
    ''' whose AppID contains strPublicAppID, ordered by last name but shown by full name. The LIKE
    ''' pattern wraps the ID in % on both sides, so it matches anywhere inside AppID; the value is
    ''' passed as a parameter rather than pasted in.
    ''' </summary>
    Private Sub PopulateCombos()
        cmbEmployee.Items.Clear()
        cmbEmployee.Items.Add(New VDPair(0, "All Employees"))

        strSQL = "select ID, FullName, LastName from EmployeesMain where AppID LIKE @AppID order by LastName"

        Try
            Dim gConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            gConnection.Open()
            Dim gCommand As New SqlServerCe.SqlCeCommand(strSQL, gConnection)
            gCommand.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim gReader As SqlServerCe.SqlCeDataReader = gCommand.ExecuteReader()
            While gReader.Read
                ' Joining FullName to an empty string turns a null name into "", so the item can
                ' still be added.
                cmbEmployee.Items.Add(New VDPair(gReader("ID"), "" & gReader("FullName")))
            End While
            gReader.Close()
            gConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Keeps intEmployeeID in step with the chosen VDPair. If the cast or read fails, the exception
    ''' is swallowed and the previous ID stays.
    ''' </summary>
    Private Sub cmbEmployee_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEmployee.SelectedIndexChanged
        Try
            intEmployeeID = CType(Me.cmbEmployee.SelectedItem, VDPair).Value
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the report from scratch. Both tables are dropped and recreated so no earlier run's
    ''' rows remain, today's totals are written, and then the table adapter is pointed at the app's
    ''' connection and fills the dataset the viewer reads.
    ''' </summary>
    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click
        PublicDropTable("rptTotalsEndOfDay")
        PublicDropTable("rptTotalsEndOfDayTmpSingleEmployee")
        CreateTables()
        PauseTime(1)

        ' The branch is chosen by the combo's text, not by intEmployeeID.
        If cmbEmployee.Text = "All Employees" Then
            UpdateDataAllEmps()
        Else
            UpdateDataSingleEmployee()
        End If

        PauseTime(1)

        ' The adapter is given strPublicConnectionString at run time, so it reads the same
        ' database the rows were just written to.
        rptTotalsEndOfDayTableAdapter.Connection.ConnectionString = strPublicConnectionString
        rptTotalsEndOfDayTableAdapter.Fill(ReportViewerSqlCE.rptTotalsEndOfDay)
        ReportViewer1.RefreshReport()

    End Sub

End Class
