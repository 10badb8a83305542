' Builds the products price list report each time the form opens. The load handler drops and
' recreates the scratch table rptProductsList, then copies into it every Products row of
' ItemsMainSalon whose AppID contains strPublicAppID, one INSERT per row. Finally it fills the
' report dataset from that table and refreshes the viewer. The order matters: the table must exist
' before UpdateData inserts, and the inserts must finish before Fill reads them.
Imports System.Data.SqlServerCe
Public Class frmRptProductsList

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmRptProductsList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.Clear()

        Me.CancelButton = btnClose
        Me.CancelButton = Me.btnClose

        ' Dropping before CreateTables makes each opening start from an empty table, so rows from
        ' an earlier opening are not listed again and the CREATE TABLE does not meet an existing
        ' table.
        PublicDropTable("rptProductsList")
        CreateTables()
        PauseTime(1)
        UpdateData()
        PauseTime(1)

        Me.ReportViewer1.LocalReport.EnableExternalImages = True

        Me.rptProductsListTableAdapter.Connection.ConnectionString = strPublicConnectionString
        ' The connection string is set first so Fill reads the same database that UpdateData has
        ' just written to.
        Me.rptProductsListTableAdapter.Fill(Me.ReportViewerSqlCE.rptProductsList)

        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.RefreshReport()

    End Sub
    Private Sub UpdateData()
        ' The % on both sides makes LIKE match any AppID that contains the current ID, e.g. "A1"
        ' matches "XA1Y".
        Dim strSQL As String = "select * from ItemsMainSalon where ItemType='Products' and AppID LIKE @AppID"
        Dim SqlConnection1 As SqlCeConnection = Nothing
        Dim SqlDataReader1 As SqlCeDataReader = Nothing
        Try
            SqlConnection1 = New SqlCeConnection(strPublicConnectionString)
            SqlConnection1.Open()

            Dim SqlCommand1 As New SqlCeCommand(strSQL, SqlConnection1)
            SqlCommand1.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            SqlDataReader1 = SqlCommand1.ExecuteReader()

            While SqlDataReader1.Read()
                ' The "" prefix turns a null column into an empty string. Val then gives 0 for an
                ' empty or non-numeric price and reads only the leading number, so "12.5abc" gives
                ' 12.5. The logo column is always written empty.
                WriteReportInfo("" & SqlDataReader1("ItemName"), "" & SqlDataReader1("ItemCode"), "" & SqlDataReader1("Category"), "" & SqlDataReader1("Brand"), Val("" & SqlDataReader1("Price")), Val("" & SqlDataReader1("Cost")), GetStringSetting("SettingsMain", "BusinessName"), "")
            End While
            SqlDataReader1.Close()
            SqlConnection1.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' The reader and connection are closed again here so they are released even when an
            ' exception skips the closes above.
            If SqlDataReader1 IsNot Nothing Then SqlDataReader1.Close()
            If SqlConnection1 IsNot Nothing Then SqlConnection1.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Each text value has its single quotes doubled, so O'Neil is written as 'O''Neil' and does
    ''' not end the SQL literal early.
    ''' </summary>
    Private Sub WriteReportInfo(ByVal ItemName As String, ByVal ItemCode As String, ByVal Category As String, ByVal Brand As String, ByVal Price As Double, ByVal Cost As Double, ByVal BusinessName As String, ByVal Logo1 As String)
        Dim strSQL As String = "Insert into rptProductsList("
        strSQL = strSQL & "ItemName, "
        strSQL = strSQL & "ItemCode, "
        strSQL = strSQL & "Category, "
        strSQL = strSQL & "Brand, "
        strSQL = strSQL & "Price, "
        strSQL = strSQL & "Cost, "

        strSQL = strSQL & "BusinessName,"
        strSQL = strSQL & "Logo1"
        strSQL = strSQL & ") Values ( "
        strSQL = strSQL & "'" & Replace(ItemName, "'", "''") & "',"
        strSQL = strSQL & "'" & Replace(ItemCode, "'", "''") & "',"
        strSQL = strSQL & "'" & Replace(Category, "'", "''") & "',"
        strSQL = strSQL & "'" & Replace(Brand, "'", "''") & "',"
        ' With InvariantCulture the decimal separator is always a dot, so 12.5 is not written as
        ' 12,5, which would split into two values.
        strSQL = strSQL & "" & Price.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
        strSQL = strSQL & "" & Cost.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","

        strSQL = strSQL & "'" & Replace(BusinessName, "'", "''") & "',"
        strSQL = strSQL & "'" & Replace(Logo1, "'", "''") & "'"
        strSQL = strSQL & ")"
        RunSQL(strSQL, Me.Name.ToString & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub
    Sub CreateTables()
        Dim strSQL As String
        ' ID is filled by IDENTITY starting at 1, so rows keep their insert order. The text
        ' columns hold at most 50 characters.
        strSQL = "CREATE TABLE rptProductsList ("
        strSQL = strSQL & "ID INTEGER IDENTITY(1,1) NOT NULL, "
        strSQL = strSQL & "ItemName nvarchar(50),"
        strSQL = strSQL & "ItemCode nvarchar(50),"
        strSQL = strSQL & "Category nvarchar(50),"
        strSQL = strSQL & "Brand nvarchar(50),"
        strSQL = strSQL & "Price money,"
        strSQL = strSQL & "Cost money,"
        strSQL = strSQL & "BusinessName nvarchar(50),"
        strSQL = strSQL & "Logo1 ntext"
        strSQL = strSQL & ")"
        RunSQL(strSQL, Me.Name.ToString & System.Reflection.MethodInfo.GetCurrentMethod.Name)

    End Sub

End Class
