' Produces a supplier contact-list report using the same rebuild-then-fill cycle. On load, the
' scratch table rptSuppliersList is dropped and recreated. UpdateData copies each SuppliersMain
' row whose APPID contains strPublicAppID into it, one INSERT at a time through WriteReportInfo.
' The table adapter then loads that table into the report dataset before the viewer refreshes.
' Rows arrive in the reader's order, since the query has no ORDER BY.
Imports System.Data.SqlServerCe

Public Class frmRptSuppliersList

    Private Sub UpdateData()
        Dim BusinessName As String = GetStringSetting("SettingsMain", "BusinessName")
        ' The % wildcards on both sides match any APPID that contains strPublicAppID as a
        ' substring.
        Dim SQl As String = "select * from SuppliersMain where APPID LIKE '%" & strPublicAppID & "%'"

        Try
            Dim cmdSelect As SqlCeCommand
            Dim dbConn As New SqlCeConnection(strPublicConnectionString)
            dbConn.Open()

            cmdSelect = New SqlCeCommand(SQl, dbConn)
            Dim rdr As SqlCeDataReader = cmdSelect.ExecuteReader

            Do While rdr.Read
                ' Company name, email and both phone columns are copied as text, with DBNull read
                ' as an empty string. The business name is fetched from settings again for every
                ' row, and Logo1 is always empty.
                WriteReportInfo("" & rdr.Item("CompanyName"), "" & rdr.Item("ContactEmail"), "" & rdr.Item("Phone1"), "" & rdr.Item("Phone2"), GetStringSetting("SettingsMain", "BusinessName"), "")

            Loop

            rdr.Close()


            dbConn.Close()

        Catch ex As Exception
            ' On any exception the form name and method name are logged, the latter also kept in
            ' the shared strPublicProcedureName. Load then carries on to fill the report.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")


        End Try

    End Sub

    ''' <summary>
    ''' Every value, phones included, is written as a quoted string with apostrophes doubled, so
    ''' Smith's Supplies becomes 'Smith''s Supplies'. This matches the all-text columns that
    ''' CreateTables defines.
    ''' </summary>
    Private Sub WriteReportInfo(ByVal CompanyName As String, ByVal ContactEmail As String, ByVal Phone1 As String, ByVal Phone2 As String, ByVal BusinessName As String, ByVal Logo1 As String)
        Dim SQl As String = "Insert into rptSuppliersList("
        SQl = SQl & "CompanyName, "
        SQl = SQl & "ContactEmail, "
        SQl = SQl & "Phone1, "
        SQl = SQl & "Phone2, "
        SQl = SQl & "BusinessName,"
        SQl = SQl & "Logo1"
        SQl = SQl & ") Values ( "
        SQl = SQl & "'" & Replace(CompanyName, "'", "''") & "',"
        SQl = SQl & "'" & Replace(ContactEmail, "'", "''") & "',"
        SQl = SQl & "'" & Replace(Phone1, "'", "''") & "',"
        SQl = SQl & "'" & Replace(Phone2, "'", "''") & "',"
        SQl = SQl & "'" & Replace(BusinessName, "'", "''") & "',"
        SQl = SQl & "'" & Replace(Logo1, "'", "''") & "'"
        SQl = SQl & ")"
        RunSQL(SQl, Me.Name.ToString & System.Reflection.MethodInfo.GetCurrentMethod().Name)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()


    End Sub
    ''' <summary>
    ''' Column names and order here must match the INSERT in WriteReportInfo. The report dataset's
    ''' rptSuppliersList table also reads these columns through the adapter.
    ''' </summary>
    Public Sub CreateTables()
        Dim SQl As String = "CREATE TABLE rptSuppliersList ("
        SQl = SQl & "ID INTEGER IDENTITY(1,1) NOT NULL, "
        SQl = SQl & "CompanyName nvarchar(50),"
        SQl = SQl & "ContactEmail nvarchar(50),"
        SQl = SQl & "Phone1 nvarchar(50),"
        SQl = SQl & "Phone2 nvarchar(50),"
        SQl = SQl & "BusinessName nvarchar(50),"
        SQl = SQl & "Logo1 ntext"
        SQl = SQl & ")"
        RunSQL(SQl, Me.Name.ToString & System.Reflection.MethodInfo.GetCurrentMethod().Name)

    End Sub

    Private Sub frmRptSuppliersList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.Clear()
        Me.CancelButton = btnClose

        ' The table must exist before UpdateData inserts into it, and must be filled before the
        ' adapter reads it, so this order cannot be changed.
        PublicDropTable("rptSuppliersList")
        CreateTables()
        PauseTime(1)
        UpdateData()
        PauseTime(1)

        ' Enabling external images lets the local report load images whose source lies outside the
        ' report itself.
        Me.ReportViewer1.LocalReport.EnableExternalImages = True

        ' The adapter's connection is set at run time so Fill reads the database that UpdateData
        ' just populated.
        Me.rptSuppliersListTableAdapter.Connection.ConnectionString = strPublicConnectionString
        Me.rptSuppliersListTableAdapter.Fill(Me.ReportViewerSqlCE.rptSuppliersList)


        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
