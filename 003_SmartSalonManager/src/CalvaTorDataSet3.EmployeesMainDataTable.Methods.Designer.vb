Partial Public Class CalvaTorDataSet3
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOnlineCustID = New Global.System.Data.DataColumn("OnlineCustID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnlineCustID)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnMiddleInitial = New Global.System.Data.DataColumn("MiddleInitial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiddleInitial)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnPostalCode = New Global.System.Data.DataColumn("PostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalCode)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnFullAddress = New Global.System.Data.DataColumn("FullAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullAddress)
            Me.columnHomePhone = New Global.System.Data.DataColumn("HomePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomePhone)
            Me.columnCellPhone = New Global.System.Data.DataColumn("CellPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellPhone)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnEnableOnline = New Global.System.Data.DataColumn("EnableOnline", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableOnline)
            Me.columnServiceCommission = New Global.System.Data.DataColumn("ServiceCommission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceCommission)
            Me.columnProductCommission = New Global.System.Data.DataColumn("ProductCommission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductCommission)
            Me.columnImageName = New Global.System.Data.DataColumn("ImageName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageName)
            Me.columnLoginID = New Global.System.Data.DataColumn("LoginID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoginID)
            Me.columnSocialSecurityNumber = New Global.System.Data.DataColumn("SocialSecurityNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNumber)
            Me.columnAppID = New Global.System.Data.DataColumn("AppID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppID)
            Me.columnPIN = New Global.System.Data.DataColumn("PIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIN)
            Me.columnXChargeMerchantID = New Global.System.Data.DataColumn("XChargeMerchantID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXChargeMerchantID)
            Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnBirthDate = New Global.System.Data.DataColumn("BirthDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthDate)
            Me.columnHireDate = New Global.System.Data.DataColumn("HireDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHireDate)
            Me.columnRegularPay = New Global.System.Data.DataColumn("RegularPay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegularPay)
            Me.columnOvertimePay = New Global.System.Data.DataColumn("OvertimePay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvertimePay)
            Me.columnSalary = New Global.System.Data.DataColumn("Salary", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalary)
            Me.columnPayPeriod = New Global.System.Data.DataColumn("PayPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayPeriod)
            Me.columnPayType = New Global.System.Data.DataColumn("PayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayType)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnNotebookSortOrderSs = New Global.System.Data.DataColumn("NotebookSortOrderSs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotebookSortOrderSs)
            Me.columnNotebookSortOrderSa = New Global.System.Data.DataColumn("NotebookSortOrderSa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotebookSortOrderSa)
            Me.columnNotebookSortOrderBa = New Global.System.Data.DataColumn("NotebookSortOrderBa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotebookSortOrderBa)
            Me.columnNotebookSortOrderFo = New Global.System.Data.DataColumn("NotebookSortOrderFo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotebookSortOrderFo)
            Me.columnIncludeInApptNotebookSs = New Global.System.Data.DataColumn("IncludeInApptNotebookSs", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeInApptNotebookSs)
            Me.columnIncludeInApptNotebookSa = New Global.System.Data.DataColumn("IncludeInApptNotebookSa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeInApptNotebookSa)
            Me.columnUpload = New Global.System.Data.DataColumn("Upload", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpload)
            Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnIncludeInApptNotebookSc = New Global.System.Data.DataColumn("IncludeInApptNotebookSc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeInApptNotebookSc)
            Me.columnIncludeInApptNotebookBa = New Global.System.Data.DataColumn("IncludeInApptNotebookBa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeInApptNotebookBa)
            Me.columnIncludeInApptNotebookFo = New Global.System.Data.DataColumn("IncludeInApptNotebookFo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeInApptNotebookFo)
            Me.columnNotebookSortOrderSc = New Global.System.Data.DataColumn("NotebookSortOrderSc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotebookSortOrderSc)
            Me.columnSundayWork = New Global.System.Data.DataColumn("SundayWork", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSundayWork)
            Me.columnSundayStartTime = New Global.System.Data.DataColumn("SundayStartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSundayStartTime)
            Me.columnSundayEndTime = New Global.System.Data.DataColumn("SundayEndTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSundayEndTime)
            Me.columnMondayWork = New Global.System.Data.DataColumn("MondayWork", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMondayWork)
            Me.columnMondayStartTime = New Global.System.Data.DataColumn("MondayStartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMondayStartTime)
            Me.columnMondayEndTime = New Global.System.Data.DataColumn("MondayEndTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMondayEndTime)
            Me.columnTuesdayWork = New Global.System.Data.DataColumn("TuesdayWork", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuesdayWork)
            Me.columnTuesdayStartTime = New Global.System.Data.DataColumn("TuesdayStartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuesdayStartTime)
            Me.columnTuesdayEndTime = New Global.System.Data.DataColumn("TuesdayEndTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuesdayEndTime)
            Me.columnWednesdayWork = New Global.System.Data.DataColumn("WednesdayWork", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWednesdayWork)
            Me.columnWednesdayStartTime = New Global.System.Data.DataColumn("WednesdayStartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWednesdayStartTime)
            Me.columnWednesdayEndTime = New Global.System.Data.DataColumn("WednesdayEndTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWednesdayEndTime)
            Me.columnThursdayWork = New Global.System.Data.DataColumn("ThursdayWork", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThursdayWork)
            Me.columnThursdayStartTime = New Global.System.Data.DataColumn("ThursdayStartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThursdayStartTime)
            Me.columnThursdayEndTime = New Global.System.Data.DataColumn("ThursdayEndTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThursdayEndTime)
            Me.columnFridayWork = New Global.System.Data.DataColumn("FridayWork", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFridayWork)
            Me.columnFridayStartTime = New Global.System.Data.DataColumn("FridayStartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFridayStartTime)
            Me.columnFridayEndTime = New Global.System.Data.DataColumn("FridayEndTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFridayEndTime)
            Me.columnSaturdayWork = New Global.System.Data.DataColumn("SaturdayWork", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaturdayWork)
            Me.columnSaturdayStartTime = New Global.System.Data.DataColumn("SaturdayStartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaturdayStartTime)
            Me.columnSaturdayEndTime = New Global.System.Data.DataColumn("SaturdayEndTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaturdayEndTime)
            Me.columnSundayOnlineWork = New Global.System.Data.DataColumn("SundayOnlineWork", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSundayOnlineWork)
            Me.columnSundayOnlineStartTime = New Global.System.Data.DataColumn("SundayOnlineStartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSundayOnlineStartTime)
            Me.columnSundayOnlineEndTime = New Global.System.Data.DataColumn("SundayOnlineEndTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSundayOnlineEndTime)
            Me.columnMondayOnlineWork = New Global.System.Data.DataColumn("MondayOnlineWork", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMondayOnlineWork)
            Me.columnMondayOnlineStartTime = New Global.System.Data.DataColumn("MondayOnlineStartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMondayOnlineStartTime)
            Me.columnMondayOnlineEndTime = New Global.System.Data.DataColumn("MondayOnlineEndTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMondayOnlineEndTime)
            Me.columnTuesdayOnlineWork = New Global.System.Data.DataColumn("TuesdayOnlineWork", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuesdayOnlineWork)
            Me.columnTuesdayOnlineStartTime = New Global.System.Data.DataColumn("TuesdayOnlineStartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuesdayOnlineStartTime)
            Me.columnTuesdayOnlineEndTime = New Global.System.Data.DataColumn("TuesdayOnlineEndTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuesdayOnlineEndTime)
            Me.columnWednesdayOnlineWork = New Global.System.Data.DataColumn("WednesdayOnlineWork", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWednesdayOnlineWork)
            Me.columnWednesdayOnlineStartTime = New Global.System.Data.DataColumn("WednesdayOnlineStartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWednesdayOnlineStartTime)
            Me.columnWednesdayOnlineEndTime = New Global.System.Data.DataColumn("WednesdayOnlineEndTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWednesdayOnlineEndTime)
            Me.columnThursdayOnlineWork = New Global.System.Data.DataColumn("ThursdayOnlineWork", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThursdayOnlineWork)
            Me.columnThursdayOnlineStartTime = New Global.System.Data.DataColumn("ThursdayOnlineStartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThursdayOnlineStartTime)
            Me.columnThursdayOnlineEndTime = New Global.System.Data.DataColumn("ThursdayOnlineEndTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThursdayOnlineEndTime)
            Me.columnFridayOnlineWork = New Global.System.Data.DataColumn("FridayOnlineWork", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFridayOnlineWork)
            Me.columnFridayOnlineStartTime = New Global.System.Data.DataColumn("FridayOnlineStartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFridayOnlineStartTime)
            Me.columnFridayOnlineEndTime = New Global.System.Data.DataColumn("FridayOnlineEndTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFridayOnlineEndTime)
            Me.columnSaturdayOnlineWork = New Global.System.Data.DataColumn("SaturdayOnlineWork", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaturdayOnlineWork)
            Me.columnSaturdayOnlineStartTime = New Global.System.Data.DataColumn("SaturdayOnlineStartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaturdayOnlineStartTime)
            Me.columnSaturdayOnlineEndTime = New Global.System.Data.DataColumn("SaturdayOnlineEndTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaturdayOnlineEndTime)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnJobTitle = New Global.System.Data.DataColumn("JobTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTitle)
            Me.columnVehicleOperator = New Global.System.Data.DataColumn("VehicleOperator", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleOperator)
            Me.columnLicenseNumber = New Global.System.Data.DataColumn("LicenseNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseNumber)
            Me.columnOperatorClass = New Global.System.Data.DataColumn("OperatorClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperatorClass)
            Me.columnLicenseRenewalDate = New Global.System.Data.DataColumn("LicenseRenewalDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseRenewalDate)
            Me.columnEmergencyContact1Name = New Global.System.Data.DataColumn("EmergencyContact1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergencyContact1Name)
            Me.columnEmergencyContact1Phone = New Global.System.Data.DataColumn("EmergencyContact1Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergencyContact1Phone)
            Me.columnEmergencyContact2Name = New Global.System.Data.DataColumn("EmergencyContact2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergencyContact2Name)
            Me.columnEmergencyContact2Phone = New Global.System.Data.DataColumn("EmergencyContact2Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergencyContact2Phone)
            Me.columnTerminationDate = New Global.System.Data.DataColumn("TerminationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminationDate)
            Me.columnLastReviewDate = New Global.System.Data.DataColumn("LastReviewDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastReviewDate)
            Me.columnID.AutoIncrement = true
            Me.columnFirstName.MaxLength = 50
            Me.columnMiddleInitial.MaxLength = 50
            Me.columnLastName.MaxLength = 50
            Me.columnFullName.MaxLength = 50
            Me.columnAddress.MaxLength = 50
            Me.columnCity.MaxLength = 50
            Me.columnState.MaxLength = 50
            Me.columnPostalCode.MaxLength = 50
            Me.columnCategory.MaxLength = 50
            Me.columnFullAddress.MaxLength = 536870910
            Me.columnHomePhone.MaxLength = 50
            Me.columnCellPhone.MaxLength = 50
            Me.columnEmail.MaxLength = 50
            Me.columnImageName.MaxLength = 536870910
            Me.columnLoginID.MaxLength = 50
            Me.columnSocialSecurityNumber.MaxLength = 50
            Me.columnAppID.MaxLength = 50
            Me.columnPIN.MaxLength = 50
            Me.columnXChargeMerchantID.MaxLength = 50
            Me.columnPayPeriod.MaxLength = 50
            Me.columnPayType.MaxLength = 50
            Me.columnStatus.MaxLength = 50
            Me.columnDepartment.MaxLength = 50
            Me.columnSundayStartTime.MaxLength = 10
            Me.columnSundayEndTime.MaxLength = 10
            Me.columnMondayStartTime.MaxLength = 10
            Me.columnMondayEndTime.MaxLength = 10
            Me.columnTuesdayStartTime.MaxLength = 10
            Me.columnTuesdayEndTime.MaxLength = 10
            Me.columnWednesdayStartTime.MaxLength = 10
            Me.columnWednesdayEndTime.MaxLength = 10
            Me.columnThursdayStartTime.MaxLength = 10
            Me.columnThursdayEndTime.MaxLength = 10
            Me.columnFridayStartTime.MaxLength = 10
            Me.columnFridayEndTime.MaxLength = 10
            Me.columnSaturdayStartTime.MaxLength = 10
            Me.columnSaturdayEndTime.MaxLength = 10
            Me.columnSundayOnlineStartTime.MaxLength = 10
            Me.columnSundayOnlineEndTime.MaxLength = 10
            Me.columnMondayOnlineStartTime.MaxLength = 10
            Me.columnMondayOnlineEndTime.MaxLength = 10
            Me.columnTuesdayOnlineStartTime.MaxLength = 10
            Me.columnTuesdayOnlineEndTime.MaxLength = 10
            Me.columnWednesdayOnlineStartTime.MaxLength = 10
            Me.columnWednesdayOnlineEndTime.MaxLength = 10
            Me.columnThursdayOnlineStartTime.MaxLength = 10
            Me.columnThursdayOnlineEndTime.MaxLength = 10
            Me.columnFridayOnlineStartTime.MaxLength = 10
            Me.columnFridayOnlineEndTime.MaxLength = 10
            Me.columnSaturdayOnlineStartTime.MaxLength = 10
            Me.columnSaturdayOnlineEndTime.MaxLength = 10
            Me.columnLocation.MaxLength = 50
            Me.columnJobTitle.MaxLength = 50
            Me.columnLicenseNumber.MaxLength = 50
            Me.columnOperatorClass.MaxLength = 50
            Me.columnEmergencyContact1Name.MaxLength = 75
            Me.columnEmergencyContact1Phone.MaxLength = 50
            Me.columnEmergencyContact2Name.MaxLength = 75
            Me.columnEmergencyContact2Phone.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEmployeesMainRow() As EmployeesMainRow
            Return CType(Me.NewRow,EmployeesMainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployeesMainRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployeesMainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EmployeesMainRowChanged(Me, New EmployeesMainRowChangeEvent(CType(e.Row,EmployeesMainRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EmployeesMainRowChanging(Me, New EmployeesMainRowChangeEvent(CType(e.Row,EmployeesMainRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EmployeesMainRowDeleted(Me, New EmployeesMainRowChangeEvent(CType(e.Row,EmployeesMainRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EmployeesMainRowDeleting(Me, New EmployeesMainRowChangeEvent(CType(e.Row,EmployeesMainRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEmployeesMainRow(ByVal row As EmployeesMainRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CalvaTorDataSet3 = New CalvaTorDataSet3()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EmployeesMainDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
End Class
