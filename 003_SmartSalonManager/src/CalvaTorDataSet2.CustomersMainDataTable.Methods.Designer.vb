Partial Public Class CalvaTorDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomersMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnLastLogin = New Global.System.Data.DataColumn("LastLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastLogin)
            Me.columnPreferredEmployeeID = New Global.System.Data.DataColumn("PreferredEmployeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreferredEmployeeID)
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
            Me.columnLoyaltyPointsExpireDate = New Global.System.Data.DataColumn("LoyaltyPointsExpireDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoyaltyPointsExpireDate)
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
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
            Me.columnComments.MaxLength = 1073741823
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
            Me.columnAppID.MaxLength = 20
            Me.columnImageNameMain.MaxLength = 1073741823
            Me.columnImageNameBefore.MaxLength = 1073741823
            Me.columnImageNameAfter.MaxLength = 1073741823
            Me.columnCustomerApptMessage.MaxLength = 1073741823
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCustomersMainRow() As CustomersMainRow
            Return CType(Me.NewRow,CustomersMainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustomersMainRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustomersMainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CustomersMainRowChanged(Me, New CustomersMainRowChangeEvent(CType(e.Row,CustomersMainRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CustomersMainRowChanging(Me, New CustomersMainRowChangeEvent(CType(e.Row,CustomersMainRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CustomersMainRowDeleted(Me, New CustomersMainRowChangeEvent(CType(e.Row,CustomersMainRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CustomersMainRowDeleting(Me, New CustomersMainRowChangeEvent(CType(e.Row,CustomersMainRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCustomersMainRow(ByVal row As CustomersMainRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CalvaTorDataSet2 = New CalvaTorDataSet2
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CustomersMainDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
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

        Private columnCategory As Global.System.Data.DataColumn

        Private columnFullAddress As Global.System.Data.DataColumn

        Private columnHomePhone As Global.System.Data.DataColumn

        Private columnCellPhone As Global.System.Data.DataColumn

        Private columnEmail As Global.System.Data.DataColumn

        Private columnEnableOnline As Global.System.Data.DataColumn

        Private columnServiceCommission As Global.System.Data.DataColumn

        Private columnProductCommission As Global.System.Data.DataColumn

        Private columnImageName As Global.System.Data.DataColumn

        Private columnPassword As Global.System.Data.DataColumn

        Private columnLoginID As Global.System.Data.DataColumn

        Private columnSocialSecurityNumber As Global.System.Data.DataColumn

        Private columnAppID As Global.System.Data.DataColumn

        Private columnPIN As Global.System.Data.DataColumn

        Private columnXChargeMerchantID As Global.System.Data.DataColumn

        Private columnInactive As Global.System.Data.DataColumn

        Private columnBirthDate As Global.System.Data.DataColumn

        Private columnHireDate As Global.System.Data.DataColumn

        Private columnRegularPay As Global.System.Data.DataColumn

        Private columnOvertimePay As Global.System.Data.DataColumn

        Private columnSalary As Global.System.Data.DataColumn

        Private columnPayPeriod As Global.System.Data.DataColumn

        Private columnPayType As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnDepartment As Global.System.Data.DataColumn

        Private columnNotebookSortOrderSs As Global.System.Data.DataColumn

        Private columnNotebookSortOrderSa As Global.System.Data.DataColumn

        Private columnNotebookSortOrderBa As Global.System.Data.DataColumn

        Private columnNotebookSortOrderFo As Global.System.Data.DataColumn

        Private columnIncludeInApptNotebookSs As Global.System.Data.DataColumn

        Private columnIncludeInApptNotebookSa As Global.System.Data.DataColumn

        Private columnUpload As Global.System.Data.DataColumn

        Private columnUploaded As Global.System.Data.DataColumn

        Private columnIncludeInApptNotebookSc As Global.System.Data.DataColumn

        Private columnIncludeInApptNotebookBa As Global.System.Data.DataColumn

        Private columnIncludeInApptNotebookFo As Global.System.Data.DataColumn

        Private columnNotebookSortOrderSc As Global.System.Data.DataColumn

        Private columnSundayWork As Global.System.Data.DataColumn

        Private columnSundayStartTime As Global.System.Data.DataColumn

        Private columnSundayEndTime As Global.System.Data.DataColumn

        Private columnMondayWork As Global.System.Data.DataColumn

        Private columnMondayStartTime As Global.System.Data.DataColumn

        Private columnMondayEndTime As Global.System.Data.DataColumn

        Private columnTuesdayWork As Global.System.Data.DataColumn

        Private columnTuesdayStartTime As Global.System.Data.DataColumn

        Private columnTuesdayEndTime As Global.System.Data.DataColumn

        Private columnWednesdayWork As Global.System.Data.DataColumn

        Private columnWednesdayStartTime As Global.System.Data.DataColumn

        Private columnWednesdayEndTime As Global.System.Data.DataColumn

        Private columnThursdayWork As Global.System.Data.DataColumn

        Private columnThursdayStartTime As Global.System.Data.DataColumn

        Private columnThursdayEndTime As Global.System.Data.DataColumn

        Private columnFridayWork As Global.System.Data.DataColumn

        Private columnFridayStartTime As Global.System.Data.DataColumn

        Private columnFridayEndTime As Global.System.Data.DataColumn

        Private columnSaturdayWork As Global.System.Data.DataColumn

        Private columnSaturdayStartTime As Global.System.Data.DataColumn

        Private columnSaturdayEndTime As Global.System.Data.DataColumn

        Private columnSundayOnlineWork As Global.System.Data.DataColumn

        Private columnSundayOnlineStartTime As Global.System.Data.DataColumn

        Private columnSundayOnlineEndTime As Global.System.Data.DataColumn

        Private columnMondayOnlineWork As Global.System.Data.DataColumn

        Private columnMondayOnlineStartTime As Global.System.Data.DataColumn

        Private columnMondayOnlineEndTime As Global.System.Data.DataColumn

        Private columnTuesdayOnlineWork As Global.System.Data.DataColumn

        Private columnTuesdayOnlineStartTime As Global.System.Data.DataColumn

        Private columnTuesdayOnlineEndTime As Global.System.Data.DataColumn

        Private columnWednesdayOnlineWork As Global.System.Data.DataColumn

        Private columnWednesdayOnlineStartTime As Global.System.Data.DataColumn

        Private columnWednesdayOnlineEndTime As Global.System.Data.DataColumn

        Private columnThursdayOnlineWork As Global.System.Data.DataColumn

        Private columnThursdayOnlineStartTime As Global.System.Data.DataColumn

        Private columnThursdayOnlineEndTime As Global.System.Data.DataColumn

        Private columnFridayOnlineWork As Global.System.Data.DataColumn

        Private columnFridayOnlineStartTime As Global.System.Data.DataColumn

        Private columnFridayOnlineEndTime As Global.System.Data.DataColumn

        Private columnSaturdayOnlineWork As Global.System.Data.DataColumn

        Private columnSaturdayOnlineStartTime As Global.System.Data.DataColumn

        Private columnSaturdayOnlineEndTime As Global.System.Data.DataColumn

        Private columnLocation As Global.System.Data.DataColumn

        Private columnJobTitle As Global.System.Data.DataColumn

        Private columnVehicleOperator As Global.System.Data.DataColumn

        Private columnLicenseNumber As Global.System.Data.DataColumn

        Private columnOperatorClass As Global.System.Data.DataColumn

        Private columnLicenseRenewalDate As Global.System.Data.DataColumn

        Private columnEmergencyContact1Name As Global.System.Data.DataColumn

        Private columnEmergencyContact1Phone As Global.System.Data.DataColumn

        Private columnEmergencyContact2Name As Global.System.Data.DataColumn

        Private columnEmergencyContact2Phone As Global.System.Data.DataColumn

        Private columnTerminationDate As Global.System.Data.DataColumn

        Private columnLastReviewDate As Global.System.Data.DataColumn

        Public Event EmployeesMainRowChanging As EmployeesMainRowChangeEventHandler

        Public Event EmployeesMainRowChanged As EmployeesMainRowChangeEventHandler

        Public Event EmployeesMainRowDeleting As EmployeesMainRowChangeEventHandler

        Public Event EmployeesMainRowDeleted As EmployeesMainRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EmployeesMain"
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
    End Class

End Class
