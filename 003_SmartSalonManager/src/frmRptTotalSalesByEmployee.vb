' Builds a total-sales-by-employee report from a scratch table that is rebuilt on each run. On
' load, the form resets the viewer and fills the employee combo. Generate then drops and recreates
' rptTotalSales and inserts one row per matching SalesMain sale through WriteReportInfo. It
' finally fills the viewer's dataset from that table and refreshes the report. The steps must run
' in that order, because the inserts need the new table and Fill reads what the inserts wrote.
' Errors in each database step are caught, so the report may show fewer rows rather than fail.
Imports System.Data.SqlServerCe

Public Class frmRptTotalSalesByEmployee

    ''' <summary>
    ''' Converts short date strings before they are written into SQL text by UpdateData and
    ''' WriteReportInfo.
    ''' </summary>
    Private TranslateDates As New TranslateDates

    ''' <summary>
    ''' CreateTables opens this connection. WriteReportInfo declares its own local connection of the
    ''' same name, which hides this field, but it does assign the shared cmd field.
    ''' </summary>
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim cmd2 As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder
    ''' <summary>
    ''' Only CreateBlankImage1 sets this flag, and nothing resets it. After one run with an invalid
    ''' logo, every later run on this form uses the blank image path.
    ''' </summary>
    Dim booCreatedBlankImage1 As Boolean
    ''' <summary>
    ''' PopulateCombos uses this field. WriteReportInfo and CreateTables each declare a local strSQL
    ''' instead.
    ''' </summary>
    Dim strSQL As String


    Private Sub frmRptTotalSalesByEmployee_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Lets the local report load images from outside the report. Each report row carries the
        ' logo as a file path.
        ReportViewer1.LocalReport.EnableExternalImages = True
        CancelButton = btnClose
        ReportViewer1.Clear()

        ClearFields()
        PopulateCombos()
        ReportViewer1.RefreshReport()

    End Sub
    Private Sub ClearFields()

        ' Start with no employee chosen. With none chosen, the report lists the sales that have
        ' no first employee.
        cmbEmployee.Text = ""
        cmbEmployee.Items.Clear()

    End Sub
    Private Sub PopulateCombos()
        ' The employee combo is filled with the employees, sorted by name; each item keeps the
        ' employee's ID.
        strSQL = "select ID, FullName from EmployeesMain where AppID LIKE @AppID order by FullName"
        Try
            Dim tmpConn As New SqlCeConnection(modPublicVars.strPublicConnectionString)
            tmpConn.Open()
            Dim tmpCmd As New SqlCeCommand(strSQL, tmpConn)
            ' AppID is matched as a substring, so employees whose AppID contains strPublicAppID
            ' anywhere are listed.
            tmpCmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim tmpdr As SqlCeDataReader
            tmpdr = tmpCmd.ExecuteReader


            While tmpdr.Read
                ' The ID becomes the pair's Value, which UpdateData reads back as the employee
                ' filter. Prefixing "" turns a DBNull name into an empty string.
                cmbEmployee.Items.Add(New VDPair(tmpdr.Item("ID"), "" & tmpdr.Item("FullName")))
            End While

            tmpdr.Close()
            tmpConn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Writes a plain white 230 by 180 bitmap to a fixed path, to stand in for a logo that fails
    ''' ValidateImage. There is no Try here, so a failed Save leaves the flag False and the
    ''' exception goes to the caller.
    ''' </summary>
    Private Sub CreateBlankImage1()
        Dim MyImage As New Bitmap(230, 180)
        Dim graphic1 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(MyImage)
        Dim MySolidBrush As New SolidBrush(Color.Red)
        Dim MySolidBrush2 As New SolidBrush(Color.Blue)
        Dim MySolidBrush3 As New SolidBrush(Color.Green)
        Dim MySolidBrush6 As New SolidBrush(Color.White)
        Dim MyPen As New Pen(Color.Black, 2)

        graphic1.FillRectangle(MySolidBrush6, 0, 0, 230, 180)

        ' UpdateData uses this same path as the logo whenever the flag below is set.
        MyImage.Save("c:\CalvaTor\tmpLogo1.bmp")
        MyPen.Dispose()
        MySolidBrush.Dispose()
        MySolidBrush2.Dispose()
        MySolidBrush3.Dispose()
        MySolidBrush6.Dispose()
        graphic1.Dispose()
        MyImage.Dispose()
        booCreatedBlankImage1 = True
    End Sub
    Private Sub UpdateData()
        Dim strLogo1 As String
        Dim strSQLSM As String
        Dim intEmployeeID As Integer

        Dim tmpConnSM As SqlCeConnection
        Dim tmpCmdSM As SqlCeCommand
        Dim tmpdrSM As SqlCeDataReader

        ' The blank bitmap takes precedence over strPublicLogo1 once it has been created.
        If booCreatedBlankImage1 = True Then
            strLogo1 = "c:\CalvaTor\tmpLogo1.bmp"
        Else
            strLogo1 = strPublicLogo1
        End If

        ' The chosen employee's ID; 0 when none is chosen.
        If TypeOf cmbEmployee.SelectedItem Is VDPair Then
            ' For example, an item built from ID 7 gives intEmployeeID 7, and the query then keeps
            ' only rows with EmployeeID1 = 7.
            intEmployeeID = CInt(DirectCast(cmbEmployee.SelectedItem, VDPair).Value)
        End If

        ' DateOfSale holds the day of the sale alone, so BETWEEN takes in both the start and the
        ' end date. A Nothing AppID becomes an empty string, and LIKE '%%' then matches
        ' every sale. Only the sales whose first employee is the chosen one are listed.
        strSQLSM = "select * from SalesMain where APPID LIKE '%' + @AppID + '%' and EmployeeID1=@EmployeeID and DateOfSale BETWEEN '" & TranslateDates.MakeUSDate(dtStartDate.Value.ToShortDateString) & "' AND '" & TranslateDates.MakeUSDate(dtEndDate.Value.ToShortDateString) & "'"

        Try
            tmpConnSM = New SqlCeConnection(strPublicConnectionString)

            tmpConnSM.Open()
            tmpCmdSM = New SqlCeCommand(strSQLSM, tmpConnSM)
            tmpCmdSM.Parameters.AddWithValue("@AppID", If(strPublicAppID, ""))
            tmpCmdSM.Parameters.AddWithValue("@EmployeeID", intEmployeeID)

            tmpdrSM = tmpCmdSM.ExecuteReader
            ' Each sale becomes one report row. Val turns an empty or DBNull amount into 0.
            While tmpdrSM.Read
                ' Val parses each amount, so "12.50" gives 12.5 and an empty string gives 0. The
                ' business name is read from settings again for every row.
                WriteReportInfo("" & tmpdrSM.Item("DateOfSale"), "" & tmpdrSM.Item("PaymentType"), Val("" & tmpdrSM.Item("TotalAmount")), Val("" & tmpdrSM.Item("TotalAmountWithTax")), Val("" & tmpdrSM.Item("GrossProfit")), Val("" & tmpdrSM.Item("NetProfit")), CStr(GetStringSetting("SettingsMain", "BusinessName")), strLogo1)
            End While

            ' On an exception, the Catch below logs it and skips these Close calls. Rows inserted
            ' before the error stay in rptTotalSales.
            tmpdrSM.Close()

            tmpConnSM.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Inserts one report row on its own connection, which it opens and closes per call. A failed
    ''' insert is logged, and the caller's loop goes on to the next sale.
    ''' </summary>
    Private Sub WriteReportInfo( _
                                ByVal DateOfSale As Date, _
                                ByVal PaymentType As String, _
                                ByVal SubTotal As Double, _
                                ByVal TotalWithTax As Double, _
                                ByVal GrossProfit As Double, _
                                ByVal NetProfit As Double, _
                                ByVal BusinessName As String, _
                                ByVal Logo1 As String _
                                    )

        Try
            Dim strSQL As String

            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            strSQL = "Insert into " & _
                    "rptTotalSales (" & _
                    "DateOfSale, " & _
                    "PaymentType, " & _
                    "SubTotal, " & _
                    "TotalWithTax, " & _
                    "GrossProfit, " & _
                    "NetProfit, " & _
                    "BusinessName," & _
                    "Logo1" & _
                    ") Values ( "

            ' Only the date is written into the SQL text, after TranslateDates.MakeUSDate. Every
            ' other value goes in as a parameter.
            strSQL += "'" & TranslateDates.MakeUSDate(DateOfSale.ToShortDateString) & "',"
            strSQL += "@PaymentType,"
            strSQL += "@SubTotal,"
            strSQL += "@TotalWithTax,"
            strSQL += "@GrossProfit,"
            strSQL += "@NetProfit,"
            strSQL += "@BusinessName,"
            strSQL += "@Logo1"

            strSQL += ")"
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@PaymentType", "" & PaymentType)
            cmd.Parameters.AddWithValue("@SubTotal", SubTotal)
            cmd.Parameters.AddWithValue("@TotalWithTax", TotalWithTax)
            cmd.Parameters.AddWithValue("@GrossProfit", GrossProfit)
            cmd.Parameters.AddWithValue("@NetProfit", NetProfit)
            ' If(x, "") stores an empty string in place of Nothing for both text columns.
            cmd.Parameters.AddWithValue("@BusinessName", If(BusinessName, ""))
            cmd.Parameters.AddWithValue("@Logo1", If(Logo1, ""))

            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Creates the rptTotalSales table that WriteReportInfo fills and the table adapter reads. The
    ''' ID column is an identity, so inserts leave it out.
    ''' </summary>
    Sub CreateTables()
        Try
            Dim strSQL As String

            strSQL = "CREATE TABLE rptTotalSales ("
            strSQL += "ID INTEGER IDENTITY(1,1) NOT NULL, "
            strSQL += "DateOfSale datetime,"
            strSQL += "PaymentType nvarchar(30),"
            strSQL += "SubTotal money,"
            strSQL += "TotalWithTax money,"
            strSQL += "GrossProfit money,"
            strSQL += "NetProfit money,"
            strSQL += "BusinessName nvarchar(50),"
            strSQL += "Logo1 ntext"
            strSQL += ")"

            'create report table
            cn = New SqlCeConnection(strPublicConnectionString)

            cn.Open()

            cmd = New SqlCeCommand(strSQL, cn)

            cmd.ExecuteNonQuery()
        Catch ex As Exception
        Finally
            ' Any error, such as the table already existing, is swallowed without logging. The
            ' shared connection is then closed here.
            If cn IsNot Nothing Then cn.Close()
        End Try

    End Sub


    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' The logo check must run before UpdateData, because UpdateData reads the flag that
    ''' CreateBlankImage1 sets.
    ''' </summary>
    Private Sub btnGenerate_Click(sender As Object, e As EventArgs) Handles btnGenerate.Click
        If Not ValidateImage(strPublicLogo1) Then
            CreateBlankImage1()
        End If

        ' Dropping first means each run shows only this run's sales, instead of adding them to
        ' rows left from earlier runs.
        PublicDropTable("rptTotalSales")

        CreateTables()
        PauseTime(1)

        UpdateData()

        PauseTime(1)
        ReportViewer1.LocalReport.EnableExternalImages = True
        ' Points the adapter at the same database the rows were just written to, before it fills
        ' the report dataset.
        Me.rptTotalSalesTableAdapter.Connection.ConnectionString = strPublicConnectionString
        Me.rptTotalSalesTableAdapter.Fill(Me.ReportViewerDataSet.rptTotalSales)

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
