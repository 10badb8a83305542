Imports System
Imports System.Data
Imports System.Data.SqlServerCe

Public Class frmRptTotalsDayClose
    Dim ds As DataSet, ds2 As DataSet, ds3 As DataSet, ds4 As DataSet, ds5 As DataSet, ds6 As DataSet, cn As SqlCeConnection, cmd As SqlCeCommand, cmd2 As SqlCeCommand, dr As SqlCeDataReader, cb As SqlCeCommandBuilder

    Private Sub UpdateData()
        ' Read once and written into every report row.
        Dim strBusinessName As String = CStr(GetStringSetting("SettingsMain", "BusinessName"))
        Dim sqlString As String
        Try
            sqlString = "select * from " & _
                "DayClose" & strPublicAppInitials & _
                " where OpeningCashDateTime=@OpeningDate"

            Dim cn As SqlCeConnection
            Dim cm As SqlCeCommand
            Dim rs As SqlCeDataReader

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cm = New SqlCeCommand(sqlString, cn)
            ' Today's date goes in as a short-date string in the current culture, so which rows
            ' match depends on how the database converts it back to a date; a stored value with a
            ' time of day other than midnight will not equal it.
            cm.Parameters.AddWithValue("@OpeningDate", DateTime.Now.ToShortDateString)
            rs = cm.ExecuteReader()

            ' Each row is inserted through its own connection in WriteReportInfo; with no matching
            ' rows nothing is written.
            Do While rs.Read()
                ' CStr and CDate throw on a DBNull column, which ends the loop in the catch below;
                ' rows already inserted stay in the report table.
                WriteReportInfo( _
                    CStr(rs("FullName")), _
                    CStr(rs("ContactPhone")), _
                    CDate(rs("LastVisit")), _
                    strBusinessName)
            Loop

            rs.Close()
            cn.Close()

        Catch ex As Exception
            ' Update Log.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            ' Errors are only logged, so the caller cannot tell whether the report was filled.
            LogError(Me.Name.ToString() & ": " & strPublicProcedureName _
                     & ": " & ex.Message & " ")
        End Try

    End Sub

    Private Sub WriteReportInfo(ByVal FullName As String, _
                                                 ByVal ContactPhone As String, _
                                                 ByVal LastVisit As DateTime, _
                                                 ByVal CompanyName As String)

        Try
            Dim sqlString As String
            Dim cn As SqlCeConnection

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            sqlString = "Insert into rptDayClose ("

            sqlString += "OpeningCash, "
            sqlString += "OpeningCashUser, "
            sqlString += "ClosingCash, "
            sqlString += "ClosingCashDate, "
            sqlString += "ClosingCashTime, "
            sqlString += "CreditCardSales, "
            sqlString += "CheckSales, "
            sqlString += "ProductSales, "
            sqlString += "ServicePackageSales, "
            sqlString += "Variance, "
            sqlString += "TotalSales, "
            sqlString += "TotalTax1, "
            sqlString += "TotalSalesPlusTax, "
            sqlString += "TotalSales2, "
            sqlString += "BusinessName,"
            sqlString += "Logo1"

            sqlString += ") Values ( "

            sqlString += "@FullName,"
            sqlString += "@ContactPhone,"
            sqlString += "@LastVisit,"
            sqlString += "@CompanyName"

            sqlString += ")"

            cmd2 = New SqlCeCommand(sqlString, cn)
            cmd2.Parameters.AddWithValue("@FullName", FullName)
            cmd2.Parameters.AddWithValue("@ContactPhone", ContactPhone)
            ' The date is sent as text formatted in the current culture, not as a date value.
            cmd2.Parameters.AddWithValue("@LastVisit", CStr(LastVisit))
            cmd2.Parameters.AddWithValue("@CompanyName", CompanyName)

            cmd2.ExecuteNonQuery()
            cn.Close()

        Catch ex As Exception
            ' Update Log.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString() & ": " & strPublicProcedureName _
                     & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Any error, including the table already existing, is dropped without logging, so repeated
    ''' calls leave an existing table as it is.
    ''' </summary>
    Sub CreateTables()
        Try
            Dim sqlString As String

            sqlString = "CREATE TABLE rptDayClose ("

            ' Primary Key
            sqlString += "ID INTEGER IDENTITY(1,1) NOT NULL, "
            sqlString += "OpeningCash money,"
            sqlString += "OpeningCashUser nvarchar(50),"
            sqlString += "ClosingCash money,"
            sqlString += "ClosingCashDate datetime,"
            sqlString += "ClosingCashTime nvarchar(20),"
            sqlString += "CashSales money,"
            sqlString += "CreditCardSales money,"
            sqlString += "CheckSales money,"
            sqlString += "ServiceSales money,"
            sqlString += "ProductSales money,"
            sqlString += "ServicePackageSales money,"
            sqlString += "Variance money,"
            sqlString += "TotalSales money,"
            sqlString += "TotalTax1 money,"
            sqlString += "TotalTax2 money,"
            sqlString += "TotalSalesPlusTax money,"
            sqlString += "TotalSales2 money,"
            sqlString += "BusinessName nvarchar(50),"
            sqlString += "Logo1 memo"

            sqlString += ")"

            cn = New SqlCeConnection(strPublicConnectionString)
            cmd = New SqlCeCommand(sqlString, cn)

            cn.Open()
            cmd = New SqlCeCommand(sqlString, cn)
            cmd.ExecuteNonQuery()

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' With ShowDialog the button's DialogResult also returns Cancel to the caller.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmRptTotalsDayClose_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
