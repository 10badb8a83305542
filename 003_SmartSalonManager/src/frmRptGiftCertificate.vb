' Shows a gift certificate report for the certificate picked at checkout. On load the form drops
' and re-creates the rptGiftCertificates table, then fills it with one row. That row is built from
' the business settings, the customer chosen on the sales ticket form and the gift certificate
' record. The table adapter then reads the table into the report's dataset and the viewer
' refreshes. The steps must run in that order, because the report shows only what the insert left
' in the table, and each database step logs its errors instead of throwing, so later steps go on
' with whatever values were already read.
Imports System.Data.SqlServerCe

Public Class frmRptGiftCertificate

    ''' <summary>
    ''' Helper whose MakeUSDate call formats the expiry date that is written into the insert text.
    ''' </summary>
    Dim TranslateDates As New TranslateDates
    Dim strSQL As String
    Dim intOrderID As Integer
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
    Dim strTaxName1 As String
    Dim strTaxName2 As String
    Dim strPaid As String
    Dim ds As DataSet
    Dim ds2 As DataSet
    Dim ds3 As DataSet
    Dim ds4 As DataSet
    Dim ds5 As DataSet
    Dim ds6 As DataSet
    ''' <summary>
    ''' Connection and command used by CreateTables; the other methods declare local ones with the
    ''' same names.
    ''' </summary>
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    ''' <summary>
    ''' Shared by both insert routines, so each call replaces the command left by the previous one.
    ''' </summary>
    Dim cmd2 As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder
    ''' <summary>
    ''' Set only after the blank logo bitmap has been saved successfully.
    ''' </summary>
    Dim booCreatedBlankImage1 As Boolean

    ''' <summary>
    ''' Writes a plain white 230 by 180 bitmap to a fixed path, for when the configured logo fails
    ''' validation.
    ''' </summary>
    Private Sub CreateBlankImage1()
        Dim bmpBlank As New Bitmap(230, 180)
        Dim blankGraphics As Graphics = Graphics.FromImage(bmpBlank)
        Dim myBrushRed As New System.Drawing.SolidBrush(Color.Red)
        Dim myBrushBlue As New System.Drawing.SolidBrush(Color.Blue)
        Dim myBrushGreen As New System.Drawing.SolidBrush(Color.Green)
        Dim myBrushWhite As New System.Drawing.SolidBrush(Color.White)
        Dim myPen As New Pen(Color.Black, 2)

        blankGraphics.FillRectangle(myBrushWhite, 0, 0, 230, 180)
        ' There is no Try here, so an exception from Save, for example when the folder is missing,
        ' reaches the Load handler and the report is not built.
        bmpBlank.Save("c:\CalvaTor\tmpLogo1.bmp")
        booCreatedBlankImage1 = True
    End Sub

    ''' <summary>
    ''' Gathers business, customer and certificate data in four independent Try blocks and inserts
    ''' one report row. If a block fails, its values keep their defaults: empty strings, zero for
    ''' the numbers and the default DateTime for the expiry.
    ''' </summary>
    Private Sub UpdaterptGiftCertificates()
        Dim DatePurchased As DateTime
        Dim datExpires As DateTime
        Dim dblAmount As Double
        Dim intCustomerID As Integer
        Dim intGiftCertNumber As Integer
        Dim intCurrentGiftCertNumber As Integer = CInt(modUtils.GetNumberSetting("Settings" & modPublicVars.strPublicAppInitials, "CurrentGiftCertNumber"))
        Dim strGiftCertItemCode As String
        Dim intTicketsMainID As Integer
        ' These locals hide the form fields of the same names, so the values read here never reach
        ' those fields.
        Dim strComBusinessName As String = ""
        Dim strComStreet As String = ""
        Dim strComCityStateZip As String = ""
        Dim strComPhone As String = ""
        Dim strComFax As String = ""
        Dim strComEmail As String = ""
        Dim strCustomerName As String = ""
        Dim strCustomerStreet As String = ""
        Dim strCustomerCityStateZip As String = ""
        Dim strCustomerPhone As String = ""
        'Business info
        Dim strSQLBusiness As String
        'Customer info
        Dim strSQL As String
        Try
            'Get business information
            strSQLBusiness = "select BusinessName, Street, City, State, PostalCode, Phone, EmailAddress from SettingsMain"
            Dim cnComBusiness As New SqlCeConnection(modPublicVars.strPublicConnectionString)
            cnComBusiness.Open()
            Dim cmdComBusiness As New SqlCeCommand(strSQLBusiness, cnComBusiness)
            Dim drComBusiness As SqlCeDataReader = cmdComBusiness.ExecuteReader
            ' Only the first row of SettingsMain is read; if the table is empty, every business
            ' value stays empty.
            If drComBusiness.Read Then
                strComBusinessName = "" & drComBusiness("BusinessName")
                strComStreet = "" & drComBusiness("Street")
                ' The pieces are joined as City, State PostalCode, so Springfield, IL and 62701
                ' become "Springfield, IL 62701".
                strComCityStateZip = "" & drComBusiness("City") & ", " & drComBusiness("State") & " " & drComBusiness("PostalCode")
                strComPhone = "" & drComBusiness("Phone")
                strComEmail = "" & drComBusiness("EmailAddress")
            End If
            drComBusiness.Close()
            cnComBusiness.Close()
        Catch ex As Exception
            modPublicVars.strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            modUtils.LogError(Me.Name.ToString & ": " & modPublicVars.strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Try
            'Get customer information
            strSQL = "select * from CustomersMain where ID=" & frmSalesTicketsMain.intCustomerID
            Dim cn As New SqlCeConnection(modPublicVars.strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                ' As for the business, "" turns an empty column into an empty string.
                strCustomerName = "" & dr("FullName")
                strCustomerStreet = "" & dr("Street")
                strCustomerCityStateZip = "" & dr("City") & ", " & dr("State") & " " & dr("PostalCode")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            modPublicVars.strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            modUtils.LogError(Me.Name.ToString & ": " & modPublicVars.strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Try
            'Get gift cert purchase information
            strSQL = "select * from GiftCerting where ID=" & frmSalesTicketsCheckOut.intGiftCertingID
            Dim cn As New SqlCeConnection(modPublicVars.strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                ' The values are assigned one by one, so a null column throws partway through.
                ' Fields already assigned keep their new values and the rest keep their defaults,
                ' including the amount.
                DatePurchased = dr("DatePurchased")
                datExpires = dr("Expires")
                strGiftCertItemCode = "" & dr("GiftCertItemCode")
                intCustomerID = dr("CustomerID")
                intTicketsMainID = dr("TicketsMainID")
                intGiftCertNumber = dr("GiftCertNumber")
                ' The price is looked up by the certificate's item code in GiftCertsMain rather
                ' than read from this record.
                dblAmount = GetGiftCertAmount(dr("GiftCertItemCode"))
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            modPublicVars.strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            modUtils.LogError(Me.Name.ToString & ": " & modPublicVars.strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Try
            Dim cn As New SqlCeConnection(modPublicVars.strPublicConnectionString)
            cn.Open()
            strSQL = "Insert into rptGiftCertificates ("
            strSQL = strSQL & "BusinessName, "
            strSQL = strSQL & "BusinessStreet, "
            strSQL = strSQL & "BusinessCityStatePostalCode, "
            ' Only the phone number is written into the phone and fax column.
            strSQL = strSQL & "BusinessPhoneFax, "
            strSQL = strSQL & "CustomerName, "
            strSQL = strSQL & "CustomerStreet, "
            strSQL = strSQL & "CustomerCityStatePostalCode, "
            strSQL = strSQL & "CurrentGiftCertNumber, "
            strSQL = strSQL & "Amount, "
            strSQL = strSQL & "Expires "
            strSQL = strSQL & ") Values ( "
            strSQL = strSQL & "@BusinessName,"
            strSQL = strSQL & "@BusinessStreet,"
            strSQL = strSQL & "@BusinessCityStatePostalCode,"
            strSQL = strSQL & "@BusinessPhoneFax,"
            strSQL = strSQL & "@CustomerName,"
            strSQL = strSQL & "@CustomerStreet,"
            strSQL = strSQL & "@CustomerCityStatePostalCode,"
            ' The certificate number goes into the SQL text, not into a parameter.
            strSQL = strSQL & "" & intGiftCertNumber & ","
            strSQL = strSQL & "@Amount,"
            ' The expiry is turned into a short date string, passed through MakeUSDate and quoted
            ' as a literal. If the certificate read failed, the default DateTime is what gets
            ' written.
            strSQL = strSQL & "'" & TranslateDates.MakeUSDate(datExpires.ToShortDateString) & "'"
            strSQL = strSQL & ")"
            cmd2 = New SqlCeCommand(strSQL, cn)
            cmd2.Parameters.AddWithValue("@BusinessName", "" & strComBusinessName)
            cmd2.Parameters.AddWithValue("@BusinessStreet", "" & strComStreet)
            cmd2.Parameters.AddWithValue("@BusinessCityStatePostalCode", "" & strComCityStateZip)
            cmd2.Parameters.AddWithValue("@BusinessPhoneFax", "" & strComPhone)
            cmd2.Parameters.AddWithValue("@CustomerName", "" & strCustomerName)
            cmd2.Parameters.AddWithValue("@CustomerStreet", "" & strCustomerStreet)
            cmd2.Parameters.AddWithValue("@CustomerCityStatePostalCode", "" & strCustomerCityStateZip)
            cmd2.Parameters.AddWithValue("@Amount", dblAmount)
            cmd2.ExecuteNonQuery()
        Catch ex As Exception
            modPublicVars.strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            modUtils.LogError(Me.Name.ToString & ": " & modPublicVars.strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Writes one report row from caller-supplied values. The street, certificate number, amount
    ''' and expiry are concatenated into the SQL text, and the other values go in as parameters.
    ''' </summary>
    Private Sub WriteReportInfo(ByVal BusinessName As String, _
    ByVal BusinessStreet As Integer, _
    ByVal BusinessCityStatePostalCode As String, _
    ByVal BusinessPhoneFax As String, _
    ByVal CustomerName As String, _
    ByVal CustomerStreet As String, _
    ByVal CustomerCityStatePostalCode As String, _
    ByVal CurrentGiftCertNumber As Integer, _
    ByVal Amount As Double, _
    ByVal Expires As DateTime)
        Try
            Dim strSQL As String
            Dim cn As New SqlCeConnection(modPublicVars.strPublicConnectionString)
            cn.Open()
            strSQL = "Insert into rptGiftCertificates ("
            strSQL = strSQL & "BusinessName, "
            strSQL = strSQL & "BusinessStreet, "
            strSQL = strSQL & "BusinessCityStatePostalCode, "
            strSQL = strSQL & "BusinessPhoneFax, "
            strSQL = strSQL & "CustomerName, "
            strSQL = strSQL & "CustomerStreet, "
            strSQL = strSQL & "CustomerCityStatePostalCode, "
            strSQL = strSQL & "CurrentGiftCertNumber, "
            strSQL = strSQL & "Amount, "
            strSQL = strSQL & "Expires "
            strSQL = strSQL & ") Values ( "
            strSQL = strSQL & "@BusinessName,"
            ' BusinessStreet is an Integer here, so the quoted value is its number as text.
            strSQL = strSQL & "'" & BusinessStreet & "',"
            strSQL = strSQL & "@BusinessCityStatePostalCode,"
            strSQL = strSQL & "@BusinessPhoneFax,"
            strSQL = strSQL & "@CustomerName,"
            strSQL = strSQL & "@CustomerStreet,"
            strSQL = strSQL & "@CustomerCityStatePostalCode,"
            strSQL = strSQL & "" & CurrentGiftCertNumber & ","
            strSQL = strSQL & "" & Amount & ","
            ' Expires is concatenated with its default string conversion, so the literal follows
            ' the current culture's date format.
            strSQL = strSQL & "'" & Expires & "'"
            strSQL = strSQL & ")"
            cmd2 = New SqlCeCommand(strSQL, cn)
            cmd2.Parameters.AddWithValue("@BusinessName", "" & BusinessName)
            cmd2.Parameters.AddWithValue("@BusinessCityStatePostalCode", "" & BusinessCityStatePostalCode)
            cmd2.Parameters.AddWithValue("@BusinessPhoneFax", "" & BusinessPhoneFax)
            cmd2.Parameters.AddWithValue("@CustomerName", "" & CustomerName)
            cmd2.Parameters.AddWithValue("@CustomerStreet", "" & CustomerStreet)
            cmd2.Parameters.AddWithValue("@CustomerCityStatePostalCode", "" & CustomerCityStatePostalCode)
            cmd2.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            modPublicVars.strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            modUtils.LogError(Me.Name.ToString & ": " & modPublicVars.strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the report table with an identity ID and every report column. It fails if the table
    ''' already exists, which is why Load drops it first. Any error is only logged.
    ''' </summary>
    Sub CreateTables()
        Try
            Dim strSQL As String = "CREATE TABLE rptGiftCertificates ("
            strSQL = strSQL & "ID INTEGER IDENTITY(1,1) NOT NULL, "
            strSQL = strSQL & "BusinessName nvarchar(50),"
            strSQL = strSQL & "BusinessStreet nvarchar(50),"
            strSQL = strSQL & "BusinessCityStatePostalCode nvarchar(50),"
            strSQL = strSQL & "BusinessPhoneFax nvarchar(50),"
            strSQL = strSQL & "BusinessEmailAddress nvarchar(50),"
            strSQL = strSQL & "BusinessWebsite nvarchar(50),"
            strSQL = strSQL & "CustomerName nvarchar(50),"
            strSQL = strSQL & "CustomerStreet nvarchar(50),"
            strSQL = strSQL & "CustomerCityStatePostalCode nvarchar(50),"
            strSQL = strSQL & "CustomerPhone nvarchar(50),"
            strSQL = strSQL & "CurrentGiftCertNumber int,"
            strSQL = strSQL & "Amount money,"
            strSQL = strSQL & "Expires datetime"
            strSQL = strSQL & ")"
            cn = New SqlCeConnection(modPublicVars.strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            modUtils.LogError(Me.Name.ToString & ": " & modPublicVars.strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' No return type is declared, so the result is an Object. It holds the Price column when a
    ''' matching item code exists, otherwise 0, which is also returned after a logged error.
    ''' </summary>
    Private Function GetGiftCertAmount(ByVal ItemCode As String)
        Dim dblAmount As Object = 0
        Try
            Dim strSQL As String = "select ID, Price from GiftCertsMain where ItemCode=@ItemCode"
            Dim cn As New SqlCeConnection(modPublicVars.strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@ItemCode", "" & ItemCode)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            ' Only the first matching row is used if several share an item code.
            If dr.Read Then
                dblAmount = dr("Price")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            modPublicVars.strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            modUtils.LogError(Me.Name.ToString & ": " & modPublicVars.strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        GetGiftCertAmount = dblAmount
    End Function

    Private Sub frmRptGiftCertificate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReportViewer1.Clear()
        ' A blank image is created only when the configured logo fails validation.
        If modUtils2.ValidateImage(modPublicVars.strPublicLogo1) = False Then CreateBlankImage1()
        ' External images must be enabled for the report to load a logo from a file path.
        ReportViewer1.LocalReport.EnableExternalImages = True
        Me.CancelButton = btnClose
        ' Dropping and re-creating the table means each opening of the form shows only the
        ' certificate inserted below.
        modUtils.PublicDropTable("rptGiftCertificates")
        CreateTables()
        modUtils.PauseTime(1)
        UpdaterptGiftCertificates()
        modUtils.PauseTime(1)

        ' The adapter is pointed at the same connection string used for the insert, so Fill reads
        ' the row just written.
        rptGiftCertificatesTableAdapter.Connection.ConnectionString = modPublicVars.strPublicConnectionString
        rptGiftCertificatesTableAdapter.Fill(Me.ReportViewerSqlCE.rptGiftCertificates)

        ' Refresh runs last, so the viewer renders the dataset after Fill has loaded it.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
