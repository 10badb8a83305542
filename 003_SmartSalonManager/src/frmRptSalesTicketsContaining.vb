' Builds a local report of the sales tickets that contain a chosen service or product. On load,
' the form picks the item type from the public report name and lists the items of that type.
' Generate drops and recreates the rptSalesTicketsContaining table, fills it, then binds the
' report viewer to it. Filling walks the SalesMain rows in the date range, keeps each sale that
' has a SalesItems line named like the combo text, and writes that sale's lines of the current
' type as report rows. UpdateData hands the sale date and customer to GetItemInfo through form
' fields, so it sets them before each call.
Imports System.Data.SqlServerCe

Public Class frmRptSalesTicketsContaining
    Dim TranslateDates As New TranslateDates
    ''' <summary>
    ''' Set for each matching sale in UpdateData and read by GetItemInfo, so they hold only the sale
    ''' being written.
    ''' </summary>
    Dim strSalesDate As String
    Dim strCustomer As String
    Dim strItemItemName As String
    Dim intItemQty As Integer
    Dim intItemID As Integer
    Dim dblItemPrice As Double
    ''' <summary>
    ''' Set to Services or Products in the Load handler and used as the ItemType filter in
    ''' GetItemInfo.
    ''' </summary>
    Dim strItemType As String

    Private Sub UpdateData()
        ' The range runs from the chosen start through the end date, both bounds inclusive under
        ' BETWEEN. For example, 5 to 10 March queries 5 March to 10 March. Dates are passed
        ' through MakeUSDate and inlined as text, while the app ID is a parameter.
        Dim strSQL As String = "select * from SalesMain where AppID LIKE @AppID" & _
                                " AND DateOfSale BETWEEN '" & _
                                TranslateDates.MakeUSDate(dtStartDate.Value.ToShortDateString) & "' and '" & _
                                TranslateDates.MakeUSDate(dtEndDate.Value.ToShortDateString) & "' order by DateOfSale"
        Try
            'set connection
            Using conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()

            'set command
            Dim cmd As SqlCeCommand = New SqlCeCommand(strSQL, conn)
            ' The wildcards on both sides make the filter match any AppID that contains the public
            ' app ID, not only an equal one.
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")

            'get reader
            Using oREader As SqlCeDataReader = cmd.ExecuteReader
            While oREader.Read
                ' Each sale gets its own lookup, which opens a further connection while this
                ' reader is still open.
                If IsItemPartOfSale(CInt(oREader("ID"))) Then
                    strSalesDate = CStr(oREader("DateOfSale"))
                    strCustomer = CStr(GetCustomerName(CInt(oREader("CustomerID"))))
                    GetItemInfo(CInt(oREader("ID")))
                End If
            End While

            oREader.Close()
            End Using
            conn.Close()
            End Using

        Catch ex As Exception
            ' A failure part way leaves the rows already inserted in the report table, because
            ' each insert runs on its own.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        End Try
    End Sub

    Private Sub GetItemInfo(ByVal SalesID As Integer)
        ' Read once per sale and copied into every report row, so the report can print it without
        ' another lookup.
        Dim Businessname As String = CStr(GetStringSetting("SettingsMain", "BusinessName"))


        Try
            Dim conn1 As New SqlCeConnection(strPublicConnectionString)
            conn1.Open()

            ' Takes every line of the sale with the current type, not only the chosen item: a sale
            ' with the chosen service and two other services yields three report rows.
            Dim strSQL1 As String = "select * from SalesItems where ItemType='" + strItemType + "' and SalesID=" & SalesID

            'set command
            Dim cmd As SqlCeCommand = New SqlCeCommand(strSQL1, conn1)

            'get reader
            Dim oREader As SqlCeDataReader = cmd.ExecuteReader
            While oREader.Read
                ' The date was stored as text by CStr and is parsed back with CDate, so both steps
                ' use the same current culture. The logo is always written empty here.
                WriteReportInfo(CDate(strSalesDate), SalesID, strCustomer, CStr(oREader("ItemName")), CInt(oREader("Qty")), CDbl(oREader("TotalPrice")), Businessname, "")
            End While

            oREader.Close()
            conn1.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        End Try
    End Sub

    Private Sub WriteReportInfo(ByVal SalesDate As Date, ByVal OrderID As Integer, ByVal Customer As String, _
                                ByVal ItemName As String, ByVal Qty As Integer, ByVal Price As Double, _
                                ByVal Businessname As String, ByVal logo1 As String)
        Dim strSQL As String = "Insert into rptSalesTicketsContaining ("
        strSQL = strSQL & "SalesDate, "
        strSQL = strSQL & "OrderID, "
        strSQL = strSQL & "Customer, "
        strSQL = strSQL & "ItemName, "
        strSQL = strSQL & "Qty, "
        strSQL = strSQL & "Price,"
        strSQL = strSQL & "BusinessName,"
        strSQL = strSQL & "Logo1"
        strSQL = strSQL & ") Values ( "
        ' MakeUSDate reorders the date text so the database reads it in US order, whatever the
        ' machine culture.
        strSQL = strSQL & "'" & TranslateDates.MakeUSDate(SalesDate.ToShortDateString) & "',"
        strSQL = strSQL & "" & OrderID & ","
        ' Doubling single quotes keeps a name such as O'Neil inside its SQL literal.
        strSQL = strSQL & "'" & Replace(Customer, "'", "''") & "',"
        strSQL = strSQL & "'" & Replace(ItemName, "'", "''") & "',"
        strSQL = strSQL & "" & Qty & ","
        ' Invariant culture writes 12.5 as "12.5". A comma-decimal culture would give "12,5",
        ' which the VALUES list would read as two values.
        strSQL = strSQL & "" & Price.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
        strSQL = strSQL & "'" & Replace(Businessname, "'", "''") & "',"
        strSQL = strSQL & "'" & Replace(logo1, "'", "''") & "'"

        strSQL = strSQL & ")"

        RunSQL(strSQL, Me.Name.ToString + System.Reflection.MethodInfo.GetCurrentMethod().Name)
    End Sub

    ''' <summary>
    ''' Called only after the table is dropped, since CREATE TABLE fails if the table is still
    ''' there. Column sizes limit customer names to 75 characters and item and business names to 50.
    ''' </summary>
    Public Sub CreateTables()
        'create rptSalesTicketsContaining
        Dim strSQL As String = "CREATE TABLE rptSalesTicketsContaining ("
        strSQL = strSQL & "ID INTEGER IDENTITY(1,1) NOT NULL, "

        strSQL = strSQL & "SalesDate datetime,"
        strSQL = strSQL & "OrderID int,"
        strSQL = strSQL & "Customer nvarchar(75),"
        strSQL = strSQL & "ItemName nvarchar(50),"
        strSQL = strSQL & "Qty int,"
        strSQL = strSQL & "Price money,"
        strSQL = strSQL & "BusinessName nvarchar(50),"
        strSQL = strSQL & "Logo1 ntext"

        strSQL = strSQL & ")"
        RunSQL(strSQL, Me.Name.ToString + System.Reflection.MethodInfo.GetCurrentMethod().Name)
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmRptSalesTicketsContaining_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReportViewer1.Clear()
        ComboBox1.Text = ""
        ' The form is shown again for the other item type, so the last list is dropped first.
        ComboBox1.Items.Clear()
        Me.CancelButton = btnClose

        ' Only this exact report name selects services. Any other name falls through to products.
        If strPublicReportName = "Sales Tickets Containing a Specific Service" Then
            strItemType = "Services"
            Label1.Text = "Services"
        Else
            strItemType = "Products"
            Label1.Text = "Products"
        End If


        PopulateCombos()

        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub PopulateCombos()
        Dim strSQL As String

        Try
            If strPublicReportName = "Sales Tickets Containing a Specific Service" Then
                strSQL = "select ID, ItemName from ItemsMainSalon where ItemType='Services'"
            Else
                strSQL = "select ID, ItemName from ItemsMainSalon where ItemType='Products'"
            End If
            'set connection
            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()

            'set command
            Dim cmd As SqlCeCommand = New SqlCeCommand(strSQL, conn)

            'get reader
            Dim oREader As SqlCeDataReader = cmd.ExecuteReader

            While oREader.Read
                ' Concatenating with "" turns a null ItemName into an empty string, so the entry
                ' still shows in the list.
                ComboBox1.Items.Add(New VDPair(oREader("ID"), "" & oREader("ItemName")))
            End While

            oREader.Close()
            conn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' A selection with no VDPair, for example after the list is cleared, throws here. The
            ' empty Catch then keeps the previous ID.
            intItemID = CInt(DirectCast(ComboBox1.SelectedItem, VDPair).Value)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click
        ReportViewer1.Clear()
        ' Dropping and recreating the table empties the last run's rows. Otherwise they would mix
        ' with the new ones.
        PublicDropTable("rptSalesTicketsContaining")
        CreateTables()
        PauseTime(1)

        UpdateData()
        PauseTime(1)
        ReportViewer1.LocalReport.EnableExternalImages = True
        ' The adapter is pointed at the same database the rows were just written to, then loads
        ' the table into the report's dataset.
        rptSalesTicketsContainingTableAdapter.Connection.ConnectionString = strPublicConnectionString
        rptSalesTicketsContainingTableAdapter.Fill(ReportViewerSqlCE.rptSalesTicketsContaining)

        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Returns True when the sale has at least one line whose ItemName equals the combo text. It
    ''' returns False when it has none or when the query fails, and the failure is logged.
    ''' </summary>
    Private Function IsItemPartOfSale(ByVal SalesID As Integer) As Boolean
        Dim blnIsItemPartOfSale As Boolean = False
        Dim strSQL As String
        Try
            'set connection
            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            strSQL = "select ID from SalesItems where SalesID=" & SalesID & " and ItemName=@ItemName"
            'set command
            Dim cmd As SqlCeCommand = New SqlCeCommand(strSQL, conn)
            ' Matching uses the combo text rather than the selected ID, so text typed into the box
            ' is matched as well.
            cmd.Parameters.AddWithValue("@ItemName", ComboBox1.Text)

            'get reader
            Dim oREader As SqlCeDataReader = cmd.ExecuteReader
            If oREader.Read Then
                blnIsItemPartOfSale = True
            End If

            oREader.Close()
            conn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        End Try
        Return blnIsItemPartOfSale
    End Function

End Class
