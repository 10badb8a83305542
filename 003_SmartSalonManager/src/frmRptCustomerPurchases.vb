' Builds a per-login report table of appointments for a chosen date range. The viewer's load
' handler passes the table name ending in strPublicLoginID to PublicDropTable and then
' CreateTables. UpdateData then reads AppointmentsMain rows between dtStartDate and dtEndDate and
' hands each one to WriteReportInfo, which inserts it over its own connection. When
' booCreatedBlankImage1 is set, a blank bitmap path replaces strPublicLogo1 as the logo value.
' CreateTables sets the shared fields cn and cmd, and WriteReportInfo reassigns cmd2 for every
' row.
Imports System.Data.SqlServerCe

Public Class frmRptCustomerPurchases
    Private TranslateDates As New TranslateDates
    Private ds As DataSet
    Private ds2 As DataSet
    Private ds3 As DataSet
    Private ds4 As DataSet
    Private ds5 As DataSet
    Private ds6 As DataSet
    Private cn As SqlCeConnection
    Private cmd As SqlCeCommand
    Private cmd2 As SqlCeCommand
    Private dr As SqlCeDataReader
    Private cb As SqlCeCommandBuilder
    ''' <summary>
    ''' Only CreateBlankImage1 sets this flag, and UpdateData reads it to choose between the saved
    ''' bitmap path and strPublicLogo1.
    ''' </summary>
    Private booCreatedBlankImage1 As Boolean
    Private Sub CreateBlankImage1()
        Dim objGraphics As Drawing.Graphics
        Dim objPen As Drawing.Pen
        Dim objBrush1 As Drawing.SolidBrush
        Dim objBrush2 As Drawing.SolidBrush
        Dim objBitmap As Bitmap
        objBitmap = New Bitmap(230, 180)
        objGraphics = Graphics.FromImage(objBitmap)
        Dim Redbrush As Drawing.SolidBrush = New Drawing.SolidBrush(Color.Red)
        objBrush1 = New Drawing.SolidBrush(Color.Blue)
        objBrush2 = New Drawing.SolidBrush(Color.Green)
        Dim Whitebrush As Drawing.SolidBrush = New Drawing.SolidBrush(Color.White)
        objPen = New Pen(Color.Black, 2)
        ' The only drawing is a white fill over the full 230 by 180 area, so the saved file is a
        ' plain white image of that size.
        objGraphics.FillRectangle(Whitebrush, 0, 0, 230, 180)

        ' Save writes to a fixed path. If it throws, the flag below stays False and UpdateData
        ' keeps using strPublicLogo1.
        objBitmap.Save("c:\CalvaTor\tmpLogo1.bmp")
        booCreatedBlankImage1 = True
    End Sub
    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.CancelButton = Me.btnClose
        ' The same per-login name goes to PublicDropTable before CreateTables runs, and UpdateData
        ' starts inserting only after both have run.
        PublicDropTable("rptCustomerPurchases" & strPublicLoginID)
        CreateTables()
        PauseTime(1)
        UpdateData()
        PauseTime(1)

    End Sub
    Private Sub UpdateData()
        Dim strSQL As String
        Dim strLogo1 As String
        Dim strBusinessName As String
        If booCreatedBlankImage1 = True Then
            strLogo1 = "c:\CalvaTor\tmpLogo1.bmp"
        Else
            strLogo1 = strPublicLogo1
        End If
        strBusinessName = CType(GetStringSetting("SettingsMain", "BusinessName"), String)

        ' Both picker dates become short-date strings passed through TranslateDates.MakeUSDate
        ' before being quoted into the query. BETWEEN includes both end dates, and rows with
        ' CustomerInService or Deleted true are left out.
        strSQL = "select StartDate, StartTime, CustomerName, Service1Name from " & strPublicAppInitials & "AppointmentsMain where CustomerInService=false and Deleted=false and StartDate between '" & TranslateDates.MakeUSDate(dtStartDate.Value.ToShortDateString) & "' and '" & TranslateDates.MakeUSDate(dtEndDate.Value.ToShortDateString) & "' order by StartDate"
        Dim cnHist As SqlCeConnection = Nothing
        Dim drHist As SqlCeDataReader = Nothing
        Try
            cnHist = New SqlCeConnection(strPublicConnectionString)
            cnHist.Open()
            Dim cmdHist As SqlCeCommand
            cmdHist = New SqlCeCommand(strSQL, cnHist)
            drHist = cmdHist.ExecuteReader
            ' Each row read becomes one insert, and the business name setting is fetched again for
            ' every row.
            While drHist.Read
                Me.WriteReportInfo(CDate(drHist("StartDate")), CDate(drHist("StartTime")), CStr(drHist("CustomerName")), CStr(drHist("Service1Name")), CStr(GetStringSetting("SettingsMain", "BusinessName")), strLogo1)
            End While
            drHist.Close()
            cnHist.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")

        Finally
            If drHist IsNot Nothing Then drHist.Close()
            If cnHist IsNot Nothing Then cnHist.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Opens and closes a separate connection for every row. Text values have each single quote
    ''' doubled, so a service such as Kid's cut is written as Kid''s cut and stays inside its SQL
    ''' literal. NoShowTime is quoted using its default string conversion.
    ''' </summary>
    Private Sub WriteReportInfo(ByVal NoShowDate As Date, ByVal NoShowTime As Date, ByVal FullName As String, ByVal Services As String, ByVal BusinessName As String, ByVal Logo1 As String)
        Dim cn2 As SqlCeConnection = Nothing
        Try

            cn2 = New SqlCeConnection(strPublicConnectionString)
            cn2.Open()
            Dim sqlnoshows As String

            sqlnoshows = "Insert into rptCustomerPurchases" & strPublicLoginID & "("
            sqlnoshows = sqlnoshows & "NoShowDate, "
            sqlnoshows = sqlnoshows & "NoShowTime, "
            sqlnoshows = sqlnoshows & "FullName, "
            sqlnoshows = sqlnoshows & "Services, "
            sqlnoshows = sqlnoshows & "BusinessName,"
            sqlnoshows = sqlnoshows & "Logo1"
            sqlnoshows = sqlnoshows & ") Values ( "
            sqlnoshows = sqlnoshows & "'" & TranslateDates.MakeUSDate(NoShowDate.ToShortDateString) & "',"
            sqlnoshows = sqlnoshows & "'" & NoShowTime & "',"
            sqlnoshows = sqlnoshows & "'" & Replace(FullName, "'", "''") & "',"
            sqlnoshows = sqlnoshows & "'" & Replace(Services, "'", "''") & "',"
            sqlnoshows = sqlnoshows & "'" & Replace(BusinessName, "'", "''") & "',"
            sqlnoshows = sqlnoshows & "'" & Replace(Logo1, "'", "''") & "'"
            sqlnoshows = sqlnoshows & ")"
            cmd2 = New SqlCeCommand(sqlnoshows, cn2)
            cmd2.ExecuteNonQuery()
            cn2.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")

        Finally
            If cn2 IsNot Nothing Then cn2.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Creates the per-login report table with an identity ID that starts at 1 and steps by 1.
    ''' Errors are logged rather than thrown, so the load handler goes on to UpdateData either way.
    ''' </summary>
    Public Sub CreateTables()
        Try
            Dim sql As String
            sql = "CREATE TABLE rptCustomerPurchases" & strPublicLoginID & " ("
            sql = sql & "ID INTEGER IDENTITY(1,1) NOT NULL, "
            sql = sql & "DateOfSale datetime,"
            sql = sql & "OrderID int,"
            sql = sql & "ItemCode nvarchar(50),"
            sql = sql & "Itemname nvarchar(50),"
            sql = sql & "Qty nvarchar(50),"
            sql = sql & "TotalPrice nvarchar(50)"
            sql = sql & ")"
            cn = New SqlCeConnection(strPublicConnectionString)
            cmd = New SqlCeCommand(sql, cn)
            cn.Open()
            cmd = New SqlCeCommand(sql, cn)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If cn IsNot Nothing Then cn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Escape also reaches this handler, because the load handler sets CancelButton to this button.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmRptCustomerPurchases_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
