' Builds a printable return receipt. On load it drops and recreates the scratch table rptReturn
' and reads the logo paths from settings. When a stored logo fails validation it writes a white
' placeholder bitmap in its place. It then gathers company, customer, return header and return
' item data and inserts one rptReturn row per returned item, repeating the shared header values on
' every row. The report viewer's table adapter fills from rptReturn and refreshes. The steps share
' the form fields strLogo2, strLogo3 and the two blank-image flags, so GetLogos and the
' blank-image routines must run before UpdaterptReturn.
Imports System.Data.SqlServerCe
Imports System.IO


Public Class frmRptReturn
    ''' <summary>
    ''' Used only in WriteReportInfo, which passes DatePrinted through its MakeUSDate method before
    ''' storing it.
    ''' </summary>
    Dim TranslateDates As New TranslateDates
    Dim strSQL As String
    ''' <summary>
    ''' Set once on load from frmSalesTicketsMain and used as the key in both the ReturnsMain and
    ''' ReturnsItems queries.
    ''' </summary>
    Dim intReturnsMainID As Integer
    Dim intOrderNumber As Integer
    Dim intCustomerID As Integer

    Dim strComBusinessName As String
    Dim strComStreet As String
    Dim strComCityStateZip As String
    Dim strComPhone As String
    Dim strComFax As String
    Dim strComEmail As String
    Dim strVIN As String
    Dim strMileage As String
    Dim strReportType As String
    Dim strNotes As String
    Dim strFooterText As String
    Dim strTaxName1, strTaxName2, strPaid As String

    Dim ds As DataSet
    Dim ds2 As DataSet
    Dim ds3 As DataSet
    Dim ds4 As DataSet
    Dim ds5 As DataSet
    Dim ds6 As DataSet

    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim cmd2 As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder
    ''' <summary>
    ''' Each flag is set True only after its placeholder bitmap has been saved. UpdaterptReturn then
    ''' swaps the matching logo field for the placeholder's path.
    ''' </summary>
    Dim booCreatedBlankImage1 As Boolean
    Dim booCreatedBlankImage2 As Boolean
    ''' <summary>
    ''' Holds the SettingsMain Logo1 path. strLogo3 holds the Logo2 path, so the field suffix is one
    ''' higher than the column it mirrors.
    ''' </summary>
    Dim strLogo2 As String
    Dim strLogo3 As String

    ''' <summary>
    ''' Order matters: the table must exist before rows are inserted, logo paths must be read before
    ''' they are validated, and the rows must be written before Fill runs, or the viewer shows stale
    ''' or empty data.
    ''' </summary>
    Private Sub frmRptReturn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The flags are reset on each load so a placeholder made on an earlier open does not
        ' redirect the logo paths.
        booCreatedBlankImage1 = False
        booCreatedBlankImage2 = False

        Me.CancelButton = btnClose
        ' The return to print is read from the other form at load time, so that form must have set
        ' intReturnMainID before this one is shown.
        Me.intReturnsMainID = frmSalesTicketsMain.intReturnMainID

        ' Dropping and recreating the table empties it, so rows from a previously printed return
        ' never appear on this report.
        PublicDropTable("rptReturn")
        CreateTables()

        PauseTime(1)

        GetLogos()

        ' A logo path that fails ValidateImage is replaced by a generated white image, so the
        ' report always gets a path to a file that exists.
        If modUtils2.ValidateImage(strLogo2) = False Then
            CreateBlankImage1()
        End If

        If modUtils2.ValidateImage(strLogo3) = False Then
            CreateBlankImage2()
        End If

        UpdaterptReturn()
        PauseTime(1)

        ' The adapter's connection string is set at runtime so it reads the same database that
        ' UpdaterptReturn just wrote to.
        Me.rptReturnTableAdapter.Connection.ConnectionString = strPublicConnectionString
        Me.rptReturnTableAdapter.Fill(Me.ReportViewerSqlCE.rptReturn)
        Me.ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Creates a 230 by 180 all-white bitmap as the first placeholder logo. Only the white brush
    ''' draws anything; the other brushes and the pen are created and disposed without use.
    ''' </summary>
    Private Sub CreateBlankImage1()
        Dim bmp As New Bitmap(230, 180)
        Dim gr As Graphics = Graphics.FromImage(bmp)
        Dim vermillionBrush As New SolidBrush(Color.Red)
        Dim blueBrush As New SolidBrush(Color.Blue)
        Dim greenBrush As New SolidBrush(Color.Green)
        Dim whiteBrush As New SolidBrush(Color.White)
        Dim pen As New Pen(Color.Black, 2)

        ' Do your graphics in here
        gr.FillRectangle(whiteBrush, 0, 0, 230, 180)
        ' Save writes to a fixed absolute path and fails if the folder does not exist. In that
        ' case the flag below is never set.
        bmp.Save("c:\CalvaTor\tmpLogo1.bmp")
        pen.Dispose()
        whiteBrush.Dispose()
        greenBrush.Dispose()
        blueBrush.Dispose()
        vermillionBrush.Dispose()
        gr.Dispose()
        bmp.Dispose()
        booCreatedBlankImage1 = True
    End Sub

    ''' <summary>
    ''' Same as CreateBlankImage1, but writes the second placeholder file and sets the second flag.
    ''' </summary>
    Private Sub CreateBlankImage2()
        Dim bmp As New Bitmap(230, 180)
        Dim gr As Graphics = Graphics.FromImage(bmp)
        Dim vermillionBrush As New SolidBrush(Color.Red)
        Dim blueBrush As New SolidBrush(Color.Blue)
        Dim greenBrush As New SolidBrush(Color.Green)
        Dim whiteBrush As New SolidBrush(Color.White)
        Dim pen As New Pen(Color.Black, 2)

        ' Do your graphics in here
        gr.FillRectangle(whiteBrush, 0, 0, 230, 180)
        bmp.Save("c:\CalvaTor\tmpLogo2.bmp")
        pen.Dispose()
        whiteBrush.Dispose()
        greenBrush.Dispose()
        blueBrush.Dispose()
        vermillionBrush.Dispose()
        gr.Dispose()
        bmp.Dispose()
        booCreatedBlankImage2 = True
    End Sub

    ''' <summary>
    ''' Reads the whole file into a byte array and prepares an UPDATE with no WHERE clause on the
    ''' rptReturn table suffixed with strPublicLoginID, so it targets every row. Errors are shown in
    ''' a message box instead of being logged.
    ''' </summary>
    Private Sub StoreImageToDB(ByVal FileName As String)
        Dim cnImage As New System.Data.SqlServerCe.SqlCeConnection(strPublicConnectionString)
        Dim cmd As New System.Data.SqlServerCe.SqlCeCommand("UPDATE rptReturn" & strPublicLoginID & " SET Logo1=@ImageData", cn)
        Dim ImageDataParam As System.Data.SqlServerCe.SqlCeParameter = New System.Data.SqlServerCe.SqlCeParameter("@ImageData", SqlDbType.Image)
        Dim ImageByteArray() As Byte = System.IO.File.ReadAllBytes(FileName)
        cmd.Parameters.Add(ImageDataParam)
        Try
            cnImage.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The connection is closed in Finally so it is released whether or not the update
            ' throws.
            cnImage.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes a 200 by 200 white bitmap to a relative file name, which resolves against the
    ''' process's current working directory.
    ''' </summary>
    Private Sub CreateBlankImage()
        Dim bmp As New Bitmap(200, 200)
        Dim gr As Graphics = Graphics.FromImage(bmp)
        Dim vermillionBrush As New SolidBrush(Color.Red)
        Dim blueBrush As New SolidBrush(Color.Blue)
        Dim greenBrush As New SolidBrush(Color.Green)
        Dim whiteBrush As New SolidBrush(Color.White)
        Dim pen As New Pen(Color.Black, 2)

        ' Do your graphics in here
        gr.FillRectangle(whiteBrush, 0, 0, 200, 200)
        bmp.Save("tmpLogo.bmp")

    End Sub

    Private Sub GetSettingStuff()

    End Sub

    ''' <summary>
    ''' Collects all report data and inserts the item rows. Each lookup sits in its own Try block
    ''' that logs and continues, so a failed lookup leaves that section's strings empty or its
    ''' amounts at zero while the later steps still run.
    ''' </summary>
    Private Sub UpdaterptReturn()
        ' Captured once so every item row carries the same DatePrinted value.
        Dim dtDateCreated As DateTime = DateTime.Now

        'Get Images
        If booCreatedBlankImage1 = True Then strLogo2 = "c:\CalvaTor\tmpLogo1.bmp"
        ' When a placeholder was generated, the logo field is pointed at it. These two fields are
        ' the logo values passed into every inserted row.
        If booCreatedBlankImage2 = True Then strLogo3 = "c:\CalvaTor\tmpLogo2.bmp"

        'Get Order Number
        Dim intOrderNumber As Integer

        ' This local shadows the form field of the same name.
        intOrderNumber = GetNumberSetting("Settings" & strPublicAppInitials, "CurrentPaymentReceiptNumber")
        strFooterText = GetStringSetting("Settings" & strPublicAppInitials, "CurrentReturnNumber")

        'Get Company Name
        Dim strCoName As String = ""
        Dim strCoStreet As String
        Dim strCoCityStateZip As String
        Dim strCoPhone As String
        Dim strCoMC As String
        Dim strCoEmail As String
        Dim strCoWebsite As String
        strCoStreet = ""
        strCoCityStateZip = ""
        strCoPhone = ""
        strCoMC = ""
        strCoEmail = ""
        strCoWebsite = ""

        'Customer Info
        Dim strCustomerName As String = ""
        Dim strCustomerStreet As String = ""
        Dim strCustomerCityStateZip As String = ""
        Dim strCustomerEmail As String = ""

        'Sales
        Dim strYear As String = ""
        Dim strVIN As String = ""
        Dim strLicense As String = ""

        Dim strJobSymptoms As String = ""
        Dim strReturnFooter As String

        'GET INFORMATION FROM SETTINGS MAIN   
        Try
            Dim strSQL As String
            Dim cn As SqlCeConnection
            Dim cmd As SqlCeCommand
            Dim dr As SqlCeDataReader
            ' Only the first SettingsMain row is read; the table is treated as holding a single
            ' company record.
            strSQL = "select * from SettingsMain"
            cn = New SqlCeConnection(strPublicConnectionString)
            dr = Nothing
            Try
                cn.Open()
                cmd = New SqlCeCommand(strSQL, cn)
                dr = cmd.ExecuteReader
                If dr.Read Then
                    ' Concatenating with "" turns a NULL column into an empty string instead of
                    ' throwing.
                    strCoName = "" & dr.Item("BusinessName")
                    strCoStreet = "" & dr.Item("Street")
                    ' For example, City "Austin", State "TX" and PostalCode "78701" give "Austin,
                    ' TX 78701". If all three are NULL, the result is still ", " plus a trailing
                    ' space.
                    strCoCityStateZip = "" & dr.Item("City") & ", " & dr.Item("State") & " " & dr.Item("PostalCode")
                    strCoPhone = "" & dr.Item("Phone")
                    strCoEmail = "" & dr.Item("EmailAddress")
                End If
            Finally
                ' dr was preset to Nothing, so this check keeps Finally from failing when Open or
                ' ExecuteReader threw before a reader existed.
                If dr IsNot Nothing Then dr.Close()
                cn.Close()
            End Try
        Catch ex As Exception
            ' The method name goes into the shared strPublicProcedureName before logging, so the
            ' log line reads form name, method name and then the message.
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Dim strLogo1 As String
        If booCreatedBlankImage1 = True Then
            strLogo1 = "c:\CalvaTor\tmpLogo1.bmp"
        Else
            strLogo1 = strLogo2
        End If

        Dim strLogo10 As String
        If booCreatedBlankImage2 = True Then
            strLogo10 = "c:\CalvaTor\tmpLogo2.bmp"
        Else
            strLogo10 = strLogo3
        End If

        If IsDBNull(GetStringSetting("Settings" & strPublicAppInitials, "ReturnFooter")) Then
            strReturnFooter = ""
        Else
            ' strReturnFooter holds the ReturnFooter setting and is passed as the Footer argument.
            strReturnFooter = GetStringSetting("Settings" & strPublicAppInitials, "ReturnFooter")
        End If

        ' The current return number is read and the stored setting is advanced before any rows are
        ' written. For example, a setting of 57 puts 57 on every row and leaves 58 stored. Each
        ' load of this form uses up one number, even if the later reads fail.
        Dim intTempOrderNumber As Integer
        intTempOrderNumber = GetNumberSetting("Settings" & strPublicAppInitials, "CurrentReturnNumber")
        IncrementOrderNumber("CurrentReturnNumber", intTempOrderNumber + 1)

        'GET CUSTOMER INFORMATION FROM CUSTOMER TABLE
        Try
            Dim strSQL As String
            Dim cn As SqlCeConnection
            Dim cmd As SqlCeCommand
            Dim dr As SqlCeDataReader
            ' The customer ID is read from frmSalesTicketsMain when this query runs, and its value
            ' is concatenated into the SQL text.
            strSQL = "select * from CustomersMain where ID=" & frmSalesTicketsMain.intReturnCustomerID
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader
            If dr.Read Then
                strCustomerStreet = modUtils.FormatForOrderReport("" & dr.Item("Street"))
                ' City, state and postal code are joined in the same "City, State Postal" form as
                ' the company address before formatting.
                strCustomerCityStateZip = modUtils.FormatForOrderReport(dr.Item("City") & ", " & dr.Item("State") & " " & dr.Item("PostalCode"))
                strCustomerEmail = modUtils.FormatForOrderReport("" & dr.Item("Email"))
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        'Get Customer Info
        Dim dblAmount, dblTax1Amount, dblTax2Amount, dblTotal As Double

        ' The return header supplies the customer name and the totals. Val reads the leading
        ' numeric text using a period as the decimal separator, so "12.50" gives 12.5, and a NULL
        ' (made "" by the concatenation) gives 0.
        Try
            Dim strSQL As String
            Dim cn As SqlCeConnection
            Dim cmd As SqlCeCommand
            Dim dr As SqlCeDataReader
            ' The table name carries the application-initials suffix, and only the first matching
            ' row is used.
            strSQL = "select * from ReturnsMain" & strPublicAppInitials & " where ID=" & intReturnsMainID
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader
            If dr.Read Then
                ' The customer name comes from the return record, not from CustomersMain.
                strCustomerName = modUtils.FormatForOrderReport(dr.Item("CustomerName"))
                dblAmount = Val("" & dr.Item("ItemsAmount"))
                dblTax1Amount = Val("" & dr.Item("Tax1Amount"))
                ' dblTax2Amount holds Tax2Amount and is written to the TTLTax2 column.
                dblTax2Amount = Val("" & dr.Item("Tax2Amount"))
                dblTotal = Val("" & dr.Item("TotalAmount"))
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        'GET ALL SALES ITEMS AND ADD TO REPORT
        Try
            Dim strSQL As String
            Dim strNotes As String = ""
            Dim cn As SqlCeConnection
            Dim cmd As SqlCeCommand
            Dim dr As SqlCeDataReader

            ' If the return has no items, no rows are inserted and the report comes out empty.
            strSQL = "select * from ReturnsItems" & strPublicAppInitials & " where ReturnMainID=" & intReturnsMainID
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader
            ' Each item becomes one inserted row. WriteReportInfo opens its own connection per
            ' call while this reader's connection stays open. The item's TotalPrice is passed both
            ' as TTLParts and as ExtendedPrice, and the header tax and grand totals repeat on
            ' every row.
            While dr.Read
                'Add to return report
                WriteReportInfo("Products", intReturnsMainID, dtDateCreated, intTempOrderNumber,
                                    strCoName, strCoStreet,
                                    strCoCityStateZip, strCoPhone, strCoEmail, strCoWebsite, strCustomerName,
                                    strCustomerStreet, strCustomerCityStateZip, strCustomerEmail, strYear, strVIN, strLicense,
                                    "", strTaxName1, strTaxName2, 0, Val("" & dr.Item("TotalPrice")),
                                    0, 0, 0, dblTax1Amount, dblTax2Amount, dblTotal,
                                    strJobSymptoms, strPaid, strReturnFooter, "" & dr.Item("ItemCode"), "" & dr.Item("ItemName"), Val("" & dr.Item("TotalPrice")), Val("" & dr.Item("SinglePrice")), Val("" & dr.Item("Qty")), strLogo2, strLogo3)
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try


    End Sub

    ''' <summary>
    ''' Inserts one row into rptReturn. Only some arguments become columns: YearMakeModel, VIN,
    ''' License, Mileage, TTLSublets, TTLFuelOil, TTLMiscItems, Symptoms, Tax1Name, Tax2Name and
    ''' OrderID are accepted but not written.
    ''' </summary>
    Private Sub WriteReportInfo(ByVal ItemType As String, ByVal OrderID As Integer, ByVal DatePrinted As DateTime, ByVal OrderNumber As Integer, ByVal BusinessName As String,
                    ByVal BusinessStreet As String, ByVal BusinessCityStatePostalCode As String, ByVal BusinessPhoneFax As String, ByVal BusinessEmailAddress As String,
                    ByVal BusinessWebsite As String, ByVal CustomerName As String, ByVal CustomerStreet As String, ByVal CustomerCityStatePostalCode As String,
                    ByVal CustomerEmail As String, ByVal YearMakeModel As String, ByVal VIN As String, ByVal License As String, ByVal Mileage As String,
                    ByVal Tax1Name As String, ByVal Tax2Name As String, ByVal TTLServices As Double, ByVal TTLParts As Double, ByVal TTLSublets As Double, ByVal TTLFuelOil As Double,
                    ByVal TTLMiscItems As Double, ByVal TTLTax1 As Double, ByVal TTLTax2 As Double, ByVal TTLTTL As Double, ByVal Symptoms As String, ByVal PaidText As String,
                    ByVal Footer As String, ByVal ItemCode As String, ByVal ItemName As String, ByVal ExtendedPrice As Double, ByVal SinglePrice As Double, ByVal Qty As Double,
                    ByVal Logo1 As String, ByVal Logo2 As String)
        'This sub only writes information to the rptReturn table. It does not 
        'print anything.

        Dim StrSql As String

        Dim cn As New SqlCeConnection(strPublicConnectionString)
        Try
            cn.Open()
            ' The column list and the VALUES list are built in matching order. Adding a column
            ' means changing both lists, adding a parameter below and adding the column in
            ' CreateTables.
            StrSql = "Insert into rptReturn ("
            StrSql = StrSql & "DatePrinted, "
            StrSql = StrSql & "OrderNumber, "
            StrSql = StrSql & "BusinessName, "
            StrSql = StrSql & "BusinessStreet, "
            StrSql = StrSql & "BusinessCityStatePostalCode, "
            StrSql = StrSql & "BusinessPhoneFax, "
            StrSql = StrSql & "BusinessEmailAddress, "
            StrSql = StrSql & "BusinessWebsite, "
            StrSql = StrSql & "CustomerName, "
            StrSql = StrSql & "CustomerStreet, "
            StrSql = StrSql & "CustomerCityStatePostalCode, "
            StrSql = StrSql & "CustomerEmail, "
            StrSql = StrSql & "Tax1Name, "
            StrSql = StrSql & "Tax2Name, "
            StrSql = StrSql & "TTLServices, "
            StrSql = StrSql & "TTLProducts, "
            StrSql = StrSql & "TTLTax1, "
            StrSql = StrSql & "TTLTax2, "
            StrSql = StrSql & "TTLTTL, "
            StrSql = StrSql & "PaidText, "
            StrSql = StrSql & "Footer, "
            StrSql = StrSql & "ItemCode, "
            StrSql = StrSql & "ItemName, "
            StrSql = StrSql & "TotalPrice, "
            StrSql = StrSql & "SinglePrice, "
            StrSql = StrSql & "Qty, "
            StrSql = StrSql & "Notes, "
            StrSql = StrSql & "OrderType, "
            StrSql = StrSql & "Logo1, "
            StrSql = StrSql & "Logo2 "
            StrSql = StrSql & ") Values ( "
            StrSql = StrSql & "@DatePrinted,"
            StrSql = StrSql & "@OrderNumber,"
            StrSql = StrSql & "@BusinessName,"
            StrSql = StrSql & "@BusinessStreet,"
            StrSql = StrSql & "@BusinessCityStatePostalCode,"
            StrSql = StrSql & "@BusinessPhoneFax,"
            StrSql = StrSql & "@BusinessEmailAddress,"
            StrSql = StrSql & "@BusinessWebsite,"
            StrSql = StrSql & "@CustomerName,"
            StrSql = StrSql & "@CustomerStreet,"
            StrSql = StrSql & "@CustomerCityStatePostalCode,"
            StrSql = StrSql & "@CustomerEmail,"
            StrSql = StrSql & "@Tax1Name,"
            StrSql = StrSql & "@Tax2Name,"
            StrSql = StrSql & "@TTLServices,"
            StrSql = StrSql & "@TTLProducts,"
            StrSql = StrSql & "@TTLTax1,"
            StrSql = StrSql & "@TTLTax2,"
            StrSql = StrSql & "@TTLTTL,"
            StrSql = StrSql & "@PaidText,"
            StrSql = StrSql & "@Footer,"
            StrSql = StrSql & "@ItemCode,"
            StrSql = StrSql & "@ItemName,"
            StrSql = StrSql & "@TotalPrice,"
            StrSql = StrSql & "@SinglePrice,"
            StrSql = StrSql & "@Qty,"
            StrSql = StrSql & "@Notes,"
            StrSql = StrSql & "@OrderType,"
            StrSql = StrSql & "@Logo1,"
            StrSql = StrSql & "@Logo2"
            StrSql = StrSql & ")"

            ' The command is stored in the form field cmd2, so it is replaced on every call.
            cmd2 = New SqlCeCommand(StrSql, cn)
            ' ToShortDateString drops the time of day, so DatePrinted holds only the date after
            ' MakeUSDate converts it.
            cmd2.Parameters.AddWithValue("@DatePrinted", TranslateDates.MakeUSDate(DatePrinted.ToShortDateString))
            cmd2.Parameters.AddWithValue("@OrderNumber", OrderNumber)
            cmd2.Parameters.AddWithValue("@BusinessName", "" & BusinessName)
            cmd2.Parameters.AddWithValue("@BusinessStreet", "" & BusinessStreet)
            cmd2.Parameters.AddWithValue("@BusinessCityStatePostalCode", "" & BusinessCityStatePostalCode)
            cmd2.Parameters.AddWithValue("@BusinessPhoneFax", "" & BusinessPhoneFax)
            cmd2.Parameters.AddWithValue("@BusinessEmailAddress", "" & BusinessEmailAddress)
            cmd2.Parameters.AddWithValue("@BusinessWebsite", "" & BusinessWebsite)
            cmd2.Parameters.AddWithValue("@CustomerName", "" & CustomerName)
            cmd2.Parameters.AddWithValue("@CustomerStreet", "" & CustomerStreet)
            cmd2.Parameters.AddWithValue("@CustomerCityStatePostalCode", "" & CustomerCityStatePostalCode)
            cmd2.Parameters.AddWithValue("@CustomerEmail", "" & CustomerEmail)
            ' Tax names come from the form fields strTaxName1 and strTaxName2, not from the
            ' Tax1Name and Tax2Name arguments; Notes likewise comes from the form field strNotes.
            cmd2.Parameters.AddWithValue("@Tax1Name", "" & strTaxName1)
            cmd2.Parameters.AddWithValue("@Tax2Name", "" & strTaxName2)
            cmd2.Parameters.AddWithValue("@TTLServices", TTLServices)
            ' The TTLProducts column receives the TTLParts argument. From UpdaterptReturn that is
            ' the single item's TotalPrice, so an item at 3 times 4.00 stores 12 here and in
            ' TotalPrice.
            cmd2.Parameters.AddWithValue("@TTLProducts", TTLParts)
            cmd2.Parameters.AddWithValue("@TTLTax1", TTLTax1)
            cmd2.Parameters.AddWithValue("@TTLTax2", TTLTax2)
            cmd2.Parameters.AddWithValue("@TTLTTL", TTLTTL)
            cmd2.Parameters.AddWithValue("@PaidText", "" & PaidText)
            cmd2.Parameters.AddWithValue("@Footer", "" & Footer)
            cmd2.Parameters.AddWithValue("@ItemCode", "" & ItemCode)
            cmd2.Parameters.AddWithValue("@ItemName", "" & ItemName)
            cmd2.Parameters.AddWithValue("@TotalPrice", ExtendedPrice)
            cmd2.Parameters.AddWithValue("@SinglePrice", SinglePrice)
            cmd2.Parameters.AddWithValue("@Qty", Qty)
            cmd2.Parameters.AddWithValue("@Notes", "" & strNotes)
            ' The order type comes from the shared strPublicOrderType, not from an argument.
            cmd2.Parameters.AddWithValue("@OrderType", "" & strPublicOrderType)
            cmd2.Parameters.AddWithValue("@Logo1", "" & Logo1)
            cmd2.Parameters.AddWithValue("@Logo2", "" & Logo2)

            cmd2.ExecuteNonQuery()
            ' Close runs again in Finally; closing an already closed connection does nothing, so
            ' the repeat is harmless.
            cn.Close()

        Catch ex As Exception
            ' Errors are logged and not rethrown, so a failed insert drops that one item and the
            ' caller moves on to the next.
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            cn.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Defines the rptReturn schema the report reads. Text columns are mostly nvarchar(50) and the
    ''' tax names are nvarchar(15), so longer values make that row's insert fail and get logged. Qty
    ''' is money, which allows fractional quantities.
    ''' </summary>
    Public Sub CreateTables()
        Dim StrSql As String

        Try
            StrSql = "CREATE TABLE rptReturn ("
            ' ID is an identity column that numbers the rows in insertion order, starting at 1.
            StrSql = StrSql & "ID INTEGER IDENTITY(1,1) NOT NULL, "
            StrSql = StrSql & "DatePrinted datetime,"
            StrSql = StrSql & "BusinessName nvarchar(50),"
            StrSql = StrSql & "BusinessStreet nvarchar(50),"
            StrSql = StrSql & "BusinessCityStatePostalCode nvarchar(50),"
            StrSql = StrSql & "BusinessPhoneFax nvarchar(50),"
            StrSql = StrSql & "BusinessEmailAddress nvarchar(50),"
            StrSql = StrSql & "BusinessWebsite nvarchar(50),"
            StrSql = StrSql & "CustomerName nvarchar(50),"
            StrSql = StrSql & "CustomerStreet nvarchar(50),"
            StrSql = StrSql & "CustomerCityStatePostalCode nvarchar(50),"
            StrSql = StrSql & "CustomerEmail nvarchar(50),"
            StrSql = StrSql & "TTLProducts money,"
            StrSql = StrSql & "TTlServices money,"
            StrSql = StrSql & "TTLTax1 money,"
            StrSql = StrSql & "TTLTax2 money,"
            StrSql = StrSql & "TTLTTL money,"
            StrSql = StrSql & "PaidText nvarchar(50),"
            StrSql = StrSql & "Tax1Name nvarchar(15),"
            StrSql = StrSql & "Tax2Name nvarchar(15),"
            StrSql = StrSql & "Footer ntext,"
            StrSql = StrSql & "OrderNumber int,"
            StrSql = StrSql & "Qty money,"
            StrSql = StrSql & "ItemCode nvarchar(50),"
            StrSql = StrSql & "ItemName nvarchar(50),"
            StrSql = StrSql & "SinglePrice money,"
            StrSql = StrSql & "TotalPrice money,"
            StrSql = StrSql & "Notes ntext,"
            StrSql = StrSql & "OrderType nvarchar(20),"
            StrSql = StrSql & "Logo1 ntext,"
            StrSql = StrSql & "Logo2 ntext)"
            ' This uses the form-level cn and cmd fields rather than locals.
            cn = New SqlCeConnection(strPublicConnectionString)
            cmd = New SqlCeCommand(StrSql, cn)
            cn.Open()

            cmd = New SqlCeCommand(StrSql, cn)
            ' Any failure here, such as the table already existing, is swallowed by the empty
            ' Catch and the load carries on.
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        Finally
            ' The check avoids a null reference when the failure happened before cn was assigned.
            If cn IsNot Nothing Then cn.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Esc also triggers this, because the load handler makes btnClose the form's CancelButton.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads both logo paths from the first SettingsMain row into the form fields that the load
    ''' handler validates next. On an error both fields keep their previous values.
    ''' </summary>
    Private Sub GetLogos()
        'Get logo paths from settings
        Try
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader
            Dim strSQL As String = "select ID, Logo1, Logo2 from SettingsMain"
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader

            If dr.Read Then
                ' Concatenating with "" turns a NULL path into an empty string before validation.
                strLogo2 = "" & dr.Item("Logo1")
                strLogo3 = "" & dr.Item("Logo2")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

End Class
