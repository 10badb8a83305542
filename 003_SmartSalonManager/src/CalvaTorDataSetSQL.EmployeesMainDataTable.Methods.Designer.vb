Partial Public Class CalvaTorDataSetSQL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOnlineCustID = MyBase.Columns("OnlineCustID")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnMiddleInitial = MyBase.Columns("MiddleInitial")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnFullName = MyBase.Columns("FullName")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnPostalCode = MyBase.Columns("PostalCode")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnFullAddress = MyBase.Columns("FullAddress")
            Me.columnHomePhone = MyBase.Columns("HomePhone")
            Me.columnCellPhone = MyBase.Columns("CellPhone")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnEnableOnline = MyBase.Columns("EnableOnline")
            Me.columnServiceCommission = MyBase.Columns("ServiceCommission")
            Me.columnProductCommission = MyBase.Columns("ProductCommission")
            Me.columnImageName = MyBase.Columns("ImageName")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnLoginID = MyBase.Columns("LoginID")
            Me.columnSocialSecurityNumber = MyBase.Columns("SocialSecurityNumber")
            Me.columnAppID = MyBase.Columns("AppID")
            Me.columnPIN = MyBase.Columns("PIN")
            Me.columnXChargeMerchantID = MyBase.Columns("XChargeMerchantID")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnBirthDate = MyBase.Columns("BirthDate")
            Me.columnHireDate = MyBase.Columns("HireDate")
            Me.columnRegularPay = MyBase.Columns("RegularPay")
            Me.columnOvertimePay = MyBase.Columns("OvertimePay")
            Me.columnSalary = MyBase.Columns("Salary")
            Me.columnPayPeriod = MyBase.Columns("PayPeriod")
            Me.columnPayType = MyBase.Columns("PayType")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnNotebookSortOrderSs = MyBase.Columns("NotebookSortOrderSs")
            Me.columnNotebookSortOrderSa = MyBase.Columns("NotebookSortOrderSa")
            Me.columnNotebookSortOrderBa = MyBase.Columns("NotebookSortOrderBa")
            Me.columnNotebookSortOrderFo = MyBase.Columns("NotebookSortOrderFo")
            Me.columnIncludeInApptNotebookSs = MyBase.Columns("IncludeInApptNotebookSs")
            Me.columnIncludeInApptNotebookSa = MyBase.Columns("IncludeInApptNotebookSa")
            Me.columnUpload = MyBase.Columns("Upload")
            Me.columnUploaded = MyBase.Columns("Uploaded")
            Me.columnIncludeInApptNotebookSc = MyBase.Columns("IncludeInApptNotebookSc")
            Me.columnIncludeInApptNotebookBa = MyBase.Columns("IncludeInApptNotebookBa")
            Me.columnIncludeInApptNotebookFo = MyBase.Columns("IncludeInApptNotebookFo")
            Me.columnNotebookSortOrderSc = MyBase.Columns("NotebookSortOrderSc")
            Me.columnSundayWork = MyBase.Columns("SundayWork")
            Me.columnSundayStartTime = MyBase.Columns("SundayStartTime")
            Me.columnSundayEndTime = MyBase.Columns("SundayEndTime")
            Me.columnMondayWork = MyBase.Columns("MondayWork")
            Me.columnMondayStartTime = MyBase.Columns("MondayStartTime")
            Me.columnMondayEndTime = MyBase.Columns("MondayEndTime")
            Me.columnTuesdayWork = MyBase.Columns("TuesdayWork")
            Me.columnTuesdayStartTime = MyBase.Columns("TuesdayStartTime")
            Me.columnTuesdayEndTime = MyBase.Columns("TuesdayEndTime")
            Me.columnWednesdayWork = MyBase.Columns("WednesdayWork")
            Me.columnWednesdayStartTime = MyBase.Columns("WednesdayStartTime")
            Me.columnWednesdayEndTime = MyBase.Columns("WednesdayEndTime")
            Me.columnThursdayWork = MyBase.Columns("ThursdayWork")
            Me.columnThursdayStartTime = MyBase.Columns("ThursdayStartTime")
            Me.columnThursdayEndTime = MyBase.Columns("ThursdayEndTime")
            Me.columnFridayWork = MyBase.Columns("FridayWork")
            Me.columnFridayStartTime = MyBase.Columns("FridayStartTime")
            Me.columnFridayEndTime = MyBase.Columns("FridayEndTime")
            Me.columnSaturdayWork = MyBase.Columns("SaturdayWork")
            Me.columnSaturdayStartTime = MyBase.Columns("SaturdayStartTime")
            Me.columnSaturdayEndTime = MyBase.Columns("SaturdayEndTime")
            Me.columnSundayOnlineWork = MyBase.Columns("SundayOnlineWork")
            Me.columnSundayOnlineStartTime = MyBase.Columns("SundayOnlineStartTime")
            Me.columnSundayOnlineEndTime = MyBase.Columns("SundayOnlineEndTime")
            Me.columnMondayOnlineWork = MyBase.Columns("MondayOnlineWork")
            Me.columnMondayOnlineStartTime = MyBase.Columns("MondayOnlineStartTime")
            Me.columnMondayOnlineEndTime = MyBase.Columns("MondayOnlineEndTime")
            Me.columnTuesdayOnlineWork = MyBase.Columns("TuesdayOnlineWork")
            Me.columnTuesdayOnlineStartTime = MyBase.Columns("TuesdayOnlineStartTime")
            Me.columnTuesdayOnlineEndTime = MyBase.Columns("TuesdayOnlineEndTime")
            Me.columnWednesdayOnlineWork = MyBase.Columns("WednesdayOnlineWork")
            Me.columnWednesdayOnlineStartTime = MyBase.Columns("WednesdayOnlineStartTime")
            Me.columnWednesdayOnlineEndTime = MyBase.Columns("WednesdayOnlineEndTime")
            Me.columnThursdayOnlineWork = MyBase.Columns("ThursdayOnlineWork")
            Me.columnThursdayOnlineStartTime = MyBase.Columns("ThursdayOnlineStartTime")
            Me.columnThursdayOnlineEndTime = MyBase.Columns("ThursdayOnlineEndTime")
            Me.columnFridayOnlineWork = MyBase.Columns("FridayOnlineWork")
            Me.columnFridayOnlineStartTime = MyBase.Columns("FridayOnlineStartTime")
            Me.columnFridayOnlineEndTime = MyBase.Columns("FridayOnlineEndTime")
            Me.columnSaturdayOnlineWork = MyBase.Columns("SaturdayOnlineWork")
            Me.columnSaturdayOnlineStartTime = MyBase.Columns("SaturdayOnlineStartTime")
            Me.columnSaturdayOnlineEndTime = MyBase.Columns("SaturdayOnlineEndTime")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnJobTitle = MyBase.Columns("JobTitle")
            Me.columnVehicleOperator = MyBase.Columns("VehicleOperator")
            Me.columnLicenseNumber = MyBase.Columns("LicenseNumber")
            Me.columnOperatorClass = MyBase.Columns("OperatorClass")
            Me.columnLicenseRenewalDate = MyBase.Columns("LicenseRenewalDate")
            Me.columnEmergencyContact1Name = MyBase.Columns("EmergencyContact1Name")
            Me.columnEmergencyContact1Phone = MyBase.Columns("EmergencyContact1Phone")
            Me.columnEmergencyContact2Name = MyBase.Columns("EmergencyContact2Name")
            Me.columnEmergencyContact2Phone = MyBase.Columns("EmergencyContact2Phone")
            Me.columnTerminationDate = MyBase.Columns("TerminationDate")
            Me.columnLastReviewDate = MyBase.Columns("LastReviewDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOnlineCustID = New Global.System.Data.DataColumn("OnlineCustID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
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
            Me.columnRegularPay = New Global.System.Data.DataColumn("RegularPay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegularPay)
            Me.columnOvertimePay = New Global.System.Data.DataColumn("OvertimePay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvertimePay)
            Me.columnSalary = New Global.System.Data.DataColumn("Salary", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalary)
            Me.columnPayPeriod = New Global.System.Data.DataColumn("PayPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayPeriod)
            Me.columnPayType = New Global.System.Data.DataColumn("PayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayType)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnNotebookSortOrderSs = New Global.System.Data.DataColumn("NotebookSortOrderSs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotebookSortOrderSs)
            Me.columnNotebookSortOrderSa = New Global.System.Data.DataColumn("NotebookSortOrderSa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotebookSortOrderSa)
            Me.columnNotebookSortOrderBa = New Global.System.Data.DataColumn("NotebookSortOrderBa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotebookSortOrderBa)
            Me.columnNotebookSortOrderFo = New Global.System.Data.DataColumn("NotebookSortOrderFo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnNotebookSortOrderSc = New Global.System.Data.DataColumn("NotebookSortOrderSc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnID.AutoIncrement = True
            Me.columnID.AllowDBNull = False
            Me.columnID.ReadOnly = True
            Me.columnFirstName.MaxLength = 50
            Me.columnMiddleInitial.MaxLength = 50
            Me.columnLastName.MaxLength = 50
            Me.columnFullName.MaxLength = 50
            Me.columnAddress.MaxLength = 50
            Me.columnCity.MaxLength = 50
            Me.columnState.MaxLength = 50
            Me.columnPostalCode.MaxLength = 50
            Me.columnCategory.MaxLength = 50
            Me.columnFullAddress.MaxLength = 1073741823
            Me.columnHomePhone.MaxLength = 50
            Me.columnCellPhone.MaxLength = 50
            Me.columnEmail.MaxLength = 50
            Me.columnImageName.MaxLength = 1073741823
            Me.columnPassword.MaxLength = 50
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
        
    End Class
    
End Class
