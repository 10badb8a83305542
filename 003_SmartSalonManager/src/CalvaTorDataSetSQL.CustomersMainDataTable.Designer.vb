Option Strict Off
Option Explicit On

Partial Public Class CalvaTorDataSetSQL
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CustomersMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOnlineCustID As Global.System.Data.DataColumn
        
        Private columnItemType As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnFullName As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnHomePhone As Global.System.Data.DataColumn
        
        Private columnWorkPhone As Global.System.Data.DataColumn
        
        Private columnCellPhone As Global.System.Data.DataColumn
        
        Private columnPager As Global.System.Data.DataColumn
        
        Private columnContactPhone As Global.System.Data.DataColumn
        
        Private columnStreet As Global.System.Data.DataColumn
        
        Private columnStreet2 As Global.System.Data.DataColumn
        
        Private columnStreet3 As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnPostalCode As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnFirstVisit As Global.System.Data.DataColumn
        
        Private columnBirthday As Global.System.Data.DataColumn
        
        Private columnAnniversary As Global.System.Data.DataColumn
        
        Private columnSpecialDay As Global.System.Data.DataColumn
        
        Private columnPayments As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnCityStateZip As Global.System.Data.DataColumn
        
        Private columnReferredBy As Global.System.Data.DataColumn
        
        Private columnTaxID As Global.System.Data.DataColumn
        
        Private columnPartsMarkup As Global.System.Data.DataColumn
        
        Private columnLaborRate As Global.System.Data.DataColumn
        
        Private columnTaxExempt As Global.System.Data.DataColumn
        
        Private columnWebsite As Global.System.Data.DataColumn
        
        Private columnAccountNumber As Global.System.Data.DataColumn
        
        Private columnBillName As Global.System.Data.DataColumn
        
        Private columnBillStreet As Global.System.Data.DataColumn
        
        Private columnBillCity As Global.System.Data.DataColumn
        
        Private columnBillState As Global.System.Data.DataColumn
        
        Private columnBillPostalCode As Global.System.Data.DataColumn
        
        Private columnBillChargeLimit As Global.System.Data.DataColumn
        
        Private columnBillAttention As Global.System.Data.DataColumn
        
        Private columnBillTerms As Global.System.Data.DataColumn
        
        Private columnTaxExemptID As Global.System.Data.DataColumn
        
        Private columnTerms As Global.System.Data.DataColumn
        
        Private columnEnableOnline As Global.System.Data.DataColumn
        
        Private columnLID As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        Private columnLastLogin As Global.System.Data.DataColumn
        
        Private columnPreferredEmployeeID As Global.System.Data.DataColumn
        
        Private columnPartsDiscount As Global.System.Data.DataColumn
        
        Private columnLaborDiscount As Global.System.Data.DataColumn
        
        Private columnProductDiscount As Global.System.Data.DataColumn
        
        Private columnServiceDiscount As Global.System.Data.DataColumn
        
        Private columnOtherDiscount As Global.System.Data.DataColumn
        
        Private columnImageName As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnEnableApptMessage As Global.System.Data.DataColumn
        
        Private columnApptMessage As Global.System.Data.DataColumn
        
        Private columnLoyaltyPoints As Global.System.Data.DataColumn
        
        Private columnAppID As Global.System.Data.DataColumn
        
        Private columnUpload As Global.System.Data.DataColumn
        
        Private columnUploaded As Global.System.Data.DataColumn
        
        Private columnImageNameMain As Global.System.Data.DataColumn
        
        Private columnImageNameBefore As Global.System.Data.DataColumn
        
        Private columnImageNameAfter As Global.System.Data.DataColumn
        
        Private columnEnableCustomerApptMsg As Global.System.Data.DataColumn
        
        Private columnCustomerApptMessage As Global.System.Data.DataColumn
        
        Private columnLoyaltyPointsExpireDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CustomersMain"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnlineCustIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnlineCustID
            End Get
        End Property
        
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
        
        Public Event CustomersMainRowChanging As CustomersMainRowChangeEventHandler
        
        Public Event CustomersMainRowChanged As CustomersMainRowChangeEventHandler
        
        Public Event CustomersMainRowDeleting As CustomersMainRowChangeEventHandler
        
        Public Event CustomersMainRowDeleted As CustomersMainRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCustomersMainRow(ByVal row As CustomersMainRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCustomersMainRow( _
                    ByVal OnlineCustID As Integer,  _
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
                    ByVal Password As String,  _
                    ByVal LastLogin As String,  _
                    ByVal PreferredEmployeeID As Integer,  _
                    ByVal PartsDiscount As Integer,  _
                    ByVal LaborDiscount As Integer,  _
                    ByVal ProductDiscount As Integer,  _
                    ByVal ServiceDiscount As Integer,  _
                    ByVal OtherDiscount As Integer,  _
                    ByVal ImageName As String,  _
                    ByVal Gender As String,  _
                    ByVal EnableApptMessage As Boolean,  _
                    ByVal ApptMessage As String,  _
                    ByVal LoyaltyPoints As Integer,  _
                    ByVal AppID As String,  _
                    ByVal Upload As Boolean,  _
                    ByVal Uploaded As Boolean,  _
                    ByVal ImageNameMain As String,  _
                    ByVal ImageNameBefore As String,  _
                    ByVal ImageNameAfter As String,  _
                    ByVal EnableCustomerApptMsg As Boolean,  _
                    ByVal CustomerApptMessage As String,  _
                    ByVal LoyaltyPointsExpireDate As Date) As CustomersMainRow
            Dim rowCustomersMainRow As CustomersMainRow = CType(Me.NewRow,CustomersMainRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, OnlineCustID, ItemType, CompanyName, FirstName, LastName, FullName, Category, HomePhone, WorkPhone, CellPhone, Pager, ContactPhone, Street, Street2, Street3, City, State, PostalCode, Email, FirstVisit, Birthday, Anniversary, SpecialDay, Payments, Comments, CityStateZip, ReferredBy, TaxID, PartsMarkup, LaborRate, TaxExempt, Website, AccountNumber, BillName, BillStreet, BillCity, BillState, BillPostalCode, BillChargeLimit, BillAttention, BillTerms, TaxExemptID, Terms, EnableOnline, LID, Password, LastLogin, PreferredEmployeeID, PartsDiscount, LaborDiscount, ProductDiscount, ServiceDiscount, OtherDiscount, ImageName, Gender, EnableApptMessage, ApptMessage, LoyaltyPoints, AppID, Upload, Uploaded, ImageNameMain, ImageNameBefore, ImageNameAfter, EnableCustomerApptMsg, CustomerApptMessage, LoyaltyPointsExpireDate}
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
            Me.columnPassword = MyBase.Columns("Password")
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
            Me.columnLoyaltyPointsExpireDate = MyBase.Columns("LoyaltyPointsExpireDate")
        End Sub
        
    End Class
    
End Class
