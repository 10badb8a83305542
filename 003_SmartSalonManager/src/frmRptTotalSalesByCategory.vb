' Builds a sales-by-category report for the current app ID over a chosen date range. On load the
' category box is filled with the distinct categories in ItemsMainSalon. Generate drops and
' recreates the rptSalesByCategory table, then walks the SalesMain rows in range and each of their
' SalesItems rows. It inserts one report row for every item found in ItemsMainSalon under the
' chosen category, then fills the table adapter from that table and refreshes the viewer. The
' report table is rebuilt on every Generate, so CreateTables must run before UpdateData writes
' into it.
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlServerCe

Public Class frmRptTotalSalesByCategory

    ''' <summary>
    ''' Only PopulateCombos uses this field; the other methods declare their own local strSQL, which
    ''' hides it.
    ''' </summary>
    Private strSQL As String

    ''' <summary>
    ''' Shared by UpdateData and WriteReportInfo so the date filter and the inserted dates go
    ''' through the same formatting.
    ''' </summary>
    Dim TranslateDates As New TranslateDates

    Private Sub frmRptTotalSalesByCategory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Pressing Escape now acts as a click on btnClose.
        Me.CancelButton = btnClose
        ReportViewer1.Clear()
        ' Clearing first leaves the list holding only the rows PopulateCombos reads.
        ClearFields()
        PopulateCombos()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub ClearFields()

        cmbCategory.Text = ""

        cmbCategory.Items.Clear()

    End Sub

    Private Sub PopulateCombos()

        ' DISTINCT lists each category once, and the list is sorted by name.
        strSQL = "select DISTINCT Category from ItemsMainSalon" & " order by Category"

        Try

            Dim objSQLConnect As New SqlCeConnection(strPublicConnectionString)
            objSQLConnect.Open()
            Dim cmdCommand As SqlCeCommand
            cmdCommand = New SqlCeCommand(strSQL, objSQLConnect)
            Dim drReader As SqlCeDataReader
            drReader = cmdCommand.ExecuteReader()
            While drReader.Read()
                cmbCategory.Items.Add(drReader.Item("Category"))
            End While

            drReader.Close()
            objSQLConnect.Close()

        Catch ex As Exception

            ' On an error the combo keeps any categories added before the failure, and the message
            ' is logged with the form and method names.
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")

        End Try

    End Sub

    Private Sub UpdateData()

        Dim BusinessName As String = GetStringSetting("SettingsMain", "BusinessName")
        Dim Logo1 As String

        ' Single quotes in the app ID are doubled so the literal stays closed; the LIKE with % on
        ' both sides matches any APPID that contains the current app ID.
        Dim strSql As String
        ' DateOfSale holds the day of the sale alone, so BETWEEN takes in both the start and the
        ' end date.
        strSql = "select * from SalesMain where APPID LIKE '%" & strPublicAppID.Replace("'", "''") & "%' and DateOfSale BETWEEN '" & TranslateDates.MakeUSDate(dtStartDate.Value.ToShortDateString) & "' AND '" & TranslateDates.MakeUSDate(dtEndDate.Value.ToShortDateString) & "'"

        Try
            ' The three nested readers each open their own connection. For example, 10 sales with
            ' 3 items each open 1 + 10 + 30 = 41 connections and run 30 category lookups.
            Dim MainConnection As New SqlCeConnection(strPublicConnectionString)
            MainConnection.Open()
            Dim MainCommand As SqlCeCommand
            MainCommand = New SqlCeCommand(strSql, MainConnection)
            Dim MainReader As SqlCeDataReader
            MainReader = MainCommand.ExecuteReader()
            While MainReader.Read
                ' This Try wraps a single sale, so a failure is logged and the loop moves on to
                ' the next sale.
                Try
                    Dim strSubSql As String
                    Dim SubConnection As SqlCeConnection
                    Dim SubCommand As SqlCeCommand
                    Dim SubReader As SqlCeDataReader

                    strSubSql = "select * from SalesItems where SalesID=" & MainReader.Item("ID")
                    SubConnection = New SqlCeConnection(strPublicConnectionString)
                    SubConnection.Open()
                    SubCommand = New SqlCeCommand(strSubSql, SubConnection)
                    SubReader = SubCommand.ExecuteReader()
                    While SubReader.Read
                        ' This Try wraps a single item, so one bad item row is logged and skipped
                        ' without ending the sale.
                        Try
                            Dim strSubSql2 As String
                            Dim SubConnection2 As SqlCeConnection
                            Dim SubCommand2 As SqlCeCommand
                            Dim SubReader2 As SqlCeDataReader

                            ' Both category and item code must match, so an item from another
                            ' category returns no row.
                            strSubSql2 = "select * from ItemsMainSalon" & " where Category=@Category and ItemCode=@ItemCode"
                            SubConnection2 = New SqlCeConnection(strPublicConnectionString)
                            SubConnection2.Open()
                            SubCommand2 = New SqlCeCommand(strSubSql2, SubConnection2)
                            ' The text is whatever is typed or selected; an empty box matches only
                            ' catalogue rows whose Category is empty.
                            SubCommand2.Parameters.AddWithValue("@Category", cmbCategory.Text)
                            ' Prefixing "" turns a null ItemCode into an empty string before it is
                            ' bound.
                            SubCommand2.Parameters.AddWithValue("@ItemCode", "" & SubReader.Item("ItemCode"))
                            SubReader2 = SubCommand2.ExecuteReader()
                            ' Each SalesItems row adds one report row when its item is in the chosen
                            ' category, and none otherwise.
                            If SubReader2.Read Then
                                ' Amount paid is this item's TotalPrice on the sale, not the
                                ' whole sale's total. Prefixing "" turns a null column into an
                                ' empty string, and Val then gives 0.
                                WriteReportInfo("" & MainReader.Item("DateOfSale"), "" & SubReader2.Item("ItemName"), "" & SubReader2.Item("ItemCode"), Val("" & SubReader.Item("TotalPrice")), GetStringSetting("SettingsMain", "BusinessName"), "")
                            End If

                            SubReader2.Close()
                            SubConnection2.Close()

                        Catch ex As Exception
                            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
                            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                        End Try


                    End While

                    SubReader.Close()
                    SubConnection.Close()

                Catch ex As Exception
                    strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
                    LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                End Try
            End While
            MainReader.Close()
            MainConnection.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' The caller passes the sale date as text, and Visual Basic converts it to Date for this
    ''' parameter.
    ''' </summary>
    Private Sub WriteReportInfo(ByVal DateOfSale As Date, ByVal ItemName As String, ByVal ItemCode As String, ByVal AmtPaid As Double, ByVal BusinessName As String, ByVal Logo1 As String)

        Dim bRetVal As Boolean
        Dim strSQL As String


        strSQL = "Insert into rptSalesByCategory ("
        strSQL += "DateOfSale, "
        strSQL += "ItemName, "
        strSQL += "ItemCode, "
        strSQL += "AmtPaid, "
        strSQL += "BusinessName,"
        strSQL += "Logo1"
        strSQL += ") Values ( "

        ' The date is formatted the same way as the filter in UpdateData.
        strSQL += "'" & TranslateDates.MakeUSDate(DateOfSale.ToShortDateString) & "',"
        strSQL += "'" & Replace(ItemName, "'", "''") & "',"
        strSQL += "'" & Replace(ItemCode, "'", "''") & "',"
        ' Invariant culture keeps a decimal point, so 12.5 is written as 12.5 and not 12,5, which
        ' the VALUES list would read as two values.
        strSQL += "" & AmtPaid.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
        strSQL += "'" & Replace(BusinessName, "'", "''") & "',"
        strSQL += "'" & Replace(Logo1, "'", "''") & "'"

        strSQL += ")"

        ' RunSQL receives the form and method name as a label alongside the statement.
        RunSQL(strSQL, Me.Name.ToString & System.Reflection.MethodBase.GetCurrentMethod().Name)

    End Sub


    ''' <summary>
    ''' The columns here must match what rptSalesByCategoryTableAdapter fills; AmtPaid is money, and
    ''' the text fields hold at most 50 characters.
    ''' </summary>
    Sub CreateTables()

        Dim bRetVal As Boolean
        Dim strSQL As String

        strSQL = "CREATE TABLE rptSalesByCategory ("
        strSQL += "ID INTEGER IDENTITY(1,1) NOT NULL, "
        strSQL += "DateOfSale datetime,"
        strSQL += "ItemName nvarchar(50),"
        strSQL += "ItemCode nvarchar(50),"
        strSQL += "AmtPaid money,"
        strSQL += "BusinessName nvarchar(50),"
        strSQL += "Logo1 ntext"
        strSQL += ")"

        RunSQL(strSQL, Me.Name.ToString & System.Reflection.MethodBase.GetCurrentMethod().Name)

    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()

    End Sub

    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click
        ' Dropping and recreating the table leaves it empty, so each run shows only this run's
        ' rows.
        PublicDropTable("rptSalesByCategory")
        CreateTables()
        PauseTime(1)
        UpdateData()
        PauseTime(1)

        ' Lets the report load images from outside the report, although Logo1 is written as an
        ' empty string on every row.
        ReportViewer1.LocalReport.EnableExternalImages = True
        ' Points the adapter at the same database UpdateData just wrote to before filling the
        ' dataset the report binds to.
        rptSalesByCategoryTableAdapter.Connection.ConnectionString = strPublicConnectionString
        rptSalesByCategoryTableAdapter.Fill(ReportViewerSqlCE.rptSalesByCategory)

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
