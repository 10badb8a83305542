Option Strict Off
Option Explicit On


Partial Public Class CalvaTorDataSet3
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomersMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property AgeGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgeGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SkinTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkinType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastVisitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastVisit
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
        Public Overloads Function AddCustomersMainRow( _
                    ByVal OnlineCustID As Decimal,  _
                    ByVal ItemType As String,  _
                    ByVal CompanyName As String,  _
                    ByVal FirstName As String,  _
                    ByVal LastName As String,  _
                    ByVal FullName As String,  _
                    ByVal Category As String,  _
                    ByVal HomePhone As String,  _
                    ByVal WorkPhone As String,  _
                    ByVal CellPhone As String,  _
                    ByVal Pager As String,  _
                    ByVal ContactPhone As String,  _
                    ByVal Street As String,  _
                    ByVal Street2 As String,  _
                    ByVal Street3 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal PostalCode As String,  _
                    ByVal Email As String,  _
                    ByVal FirstVisit As Date,  _
                    ByVal Birthday As Date,  _
                    ByVal Anniversary As Date,  _
                    ByVal SpecialDay As Date,  _
                    ByVal Payments As Decimal,  _
                    ByVal Comments As String,  _
                    ByVal CityStateZip As String,  _
                    ByVal ReferredBy As String,  _
                    ByVal TaxID As String,  _
                    ByVal PartsMarkup As String,  _
                    ByVal LaborRate As String,  _
                    ByVal TaxExempt As Boolean,  _
                    ByVal Website As String,  _
                    ByVal AccountNumber As String,  _
                    ByVal BillName As String,  _
                    ByVal BillStreet As String,  _
                    ByVal BillCity As String,  _
                    ByVal BillState As String,  _
                    ByVal BillPostalCode As String,  _
                    ByVal BillChargeLimit As Decimal,  _
                    ByVal BillAttention As String,  _
                    ByVal BillTerms As String,  _
                    ByVal TaxExemptID As String,  _
                    ByVal Terms As String,  _
                    ByVal EnableOnline As Boolean,  _
                    ByVal LID As String,  _
                    ByVal LastLogin As String,  _
                    ByVal PreferredEmployeeID As Decimal,  _
                    ByVal PartsDiscount As Decimal,  _
                    ByVal LaborDiscount As Decimal,  _
                    ByVal ProductDiscount As Decimal,  _
                    ByVal ServiceDiscount As Decimal,  _
                    ByVal OtherDiscount As Decimal,  _
                    ByVal ImageName As String,  _
                    ByVal Gender As String,  _
                    ByVal EnableApptMessage As Boolean,  _
                    ByVal ApptMessage As String,  _
                    ByVal LoyaltyPoints As Decimal,  _
                    ByVal AppID As String,  _
                    ByVal Upload As Boolean,  _
                    ByVal Uploaded As Boolean,  _
                    ByVal ImageNameMain As String,  _
                    ByVal ImageNameBefore As String,  _
                    ByVal ImageNameAfter As String,  _
                    ByVal EnableCustomerApptMsg As Boolean,  _
                    ByVal CustomerApptMessage As String,  _
                    ByVal AgeGroup As String,  _
                    ByVal SkinType As String,  _
                    ByVal LastVisit As Date) As CustomersMainRow
            Dim rowCustomersMainRow As CustomersMainRow = CType(Me.NewRow,CustomersMainRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, OnlineCustID, ItemType, CompanyName, FirstName, LastName, FullName, Category, HomePhone, WorkPhone, CellPhone, Pager, ContactPhone, Street, Street2, Street3, City, State, PostalCode, Email, FirstVisit, Birthday, Anniversary, SpecialDay, Payments, Comments, CityStateZip, ReferredBy, TaxID, PartsMarkup, LaborRate, TaxExempt, Website, AccountNumber, BillName, BillStreet, BillCity, BillState, BillPostalCode, BillChargeLimit, BillAttention, BillTerms, TaxExemptID, Terms, EnableOnline, LID, LastLogin, PreferredEmployeeID, PartsDiscount, LaborDiscount, ProductDiscount, ServiceDiscount, OtherDiscount, ImageName, Gender, EnableApptMessage, ApptMessage, LoyaltyPoints, AppID, Upload, Uploaded, ImageNameMain, ImageNameBefore, ImageNameAfter, EnableCustomerApptMsg, CustomerApptMessage, AgeGroup, SkinType, LastVisit}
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
            Me.columnID = MyBase.Columns("ID")
            Me.columnOnlineCustID = MyBase.Columns("OnlineCustID")
            Me.columnItemType = MyBase.Columns("ItemType")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnFullName = MyBase.Columns("FullName")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnHomePhone = MyBase.Columns("HomePhone")
            Me.columnWorkPhone = MyBase.Columns("WorkPhone")
            Me.columnCellPhone = MyBase.Columns("CellPhone")
            Me.columnPager = MyBase.Columns("Pager")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnStreet = MyBase.Columns("Street")
            Me.columnStreet2 = MyBase.Columns("Street2")
            Me.columnStreet3 = MyBase.Columns("Street3")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnPostalCode = MyBase.Columns("PostalCode")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnFirstVisit = MyBase.Columns("FirstVisit")
            Me.columnBirthday = MyBase.Columns("Birthday")
            Me.columnAnniversary = MyBase.Columns("Anniversary")
            Me.columnSpecialDay = MyBase.Columns("SpecialDay")
            Me.columnPayments = MyBase.Columns("Payments")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnCityStateZip = MyBase.Columns("CityStateZip")
            Me.columnReferredBy = MyBase.Columns("ReferredBy")
            Me.columnTaxID = MyBase.Columns("TaxID")
            Me.columnPartsMarkup = MyBase.Columns("PartsMarkup")
            Me.columnLaborRate = MyBase.Columns("LaborRate")
            Me.columnTaxExempt = MyBase.Columns("TaxExempt")
            Me.columnWebsite = MyBase.Columns("Website")
            Me.columnAccountNumber = MyBase.Columns("AccountNumber")
            Me.columnBillName = MyBase.Columns("BillName")
            Me.columnBillStreet = MyBase.Columns("BillStreet")
            Me.columnBillCity = MyBase.Columns("BillCity")
            Me.columnBillState = MyBase.Columns("BillState")
            Me.columnBillPostalCode = MyBase.Columns("BillPostalCode")
            Me.columnBillChargeLimit = MyBase.Columns("BillChargeLimit")
            Me.columnBillAttention = MyBase.Columns("BillAttention")
            Me.columnBillTerms = MyBase.Columns("BillTerms")
            Me.columnTaxExemptID = MyBase.Columns("TaxExemptID")
            Me.columnTerms = MyBase.Columns("Terms")
            Me.columnEnableOnline = MyBase.Columns("EnableOnline")
            Me.columnLID = MyBase.Columns("LID")
            Me.columnLastLogin = MyBase.Columns("LastLogin")
            Me.columnPreferredEmployeeID = MyBase.Columns("PreferredEmployeeID")
            Me.columnPartsDiscount = MyBase.Columns("PartsDiscount")
            Me.columnLaborDiscount = MyBase.Columns("LaborDiscount")
            Me.columnProductDiscount = MyBase.Columns("ProductDiscount")
            Me.columnServiceDiscount = MyBase.Columns("ServiceDiscount")
            Me.columnOtherDiscount = MyBase.Columns("OtherDiscount")
            Me.columnImageName = MyBase.Columns("ImageName")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnEnableApptMessage = MyBase.Columns("EnableApptMessage")
            Me.columnApptMessage = MyBase.Columns("ApptMessage")
            Me.columnLoyaltyPoints = MyBase.Columns("LoyaltyPoints")
            Me.columnAppID = MyBase.Columns("AppID")
            Me.columnUpload = MyBase.Columns("Upload")
            Me.columnUploaded = MyBase.Columns("Uploaded")
            Me.columnImageNameMain = MyBase.Columns("ImageNameMain")
            Me.columnImageNameBefore = MyBase.Columns("ImageNameBefore")
            Me.columnImageNameAfter = MyBase.Columns("ImageNameAfter")
            Me.columnEnableCustomerApptMsg = MyBase.Columns("EnableCustomerApptMsg")
            Me.columnCustomerApptMessage = MyBase.Columns("CustomerApptMessage")
            Me.columnAgeGroup = MyBase.Columns("AgeGroup")
            Me.columnSkinType = MyBase.Columns("SkinType")
            Me.columnLastVisit = MyBase.Columns("LastVisit")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOnlineCustID = New Global.System.Data.DataColumn("OnlineCustID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnlineCustID)
            Me.columnItemType = New Global.System.Data.DataColumn("ItemType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemType)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnHomePhone = New Global.System.Data.DataColumn("HomePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomePhone)
            Me.columnWorkPhone = New Global.System.Data.DataColumn("WorkPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkPhone)
            Me.columnCellPhone = New Global.System.Data.DataColumn("CellPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellPhone)
            Me.columnPager = New Global.System.Data.DataColumn("Pager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPager)
            Me.columnContactPhone = New Global.System.Data.DataColumn("ContactPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPhone)
            Me.columnStreet = New Global.System.Data.DataColumn("Street", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreet)
            Me.columnStreet2 = New Global.System.Data.DataColumn("Street2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreet2)
            Me.columnStreet3 = New Global.System.Data.DataColumn("Street3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreet3)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnPostalCode = New Global.System.Data.DataColumn("PostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalCode)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnFirstVisit = New Global.System.Data.DataColumn("FirstVisit", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstVisit)
            Me.columnBirthday = New Global.System.Data.DataColumn("Birthday", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthday)
            Me.columnAnniversary = New Global.System.Data.DataColumn("Anniversary", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniversary)
            Me.columnSpecialDay = New Global.System.Data.DataColumn("SpecialDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialDay)
            Me.columnPayments = New Global.System.Data.DataColumn("Payments", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayments)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnCityStateZip = New Global.System.Data.DataColumn("CityStateZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityStateZip)
            Me.columnReferredBy = New Global.System.Data.DataColumn("ReferredBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferredBy)
            Me.columnTaxID = New Global.System.Data.DataColumn("TaxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxID)
            Me.columnPartsMarkup = New Global.System.Data.DataColumn("PartsMarkup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartsMarkup)
            Me.columnLaborRate = New Global.System.Data.DataColumn("LaborRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaborRate)
            Me.columnTaxExempt = New Global.System.Data.DataColumn("TaxExempt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxExempt)
            Me.columnWebsite = New Global.System.Data.DataColumn("Website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebsite)
            Me.columnAccountNumber = New Global.System.Data.DataColumn("AccountNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNumber)
            Me.columnBillName = New Global.System.Data.DataColumn("BillName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillName)
            Me.columnBillStreet = New Global.System.Data.DataColumn("BillStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillStreet)
            Me.columnBillCity = New Global.System.Data.DataColumn("BillCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCity)
            Me.columnBillState = New Global.System.Data.DataColumn("BillState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillState)
            Me.columnBillPostalCode = New Global.System.Data.DataColumn("BillPostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillPostalCode)
            Me.columnBillChargeLimit = New Global.System.Data.DataColumn("BillChargeLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillChargeLimit)
            Me.columnBillAttention = New Global.System.Data.DataColumn("BillAttention", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillAttention)
            Me.columnBillTerms = New Global.System.Data.DataColumn("BillTerms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillTerms)
            Me.columnTaxExemptID = New Global.System.Data.DataColumn("TaxExemptID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxExemptID)
            Me.columnTerms = New Global.System.Data.DataColumn("Terms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerms)
            Me.columnEnableOnline = New Global.System.Data.DataColumn("EnableOnline", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableOnline)
            Me.columnLID = New Global.System.Data.DataColumn("LID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLID)
            Me.columnLastLogin = New Global.System.Data.DataColumn("LastLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastLogin)
            Me.columnPreferredEmployeeID = New Global.System.Data.DataColumn("PreferredEmployeeID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreferredEmployeeID)
            Me.columnPartsDiscount = New Global.System.Data.DataColumn("PartsDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartsDiscount)
            Me.columnLaborDiscount = New Global.System.Data.DataColumn("LaborDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaborDiscount)
            Me.columnProductDiscount = New Global.System.Data.DataColumn("ProductDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductDiscount)
            Me.columnServiceDiscount = New Global.System.Data.DataColumn("ServiceDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceDiscount)
            Me.columnOtherDiscount = New Global.System.Data.DataColumn("OtherDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherDiscount)
            Me.columnImageName = New Global.System.Data.DataColumn("ImageName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageName)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnEnableApptMessage = New Global.System.Data.DataColumn("EnableApptMessage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableApptMessage)
            Me.columnApptMessage = New Global.System.Data.DataColumn("ApptMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApptMessage)
            Me.columnLoyaltyPoints = New Global.System.Data.DataColumn("LoyaltyPoints", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoyaltyPoints)
            Me.columnAppID = New Global.System.Data.DataColumn("AppID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppID)
            Me.columnUpload = New Global.System.Data.DataColumn("Upload", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpload)
            Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnImageNameMain = New Global.System.Data.DataColumn("ImageNameMain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageNameMain)
            Me.columnImageNameBefore = New Global.System.Data.DataColumn("ImageNameBefore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageNameBefore)
            Me.columnImageNameAfter = New Global.System.Data.DataColumn("ImageNameAfter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageNameAfter)
            Me.columnEnableCustomerApptMsg = New Global.System.Data.DataColumn("EnableCustomerApptMsg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableCustomerApptMsg)
            Me.columnCustomerApptMessage = New Global.System.Data.DataColumn("CustomerApptMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerApptMessage)
            Me.columnAgeGroup = New Global.System.Data.DataColumn("AgeGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgeGroup)
            Me.columnSkinType = New Global.System.Data.DataColumn("SkinType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkinType)
            Me.columnLastVisit = New Global.System.Data.DataColumn("LastVisit", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastVisit)
            Me.columnID.AutoIncrement = true
            Me.columnItemType.MaxLength = 50
            Me.columnCompanyName.MaxLength = 50
            Me.columnFirstName.MaxLength = 50
            Me.columnLastName.MaxLength = 50
            Me.columnFullName.MaxLength = 100
            Me.columnCategory.MaxLength = 50
            Me.columnHomePhone.MaxLength = 50
            Me.columnWorkPhone.MaxLength = 50
            Me.columnCellPhone.MaxLength = 50
            Me.columnPager.MaxLength = 50
            Me.columnContactPhone.MaxLength = 50
            Me.columnStreet.MaxLength = 50
            Me.columnStreet2.MaxLength = 50
            Me.columnStreet3.MaxLength = 50
            Me.columnCity.MaxLength = 50
            Me.columnState.MaxLength = 50
            Me.columnPostalCode.MaxLength = 50
            Me.columnEmail.MaxLength = 50
            Me.columnComments.MaxLength = 536870910
            Me.columnCityStateZip.MaxLength = 150
            Me.columnReferredBy.MaxLength = 50
            Me.columnTaxID.MaxLength = 50
            Me.columnPartsMarkup.MaxLength = 50
            Me.columnLaborRate.MaxLength = 50
            Me.columnWebsite.MaxLength = 536870910
            Me.columnAccountNumber.MaxLength = 50
            Me.columnBillName.MaxLength = 50
            Me.columnBillStreet.MaxLength = 50
            Me.columnBillCity.MaxLength = 50
            Me.columnBillState.MaxLength = 50
            Me.columnBillPostalCode.MaxLength = 50
            Me.columnBillAttention.MaxLength = 50
            Me.columnBillTerms.MaxLength = 50
            Me.columnTaxExemptID.MaxLength = 50
            Me.columnTerms.MaxLength = 50
            Me.columnLID.MaxLength = 50
            Me.columnLastLogin.MaxLength = 50
            Me.columnImageName.MaxLength = 536870910
            Me.columnGender.MaxLength = 50
            Me.columnApptMessage.MaxLength = 536870910
            Me.columnAppID.MaxLength = 20
            Me.columnImageNameMain.MaxLength = 536870910
            Me.columnImageNameBefore.MaxLength = 536870910
            Me.columnImageNameAfter.MaxLength = 536870910
            Me.columnCustomerApptMessage.MaxLength = 536870910
            Me.columnAgeGroup.MaxLength = 20
            Me.columnSkinType.MaxLength = 20
        End Sub
        
    End Class
    
End Class
