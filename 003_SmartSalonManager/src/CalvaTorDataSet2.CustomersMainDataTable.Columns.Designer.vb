Partial Public Class CalvaTorDataSet2
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CustomersMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HomePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomePhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CellPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPager
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StreetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStreet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Street2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStreet2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Street3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStreet3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstVisitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstVisit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BirthdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnniversaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniversary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpecialDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaymentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityStateZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityStateZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReferredByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferredBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PartsMarkupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartsMarkup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LaborRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaborRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxExemptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxExempt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebsiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebsite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccountNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillStreetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillStreet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillPostalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillPostalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillChargeLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillChargeLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillAttentionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillAttention
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillTermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillTerms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxExemptIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxExemptID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableOnlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableOnline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastLogin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PreferredEmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreferredEmployeeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PartsDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartsDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LaborDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaborDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ServiceDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableApptMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableApptMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApptMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApptMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoyaltyPointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoyaltyPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AppIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UploadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpload
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploaded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageNameMainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageNameMain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageNameBeforeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageNameBefore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageNameAfterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageNameAfter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableCustomerApptMsgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableCustomerApptMsg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerApptMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerApptMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoyaltyPointsExpireDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoyaltyPointsExpireDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CustomersMainRow
            Get
                Return CType(Me.Rows(index),CustomersMainRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCustomersMainRow(ByVal row As CustomersMainRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCustomersMainRow(ByVal OnlineCustID As Integer, ByVal ItemType As String, ByVal CompanyName As String, ByVal FirstName As String, ByVal LastName As String, ByVal FullName As String, ByVal Category As String, ByVal HomePhone As String, ByVal WorkPhone As String, ByVal CellPhone As String, ByVal Pager As String, ByVal ContactPhone As String, ByVal Street As String, ByVal Street2 As String, ByVal Street3 As String, ByVal City As String, ByVal State As String, ByVal PostalCode As String, ByVal Email As String, ByVal FirstVisit As Date, ByVal Birthday As Date, ByVal Anniversary As Date, ByVal SpecialDay As Date, ByVal Payments As Decimal, ByVal Comments As String, ByVal CityStateZip As String, ByVal ReferredBy As String, ByVal TaxID As String, ByVal PartsMarkup As String, ByVal LaborRate As String, ByVal TaxExempt As Boolean, ByVal Website As String, ByVal AccountNumber As String, ByVal BillName As String, ByVal BillStreet As String, ByVal BillCity As String, ByVal BillState As String, ByVal BillPostalCode As String, ByVal BillChargeLimit As Decimal, ByVal BillAttention As String, ByVal BillTerms As String, ByVal TaxExemptID As String, ByVal Terms As String, ByVal EnableOnline As Boolean, ByVal LID As String, ByVal Password As String, ByVal LastLogin As String, ByVal PreferredEmployeeID As Integer, ByVal PartsDiscount As Integer, ByVal LaborDiscount As Integer, ByVal ProductDiscount As Integer, ByVal ServiceDiscount As Integer, ByVal OtherDiscount As Integer, ByVal ImageName As String, ByVal Gender As String, ByVal EnableApptMessage As Boolean, ByVal ApptMessage As String, ByVal LoyaltyPoints As Integer, ByVal AppID As String, ByVal Upload As Boolean, ByVal Uploaded As Boolean, ByVal ImageNameMain As String, ByVal ImageNameBefore As String, ByVal ImageNameAfter As String, ByVal EnableCustomerApptMsg As Boolean, ByVal CustomerApptMessage As String, ByVal LoyaltyPointsExpireDate As Date) As CustomersMainRow
            Dim rowCustomersMainRow As CustomersMainRow = CType(Me.NewRow,CustomersMainRow)
            Dim columnValuesArray As Object() = New Object() {Nothing, OnlineCustID, ItemType, CompanyName, FirstName, LastName, FullName, Category, HomePhone, WorkPhone, CellPhone, Pager, ContactPhone, Street, Street2, Street3, City, State, PostalCode, Email, FirstVisit, Birthday, Anniversary, SpecialDay, Payments, Comments, CityStateZip, ReferredBy, TaxID, PartsMarkup, LaborRate, TaxExempt, Website, AccountNumber, BillName, BillStreet, BillCity, BillState, BillPostalCode, BillChargeLimit, BillAttention, BillTerms, TaxExemptID, Terms, EnableOnline, LID, Password, LastLogin, PreferredEmployeeID, PartsDiscount, LaborDiscount, ProductDiscount, ServiceDiscount, OtherDiscount, ImageName, Gender, EnableApptMessage, ApptMessage, LoyaltyPoints, AppID, Upload, Uploaded, ImageNameMain, ImageNameBefore, ImageNameAfter, EnableCustomerApptMsg, CustomerApptMessage, LoyaltyPointsExpireDate}
            rowCustomersMainRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCustomersMainRow)
            Return rowCustomersMainRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CustomersMainDataTable = CType(MyBase.Clone,CustomersMainDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CustomersMainDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = Me.Columns("ID")
            Me.columnOnlineCustID = Me.Columns("OnlineCustID")
            Me.columnItemType = Me.Columns("ItemType")
            Me.columnCompanyName = Me.Columns("CompanyName")
            Me.columnFirstName = Me.Columns("FirstName")
            Me.columnLastName = Me.Columns("LastName")
            Me.columnFullName = Me.Columns("FullName")
            Me.columnCategory = Me.Columns("Category")
            Me.columnHomePhone = Me.Columns("HomePhone")
            Me.columnWorkPhone = Me.Columns("WorkPhone")
            Me.columnCellPhone = Me.Columns("CellPhone")
            Me.columnPager = Me.Columns("Pager")
            Me.columnContactPhone = Me.Columns("ContactPhone")
            Me.columnStreet = Me.Columns("Street")
            Me.columnStreet2 = Me.Columns("Street2")
            Me.columnStreet3 = Me.Columns("Street3")
            Me.columnCity = Me.Columns("City")
            Me.columnState = Me.Columns("State")
            Me.columnPostalCode = Me.Columns("PostalCode")
            Me.columnEmail = Me.Columns("Email")
            Me.columnFirstVisit = Me.Columns("FirstVisit")
            Me.columnBirthday = Me.Columns("Birthday")
            Me.columnAnniversary = Me.Columns("Anniversary")
            Me.columnSpecialDay = Me.Columns("SpecialDay")
            Me.columnPayments = Me.Columns("Payments")
            Me.columnComments = Me.Columns("Comments")
            Me.columnCityStateZip = Me.Columns("CityStateZip")
            Me.columnReferredBy = Me.Columns("ReferredBy")
            Me.columnTaxID = Me.Columns("TaxID")
            Me.columnPartsMarkup = Me.Columns("PartsMarkup")
            Me.columnLaborRate = Me.Columns("LaborRate")
            Me.columnTaxExempt = Me.Columns("TaxExempt")
            Me.columnWebsite = Me.Columns("Website")
            Me.columnAccountNumber = Me.Columns("AccountNumber")
            Me.columnBillName = Me.Columns("BillName")
            Me.columnBillStreet = Me.Columns("BillStreet")
            Me.columnBillCity = Me.Columns("BillCity")
            Me.columnBillState = Me.Columns("BillState")
            Me.columnBillPostalCode = Me.Columns("BillPostalCode")
            Me.columnBillChargeLimit = Me.Columns("BillChargeLimit")
            Me.columnBillAttention = Me.Columns("BillAttention")
            Me.columnBillTerms = Me.Columns("BillTerms")
            Me.columnTaxExemptID = Me.Columns("TaxExemptID")
            Me.columnTerms = Me.Columns("Terms")
            Me.columnEnableOnline = Me.Columns("EnableOnline")
            Me.columnLID = Me.Columns("LID")
            Me.columnPassword = Me.Columns("Password")
            Me.columnLastLogin = Me.Columns("LastLogin")
            Me.columnPreferredEmployeeID = Me.Columns("PreferredEmployeeID")
            Me.columnPartsDiscount = Me.Columns("PartsDiscount")
            Me.columnLaborDiscount = Me.Columns("LaborDiscount")
            Me.columnProductDiscount = Me.Columns("ProductDiscount")
            Me.columnServiceDiscount = Me.Columns("ServiceDiscount")
            Me.columnOtherDiscount = Me.Columns("OtherDiscount")
            Me.columnImageName = Me.Columns("ImageName")
            Me.columnGender = Me.Columns("Gender")
            Me.columnEnableApptMessage = Me.Columns("EnableApptMessage")
            Me.columnApptMessage = Me.Columns("ApptMessage")
            Me.columnLoyaltyPoints = Me.Columns("LoyaltyPoints")
            Me.columnAppID = Me.Columns("AppID")
            Me.columnUpload = Me.Columns("Upload")
            Me.columnUploaded = Me.Columns("Uploaded")
            Me.columnImageNameMain = Me.Columns("ImageNameMain")
            Me.columnImageNameBefore = Me.Columns("ImageNameBefore")
            Me.columnImageNameAfter = Me.Columns("ImageNameAfter")
            Me.columnEnableCustomerApptMsg = Me.Columns("EnableCustomerApptMsg")
            Me.columnCustomerApptMessage = Me.Columns("CustomerApptMessage")
            Me.columnLoyaltyPointsExpireDate = Me.Columns("LoyaltyPointsExpireDate")
        End Sub
        
    End Class
    
End Class
