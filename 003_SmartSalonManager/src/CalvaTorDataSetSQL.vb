' Defines part of a typed ADO.NET DataSet with nested tables for customer and employee records.
' CustomersMainDataTable builds its columns in InitClass, with types, key settings and string
' length limits, and stores each one in a field. It creates CustomersMainRow objects through
' NewRowFromBuilder, so the row casts used by NewCustomersMainRow and the four row-event overrides
' hold. Each override runs the base DataTable notification first and then raises a typed event.
' The shared GetTypedTableSchema returns an open-content schema type for the table and adds the
' dataset schema to the caller's schema set only when no matching copy is found there.
' EmployeesMainDataTable keeps its columns in private fields behind read-only properties, and its
' constructors either set up a new table or copy table-level settings from an existing one.
Option Strict Off
Option Explicit On


Partial Public Class CalvaTorDataSetSQL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomersMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the table's schema. Each column is created with its name and .NET type, stored in
        ''' its field and added to Columns, so the order of the Add calls fixes the ordinals (ID is
        ''' 0, OnlineCustID 1, ItemType 2, and so on). MappingType.Element makes each column
        ''' serialize as a child element in XML rather than as an attribute. Type and length
        ''' settings are applied only after every column has been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOnlineCustID = New Global.System.Data.DataColumn("OnlineCustID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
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
            ' FirstVisit through SpecialDay are Date columns. Like the Decimal, Integer and
            ' Boolean columns here, they get no MaxLength below, because that limit applies only
            ' to string columns.
            Me.columnFirstVisit = New Global.System.Data.DataColumn("FirstVisit", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstVisit)
            Me.columnBirthday = New Global.System.Data.DataColumn("Birthday", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthday)
            Me.columnAnniversary = New Global.System.Data.DataColumn("Anniversary", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniversary)
            Me.columnSpecialDay = New Global.System.Data.DataColumn("SpecialDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialDay)
            ' Payments is Decimal, so money amounts keep exact base-10 digits and do not suffer
            ' binary rounding.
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
            ' PartsMarkup and LaborRate are String columns, not numbers. A value such as "15" must
            ' be parsed by the caller before arithmetic, and the 50-character limit set below
            ' applies to its text.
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
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            ' LastLogin is stored as String rather than Date, so the column itself does no date
            ' validation and accepts any text up to its length limit.
            Me.columnLastLogin = New Global.System.Data.DataColumn("LastLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastLogin)
            Me.columnPreferredEmployeeID = New Global.System.Data.DataColumn("PreferredEmployeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreferredEmployeeID)
            ' The five discount columns are Integer, so they hold whole numbers only and cannot
            ' hold a value such as 12.5 exactly.
            Me.columnPartsDiscount = New Global.System.Data.DataColumn("PartsDiscount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartsDiscount)
            Me.columnLaborDiscount = New Global.System.Data.DataColumn("LaborDiscount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaborDiscount)
            Me.columnProductDiscount = New Global.System.Data.DataColumn("ProductDiscount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductDiscount)
            Me.columnServiceDiscount = New Global.System.Data.DataColumn("ServiceDiscount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceDiscount)
            Me.columnOtherDiscount = New Global.System.Data.DataColumn("OtherDiscount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherDiscount)
            Me.columnImageName = New Global.System.Data.DataColumn("ImageName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageName)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnEnableApptMessage = New Global.System.Data.DataColumn("EnableApptMessage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableApptMessage)
            Me.columnApptMessage = New Global.System.Data.DataColumn("ApptMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApptMessage)
            Me.columnLoyaltyPoints = New Global.System.Data.DataColumn("LoyaltyPoints", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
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
            ' LoyaltyPointsExpireDate is added last, so it has the highest ordinal in the table.
            Me.columnLoyaltyPointsExpireDate = New Global.System.Data.DataColumn("LoyaltyPointsExpireDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoyaltyPointsExpireDate)
            ' ID is filled in by the table for each new row and may never be DBNull. ReadOnly
            ' blocks changing it once the row is in the table, so callers should not assign it.
            ' AutoIncrement needs a numeric column, which is why ID was created as Integer.
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            ' Assigning a string longer than MaxLength throws an ArgumentException at the
            ' assignment. For example, a 50-character ItemType is accepted but 51 characters is
            ' rejected. Most text columns here use this 50 limit.
            Me.columnItemType.MaxLength = 50
            Me.columnCompanyName.MaxLength = 50
            Me.columnFirstName.MaxLength = 50
            Me.columnLastName.MaxLength = 50
            ' FullName allows 100 characters, twice the FirstName and LastName limits.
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
            ' Comments gets a far larger limit than the 50-character fields, so long free text
            ' passes. The same large limit is used again for Website, ImageName, ApptMessage, the
            ' three ImageName variants and CustomerApptMessage.
            Me.columnComments.MaxLength = 1073741823
            ' CityStateZip's 150 equals the sum of the City, State and PostalCode limits (50 + 50
            ' + 50).
            Me.columnCityStateZip.MaxLength = 150
            Me.columnReferredBy.MaxLength = 50
            Me.columnTaxID.MaxLength = 50
            Me.columnPartsMarkup.MaxLength = 50
            Me.columnLaborRate.MaxLength = 50
            Me.columnWebsite.MaxLength = 1073741823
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
            Me.columnPassword.MaxLength = 50
            Me.columnLastLogin.MaxLength = 50
            Me.columnImageName.MaxLength = 1073741823
            Me.columnGender.MaxLength = 50
            Me.columnApptMessage.MaxLength = 1073741823
            ' AppID has the tightest string limit in the table: 20 characters.
            Me.columnAppID.MaxLength = 20
            Me.columnImageNameMain.MaxLength = 1073741823
            Me.columnImageNameBefore.MaxLength = 1073741823
            Me.columnImageNameAfter.MaxLength = 1073741823
            Me.columnCustomerApptMessage.MaxLength = 1073741823
        End Sub
        
        ''' <summary>
        ''' Returns a new detached row with this table's columns and default values. The cast
        ''' succeeds because NewRow creates rows through NewRowFromBuilder below. The row joins the
        ''' table only when it is added to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCustomersMainRow() As CustomersMainRow
            Return CType(Me.NewRow,CustomersMainRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this when it creates a row, for example from NewRow or while loading
        ''' data. That makes rows of this table CustomersMainRow instances, which the casts in
        ''' NewCustomersMainRow and the event overrides rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustomersMainRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to use, for example when it builds arrays of rows
        ''' for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustomersMainRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so DataTable's own RowChanged handlers and bookkeeping run
        ''' before typed listeners. CustomersMainRowChangedEvent is the hidden delegate field VB
        ''' creates for the event. Checking it for Nothing skips building a
        ''' CustomersMainRowChangeEvent when no one has subscribed. e.Action carries the
        ''' DataRowAction, such as Add, Change or Commit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CustomersMainRowChangedEvent) Is Nothing) Then
                RaiseEvent CustomersMainRowChanged(Me, New CustomersMainRowChangeEvent(CType(e.Row,CustomersMainRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, but it runs before the change is applied to the row. An
        ''' exception thrown by a handler propagates to the code that started the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CustomersMainRowChangingEvent) Is Nothing) Then
                RaiseEvent CustomersMainRowChanging(Me, New CustomersMainRowChangeEvent(CType(e.Row,CustomersMainRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row has been marked deleted. At that point, reading the row's current
        ''' values throws DeletedRowInaccessibleException, so handlers should use the Original
        ''' version if they need the data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CustomersMainRowDeletedEvent) Is Nothing) Then
                RaiseEvent CustomersMainRowDeleted(Me, New CustomersMainRowChangeEvent(CType(e.Row,CustomersMainRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the delete takes effect, while the row's current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CustomersMainRowDeletingEvent) Is Nothing) Then
                RaiseEvent CustomersMainRowDeleting(Me, New CustomersMainRowChangeEvent(CType(e.Row,CustomersMainRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection completely. Unlike calling Delete on the
        ''' row, it leaves no Deleted row pending for a later database update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCustomersMainRow(ByVal row As CustomersMainRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns a complex type that describes the table as open content, and makes sure xs holds
        ''' the dataset schema that type refers to. A throwaway CalvaTorDataSetSQL instance supplies
        ''' both the namespace value and the full dataset schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CalvaTorDataSetSQL = New CalvaTorDataSetSQL()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, with
            ' Decimal.MaxValue standing for unbounded. Lax processing validates them only where a
            ' declaration is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard needs at least one element from the diffgram namespace.
            ' MinOccurs is 1, and MaxOccurs keeps its default of 1, so exactly one such element
            ' must follow.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Two attributes with fixed values record the dataset namespace and the table type
            ' name, so a schema reader can tell which dataset and table type the content belongs
            ' to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CustomersMainDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' dsSchema is the schema of the whole dataset. If xs already holds schemas under the
            ' same target namespace, each candidate is serialized and compared byte by byte, so a
            ' matching copy is not added again.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 receives dsSchema's bytes once. s2 is reused for each candidate schema in
                ' turn.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each candidate is written. Without it,
                        ' bytes left from an earlier, longer candidate would distort both the
                        ' length check and the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different length are skipped without reading any bytes.
                        ' Only when lengths match are both streams rewound to position 0 for the
                        ' byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream and stops at the end of s1
                            ' or at the first unequal pair. For example, with two 400-byte streams
                            ' that differ at the tenth byte, s1.Position ends at 10, which is not
                            ' 400, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 returns the type at once, without adding
                            ' dsSchema to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every way out of the Try block,
                    ' including the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs held nothing under the target namespace, or when no candidate
            ' reached the end of the comparison loop. The dataset schema is then registered before
            ' the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EmployeesMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column references for this table. Each one is returned unchanged by its matching
        ''' ...Column property below, so it reads as Nothing until it has been assigned.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOnlineCustID As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnMiddleInitial As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnFullName As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnPostalCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a standalone table. TableName is set first. InitClass runs between BeginInit and
        ''' EndInit, so the table treats column setup as one initialization batch and completes it
        ''' in EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EmployeesMain"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, not its rows. CaseSensitive, Locale
        ''' and Namespace are copied only when the source differs from its own DataSet; otherwise
        ''' this table keeps the default and follows the DataSet it joins. For example, with
        ''' table.CaseSensitive True and the DataSet False, True is copied. table.DataSet must not
        ''' be Nothing, or these comparisons throw NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects for the
            ' same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, whatever the DataSet's settings
            ' are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized. The base constructor restores the table from info
        ''' first, so InitVars runs against the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Typed accessors that return the stored column objects, so callers can index rows or
        ''' build expressions without repeating column name strings.
        ''' </summary>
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
        Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MiddleInitialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiddleInitial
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
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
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
        
    End Class
    
End Class
