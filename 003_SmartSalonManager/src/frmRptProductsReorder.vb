' Builds a reorder report of products whose Quantity is below their StockLevel. On load, the
' scratch table rptProductsReorder is dropped and recreated. UpdateData then inserts one row per
' low-stock product, with its supplier name looked up from SupplierID. After that, the table
' adapter fills the report dataset and the viewer is refreshed. Products here are not filtered by
' AppID. The table must exist before the inserts, and the inserts must finish before the fill.
Imports System.Data.SqlServerCe
Public Class frmRptProductsReorder


    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.CancelButton = btnClose
        PublicDropTable("rptProductsReorder" & strPublicLoginID)
        CreateTables()
        PauseTime(1)
        UpdateData()
        PauseTime(1)

    End Sub
    Private Sub UpdateData()
        ' Both columns come from the same row: Quantity 3 with StockLevel 5 is listed, but 5 with
        ' 5 is not. A row where either value is null is left out, because the comparison is not
        ' true.
        Dim strSQL As String = "select * from ItemsMainSalon where ItemType='Products' and Quantity < StockLevel"
        Try
            ' The Using blocks dispose the reader and the connection even when an exception jumps
            ' to the Catch, so no Finally is needed.
            Using SqlConnection1 As New SqlCeConnection(strPublicConnectionString)
            SqlConnection1.Open()

            Dim SqlCommand1 As New SqlCeCommand(strSQL, SqlConnection1)
            Using SqlDataReader1 As SqlCeDataReader = SqlCommand1.ExecuteReader()

            While SqlDataReader1.Read()
                ' The "" prefix turns a null column into an empty string, or 0 through Val, so a
                ' product with no brand or supplier is listed too. Quantity is never null here.
                WriteReportInfo("" & SqlDataReader1("ItemCode"), "" & SqlDataReader1("ItemName"), "" & SqlDataReader1("Brand"), SqlDataReader1("Quantity"), GetSupplierName(Val("" & SqlDataReader1("SupplierID"))), Val("" & SqlDataReader1("ReorderQty")), GetStringSetting("SettingsMain", "BusinessName"), "")
            End While
            SqlDataReader1.Close()
            End Using
            SqlConnection1.Close()
            End Using
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' ItemCode comes before ItemName here, matching the argument order used in UpdateData.
    ''' ReorderQty arrives as a Double from Val and is converted to Integer with halves rounded to
    ''' even, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Private Sub WriteReportInfo(ByVal ItemCode As String, ByVal ItemName As String, ByVal Brand As String, ByVal Quantity As Integer, ByVal VendorName As String, ByVal ReorderQty As Integer, ByVal BusinessName As String, ByVal Logo1 As String)
        Dim strSQL As String = "Insert into rptProductsReorder ("
        strSQL = strSQL & "ItemCode, "
        strSQL = strSQL & "ItemName, "
        strSQL = strSQL & "Brand, "
        strSQL = strSQL & "Quantity, "
        strSQL = strSQL & "SupplierName, "
        strSQL = strSQL & "ReorderQty, "

        strSQL = strSQL & "BusinessName,"
        strSQL = strSQL & "Logo1"
        strSQL = strSQL & ") Values ( "
        strSQL = strSQL & "'" & Replace(ItemCode, "'", "''") & "',"
        strSQL = strSQL & "'" & Replace(ItemName, "'", "''") & "',"
        strSQL = strSQL & "'" & Replace(Brand, "'", "''") & "',"
        ' The integers are written unquoted because Quantity and ReorderQty are int columns.
        strSQL = strSQL & "" & Quantity & ","
        strSQL = strSQL & "'" & Replace(VendorName, "'", "''") & "',"
        strSQL = strSQL & "" & ReorderQty & ","

        strSQL = strSQL & "'" & Replace(BusinessName, "'", "''") & "',"
        strSQL = strSQL & "'" & Replace(Logo1, "'", "''") & "'"
        strSQL = strSQL & ")"
        RunSQL(strSQL, Me.Name.ToString & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub
    Sub CreateTables()
        Dim strSQL As String
        ' SupplierName receives the VendorName argument. The other columns line up one to one with
        ' the INSERT in WriteReportInfo.
        strSQL = "CREATE TABLE rptProductsReorder ("
        strSQL = strSQL & "ID INTEGER IDENTITY(1,1) NOT NULL, "
        strSQL = strSQL & "ItemCode nvarchar(50),"
        strSQL = strSQL & "ItemName nvarchar(50),"
        strSQL = strSQL & "Brand nvarchar(50),"
        strSQL = strSQL & "Quantity int,"
        strSQL = strSQL & "SupplierName nvarchar(50),"
        strSQL = strSQL & "ReorderQty int,"
        strSQL = strSQL & "BusinessName nvarchar(50),"
        strSQL = strSQL & "Logo1 ntext"
        strSQL = strSQL & ")"
        RunSQL(strSQL, Me.Name.ToString & System.Reflection.MethodInfo.GetCurrentMethod.Name)

    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmRptProductsReorder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.Clear()
        Me.CancelButton = btnClose
        Me.CancelButton = Me.btnClose

        ' The drop and create run before UpdateData, so each opening shows only the products that
        ' are currently below their stock level.
        PublicDropTable("rptProductsReorder")
        CreateTables()
        PauseTime(1)
        UpdateData()
        PauseTime(1)
        Me.ReportViewer1.LocalReport.EnableExternalImages = True

        Me.rptProductsReorderTableAdapter.Connection.ConnectionString = strPublicConnectionString
        ' The fill reads the rows just inserted, using the shared connection string set on the
        ' line above.
        Me.rptProductsReorderTableAdapter.Fill(Me.ReportViewerSqlCE.rptProductsReorder)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
