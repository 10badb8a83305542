Imports System.Data.SqlServerCe

Public Class frmRptTotalSalesByEmployee

    Private TranslateDates As New TranslateDates

    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim cmd2 As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder
    Dim booCreatedBlankImage1 As Boolean
    Dim strSQL As String


    Private Sub frmRptTotalSalesByEmployee_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The logo reaches the report as a file path, so external images must be allowed or it
        ' will not display.
        ReportViewer1.LocalReport.EnableExternalImages = True
        CancelButton = btnClose
        ReportViewer1.Clear()

        ClearFields()
        PopulateCombos()
        ReportViewer1.RefreshReport()

    End Sub
    Private Sub ClearFields()

        ' Start with no category chosen. An empty category matches only items whose Category is
        ' empty.
        cmbEmployee.Text = ""

    End Sub
    Private Sub PopulateCombos()
        ' The employee combo is filled with distinct item categories, sorted by name.
        strSQL = "select DISTINCT Category from ItemsMainSalon order by Category"
        Try
            Dim tmpConn As New SqlCeConnection(modPublicVars.strPublicConnectionString)
            tmpConn.Open()
            Dim tmpCmd As New SqlCeCommand(strSQL, tmpConn)
            Dim tmpdr As SqlCeDataReader
            tmpdr = tmpCmd.ExecuteReader


            While tmpdr.Read
                cmbEmployee.Items.Add(tmpdr.Item("Category"))
            End While

            tmpdr.Close()
            tmpConn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Writes a plain white 230 by 180 bitmap to the same path that UpdateData reads when the flag
    ''' is set.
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

        MyImage.Save("c:\CalvaTor\tmpLogo1.bmp")
        booCreatedBlankImage1 = True
    End Sub
    Private Sub UpdateData()
        Dim strBusinessName As String
        Dim strLogo1 As String
        Dim strSQLSM As String

        Dim strSQLIMSC As String

        Dim tmpSQLSI As String

        Dim tmpConnSM As SqlCeConnection
        Dim tmpConnSI As SqlCeConnection
        Dim tmpConnIMSC As SqlCeConnection

        Dim tmpCmdSM As SqlCeCommand
        Dim tmpCmdSi As SqlCeCommand
        Dim tmpCmdIMSC As SqlCeCommand

        Dim tmpdrSM As SqlCeDataReader
        Dim tmpdrSi As SqlCeDataReader
        Dim tmprdIMSC As SqlCeDataReader

        ' This flag is only ever set to True, so once the blank logo exists, later runs from this
        ' form keep using it.
        If booCreatedBlankImage1 = True Then
            strLogo1 = "c:\CalvaTor\tmpLogo1.bmp"
        Else
            strLogo1 = strPublicLogo1
        End If


        strBusinessName = CStr(GetStringSetting("SettingsMain", "BusinessName"))


        ' The end date is moved one day later so that sales with a time on the last chosen day
        ' fall inside BETWEEN. For example, picking the 1st to the 3rd queries the 1st through the
        ' 4th. Because BETWEEN includes both ends, a sale stamped exactly at midnight on the 4th
        ' is included too. A Nothing AppID becomes an empty string, and LIKE '%%' then matches
        ' every sale.
        strSQLSM = "select * from SalesMain where APPID LIKE '%' + @AppID + '%' and DateOfSale BETWEEN '" & TranslateDates.MakeUSDate(dtStartDate.Value.ToShortDateString) & "' AND '" & TranslateDates.MakeUSDate(dtEndDate.Value.AddDays(1).ToShortDateString) & "'"

        Try
            tmpConnSM = New SqlCeConnection(strPublicConnectionString)

            tmpConnSM.Open()
            tmpCmdSM = New SqlCeCommand(strSQLSM, tmpConnSM)
            tmpCmdSM.Parameters.AddWithValue("@AppID", If(strPublicAppID, ""))

            tmpdrSM = tmpCmdSM.ExecuteReader
            While tmpdrSM.Read
                Try
                    ' Opens one connection and runs one SalesItems query for each sale read.
                    tmpSQLSI = "select * from SalesItems where SalesID=" & tmpdrSM.Item("ID")


                    tmpConnSI = New SqlCeConnection(strPublicConnectionString)

                    tmpConnSI.Open()
                    tmpCmdSi = New SqlCeCommand(tmpSQLSI, tmpConnSI)

                    tmpdrSi = tmpCmdSi.ExecuteReader
                    While tmpdrSi.Read
                        Try
                            ' This lookup depends only on the chosen category, not on the current
                            ' sales line, so it returns the same first item every time.
                            strSQLIMSC = "select * from ItemsMainSalon where Category=@Category"

                            tmpConnIMSC = New SqlCeConnection(strPublicConnectionString)

                            tmpConnIMSC.Open()

                            tmpCmdIMSC = New SqlCeCommand(strSQLIMSC, tmpConnIMSC)
                            tmpCmdIMSC.Parameters.AddWithValue("@Category", cmbEmployee.Text)

                            tmprdIMSC = tmpCmdIMSC.ExecuteReader

                            ' Only the first matching item is used. Each sales line of a matching
                            ' sale adds a row carrying the whole sale's total with tax. Val turns
                            ' an empty or DBNull total into 0.
                            If tmprdIMSC.Read Then
                                WriteReportInfo("" & tmpdrSM.Item("DateOfSale"), "" & tmprdIMSC.Item("ItemName"), "" & tmprdIMSC.Item("ItemCode"), Val("" & tmpdrSM.Item("TotalAmountWithTax")), CStr(GetStringSetting("SettingsMain", "BusinessName")), strLogo1)
                            End If

                            tmprdIMSC.Close()
                            tmpConnIMSC.Close()
                        Catch ex As Exception
                            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
                            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                        End Try

                    End While

                    tmpdrSi.Close()
                    tmpConnSI.Close()
                Catch ex As Exception
                    strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
                    LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                End Try

            End While

            tmpdrSM.Close()

            tmpConnSM.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    Private Sub WriteReportInfo( _
                                ByVal DateOfSale As Date, _
                                ByVal ItemName As String, _
                                ByVal ItemCode As String, _
                                ByVal AmtPaid As Double, _
                                ByVal BusinessName As String, _
                                ByVal Logo1 As String _
                                    )

        Try
            Dim strSQL As String

            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            strSQL = "Insert into " & _
                    "rptSalesByCategory (" & _
                    "DateOfSale, " & _
                    "ItemName, " & _
                    "ItemCode, " & _
                    "AmtPaid, " & _
                    "BusinessName," & _
                    "Logo1" & _
                    ") Values ( "

            ' The date is placed in the SQL as a US-format literal. The other values are passed as
            ' parameters.
            strSQL += "'" & TranslateDates.MakeUSDate(DateOfSale.ToShortDateString) & "',"
            strSQL += "@ItemName,"
            strSQL += "@ItemCode,"
            strSQL += "@AmtPaid,"
            strSQL += "@BusinessName,"
            strSQL += "@Logo1"

            strSQL += ")"
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@ItemName", ItemName)
            cmd.Parameters.AddWithValue("@ItemCode", ItemCode)
            cmd.Parameters.AddWithValue("@AmtPaid", AmtPaid)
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
    ''' Every error is swallowed here, including a create that fails because the table already
    ''' exists.
    ''' </summary>
    Sub CreateTables()
        Try
            Dim strSQL As String

            strSQL = "CREATE TABLE rptSalesByCategory ("
            strSQL += "ID INTEGER IDENTITY(1,1) NOT NULL, "
            strSQL += "DateOfSale date,"
            strSQL += "ItemName nvarchar(50),"
            strSQL += "ItemCode nvarchar(50),"
            strSQL += "AmtPaid money,"
            strSQL += "BusinessName nvarchar(50),"
            strSQL += "Logo1 memo"
            strSQL += ")"

            'create report table
            cn = New SqlCeConnection(strPublicConnectionString)

            cn.Open()

            cmd = New SqlCeCommand(strSQL, cn)

            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

    End Sub


    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    Private Sub btnGenerate_Click(sender As Object, e As EventArgs) Handles btnGenerate.Click
        If Not ValidateImage(strPublicLogo1) Then
            CreateBlankImage1()
        End If

        ' Dropping the table first means the report table starts empty on each run, because CREATE
        ' fails if it already exists.
        PublicDropTable("rptSalesByCategory")

        CreateTables()
        PauseTime(1)

        UpdateData()

        PauseTime(1)
        ReportViewer1.LocalReport.EnableExternalImages = True
        ' The adapter is pointed at the current connection string before Fill, so it reads the
        ' same database that UpdateData wrote to.
        Me.rptTotalSalesTableAdapter.Connection.ConnectionString = strPublicConnectionString
        Me.rptTotalSalesTableAdapter.Fill(Me.ReportViewerDataSet.rptTotalSales)

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
