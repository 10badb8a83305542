Imports System.Data.DataTable
Imports System.Threading
Imports System.Data.SqlServerCe
Imports System.Runtime.InteropServices

Public Class frmSalesTicketsReturnCheckOut

    Dim dblAmountTendered As Double

    Dim booPassValidations As Boolean
    Dim booPassAmtTenderedValidation As Boolean
    Dim booPurchasedGiftCert As Boolean

    'vars for gift certificate and retail products
    Dim dblSalesTotalSalesPrice As Double
    Dim dblSalesTotalTaxCharged As Double
    Dim dblSalesGrossProfit As Double
    Dim dblSalesNetProfit As Double
    Dim dblSalesTotalPrice As Double
    Dim dblLaborHours As Double
    Dim dblSalesCostPerItem As Double
    Dim dblSalesPricePerItem As Double
    Dim dblSalesTotalCost As Double
    Dim dblSalesTotalTax1Charged As Double
    Dim dblSalesTotalTax2Charged As Double
    Dim intSalesQtySold As Integer
    Dim intQty As Integer
    Dim intEstimatesInvoicesID As Integer
    Dim intSalesID As Integer
    Dim strItemType As String
    Dim strSalesProductName As String
    Dim strItemCode As String
    Dim strPaymentType As String
    Dim strTax1Name As String
    Dim strTax2Name As String
    Dim strBusinessName As String
    Dim strBusinessStreet As String
    Dim strBusinessCityStatePostalCode As String
    Dim strBusinessPhoneFax As String
    Dim strBusinessEmailAddress As String
    Dim strBusinessWebsite As String
    Dim strDocumentPrintType As String
    Dim strSQL As String
    Dim strCustomerStreet As String
    Dim strCustomerCityStatePostalCode As String
    Dim strVIN As String
    Dim strYearMakeModel As String
    Dim strLicense As String
    Dim strPaymentMethod As String
    Dim strCreditCardType As String
    Dim strOrderType As String
    Dim dblCostPerItem As Double
    Dim dblSalesPricePerIteem As Double
    Dim dblTotalCost As Double
    Dim dblTotalSalesPrice As Double
    Dim dblTotalTax1Charged As Double
    Dim dblTotalTax2Charged As Double
    Dim dblCreditCardAmount As Double
    Dim dblCashAmount As Double
    Dim dblCheckAmount As Double
    Dim intForAward As Integer
    Dim intPointsAwardedThisTransaction As Integer
    Dim intOrderID As Integer
    Dim booEmployeeSplit As Boolean
    Public strTypeOfPayment As String
    Dim strReceiptItemInfo As String
    Dim dblTotalTax1 As Double
    Dim dblTotalTax2 As Double
    Dim intLivePackageID As Integer
    Dim intLivePackageNumberOfTans As Integer
    Dim intLivePackageNumberOfMonths As Integer
    Dim intLivePackageDuration As Integer
    Dim intReturnMainID As Integer
    Dim strLivePackageType As String
    Dim booProcessCreditCards As Boolean

    'Create our DB Objects for this thread

    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder

    Private Sub frmSalesTicketsReturnCheckOut_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        '...change the forms text to include the 
        '...applicaiton name and the forms specific name
        Me.Text = "Return Check Out"
        '...Set the form to cancel when escape is pressed
        Me.CancelButton = btnClose
        ' Set default value for the credit card type string to blank
        strCreditCardType = ""
        ' Set default value for the payment type string
        strPaymentType = "Cash"
        '...then lets clear the fields on the form
        ClearFields()
        '...determine if we process credit cards
        If GetBooleanSetting("SettingsMain", "ProcessCreditCards") = True Then
            booProcessCreditCards = True
        Else
            booProcessCreditCards = False
        End If
        '...set employee split to false
        booEmployeeSplit = False
        '...read the data here
        ReadData()
        '...look for usb cash drawer
        If My.Settings.USBCashDrawer = True Then
            '...none right now
        End If
    End Sub

    Private Sub Validations()
        booPassValidations = True
    End Sub

    Private Sub btnProcessPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcessPayment.Click
        '------------Start Custom Coding---------
        '...the code to process payment on a label goes here
        '...First lets turn of the purchased gift certificate
        booPurchasedGiftCert = False
        '...this bools starts out true, it will be set to false here
        '...if it finds any problems
        Validations()
        '...if this is false then something didn't pass validations
        '...and we cannot write any data to process payment
        If booPassValidations = False Then Exit Sub
        ' If the user wants to update the inventory, do so here
        If GetBooleanSetting("Settings" & strPublicAppInitials, "UpdateInventory") = True Then
            AddToInventory()
        End If
        '...write the data and process the payment
        WriteSalesAndInvoiceData()
        '...if the sales records could not be written the return stays open
        If booPassValidations = False Then Exit Sub
        '...close the order
        CloseOrder()
        '... Write the last visit to the database
        WriteLastVisit()
        '...print receipt
        strDocumentPrintType = "return"
        If My.Settings.USBCashDrawer = True Then
            '...open the drawer and return a boolean so we know if the drawer
            '...is working or not
            OpenTheMSDrawer()
        End If
        If My.Settings.PrintReceipts = True Then
            PrintReceipt()
        Else
            frmRptReturn.ShowDialog()
        End If

        '...now set the variable equal to zero
        frmSalesTicketsMain.intReturnMainID = 0

        '...now set all values back to their original State
        ClearFields()
        '...then close the form
        Me.Close()
        '------------Start Custom Coding---------
    End Sub

    Private Sub AddToInventory()
        ' --- This subroutine will find all of the items in this ticket and
        ' --- put them back into inventory

        Try

            ' DB Variables
            Dim cn As SqlCeConnection
            Dim cmd As SqlCeCommand
            Dim dr As SqlCeDataReader

            ' SQL String
            Dim strSQL As String

            ' Set the SQL string
            strSQL = "select * from ReturnsItems" & strPublicAppInitials & _
                     " where ReturnMainID=" & frmSalesTicketsMain.intReturnMainID

            ' Open the connection
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            ' Create the command
            cmd = New SqlCeCommand(strSQL, cn)

            ' Create the Data Reader and open it
            dr = cmd.ExecuteReader

            ' Read the reader
            While dr.Read()

                ' Add this item back to inventory
                AddToInventory2("" & dr("ItemCode"), dr("Qty"))

            End While

            ' Close the reader
            dr.Close()

            ' Close the connection
            cn.Close()

        Catch ex As Exception
            ' Set the Public Procedure Name
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name
            ' Log the error
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub AddToInventory2(ByVal ItemCode As String, ByVal NumberOfItems As Integer)
        ' --- This Subroutine will be used to add as many items into inventory
        ' --- as needed based on what is passed in

        ' Write the SQL
        strSQL = "Update ItemsMainSalon" & _
                 " SET Quantity=" & GetCurrentQty(ItemCode) + NumberOfItems & _
                 " where ItemCode='" & SqlText(ItemCode) & "'"
        ' Execute the SQL
        RunSQL(strSQL, Me.Name.ToString & ":" & Reflection.MethodInfo.GetCurrentMethod.Name)

    End Sub

    Private Function GetCurrentQty(ByVal ItemCode As String)
        ' --- This function will get the current qty in inventory for the item sold
        ' --- then add into inventory

        ' SQL Variables
        Dim cn As SqlCeConnection
        Dim cmd As SqlCeCommand
        Dim dr As SqlCeDataReader

        ' SQL String
        Dim strSQL As String

        ' Inventory result we are returning
        Dim CurrentQty As Object = 0

        Try

            ' Set the SQL string
            strSQL = "select ID, Quantity from ItemsMainSalon where ItemCode=@ItemCode"

            ' Open the connection
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            ' Create the command
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@ItemCode", "" & ItemCode)

            ' Create the Data Reader and open it
            dr = cmd.ExecuteReader

            ' Read the reader
            If dr.Read() Then
                ' Set the CurrentQty to the Quantity in the DB
                CurrentQty = Val("" & dr("Quantity"))
            End If


            ' Close the reader
            dr.Close()

            ' Close the connection
            cn.Close()

        Catch ex As Exception
            ' Set the Public Procedure Name
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name
            ' Log the error
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Return CurrentQty
    End Function

    Private Function SqlText(ByVal Value As String) As String
        '...double the single quotes so the text is safe inside a SQL string
        Return ("" & Value).Replace("'", "''")
    End Function

    Private Sub frmSalesTicketsReturnCheckOut_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '---this is where you change anythign that disable when the form is first loaded.
        frmSalesTicketsReturnsMod.ClosedOrderEnableDisable(False)
    End Sub

#Region "Retail and Gift Cert Routines"
    Private Sub ReadData()
        Try
            '...dimension the database objects
            Dim cn As SqlCeConnection
            Dim cmd As SqlCeCommand
            Dim dr As SqlCeDataReader
            Dim strSQL As String
            '...set the SQL string
            strSQL = "select * from ReturnsMain" & strPublicAppInitials & " where ID=" & frmSalesTicketsMain.intReturnMainID
            '...open the tables
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            '...create a new tax command object
            cmd = New SqlCeCommand(strSQL, cn)
            '...create a data reader object and open the tables
            dr = cmd.ExecuteReader
            '...now read the table
            If dr.Read Then
                '...set the tender amount text box
                txtTenderAmount.Text = FormatNumber2(dr("TotalAmount"))
                '...set the total tax
                dblTotalTax1 = Val("" & dr("Tax1Amount"))
                dblTotalTax2 = Val("" & dr("Tax2Amount"))
            End If
            '...close the tables
            dr.Close()
            cn.Close()
        Catch ex As Exception
            '...set the Public procedure Name
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name
            '...log the error
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub WriteSalesAndInvoiceData()
        '...get the company info
        GetCompanyInfo()
        '...get the orders customer address info
        GetCustomerInfo()
        '...the amount tendered goes to the payment type chosen
        dblCashAmount = 0 : dblCheckAmount = 0 : dblCreditCardAmount = 0
        Select Case GetPaymentType()
            Case "Cash" : dblCashAmount = Val(txtTenderAmount.Text)
            Case "Check" : dblCheckAmount = Val(txtTenderAmount.Text)
            Case "CreditCard" : dblCreditCardAmount = Val(txtTenderAmount.Text)
        End Select

        Try
            '...write the sales main information
            '...dimension the database objects
            Dim cn As SqlCeConnection
            Dim cmd As SqlCeCommand
            Dim dr As SqlCeDataReader
            '...set the SQL string
            strSQL = "select * from ReturnsMain" & strPublicAppInitials & " where ID=" & frmSalesTicketsMain.intReturnMainID
            '...open the tables
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            '...create a new tax command object
            cmd = New SqlCeCommand(strSQL, cn)
            '...create a data reader object and open the tables
            dr = cmd.ExecuteReader
            '...now read the table
            If dr.Read Then
                Dim dblItemsAmount As Double = Val("" & dr("ItemsAmount"))
                Dim dblTotalOrderAmountWithTax As Double = dblItemsAmount + dr("Tax1Amount") + dr("Tax2Amount")
                Dim dblGrossProfit As Double = dblTotalOrderAmountWithTax - (dr("Tax1Amount") + dr("Tax2Amount"))
                Dim dblNetProfit As Double = dblGrossProfit
                Dim dblEmployee1Commission As Double = 0
                Dim dblEmployee2Commission As Double = 0
                '...get the sales id
                '...write the information
                intSalesID = GetMainID("SalesMain", "OrderType")
                strOrderType = "test"
                WriteSalesMain(intSalesID, dr("CustomerID"), dr("ID"), 0, 0, 0, GetPaymentType, _
                                    MakeNegative(Val("" & dr("Tax1Amount"))), _
                                    MakeNegative(Val("" & dr("Tax2Amount"))), _
                                    MakeNegative(Val("" & dr("ItemsAmount"))), _
                                    MakeNegative(Val("" & dr("TotalAmount"))), _
                                    strCreditCardType, MakeNegative(dblCreditCardAmount), _
                                    MakeNegative(dblCashAmount), _
                                    MakeNegative(dblCheckAmount), _
                                    MakeNegative(dblGrossProfit), _
                                    MakeNegative(dblNetProfit), "Return", strPublicAppID, _
                                    "", MakeNegative(dblEmployee1Commission), MakeNegative(dblEmployee2Commission))
                '...now lets write the sales items
                WriteSalesItems()

            End If
            '...close the tables
            dr.Close()
            cn.Close()
        Catch ex As Exception
            booPassValidations = False
            '...set the Public procedure Name
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name
            '...log the error
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

#Region "Invoice Routines"
    Private Sub GetCompanyInfo()
        '...Get the Company Information Here
        Try
            '...dimension the database objects
            Dim cn As SqlCeConnection
            Dim cmd As SqlCeCommand
            Dim dr As SqlCeDataReader
            Dim strSQL As String
            '...set the SQL string
            strSQL = "select Tax1Name, Tax2Name, BusinessName, Street, City, Phone, Fax, " & _
                        "State, PostalCode from SettingsMain"
            '...open the tables
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            '...create a new tax command object
            cmd = New SqlCeCommand(strSQL, cn)
            '...create a data reader object and open the tables
            dr = cmd.ExecuteReader
            '...now read the table
            If dr.Read Then
                strTax1Name = dr("Tax1Name")
                strTax2Name = dr("Tax2Name")
                strBusinessName = dr("BusinessName")
                strBusinessStreet = dr("Street")
                strBusinessPhoneFax = dr("Phone") & " " & dr("Fax")
                strBusinessCityStatePostalCode = dr("City") & ", " & dr("State") & " " & dr("PostalCode")
            End If
            '...close the tables
            dr.Close()
            cn.Close()
        Catch ex As Exception
            '...set the Public procedure Name
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name
            '...log the error
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub GetCustomerInfo()
        '...Here we just get the customer info from the customer ID set on the main form
        Try
            '...dimension the database objects
            Dim cn As SqlCeConnection
            Dim cmd As SqlCeCommand
            Dim dr As SqlCeDataReader
            Dim strSQL As String
            '...set the SQL string
            strSQL = "select Street, City, State, PostalCode from CustomersMain " & _
                        "where ID=" & frmSalesTicketsMain.intCustomerID
            '...open the tables
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            '...create a new tax command object
            cmd = New SqlCeCommand(strSQL, cn)
            '...create a data reader object and open the tables
            dr = cmd.ExecuteReader
            '...now read the table
            If dr.Read Then
                strCustomerStreet = "" & dr("Street")
                strCustomerCityStatePostalCode = "" & dr("City") & ", " & dr("State") & " " & dr("PostalCode")
            End If
            '...close the tables
            dr.Close()
            cn.Close()
        Catch ex As Exception
            '...set the Public procedure Name
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name
            '...log the error
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub WriteSalesMain(ByVal SalesID As Integer, ByVal CustomerID As Integer, ByVal OrderID As Integer, ByVal EmployeeID1 As Integer, _
                 ByVal EmployeeID2 As Integer, ByVal TotalCost As Double, ByVal PaymentType As String, ByVal TotalTax1 As Double, _
                 ByVal TotalTax2 As Double, ByVal TotalAmount As Double, ByVal TotalAmountWithTax As Double, ByVal CreditCardType As String, _
                 ByVal CreditCardAmount As Double, ByVal CashAmount As Double, ByVal CheckAmount As Double, ByVal GrossProfit As Double, _
                 ByVal NetProfit As Double, ByVal OrderType As String, ByVal AppID As String, ByVal Comments As String, ByVal Employee1Commission As Double, _
                 ByVal Employee2Commission As Double)

        '...now set the SQL Update String
        strSQL = "Update SalesMain SET "
        strSQL = strSQL & "DateOfSale='" & Date.Today & "', "
        strSQL = strSQL & "CustomerID=" & CustomerID & ", "
        strSQL = strSQL & "OrderID=" & OrderID & ", "
        strSQL = strSQL & "EmployeeID1=" & EmployeeID1 & ", "
        strSQL = strSQL & "EmployeeID2=" & EmployeeID2 & ", "
        strSQL = strSQL & "TotalCost=" & TotalCost & ", "
        strSQL = strSQL & "PaymentType='" & SqlText(PaymentType) & "', "
        strSQL = strSQL & "TotalTax1=" & TotalTax1.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "TotalTax2=" & TotalTax2.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "TotalAmount=" & TotalAmount.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "TotalAmountWithTax=" & TotalAmountWithTax.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "CreditCardType='" & SqlText(CreditCardType) & "', "
        strSQL = strSQL & "CreditCardAmount=" & CreditCardAmount.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "CashAmount=" & CashAmount.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "CheckAmount=" & CheckAmount.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "GrossProfit=" & GrossProfit.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "NetProfit=" & NetProfit.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "OrderType='" & SqlText(OrderType) & "', "
        strSQL = strSQL & "AppID='" & strPublicAppID & "',"
        strSQL = strSQL & "Employee1Commission=" & Employee1Commission & ","
        strSQL = strSQL & "Employee2Commission=" & Employee2Commission & ","
        strSQL = strSQL & "Comments=''"
        strSQL = strSQL & "where ID=" & intSalesID
        '...now lets run the SQL
        RunSQL(strSQL, Me.Name.ToString & ":" & Reflection.MethodInfo.GetCurrentMethod.Name)
        '...end of subroutine
    End Sub

    Private Sub WriteSalesItems()
        '...Dimension dbase stuff
        Dim cn As SqlCeConnection
        Dim cmd As SqlCeCommand
        '...dimension the variables
        Dim TotalCPI As Double
        '...the receipt lists the items written here
        strReceiptItemInfo = ""
        Try
            '...dimension vars
            Dim dr As SqlCeDataReader
            '...set the SQL string
            Dim strSQL = "select * from ReturnsItems" & strPublicAppInitials & " where ReturnMainID=" & frmSalesTicketsMain.intReturnMainID
            '...open the tables
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            '...create a new tax command object
            cmd = New SqlCeCommand(strSQL, cn)
            '...create a data reader object and open the tables
            dr = cmd.ExecuteReader
            '...now read the table
            While dr.Read
                WriteSalesItems2(intSalesID, "Products", dr("ItemCode"), dr("ItemName"), _
                             MakeNegative(Val("" & dr("Qty"))), 0, _
                             MakeNegative(Val("" & dr("SinglePrice"))), _
                             MakeNegative(TotalCPI), _
                             MakeNegative(Val("" & dr("TotalPrice"))), _
                             MakeNegative(Val(Convert.ToString(dr("Tax1"), System.Globalization.CultureInfo.InvariantCulture))), _
                             MakeNegative(Val(Convert.ToString(dr("Tax2"), System.Globalization.CultureInfo.InvariantCulture))), 0)
                strReceiptItemInfo = strReceiptItemInfo & FormatReceiptItem("" & dr("ItemCode"), 4) & vbTab & FormatReceiptItem("" & dr("ItemName"), 16) & vbTab & FormatReceiptNumbers(Val("" & dr("TotalPrice"))) & vbCrLf
            End While
            '...close the tables
            dr.Close()
            cn.Close()
        Catch ex As Exception
            '...set the Public procedure Name
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name
            '...log the error
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub WriteSalesItems2(ByVal SalesID As Integer, ByVal ItemType As String, ByVal ItemCode As String, ByVal ItemName As String, _
                                 ByVal Qty As Integer, ByVal SingleCost As Double, ByVal SinglePrice As Double, _
                                 ByVal TotalCost As Double, ByVal TotalPrice As Double, ByVal Tax1 As Double, _
                                 ByVal Tax2 As Double, ByVal LaborHours As Double)
        '...Here we write what the client is getting for services or
        '...retail, gift certificates ,etc in this table

        '...first the SQL Insert string
        strSQL = "Insert into SalesItems ("
        strSQL = strSQL & "SalesID, "
        strSQL = strSQL & "ItemType, "
        strSQL = strSQL & "ItemCode, "
        strSQL = strSQL & "ItemName, "
        strSQL = strSQL & "Qty, "
        strSQL = strSQL & "SingleCost, "
        strSQL = strSQL & "SinglePrice, "
        strSQL = strSQL & "TotalCost, "
        strSQL = strSQL & "TotalPrice, "
        strSQL = strSQL & "Tax1, "
        strSQL = strSQL & "Tax2, "
        strSQL = strSQL & "LaborHours "
        strSQL = strSQL & ") Values ( "
        strSQL = strSQL & "'" & SalesID & "',"
        strSQL = strSQL & "'" & SqlText(ItemType) & "',"
        strSQL = strSQL & "'" & SqlText(ItemCode) & "',"
        strSQL = strSQL & "'" & SqlText(ItemName) & "',"
        strSQL = strSQL & "" & Qty & ","
        strSQL = strSQL & "" & SingleCost & ","
        strSQL = strSQL & "" & SinglePrice.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
        strSQL = strSQL & "" & TotalCost & ","
        strSQL = strSQL & "" & TotalPrice.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
        strSQL = strSQL & "" & Tax1.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
        strSQL = strSQL & "" & Tax2.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
        strSQL = strSQL & "" & LaborHours & ")"
        '...now run the sql
        RunSQL(strSQL, Me.Name.ToString & ":" & Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub
    Private Sub WriteInvoiceMain(ByVal OrderID As Integer, ByVal OrderNumber As Integer, ByVal OrderType As String, ByVal CustomerID As Integer, _
                                    ByVal CustomerName As String, ByVal CustomerStreet As String, ByVal CustomerCityStatePostalCode As String, _
                                 ByVal YearMakeModel As String, ByVal VIN As String, ByVal License As String, _
                                 ByVal Tax1Name As String, ByVal Tax2Name As String, _
                                 ByVal BusinessName As String, ByVal BusinessStreet As String, ByVal BusinessCityStatePostalCode As String, _
                                 ByVal BusinessPhoneFax As String, ByVal BusinessEmailAddress As String, _
                                 ByVal BusinessWebsite As String, ByVal TTLServices As Double, ByVal TTLProducts As Double, ByVal TTLTax1 As Double, _
                                 ByVal TTLTax2 As Double, ByVal TTLTotal As Double)
        '...here we write all of the info from the purchase
        '...The easiest part is the stuff that goes into the
        '...EstimatesInvoicesMain table, this is where we will write the
        '...invoice header information from above, not much more at this time.
        '...here is the SQL string
        strSQL = "Update EstimatesInvoicesMain" & strPublicAppInitials & " SET "
        strSQL = strSQL & "OrderID=" & OrderID & ", "
        strSQL = strSQL & "OrderNumber=" & OrderNumber & ", "
        strSQL = strSQL & "OrderType='" & SqlText(OrderType) & "', "
        strSQL = strSQL & "Tax1Name='" & SqlText(Tax1Name) & "', "
        strSQL = strSQL & "Tax2Name='" & SqlText(Tax2Name) & "', "
        strSQL = strSQL & "BusinessName='" & SqlText(BusinessName) & "', "
        strSQL = strSQL & "BusinessStreet='" & SqlText(BusinessStreet) & "', "
        strSQL = strSQL & "BusinessCityStatePostalCode='" & SqlText(BusinessCityStatePostalCode) & "', "
        strSQL = strSQL & "BusinessEmailAddress='" & SqlText(BusinessEmailAddress) & "', "
        strSQL = strSQL & "BusinessWebsite='" & SqlText(BusinessWebsite) & "', "
        strSQL = strSQL & "BusinessPhoneFax='" & SqlText(BusinessPhoneFax) & "', "
        strSQL = strSQL & "CustomerID=" & CustomerID & ", "
        strSQL = strSQL & "CustomerName='" & SqlText(CustomerName) & "', "
        strSQL = strSQL & "CustomerStreet='" & SqlText(CustomerStreet) & "', "
        strSQL = strSQL & "CustomerCityStatePostalCode='" & SqlText(CustomerCityStatePostalCode) & "', "
        strSQL = strSQL & "YearMakeModel='" & SqlText(YearMakeModel) & "', "
        strSQL = strSQL & "TTLLabor=" & TTLServices & ", "
        strSQL = strSQL & "TTLParts=" & TTLProducts & ", "
        strSQL = strSQL & "TTLTax1=" & TTLTax1 & ", "
        strSQL = strSQL & "TTLTax2=" & TTLTax2 & ", "
        strSQL = strSQL & "TTLTotal=" & TTLTotal & ", "
        strSQL = strSQL & "AppID='" & strPublicAppID & "'"
        strSQL = strSQL & "where ID=" & intEstimatesInvoicesID
        '...now run the SQL
        RunSQL(strSQL, Me.Name.ToString & ":" & Reflection.MethodInfo.GetCurrentMethod.Name)

    End Sub

    Private Sub WriteInvoiceItems()
        Try
            '...now lets write the data
            '...get all of the items purchased here and write them to the databse
            Dim cn As SqlCeConnection
            Dim cmd As SqlCeCommand
            Dim dr As SqlCeDataReader
            Dim strSQL As String
            '...set the SQL string
            strSQL = "select * from SalesTicketsItemsSalon where SalesTicketsMainID=" & frmSalesTicketsMain.intReturnMainID
            '...open the tables
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            '...create a new tax command object
            cmd = New SqlCeCommand(strSQL, cn)
            '...create a data reader object and open the tables
            dr = cmd.ExecuteReader
            '...now read the table
            While dr.Read
                WriteInvoiceItems2("" & dr("ItemType"), "" & dr("ItemCode"), "" & dr("ItemName"), "" & dr("Comments"), _
                                     intEstimatesInvoicesID, Val("" & dr("Qty")), _
                                     Val("" & dr("SinglePrice")), Val("" & dr("TotalPrice")), _
                                     Val("" & dr("Tax1")), Val("" & dr("Tax2")))
            End While
            '...close the tables
            dr.Close()
            cn.Close()
        Catch ex As Exception
            '...set the Public procedure Name
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name
            '...log the error
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    Private Sub WriteInvoiceItems2(ByVal ItemType As String, ByVal ItemCode As String, ByVal ItemName As String, ByVal Comments As String, _
                                   ByVal EstimatesInvoicesID As Integer, ByVal Qty As Integer, ByVal SinglePrice As Double, ByVal TotalPrice As Double, _
                                    ByVal Tax1 As Double, ByVal Tax2 As Double)
        'Here's the SQL that will write the data to the DB
        strSQL = "Insert into EstimatesInvoicesItems" & strPublicAppInitials & " ("
        strSQL = strSQL & "OrderID, "
        strSQL = strSQL & "ItemType, "
        strSQL = strSQL & "ItemCode, "
        strSQL = strSQL & "ItemName, "
        strSQL = strSQL & "Qty, "
        strSQL = strSQL & "SinglePrice, "
        strSQL = strSQL & "TotalPrice, "
        strSQL = strSQL & "Tax1, "
        strSQL = strSQL & "Tax2, "
        strSQL = strSQL & "Comments "
        strSQL = strSQL & ") Values ( "
        strSQL = strSQL & "" & frmSalesTicketsMain.intReturnMainID & ","
        strSQL = strSQL & "'" & SqlText(ItemType) & "',"
        strSQL = strSQL & "'" & SqlText(ItemCode) & "',"
        strSQL = strSQL & "'" & SqlText(ItemName) & "',"
        strSQL = strSQL & "" & Qty & ","
        strSQL = strSQL & "" & SinglePrice & ","
        strSQL = strSQL & "" & TotalPrice & ","
        strSQL = strSQL & "" & Tax1 & ","
        strSQL = strSQL & "" & Tax2 & ","
        strSQL = strSQL & "'" & SqlText(Comments) & "')"
        '...now run the SQL
        RunSQL(strSQL, Me.Name.ToString & ":" & Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub
#End Region
#Region "Common Routines"
    Private Sub UpdateDeposits()
        '...Update the deposit so we know they were applied to this bill.
        strSQL = "Update OrdersDeposits" & " SET " & _
                    "AppliedToBill = 1 " & _
                 "where OrderID=" & frmSalesTicketsMain.intReturnMainID
        '...run the SQL
        RunSQL(strSQL, Me.Name.ToString & ":" & Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    Private Sub CloseOrder()
        '...Here we set the closed property to 1 meaning the ticket is closed and cannot
        '...be changed
        strSQL = "Update ReturnsMain" & strPublicAppInitials & " SET Closed=1 where ID=" & frmSalesTicketsMain.intReturnMainID
        RunSQL(strSQL, Me.Name.ToString & ":" & Reflection.MethodInfo.GetCurrentMethod.Name)
        '...now set the label to closed to inform the user that the ticket is
        '...actually closed
        frmSalesTicketsReturnsMod.lblOrderStatus.Text = "Closed Ticket"
    End Sub

    Private Sub ClearFields()
        '...Here we set all pertanant information to blank
        txtTenderAmount.Text = FormatNumber2(0)
    End Sub

    Private Function GetTotalServicesHours(ByVal OrderID As Integer)
        Dim intTotalHours As Object = 0
        Try
            '...set the SQL string
            strSQL = "select sum(LaborHours) as TotalServicesHours from SalesTicketItemsSs where OrderID=" & OrderID
            '...open the cn
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                If IsDBNull(dr("TotalServicesHours")) = False Then
                    intTotalHours = dr("TotalServicesHours")
                End If
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            '...set the Public procedure Name
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name
            '...log the error
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        '...return the value
        Return intTotalHours
    End Function
    Private Function GetPaymentType()
        Dim strPType As Object = "Cash"
        If radCash.Checked = True Then
            strPType = "Cash"
        ElseIf radCheck.Checked = True Then
            strPType = "Check"
        ElseIf radCreditCard.Checked = True Then
            strPType = "CreditCard"
        End If
        Return strPType
    End Function
#End Region

#End Region
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub XChargeRoutine()
        '...This subroutine is fired when the user presses the credit card button
        btnProcessPayment.PerformClick()
    End Sub

    Private Sub OpenTheDrawer()
        '...Here we fire off the serial string to open the cash drawer if it 
        '...is attached to the com port determined by the settings

    End Sub

    Private Sub GetHandle()
        '...here we get the first available handle
    End Sub


    Public Function FormatMoney(ByVal strMoneyVariable As String) As Object
        '... this routine is for formatting the the total amount to pay on the bill
        'This function formats two digits after the decimal, it is just an alterior way of
        'doing the format code.
        Dim strDecimalSide As String = ""
        Dim strWholeSide As String = ""
        If Val(strMoneyVariable) = 0 Then
            strMoneyVariable = ".00"
            Return strMoneyVariable
        End If
        If Len(Trim(strMoneyVariable)) = 1 Then
            strMoneyVariable = ".0" & strMoneyVariable
            Return strMoneyVariable
        End If
        If Trim(strMoneyVariable) = "" Then Return strMoneyVariable
        '...Here we test for the position of the decimal and then get the whole side
        If Not InStr(strMoneyVariable, ".") Then
            strMoneyVariable = Trim(strMoneyVariable)
        End If
        Return strMoneyVariable
    End Function

    Private Sub btnTouchPad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '...open the touch pad
        frmSalesTicketsTouchPad.ShowDialog()
    End Sub

    Private Sub txtAmtTendered_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '...here we format the amount tendered as money
    End Sub

    Private Sub btnOpenCashDrawer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '...open the cash drawer
        OpenTheMSDrawer()
        '...done
    End Sub

    Private Sub WriteFirstVisit()
        '...Here we write the first visit if this is the first time the client
        '...has visited hte business

        Try
            '...First we get the first visit date from the server
            Dim cn As SqlCeConnection
            Dim cmd As SqlCeCommand
            Dim dr As SqlCeDataReader
            Dim strSQL As String
            '...set the SQL string
            strSQL = "select ID, FirstVisit from CustomersMain" & " where ID=" & frmSalesTicketsMain.intCustomerID
            '...open the tables
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            '...create a new tax command object
            cmd = New SqlCeCommand(strSQL, cn)
            '...create a data reader object and open the tables
            dr = cmd.ExecuteReader
            '...now read the table
            If dr.Read Then
                If "" & dr("FirstVisit") = "" Then
                    '...if the first visit is blank we need to write it to 
                    '...the first visit date
                    Try
                        Dim cn2 As New SqlCeConnection(strPublicConnectionString)
                        cn2.Open()
                        Dim strSQL2 As String
                        strSQL2 = "Update CustomersMain set "
                        strSQL2 = strSQL2 & "FirstVisit= '" & Date.Today & "'"
                        strSQL2 = strSQL2 & " where ID=" & frmSalesTicketsMain.intCustomerID
                        Dim cmd2 As New SqlCeCommand(strSQL2, cn2)
                        cmd2.ExecuteNonQuery()
                    Catch ex As Exception
                        '...set the Public procedure Name
                        strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name
                        '...log the error
                        LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                    End Try
                End If
            End If
            '...close the tables
            dr.Close()
            cn.Close()
        Catch ex As Exception
            '...set the Public procedure Name
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name
            '...log the error
            LogError(Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub WriteLastVisit()
        '...here we simply write the date to the customers table last heading
        '...that way we have a way to track when the customer came in to buy stuff
        '...writing this over every time a purchase is made is 
        Dim strSQL As String = "Update CustomersMain set "
        strSQL = strSQL & "LastVisit= '" & Date.Today & "'"
        strSQL = strSQL & " where ID=" & frmSalesTicketsMain.intCustomerID
        '...now lets run the SQL
        RunSQL(strSQL, Me.Name.ToString & ":" & Reflection.MethodInfo.GetCurrentMethod.Name)
        '...end of subroutine
    End Sub
#Region "Receipt Printer"
    Private Sub PrintReceipt()
        Dim dblSalesSubTotal, dblSalesTotal, dblSalesTax2Total As Double
        '...here we write all receipt codes to a variable and send it to the printer that the 
        '...receipt printer that the user picks in the primary users settings as the receipt printer
        '...Total information
        dblSalesSubTotal = Val(txtTenderAmount.Text) - dblTotalTax1 - dblTotalTax2
        dblSalesTotal = Val(txtTenderAmount.Text)
        Dim dblSalesTax1TotalTax1 As Double = Val(dblTotalTax1)
        Dim dblSalesTax1TotalTax2 As Double = Val(dblTotalTax2)
        '...the following sub routine lets us print to the receipt printer
        Dim pd As New System.Windows.Forms.PrintDialog
        '...Now lets create the actual document
        '...Here we activate bold and center
        Dim strTextToPrint As String = Chr(&H1B) & Chr(&H1D) & "a" & Chr(1)
        '...And here we actiate 1/2 size advertising type on the receipt
        strTextToPrint = strTextToPrint & Chr(&H1B) & Chr(&H1C) & "p" & Chr(1) & Chr(0) & vbCrLf
        strTextToPrint = strTextToPrint & strBusinessName & vbCrLf
        strTextToPrint = strTextToPrint & strBusinessStreet & vbCrLf
        strTextToPrint = strTextToPrint & strBusinessCityStatePostalCode & vbCrLf
        strTextToPrint = strTextToPrint & strBusinessPhoneFax & vbCrLf
        strTextToPrint = strTextToPrint & vbCrLf
        '...Here we turn off bold
        strTextToPrint = strTextToPrint & Chr(&H1B) & Chr(&H1D) & "a" & Chr(0)
        '...Here we turn on double height and normal size
        strTextToPrint = strTextToPrint & Chr(&H1B) & Chr(&H44) & Chr(2) & Chr(&H10) & Chr(34) & Chr(0)
        '...now lets write the time and date
        strTextToPrint = strTextToPrint & "Date: " & Date.Now.ToString("d") & vbTab & " Time: " & Date.Now.ToString("t") & vbCrLf
        strTextToPrint = strTextToPrint & "------------------------------------------------" & vbCrLf & vbCrLf
        '...here we start the receipt item info
        '...first we turn on bold
        strTextToPrint = strTextToPrint & Chr(&H1B) & Chr(&H45)
        strTextToPrint = strTextToPrint & "SALE" & vbCrLf
        '...turn off bold
        strTextToPrint = strTextToPrint & Chr(&H1B) & Chr(&H46)
        strTextToPrint = strTextToPrint & "SKU " & vbTab & "  Description   " & vbTab & "         Total" & vbCrLf
        strTextToPrint = strTextToPrint & strReceiptItemInfo
        strTextToPrint = strTextToPrint & vbCrLf
        '...here we add the subtotal and the tax
        strTextToPrint = strTextToPrint + "Subtotal " & vbTab & vbTab & FormatReceiptNumbers(dblSalesSubTotal) & vbCrLf
        '...now lets check to see if the user is using a second tax, if so
        '...then we want to add both taxes on the receipt, otherwise just
        '...use a different label for the same tax.  If the user moves from
        '...one tax to two then hey that is ok, its the combined label we want
        If dblTotalTax2 > 0 Then
            strTextToPrint = strTextToPrint & "Tax1" & vbTab & vbTab & FormatReceiptNumbers(dblTotalTax1) & vbCrLf
            strTextToPrint = strTextToPrint & "Tax2" & vbTab & vbTab & FormatReceiptNumbers(dblTotalTax2) & vbCrLf
        Else
            strTextToPrint = strTextToPrint + "Tax " & vbTab & vbTab & FormatReceiptNumbers(dblTotalTax1) & vbCrLf
        End If
        strTextToPrint = strTextToPrint & "------------------------------------------------" & vbCrLf
        '...here we produce the total line
        strTextToPrint = strTextToPrint & "" & FormatReceiptNumbers(dblSalesTotal) & vbCrLf
        '...here we send the string to turn feed the paper and cut it.
        strTextToPrint = strTextToPrint & Chr(&H1B) & Chr(&H69) & Chr(0) & Chr(0)
        strTextToPrint = strTextToPrint & "------------------------------------------------" & vbCrLf & vbCrLf
        '...now some more lines
        strTextToPrint = strTextToPrint + vbCrLf
        strTextToPrint = strTextToPrint + vbCrLf
        strTextToPrint = strTextToPrint + vbCrLf
        strTextToPrint = strTextToPrint + vbCrLf
        '...now a saying thanks on the receipt or any other message
        strTextToPrint = strTextToPrint & "------------------------------------------------" & vbCrLf & vbCrLf
        '...now here we set the font to some advertisement font and center again
        strTextToPrint = strTextToPrint & Chr(&H1B) & Chr(&H1D) & "a" & Chr(1)
        strTextToPrint = strTextToPrint & Chr(&H1B) & Chr(&H64) & Chr(2)
        '...Here we make a beep sound
        strTextToPrint = strTextToPrint & Chr(7)
        RawPrinterHelper.SendStringToPrinter(My.Settings.ReceiptPrinterName, strTextToPrint)
        RawPrinterHelper.SendStringToPrinter(My.Settings.ReceiptPrinterName, strTextToPrint)
    End Sub

    Private Function FormatReceiptItem(ByVal Item As String, ByVal Length As Integer) As String
        '...we pass in the string and the length we want the string to be
        Dim strNewItem As String = Item
        '...first lets get the long ones set to blank
        Try
            If Length = 14 Then
                strNewItem = FormatNumber2(Item)
                Dim CurrencyTest As Integer = 0

                Dim CurrencyLen As Integer
                CurrencyLen = Len(strNewItem)

                Dim NumberOfSpaces As Integer

                NumberOfSpaces = 14 - CurrencyLen
                '... Now lets pad the string so it is the same length
                '... as the passed length
                For CurrencyTest = 1 To NumberOfSpaces
                    strNewItem = " " & strNewItem
                Next
            Else
                '...now on with the length of 1 thru 10
                strNewItem = Mid(strNewItem, 1, Length)
            End If
        Catch ex As Exception
            '...set the Public procedure Name
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name
            '...log the error
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Return strNewItem
    End Function

    Private Function FormatReceiptNumbers(ByVal Amount As Double)
        '...This routine assumes that we are formatting
        '...something that looks like a monitary answer
        Dim strNewItem As Object = CStr(FormatNumber2(Amount))
        Dim CurrencyTest As Integer = 0

        Dim CurrencyLen As Integer
        CurrencyLen = Len(strNewItem)

        Dim NumberOfSpaces As Integer
        NumberOfSpaces = 14 - CurrencyLen
        '... Now lets pad the string so it is the same length
        '... as the passed length
        For CurrencyTest = 1 To NumberOfSpaces
            strNewItem = " " & strNewItem
        Next

        Return strNewItem

    End Function

#End Region

    Private Sub btnProcessCreditCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcessCreditCard.Click
        '...send the amount and what to expect to the charging screen
        dblPublicChargeAmount = Val(txtTenderAmount.Text)
        strPublicChargeType = "CREDIT"
        '...fire the charging form
        If frmSalesTicketsCreditCard.ShowDialog() = Windows.Forms.DialogResult.OK Then XChargeRoutine()
        '...clear the field
        strPublicChargeType = ""
        dblPublicChargeAmount = 0
    End Sub

    Private Function MakeNegative(ByVal Number As Double) As Object
        Return Number - (Number * 2)
    End Function

    Private Sub radCreditCard_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCreditCard.CheckedChanged
        If radCreditCard.Checked Then
            If booProcessCreditCards Then
                btnProcessCreditCard.Enabled = True
            End If
        End If
    End Sub

    Private Sub radCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCheck.CheckedChanged
        If radCheck.Checked Then
            btnProcessCreditCard.Enabled = False
        End If
    End Sub

    Private Sub radCash_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCash.CheckedChanged
        btnProcessCreditCard.Enabled = False
    End Sub

    Public Class RawPrinterHelper

        ' Structure and API declarions:

        <StructLayout(LayoutKind.Sequential)> _
        Public Class DOCINFOA
            <MarshalAs(UnmanagedType.LPStr)> _
            Public pDocName As String
            <MarshalAs(UnmanagedType.LPStr)> _
            Public pOutputFile As String
            <MarshalAs(UnmanagedType.LPStr)> _
            Public pDataType As String
        End Class

        <DllImport("winspool.Drv", EntryPoint:="OpenPrinterA", _
            SetLastError:=True, CharSet:=CharSet.Ansi, _
            ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
        Public Shared Function OpenPrinter(<MarshalAs(UnmanagedType.LPStr)> ByVal szPrinter As String, _
            ByRef hPrinter As IntPtr, ByVal pd As IntPtr) As Boolean
        End Function

        <DllImport("winspool.Drv", EntryPoint:="ClosePrinter", _
            SetLastError:=True, ExactSpelling:=True, _
            CallingConvention:=CallingConvention.StdCall)> _
        Public Shared Function ClosePrinter(ByVal hPrinter As IntPtr) As Boolean
        End Function

        <DllImport("winspool.Drv", EntryPoint:="StartDocPrinterA", _
            SetLastError:=True, CharSet:=CharSet.Ansi, _
            ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
        Public Shared Function StartDocPrinter(ByVal hPrinter As IntPtr, _
            ByVal level As Int32, <[In](), MarshalAs(UnmanagedType.LPStruct)> _
            ByVal di As DOCINFOA) As Boolean
        End Function

        <DllImport("winspool.Drv", EntryPoint:="EndDocPrinter", _
            SetLastError:=True, ExactSpelling:=True, _
            CallingConvention:=CallingConvention.StdCall)> _
        Public Shared Function EndDocPrinter(ByVal hPrinter As IntPtr) As Boolean
        End Function

        <DllImport("winspool.Drv", EntryPoint:="StartPagePrinter", _
                     SetLastError:=True, ExactSpelling:=True, _
            CallingConvention:=CallingConvention.StdCall)> _
        Public Shared Function StartPagePrinter(ByVal hPrinter As IntPtr) As Boolean
        End Function

        <DllImport("winspool.Drv", EntryPoint:="EndPagePrinter", _
            SetLastError:=True, ExactSpelling:=True, _
            CallingConvention:=CallingConvention.StdCall)> _
        Public Shared Function EndPagePrinter(ByVal hPrinter As IntPtr) As Boolean
        End Function

        <DllImport("winspool.Drv", EntryPoint:="WritePrinter", _
            SetLastError:=True, ExactSpelling:=True, _
            CallingConvention:=CallingConvention.StdCall)> _
        Public Shared Function WritePrinter(ByVal hPrinter As IntPtr, _
            ByVal pBytes As IntPtr, ByVal dwCount As Int32, _
            ByRef dwWritten As Int32) As Boolean
        End Function

        ' SendBytesToPrinter()
        ' When the function is given a printer name and an unmanaged array  of 
        ' bytes, the function sends those bytes to the print queue.
        ' Returns True on success or False on failure.
        Public Shared Function SendBytesToPrinter(ByVal szPrinterName As String, _
            ByVal pBytes As IntPtr, ByVal dwCount As Int32) As Boolean
            Dim hPrinter As IntPtr
            ' The printer handle.
            Dim dwError As Int32
            ' Last error - in case there was trouble.
            Dim di As New DOCINFOA()
            ' Describes your document (name, port, data type).
            Dim dwWritten As Int32, bSuccess As Boolean
            hPrinter = IntPtr.Zero
            ' Set the flag to False.
            ' Assume failure unless you specifically succeed.
            bSuccess = False
            di.pDocName = "Smart POS Document"
            di.pDataType = "RAW"
            ' Open the printer.
            If (frmSalesTicketsReturnCheckOut.RawPrinterHelper.OpenPrinter(szPrinterName.Normalize(), hPrinter, IntPtr.Zero)) Then
                ' Start a document.
                If (frmSalesTicketsReturnCheckOut.RawPrinterHelper.StartDocPrinter(hPrinter, 1, di)) Then
                    ' Start a page.
                    If (frmSalesTicketsReturnCheckOut.RawPrinterHelper.StartPagePrinter(hPrinter)) Then
                        ' Write your printer-specific bytes to the printer.
                        bSuccess = frmSalesTicketsReturnCheckOut.RawPrinterHelper.WritePrinter( _
                        hPrinter, pBytes, dwCount, dwWritten)
                        frmSalesTicketsReturnCheckOut.RawPrinterHelper.EndPagePrinter(hPrinter)
                    End If
                    frmSalesTicketsReturnCheckOut.RawPrinterHelper.EndDocPrinter(hPrinter)
                End If
                frmSalesTicketsReturnCheckOut.RawPrinterHelper.ClosePrinter(hPrinter)
            End If
            ' If you did not succeed, GetLastError may give more information
            ' about why not.
            If (bSuccess = False) Then
                dwError = Marshal.GetLastWin32Error()
            End If
            Return bSuccess
            ' End SendBytesToPrinter()
        End Function

        ' SendStringToPrinter()
        ' When the function is given a string and a printer name, 
        '   the function sends the string to the printer as raw bytes.
        Public Shared Function SendStringToPrinter(ByVal szPrinterName As String, ByVal szString As String) As Boolean
            ' First, convert your string to unmanaged data.
            ' Your unmanaged pointer.
            Dim pBytes As IntPtr
            ' How many characters are in the string?
            Dim dwCount As Int32 = szString.Length()
            ' Assume that the printer is expecting ANSI text, and then convert
            ' the string to ANSI text.
            pBytes = Marshal.StringToCoTaskMemAnsi(szString)
            ' Send the converted ANSI string to the printer.
            '   Modified just so that it always returns true...for backwards
            '   compatibility
            SendBytesToPrinter(szPrinterName, pBytes, dwCount)
            Marshal.FreeCoTaskMem(pBytes)
            Return True
            ' End SendStringToPrinter()
        End Function

    End Class

End Class
