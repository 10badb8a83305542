Option Explicit On

Imports System.Data.SqlServerCe
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Payment receipt for one sales ticket, or for the return being edited when
''' frmSalesTicketsReturnsMod is open. The ticket is the one checkout is closing (taken from the
''' form that opened checkout) or else frmSalesTicketsMain.intSalesTicketsMainID.
''' </summary>
Public Class frmRptPaymentReceipt

    Dim TranslateDates As New TranslateDates
    Dim ReceiptInfo As Dictionary(Of String, Object)

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmRptPaymentReceipt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ReportViewer1.Clear()

        PublicDropTable("rptPaymentReceipt")
        CreateTables()
        If Application.OpenForms("frmSalesTicketsReturnsMod") IsNot Nothing Then
            UpdateReturnReceipt(frmSalesTicketsMain.intReturnMainID)
        Else
            UpdateSaleReceipt(GetSalesTicketsMainID())
        End If

        Me.rptPaymentReceiptTableAdapter.Connection.ConnectionString = strPublicConnectionString
        Me.rptPaymentReceiptTableAdapter.Fill(Me.ReportViewerSqlCE.rptPaymentReceipt)
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Checkout keeps the ticket of the form that opened it, the same way it reads it itself.
    ''' </summary>
    Private Function GetSalesTicketsMainID() As Integer
        If Application.OpenForms("frmSalesTicketsCheckOut") IsNot Nothing Then
            If strPublicFrmSalesTicketsCheckOutCalledFrom = "frmApptsMain" Then
                Return frmApptsMain.intSalesTicketsMainID
            ElseIf strPublicFrmSalesTicketsCheckOutCalledFrom = "frmResourceApptsMain" Then
                Return frmResourceApptsMain.intSalesTicketsMainID
            End If
        End If
        Return frmSalesTicketsMain.intSalesTicketsMainID
    End Function

    Public Sub CreateTables()
        Dim StrSql As String
        Try
            StrSql = "CREATE TABLE rptPaymentReceipt ("
            StrSql = StrSql & "ID INTEGER IDENTITY(1,1) NOT NULL, "
            StrSql = StrSql & "DatePrinted datetime,"
            StrSql = StrSql & "DatePrintedText nvarchar(50),"
            StrSql = StrSql & "BusinessName nvarchar(50),"
            StrSql = StrSql & "BusinessStreet nvarchar(50),"
            StrSql = StrSql & "BusinessCityStatePostalCode nvarchar(50),"
            StrSql = StrSql & "BusinessPhoneFax nvarchar(50),"
            StrSql = StrSql & "BusinessEmailAddress nvarchar(50),"
            StrSql = StrSql & "BusinessWebsite nvarchar(50),"
            StrSql = StrSql & "CustomerName nvarchar(100),"
            StrSql = StrSql & "CustomerStreet nvarchar(50),"
            StrSql = StrSql & "CustomerCityStatePostalCode nvarchar(100),"
            StrSql = StrSql & "CustomerEmail nvarchar(50),"
            StrSql = StrSql & "EmployeeName nvarchar(50),"
            StrSql = StrSql & "TTLProducts money,"
            StrSql = StrSql & "TTlServices money,"
            StrSql = StrSql & "TTLTax1 money,"
            StrSql = StrSql & "TTLTax2 money,"
            StrSql = StrSql & "TTLTTL money,"
            StrSql = StrSql & "PaidText nvarchar(50),"
            StrSql = StrSql & "Tax1Name nvarchar(50),"
            StrSql = StrSql & "Tax2Name nvarchar(50),"
            StrSql = StrSql & "Footer ntext,"
            StrSql = StrSql & "AdditionalPaymentReceiptField1 nvarchar(150),"
            StrSql = StrSql & "AdditionalPaymentReceiptField2 nvarchar(150),"
            StrSql = StrSql & "OrderNumber int,"
            StrSql = StrSql & "Qty money,"
            StrSql = StrSql & "ItemCode nvarchar(50),"
            StrSql = StrSql & "ItemName nvarchar(50),"
            StrSql = StrSql & "SinglePrice money,"
            StrSql = StrSql & "TotalPrice money,"
            StrSql = StrSql & "Notes ntext,"
            StrSql = StrSql & "OrderType nvarchar(50),"
            StrSql = StrSql & "Logo1 ntext,"
            StrSql = StrSql & "Logo2 ntext)"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(StrSql, cn)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The header values every receipt row repeats: business, taxes, footer and date.
    ''' </summary>
    Private Sub GetBusinessInfo()
        ReceiptInfo = New Dictionary(Of String, Object)
        ReceiptInfo("DatePrinted") = Date.Now
        ReceiptInfo("DatePrintedText") = Date.Now.ToShortDateString
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select * from SettingsMain", cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                ReceiptInfo("BusinessName") = "" & dr("BusinessName")
                ReceiptInfo("BusinessStreet") = "" & dr("Street")
                ReceiptInfo("BusinessCityStatePostalCode") = "" & dr("City") & ", " & dr("State") & " " & dr("PostalCode")
                ReceiptInfo("BusinessPhoneFax") = "" & dr("Phone")
                ReceiptInfo("BusinessEmailAddress") = "" & dr("EmailAddress")
                ReceiptInfo("BusinessWebsite") = "" & dr("Website")
                ReceiptInfo("Tax1Name") = "" & dr("Tax1Name")
                ReceiptInfo("Tax2Name") = "" & dr("Tax2Name")
                ReceiptInfo("Logo1") = "" & dr("Logo1")
                ReceiptInfo("Logo2") = "" & dr("Logo2")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ReceiptInfo("AdditionalPaymentReceiptField1") = "" & GetStringSetting("Settings" & strPublicAppInitials, "AdditionalPaymentReceiptField1")
        ReceiptInfo("AdditionalPaymentReceiptField2") = "" & GetStringSetting("Settings" & strPublicAppInitials, "AdditionalPaymentReceiptField2")
    End Sub

    Private Sub GetCustomerInfo(ByVal CustomerID As Integer)
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select * from CustomersMain where ID=@ID", cn)
            cmd.Parameters.AddWithValue("@ID", CustomerID)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                ReceiptInfo("CustomerName") = "" & dr("FullName")
                ReceiptInfo("CustomerStreet") = FormatForOrderReport("" & dr("Street"))
                ReceiptInfo("CustomerCityStatePostalCode") = FormatForOrderReport("" & dr("City") & ", " & dr("State") & " " & dr("PostalCode"))
                ReceiptInfo("CustomerEmail") = FormatForOrderReport("" & dr("Email"))
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' One row per item of the ticket, each carrying the ticket's totals.
    ''' </summary>
    Private Sub UpdateSaleReceipt(ByVal SalesTicketsMainID As Integer)
        GetBusinessInfo()
        ReceiptInfo("Footer") = "" & GetStringSetting("Settings" & strPublicAppInitials, "PaymentReceiptFooter")
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select * from SalesTicketsMainSalon where ID=@ID", cn)
            cmd.Parameters.AddWithValue("@ID", SalesTicketsMainID)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                ReceiptInfo("CustomerName") = "" & dr("CustomerName")
                ReceiptInfo("TTLProducts") = Val("" & dr("TotalProducts"))
                ReceiptInfo("TTlServices") = Val("" & dr("TotalServices"))
                ReceiptInfo("TTLTax1") = Val("" & dr("TotalTax1"))
                ReceiptInfo("TTLTax2") = Val("" & dr("TotalTax2"))
                ReceiptInfo("TTLTTL") = Val("" & dr("TotalTotal"))
                ReceiptInfo("OrderNumber") = CInt(Val("" & dr("OrderNumber")))
                ReceiptInfo("OrderType") = "" & dr("OrderType")
                ReceiptInfo("PaidText") = If(Val("" & dr("Closed")) <> 0 Or ("" & dr("Closed")) = "True", "PAID", "")
                ReceiptInfo("EmployeeName") = GetEmployeeName(Val("" & dr("Employee1ID")))
                Dim intCustomerID As Integer = Val("" & dr("CustomerID"))
                dr.Close()
                GetCustomerInfo(intCustomerID)
            Else
                dr.Close()
            End If
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        WriteItems("select ItemCode, ItemName, Qty, SinglePrice, TotalPrice, Comments from SalesTicketsItemsSalon where SalesTicketsMainID=@ID", SalesTicketsMainID)
    End Sub

    Private Sub UpdateReturnReceipt(ByVal ReturnMainID As Integer)
        GetBusinessInfo()
        ReceiptInfo("Footer") = "" & GetStringSetting("Settings" & strPublicAppInitials, "ReturnFooter")
        ReceiptInfo("OrderType") = "Return"
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select * from ReturnsMain" & strPublicAppInitials & " where ID=@ID", cn)
            cmd.Parameters.AddWithValue("@ID", ReturnMainID)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                ReceiptInfo("CustomerName") = "" & dr("CustomerName")
                ReceiptInfo("TTLProducts") = Val("" & dr("ItemsAmount"))
                ReceiptInfo("TTLTax1") = Val("" & dr("Tax1Amount"))
                ReceiptInfo("TTLTax2") = Val("" & dr("Tax2Amount"))
                ReceiptInfo("TTLTTL") = Val("" & dr("TotalAmount"))
                ReceiptInfo("OrderNumber") = CInt(Val("" & dr("OrderNumber")))
                ReceiptInfo("Notes") = "" & dr("Comments")
                Dim intCustomerID As Integer = Val("" & dr("CustomerID"))
                dr.Close()
                GetCustomerInfo(intCustomerID)
            Else
                dr.Close()
            End If
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        WriteItems("select ItemCode, ItemName, Qty, SinglePrice, TotalPrice, Comments from ReturnsItems" & strPublicAppInitials & " where ReturnMainID=@ID", ReturnMainID)
    End Sub

    Private Function GetEmployeeName(ByVal EmployeeID As Integer) As String
        GetEmployeeName = ""
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select FullName from EmployeesMain where ID=@ID", cn)
            cmd.Parameters.AddWithValue("@ID", EmployeeID)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then GetEmployeeName = "" & dr("FullName")
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Writes one rptPaymentReceipt row per item the query returns.
    ''' </summary>
    Private Sub WriteItems(ByVal SQL As String, ByVal MainID As Integer)
        Try
            ' The items are read in full before any report row is written.
            Dim cmd As New SqlCeCommand(SQL, New SqlCeConnection(strPublicConnectionString))
            cmd.Parameters.AddWithValue("@ID", MainID)
            Dim dtItems As New DataTable
            Dim da As New SqlCeDataAdapter(cmd)
            da.Fill(dtItems)
            For Each dr As DataRow In dtItems.Rows
                Dim Row As New Dictionary(Of String, Object)(ReceiptInfo)
                Row("ItemCode") = "" & dr("ItemCode")
                Row("ItemName") = "" & dr("ItemName")
                Row("Qty") = Val("" & dr("Qty"))
                Row("SinglePrice") = Val("" & dr("SinglePrice"))
                Row("TotalPrice") = Val("" & dr("TotalPrice"))
                If Not Row.ContainsKey("Notes") Then Row("Notes") = "" & dr("Comments")
                WriteReportInfo(Row)
            Next
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub WriteReportInfo(ByVal Row As Dictionary(Of String, Object))
        Try
            Dim strSQL As String = "Insert into rptPaymentReceipt (" & String.Join(", ", Row.Keys) & ") Values (@" & String.Join(", @", Row.Keys) & ")"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            For Each Item As KeyValuePair(Of String, Object) In Row
                cmd.Parameters.AddWithValue("@" & Item.Key, Item.Value)
            Next
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

End Class
