' Builds and fills a table of customer mailing labels for marketing reports. CreateTables makes
' rptMarketingLabels, and that table must exist before any insert can succeed; until then each
' failed insert is only logged. UpdateData copies rows from a query the caller supplies, and
' GetBirthdayCustomers picks customers by birthday month. Both pass each chosen row to
' WriteReportInfo, which inserts it. All methods use the shared connection string and log failures
' through modUtils.LogError instead of raising them.
Imports System.Data.SqlServerCe
Public Class MarketingProcs
    ''' <summary>
    ''' CreateTables works through the fields cn and cmd, and WriteReportInfo through cmd2; the
    ''' other methods declare their own local connection, command and reader.
    ''' </summary>
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim cmd2 As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder

    ''' <summary>
    ''' Each text column is nvarchar(50) and ID is an identity counting up from 1; running this when
    ''' the table already exists makes the CREATE fail, which is only logged.
    ''' </summary>
    Sub CreateTables()
        Try
            Dim strSQL As String

            strSQL = "CREATE TABLE rptMarketingLabels ("
            strSQL = strSQL & "ID INTEGER IDENTITY(1,1) NOT NULL, "
            strSQL = strSQL & "FullName nvarchar(50),"
            strSQL = strSQL & "Street nvarchar(50),"
            strSQL = strSQL & "City nvarchar(50),"
            strSQL = strSQL & "State nvarchar(50),"
            strSQL = strSQL & "PostalCode nvarchar(50)"
            strSQL = strSQL & ")"

            cn = New SqlCeConnection(strPublicConnectionString)
            cmd = New SqlCeCommand(strSQL, cn)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            modUtils.LogError("MarketingProcs: " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If cn IsNot Nothing Then cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Opens its own connection on each call, so it can run while a caller still holds a reader
    ''' open on another connection; a Nothing argument is stored as an empty string.
    ''' </summary>
    Sub WriteReportInfo(ByVal FullName As String, ByVal Street As String, ByVal City As String, ByVal State As String, ByVal PostalCode As String)
        Dim cn As SqlCeConnection = Nothing
        Try
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim strSQL As String

            strSQL = "Insert into rptMarketingLabels("
            strSQL = strSQL & "FullName, "
            strSQL = strSQL & "Street, "
            strSQL = strSQL & "City, "
            strSQL = strSQL & "State, "
            strSQL = strSQL & "PostalCode"
            strSQL = strSQL & ") Values ( "
            strSQL = strSQL & "@FullName,"
            strSQL = strSQL & "@Street,"
            strSQL = strSQL & "@City,"
            strSQL = strSQL & "@State,"
            strSQL = strSQL & "@PostalCode"
            strSQL = strSQL & ")"

            cmd2 = New SqlCeCommand(strSQL, cn)
            cmd2.Parameters.AddWithValue("@FullName", If(FullName, ""))
            cmd2.Parameters.AddWithValue("@Street", If(Street, ""))
            cmd2.Parameters.AddWithValue("@City", If(City, ""))
            cmd2.Parameters.AddWithValue("@State", If(State, ""))
            cmd2.Parameters.AddWithValue("@PostalCode", If(PostalCode, ""))
            cmd2.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            modUtils.LogError("MarketingProcs: " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If cn IsNot Nothing Then cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' The SQL must return FullName, Street, City, State and PostalCode columns, and every row it
    ''' returns becomes one label row.
    ''' </summary>
    Sub UpdateData(ByVal SQL As String)
        Dim dr As SqlCeDataReader = Nothing
        Dim cn As SqlCeConnection = Nothing
        Try
            Dim cmd As SqlCeCommand

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(SQL, cn)
            dr = cmd.ExecuteReader
            While dr.Read
                ' Prepending an empty string turns a DBNull column into an empty string before the
                ' insert.
                WriteReportInfo("" & dr("FullName"), "" & dr("Street"), "" & dr("City"), "" & dr("State"), "" & dr("PostalCode"))
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            modUtils.LogError("MarketingProcs: " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If dr IsNot Nothing Then dr.Close()
            If cn IsNot Nothing Then cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' All customers of the application are read, and the birthday months are tested here in code
    ''' rather than in the query.
    ''' </summary>
    Sub GetBirthdayCustomers(ByVal BirthdayStartMonth As Integer, ByVal BirthdayEndMonth As Integer)

        Dim cn As SqlCeConnection = Nothing
        Dim dr As SqlCeDataReader = Nothing
        Try
            Dim cmd As SqlCeCommand
            Dim strSQL As String

            ' Ordering by City means labels are inserted, and so numbered by ID, in city order.
            strSQL = "select * from CustomersMain where AppID LIKE @AppID order by City"
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            ' Wrapping the application ID in % signs makes LIKE match any AppID that contains it
            ' anywhere.
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            dr = cmd.ExecuteReader
            While dr.Read
                ' The month range is inclusive and does not wrap past December. For example, 3 to
                ' 5 matches March, April and May, but 11 to 2 matches nothing. A customer with no
                ' Birthday is passed over.
                If Not IsDBNull(dr("Birthday")) AndAlso CDate(dr("Birthday")).Month >= BirthdayStartMonth AndAlso CDate(dr("Birthday")).Month <= BirthdayEndMonth Then
                    WriteReportInfo("" & dr("FullName"), "" & dr("Street"), "" & dr("City"), "" & dr("State"), "" & dr("PostalCode"))
                End If
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            modUtils.LogError("MarketingProcs: " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If dr IsNot Nothing Then dr.Close()
            If cn IsNot Nothing Then cn.Close()
        End Try
    End Sub

End Class
