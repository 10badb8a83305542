Partial Public Class CalvaTorDataSet3
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaturdayOnlineEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturdayOnlineEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JobTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VehicleOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVehicleOperator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LicenseNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicenseNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OperatorClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperatorClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LicenseRenewalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicenseRenewalDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmergencyContact1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergencyContact1Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmergencyContact1PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergencyContact1Phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmergencyContact2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergencyContact2Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmergencyContact2PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergencyContact2Phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TerminationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastReviewDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastReviewDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmployeesMainRow
            Get
                Return CType(Me.Rows(index),EmployeesMainRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEmployeesMainRow(ByVal row As EmployeesMainRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEmployeesMainRow( _
                    ByVal OnlineCustID As Decimal,  _
                    ByVal FirstName As String,  _
                    ByVal MiddleInitial As String,  _
                    ByVal LastName As String,  _
                    ByVal FullName As String,  _
                    ByVal Address As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal PostalCode As String,  _
                    ByVal Category As String,  _
                    ByVal FullAddress As String,  _
                    ByVal HomePhone As String,  _
                    ByVal CellPhone As String,  _
                    ByVal Email As String,  _
                    ByVal EnableOnline As Boolean,  _
                    ByVal ServiceCommission As Decimal,  _
                    ByVal ProductCommission As Decimal,  _
                    ByVal ImageName As String,  _
                    ByVal LoginID As String,  _
                    ByVal SocialSecurityNumber As String,  _
                    ByVal AppID As String,  _
                    ByVal PIN As String,  _
                    ByVal XChargeMerchantID As String,  _
                    ByVal Inactive As Boolean,  _
                    ByVal BirthDate As Date,  _
                    ByVal HireDate As Date,  _
                    ByVal RegularPay As Decimal,  _
                    ByVal OvertimePay As Decimal,  _
                    ByVal Salary As Decimal,  _
                    ByVal PayPeriod As String,  _
                    ByVal PayType As String,  _
                    ByVal Status As String,  _
                    ByVal Department As String,  _
                    ByVal NotebookSortOrderSs As Decimal,  _
                    ByVal NotebookSortOrderSa As Decimal,  _
                    ByVal NotebookSortOrderBa As Decimal,  _
                    ByVal NotebookSortOrderFo As Decimal,  _
                    ByVal IncludeInApptNotebookSs As Boolean,  _
                    ByVal IncludeInApptNotebookSa As Boolean,  _
                    ByVal Upload As Boolean,  _
                    ByVal Uploaded As Boolean,  _
                    ByVal IncludeInApptNotebookSc As Boolean,  _
                    ByVal IncludeInApptNotebookBa As Boolean,  _
                    ByVal IncludeInApptNotebookFo As Boolean,  _
                    ByVal NotebookSortOrderSc As Decimal,  _
                    ByVal SundayWork As Boolean,  _
                    ByVal SundayStartTime As String,  _
                    ByVal SundayEndTime As String,  _
                    ByVal MondayWork As Boolean,  _
                    ByVal MondayStartTime As String,  _
                    ByVal MondayEndTime As String,  _
                    ByVal TuesdayWork As Boolean,  _
                    ByVal TuesdayStartTime As String,  _
                    ByVal TuesdayEndTime As String,  _
                    ByVal WednesdayWork As Boolean,  _
                    ByVal WednesdayStartTime As String,  _
                    ByVal WednesdayEndTime As String,  _
                    ByVal ThursdayWork As Boolean,  _
                    ByVal ThursdayStartTime As String,  _
                    ByVal ThursdayEndTime As String,  _
                    ByVal FridayWork As Boolean,  _
                    ByVal FridayStartTime As String,  _
                    ByVal FridayEndTime As String,  _
                    ByVal SaturdayWork As Boolean,  _
                    ByVal SaturdayStartTime As String,  _
                    ByVal SaturdayEndTime As String,  _
                    ByVal SundayOnlineWork As Boolean,  _
                    ByVal SundayOnlineStartTime As String,  _
                    ByVal SundayOnlineEndTime As String,  _
                    ByVal MondayOnlineWork As Boolean,  _
                    ByVal MondayOnlineStartTime As String,  _
                    ByVal MondayOnlineEndTime As String,  _
                    ByVal TuesdayOnlineWork As Boolean,  _
                    ByVal TuesdayOnlineStartTime As String,  _
                    ByVal TuesdayOnlineEndTime As String,  _
                    ByVal WednesdayOnlineWork As Boolean,  _
                    ByVal WednesdayOnlineStartTime As String,  _
                    ByVal WednesdayOnlineEndTime As String,  _
                    ByVal ThursdayOnlineWork As Boolean,  _
                    ByVal ThursdayOnlineStartTime As String,  _
                    ByVal ThursdayOnlineEndTime As String,  _
                    ByVal FridayOnlineWork As Boolean,  _
                    ByVal FridayOnlineStartTime As String,  _
                    ByVal FridayOnlineEndTime As String,  _
                    ByVal SaturdayOnlineWork As Boolean,  _
                    ByVal SaturdayOnlineStartTime As String,  _
                    ByVal SaturdayOnlineEndTime As String,  _
                    ByVal Location As String,  _
                    ByVal JobTitle As String,  _
                    ByVal VehicleOperator As Boolean,  _
                    ByVal LicenseNumber As String,  _
                    ByVal OperatorClass As String,  _
                    ByVal LicenseRenewalDate As Date,  _
                    ByVal EmergencyContact1Name As String,  _
                    ByVal EmergencyContact1Phone As String,  _
                    ByVal EmergencyContact2Name As String,  _
                    ByVal EmergencyContact2Phone As String,  _
                    ByVal TerminationDate As Date,  _
                    ByVal LastReviewDate As Date) As EmployeesMainRow
            Dim rowEmployeesMainRow As EmployeesMainRow = CType(Me.NewRow,EmployeesMainRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, OnlineCustID, FirstName, MiddleInitial, LastName, FullName, Address, City, State, PostalCode, Category, FullAddress, HomePhone, CellPhone, Email, EnableOnline, ServiceCommission, ProductCommission, ImageName, LoginID, SocialSecurityNumber, AppID, PIN, XChargeMerchantID, Inactive, BirthDate, HireDate, RegularPay, OvertimePay, Salary, PayPeriod, PayType, Status, Department, NotebookSortOrderSs, NotebookSortOrderSa, NotebookSortOrderBa, NotebookSortOrderFo, IncludeInApptNotebookSs, IncludeInApptNotebookSa, Upload, Uploaded, IncludeInApptNotebookSc, IncludeInApptNotebookBa, IncludeInApptNotebookFo, NotebookSortOrderSc, SundayWork, SundayStartTime, SundayEndTime, MondayWork, MondayStartTime, MondayEndTime, TuesdayWork, TuesdayStartTime, TuesdayEndTime, WednesdayWork, WednesdayStartTime, WednesdayEndTime, ThursdayWork, ThursdayStartTime, ThursdayEndTime, FridayWork, FridayStartTime, FridayEndTime, SaturdayWork, SaturdayStartTime, SaturdayEndTime, SundayOnlineWork, SundayOnlineStartTime, SundayOnlineEndTime, MondayOnlineWork, MondayOnlineStartTime, MondayOnlineEndTime, TuesdayOnlineWork, TuesdayOnlineStartTime, TuesdayOnlineEndTime, WednesdayOnlineWork, WednesdayOnlineStartTime, WednesdayOnlineEndTime, ThursdayOnlineWork, ThursdayOnlineStartTime, ThursdayOnlineEndTime, FridayOnlineWork, FridayOnlineStartTime, FridayOnlineEndTime, SaturdayOnlineWork, SaturdayOnlineStartTime, SaturdayOnlineEndTime, Location, JobTitle, VehicleOperator, LicenseNumber, OperatorClass, LicenseRenewalDate, EmergencyContact1Name, EmergencyContact1Phone, EmergencyContact2Name, EmergencyContact2Phone, TerminationDate, LastReviewDate}
            rowEmployeesMainRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmployeesMainRow)
            Return rowEmployeesMainRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmployeesMainDataTable = CType(MyBase.Clone,EmployeesMainDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployeesMainDataTable
        End Function
        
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
        
    End Class
    
End Class
