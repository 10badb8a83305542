' Builds a services price-list report by rebuilding a scratch table, rptServicesList, each time
' the form loads. The Load handler drops and recreates the table. UpdateData then reads every
' service row of ItemsMainSalon whose APPID contains strPublicAppID, ordered by item name. It
' hands each row to WriteReportInfo, which issues one INSERT through RunSQL. Only afterwards does
' the table adapter fill the report dataset from that table, so the drop, create, copy and fill
' steps must run in that order.
Imports System.Data.SqlServerCe

Public Class frmRptServicesList

    Private Sub UpdateData()
        Dim BusinessName As String
        ' Wrapping strPublicAppID in % wildcards makes LIKE match any APPID that contains it
        ' anywhere, not just an exact match.
        Dim SQl As String = "select * from ItemsMainSalon where ItemType='Services' and APPID LIKE '%" & strPublicAppID & "%' order by ItemName"

        Try
            Dim cmdSelect As SqlCeCommand
            Using dbConn As New SqlCeConnection(strPublicConnectionString)
            dbConn.Open()

            cmdSelect = New SqlCeCommand(SQl, dbConn)
            Using rdr As SqlCeDataReader = cmdSelect.ExecuteReader

            Do While rdr.Read
                ' Concatenating with an empty string turns DBNull text columns into empty strings.
                ' Price uses the invariant culture so a value such as 12.5 is written with a dot;
                ' it goes unquoted into the VALUES list, where a comma would split it into two
                ' values. Logo1 is always passed empty.
                WriteReportInfo("" & rdr.Item("ItemName"), "" & rdr.Item("ItemCode"), "" & rdr.Item("Category"), Convert.ToString(rdr.Item("Price"), System.Globalization.CultureInfo.InvariantCulture), GetStringSetting("SettingsMain", "BusinessName"), "")

            Loop

            rdr.Close()
            End Using


            dbConn.Close()
            End Using

        Catch ex As Exception
            ' Any failure is logged with the form name and this method's name, which is also
            ' stored in the shared strPublicProcedureName. The Sub then returns normally, so Load
            ' still fills and shows the report.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")


        End Try

    End Sub

    ''' <summary>
    ''' Builds one INSERT by string concatenation. Each text value has its single quotes doubled, so
    ''' Nail's Spa becomes 'Nail''s Spa'. Price is inserted bare, as a numeric literal for the money
    ''' column.
    ''' </summary>
    Private Sub WriteReportInfo(ByVal ItemName As String, ByVal ItemCode As String, ByVal Category As String, ByVal Price As String, ByVal BusinessName As String, ByVal Logo1 As String)
        Dim SQl As String = "Insert into rptServicesList("
        SQl = SQl & "ItemName, "
        SQl = SQl & "ItemCode, "
        SQl = SQl & "Category, "
        SQl = SQl & "Price, "
        SQl = SQl & "BusinessName,"
        SQl = SQl & "Logo1"
        SQl = SQl & ") Values ( "
        SQl = SQl & "'" & Replace(ItemName, "'", "''") & "',"
        SQl = SQl & "'" & Replace(ItemCode, "'", "''") & "',"
        SQl = SQl & "'" & Replace(Category, "'", "''") & "',"
        SQl = SQl & "" & Price & ","
        SQl = SQl & "'" & Replace(BusinessName, "'", "''") & "',"
        SQl = SQl & "'" & Replace(Logo1, "'", "''") & "'"
        SQl = SQl & ")"
        RunSQL(SQl, Me.Name.ToString & System.Reflection.MethodInfo.GetCurrentMethod().Name)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()


    End Sub
    ''' <summary>
    ''' Defines an identity ID plus the same six columns that WriteReportInfo fills. Load drops the
    ''' table first, so this CREATE runs against no existing table.
    ''' </summary>
    Public Sub CreateTables()
        Dim SQl As String = "CREATE TABLE rptServicesList ("
        SQl = SQl & "ID INTEGER IDENTITY(1,1) NOT NULL, "
        SQl = SQl & "ItemName nvarchar(50),"
        SQl = SQl & "ItemCode nvarchar(50),"
        SQl = SQl & "Category nvarchar(50),"
        SQl = SQl & "Price money,"
        SQl = SQl & "BusinessName nvarchar(50),"
        SQl = SQl & "Logo1 ntext"
        SQl = SQl & ")"
        RunSQL(SQl, Me.Name.ToString & System.Reflection.MethodInfo.GetCurrentMethod().Name)

    End Sub

    Private Sub frmRptServicesList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.Clear()
        Me.ReportViewer1.LocalReport.EnableExternalImages = True

        Me.CancelButton = btnClose

        ' Dropping and recreating the table means each opening of the form starts from an empty
        ' table and shows only the services copied in this run.
        PublicDropTable("rptServicesList")
        CreateTables()
        PauseTime(1)
        UpdateData()
        PauseTime(1)

        ' The adapter is pointed at strPublicConnectionString before Fill, so it reads the same
        ' database that UpdateData just wrote to.
        Me.rptServicesListTableAdapter.Connection.ConnectionString = strPublicConnectionString
        Me.rptServicesListTableAdapter.Fill(Me.ReportViewerSqlCE.rptServicesList)


        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
