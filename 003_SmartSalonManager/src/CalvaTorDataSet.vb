' Defines a typed customer table inside the CalvaTorDataSet dataset. Each column is exposed as a
' property backed by a field that InitVars binds by column name, and rows are read back as
' CustomersMainRow through the default indexer. Rows enter either as prebuilt rows or through the
' long AddCustomersMainRow overload, which fills a new row by position through ItemArray before
' adding it to Rows. Whenever an instance gets its columns from the base class, the column fields
' have to be bound again; that is why the serialization constructor and Clone both call InitVars
' after the base class has rebuilt the schema. CreateInstance lets the base DataTable copying
' routines produce this derived type, so those casts hold. Option Strict Off allows implicit
' narrowing conversions and late binding throughout the file.
Option Strict Off
Option Explicit On

Partial Public Class CalvaTorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomersMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds a typed table from an existing DataTable by copying only table-level settings; no
        ''' columns, rows or constraints are copied here. The source table must belong to a DataSet,
        ''' because table.DataSet is read without a Nothing check. For a detached table, the first
        ''' comparison raises NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Starts from an empty base table, and the settings below are then taken from the
            ' source table one by one.
            MyBase.New
            ' The table name is copied unconditionally, so the new table can be found under the
            ' same name as its source.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value. Leaving them unset keeps this table inheriting the value from the
            ' DataSet it joins, instead of pinning a fixed copy of it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString, so two distinct CultureInfo
            ' objects for the same culture count as equal. Example: if the table and its dataset
            ' both report en-US, the test is False and Locale stays inherited; if the table
            ' reports fr-FR against en-US, fr-FR is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace governs how the table is qualified in XML reading and writing. Copying it
            ' only on a difference keeps the table in its DataSet's namespace otherwise.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no DataSet-level counterpart, so they are copied
            ' unconditionally.
            Me.Prefix = table.Prefix
            ' MinimumCapacity is only a preallocation hint for the row store; it does not limit
            ' how many rows can be added.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization path: the base constructor restores the schema and data from info, and
        ''' the column fields still need binding afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Binds every column field by name to the columns just restored, so the Column
            ' properties point at the deserialized columns.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the DataColumn cached by InitVars rather than looking it
        ''' up. It is therefore Nothing until InitVars has run, or when no column of that name
        ''' exists. The returned object can be handed to DataRow indexers and other APIs that accept
        ''' a DataColumn, which avoids lookups by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                ' ID is the one column that the value-list AddCustomersMainRow never sets from an
                ' argument; its slot in the value array is Nothing.
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnlineCustIDColumn() As Global.System.Data.DataColumn
            Get
                ' OnlineCustID is filled from an Integer argument in AddCustomersMainRow, so rows
                ' added that way always carry a number here, never DBNull.
                Return Me.columnOnlineCustID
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
                ' FullName is its own column. AddCustomersMainRow takes it as a separate argument,
                ' and nothing in this table composes it from FirstName and LastName.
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
                ' ContactPhone sits beside the home, work, cell and pager numbers as an
                ' independent column; this table does not choose it from them.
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
                ' FirstVisit, Birthday, Anniversary and SpecialDay are filled from non-nullable
                ' Date arguments in AddCustomersMainRow, so a row added that way always holds a
                ' date in each. A caller with no date passes the Date default of midnight on 1
                ' January of year 1, which is stored as a real value.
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
                ' Payments arrives as a Decimal argument in AddCustomersMainRow, as do
                ' BillChargeLimit and the three discount columns.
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
                ' CityStateZip is supplied as its own argument. This table does not build it from
                ' City, State and PostalCode, so it can disagree with them.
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
                ' PartsMarkup and LaborRate are taken as String arguments by AddCustomersMainRow,
                ' unlike the Decimal discount columns. Any numeric meaning they carry is parsed
                ' elsewhere, not here.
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
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxExemptColumn() As Global.System.Data.DataColumn
            Get
                ' TaxExempt is filled from a Boolean argument, while TaxExemptID is a separate
                ' String column; neither is checked against the other in this table.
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
                ' BillChargeLimit is the only billing column filled from a Decimal; the other Bill
                ' columns take Strings.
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
                ' BillTerms and Terms are two independent String columns, each with its own
                ' argument in AddCustomersMainRow.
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
                ' LastLogin is taken as a String argument rather than a Date, so whatever text the
                ' caller passes is stored as is.
                Return Me.columnLastLogin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PreferredEmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                ' PreferredEmployeeID is filled from an Integer argument, so a row built by
                ' AddCustomersMainRow always holds a number here.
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
                ' EnableApptMessage is a Boolean flag set independently of the ApptMessage text;
                ' this table stores both without relating them.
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
                ' LoyaltyPoints is filled from an Integer argument; no range check is made in this
                ' table, so negative values pass through.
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
                ' Upload and Uploaded are two independent Boolean columns, each with its own
                ' argument; AddCustomersMainRow sets both from the caller.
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
                ' ImageNameMain, ImageNameBefore and ImageNameAfter are three separate String
                ' columns alongside ImageName, all passed straight through by AddCustomersMainRow.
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
        Public ReadOnly Property ItemTypeColumn() As Global.System.Data.DataColumn
            Get
                ' ItemType is the last column, and it is filled from the last entry of the
                ' AddCustomersMainRow value array.
                Return Me.columnItemType
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides Count from designer property grids. The value is read live from
        ''' Rows, so it includes rows marked Deleted that have not yet been accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows by position, usable as table(i). It is zero-based, and an index
        ''' outside 0 to Count - 1 raises IndexOutOfRangeException from the row collection. The
        ''' CType cast expects the row at that index to be a CustomersMainRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CustomersMainRow
            Get
                Return CType(Me.Rows(index),CustomersMainRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row already built against this table. Rows.Add raises ArgumentException if the
        ''' row belongs to another table or is already in this one. A constraint violation also
        ''' raises here, and the row is left out of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCustomersMainRow(ByVal row As CustomersMainRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call, then returns it. Its 62 arguments are
        ''' positional, one for each column except ID, in the same order as the columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCustomersMainRow( _
                    ByVal OnlineCustID As Integer,  _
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
                    ByVal Status As String,  _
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
                    ByVal LID As String,  _
                    ByVal Password As String,  _
                    ByVal LastLogin As String,  _
                    ByVal PreferredEmployeeID As Integer,  _
                    ByVal PartsDiscount As Decimal,  _
                    ByVal LaborDiscount As Decimal,  _
                    ByVal OtherDiscount As Decimal,  _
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
                    ByVal ItemType As String) As CustomersMainRow
            ' NewRow creates a detached row that already has this table's schema and column
            ' defaults; it joins Rows only at the Add below.
            Dim rowCustomersMainRow As CustomersMainRow = CType(Me.NewRow,CustomersMainRow)
            ' Entries are matched to columns by ordinal, so this order must match the table's
            ' column order exactly. Index 0 is ID, index 1 is OnlineCustID and index 62 is
            ' ItemType, 63 entries in all. If a column is inserted into the schema without
            ' updating this array, every later value shifts one column over.
            Dim columnValuesArray() As Object = New Object() {Nothing, OnlineCustID, CompanyName, FirstName, LastName, FullName, Category, HomePhone, WorkPhone, CellPhone, Pager, ContactPhone, Street, Street2, Street3, City, State, PostalCode, Email, FirstVisit, Birthday, Anniversary, SpecialDay, Payments, Comments, CityStateZip, ReferredBy, TaxID, PartsMarkup, LaborRate, Status, TaxExempt, Website, AccountNumber, BillName, BillStreet, BillCity, BillState, BillPostalCode, BillChargeLimit, BillAttention, BillTerms, TaxExemptID, Terms, LID, Password, LastLogin, PreferredEmployeeID, PartsDiscount, LaborDiscount, OtherDiscount, ImageName, Gender, EnableApptMessage, ApptMessage, LoyaltyPoints, AppID, Upload, Uploaded, ImageNameMain, ImageNameBefore, ImageNameAfter, ItemType}
            ' Assigning ItemArray sets all columns at once. A Nothing entry, such as ID here or a
            ' String argument passed as Nothing, leaves that column to its default or
            ' auto-increment value. A value the column type cannot take, or an array longer than
            ' the column count, raises ArgumentException before the row is added.
            rowCustomersMainRow.ItemArray = columnValuesArray
            ' Constraints such as a primary key or a unique column are checked at this Add. If it
            ' throws, the filled row stays detached and is not returned.
            Me.Rows.Add(rowCustomersMainRow)
            ' The returned row is the live row now in Rows, so changes made through it change the
            ' table directly.
            Return rowCustomersMainRow
        End Function
        
        ''' <summary>
        ''' Lets For Each run over the table itself. Items come out as the members of Rows, typed as
        ''' Object, so a loop variable declared as CustomersMainRow relies on the implicit
        ''' conversion that Option Strict Off permits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema but no rows. The base implementation builds the new object through
        ''' CreateInstance, which is why the result can be cast back to CustomersMainDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CustomersMainDataTable = CType(MyBase.Clone,CustomersMainDataTable)
            ' The clone has its own DataColumn objects, so its cached column fields are bound here
            ' to the clone's columns rather than to this table's.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a fresh instance of the same type, as
        ''' Clone does, so copies stay CustomersMainDataTable rather than becoming a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CustomersMainDataTable
        End Function
        
        ''' <summary>
        ''' Caches each column from the base Columns collection by name. A name that is not present
        ''' gives Nothing, so a renamed or removed column leaves the matching field Nothing without
        ''' raising here, and the failure appears only where that property is later used. Run it
        ''' again after any change to Columns so the fields stay in step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' ID is bound first, matching index 0 of the AddCustomersMainRow value array; the
            ' order of the lines below follows that array.
            Me.columnID = MyBase.Columns("ID")
            Me.columnOnlineCustID = MyBase.Columns("OnlineCustID")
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
            Me.columnStatus = MyBase.Columns("Status")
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
            Me.columnLID = MyBase.Columns("LID")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnLastLogin = MyBase.Columns("LastLogin")
            Me.columnPreferredEmployeeID = MyBase.Columns("PreferredEmployeeID")
            Me.columnPartsDiscount = MyBase.Columns("PartsDiscount")
            Me.columnLaborDiscount = MyBase.Columns("LaborDiscount")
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
            ' ItemType is the last column bound, matching the final entry of the
            ' AddCustomersMainRow value array.
            Me.columnItemType = MyBase.Columns("ItemType")
        End Sub
        
    End Class
    
End Class
