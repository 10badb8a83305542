Option Strict Off
Option Explicit On

Partial Public Class CalvaTorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event EmployeesMainRowDeleting As EmployeesMainRowChangeEventHandler
        
        Public Event EmployeesMainRowDeleted As EmployeesMainRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEmployeesMainRow(ByVal row As EmployeesMainRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEmployeesMainRow( _
                    ByVal OnlineCustID As Integer,  _
                    ByVal FirstName As String,  _
                    ByVal MiddleInitial As String,  _
                    ByVal LastName As String,  _
                    ByVal FullName As String,  _
                    ByVal Address As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal PostalCode As String,  _
                    ByVal FullAddress As String,  _
                    ByVal HomePhone As String,  _
                    ByVal CellPhone As String,  _
                    ByVal Email As String,  _
                    ByVal ServiceCommission As Decimal,  _
                    ByVal ProductCommission As Decimal,  _
                    ByVal ImageName As String,  _
                    ByVal Password As String,  _
                    ByVal LoginID As String,  _
                    ByVal SocialSecurityNumber As String,  _
                    ByVal AppID As String,  _
                    ByVal PIN As String,  _
                    ByVal Inactive As Short,  _
                    ByVal BirthDate As Date,  _
                    ByVal HireDate As Date,  _
                    ByVal RegularPay As Decimal,  _
                    ByVal OvertimePay As Decimal,  _
                    ByVal Salary As Decimal,  _
                    ByVal PayPeriod As String,  _
                    ByVal PayType As String,  _
                    ByVal Status As String,  _
                    ByVal Department As String,  _
                    ByVal NotebookSortOrderSs As Integer,  _
                    ByVal NotebookSortOrderSa As Integer,  _
                    ByVal IncludeInApptNotebookSs As Short,  _
                    ByVal IncludeInApptNotebookSa As Short,  _
                    ByVal Upload As Boolean,  _
                    ByVal Uploaded As Boolean,  _
                    ByVal IncludeInApptNotebookSc As Boolean,  _
                    ByVal NotebookSortOrderSc As Integer,  _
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
                    ByVal SaturdayEndTime As String) As EmployeesMainRow
            Dim rowEmployeesMainRow As EmployeesMainRow = CType(Me.NewRow,EmployeesMainRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, OnlineCustID, FirstName, MiddleInitial, LastName, FullName, Address, City, State, PostalCode, FullAddress, HomePhone, CellPhone, Email, ServiceCommission, ProductCommission, ImageName, Password, LoginID, SocialSecurityNumber, AppID, PIN, Inactive, BirthDate, HireDate, RegularPay, OvertimePay, Salary, PayPeriod, PayType, Status, Department, NotebookSortOrderSs, NotebookSortOrderSa, IncludeInApptNotebookSs, IncludeInApptNotebookSa, Upload, Uploaded, IncludeInApptNotebookSc, NotebookSortOrderSc, SundayWork, SundayStartTime, SundayEndTime, MondayWork, MondayStartTime, MondayEndTime, TuesdayWork, TuesdayStartTime, TuesdayEndTime, WednesdayWork, WednesdayStartTime, WednesdayEndTime, ThursdayWork, ThursdayStartTime, ThursdayEndTime, FridayWork, FridayStartTime, FridayEndTime, SaturdayWork, SaturdayStartTime, SaturdayEndTime}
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
            Me.columnFullAddress = MyBase.Columns("FullAddress")
            Me.columnHomePhone = MyBase.Columns("HomePhone")
            Me.columnCellPhone = MyBase.Columns("CellPhone")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnServiceCommission = MyBase.Columns("ServiceCommission")
            Me.columnProductCommission = MyBase.Columns("ProductCommission")
            Me.columnImageName = MyBase.Columns("ImageName")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnLoginID = MyBase.Columns("LoginID")
            Me.columnSocialSecurityNumber = MyBase.Columns("SocialSecurityNumber")
            Me.columnAppID = MyBase.Columns("AppID")
            Me.columnPIN = MyBase.Columns("PIN")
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
            Me.columnIncludeInApptNotebookSs = MyBase.Columns("IncludeInApptNotebookSs")
            Me.columnIncludeInApptNotebookSa = MyBase.Columns("IncludeInApptNotebookSa")
            Me.columnUpload = MyBase.Columns("Upload")
            Me.columnUploaded = MyBase.Columns("Uploaded")
            Me.columnIncludeInApptNotebookSc = MyBase.Columns("IncludeInApptNotebookSc")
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
            Me.columnFullAddress = New Global.System.Data.DataColumn("FullAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullAddress)
            Me.columnHomePhone = New Global.System.Data.DataColumn("HomePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomePhone)
            Me.columnCellPhone = New Global.System.Data.DataColumn("CellPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellPhone)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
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
            Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnNotebookSortOrderSs = New Global.System.Data.DataColumn("NotebookSortOrderSs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotebookSortOrderSs)
            Me.columnNotebookSortOrderSa = New Global.System.Data.DataColumn("NotebookSortOrderSa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotebookSortOrderSa)
            Me.columnIncludeInApptNotebookSs = New Global.System.Data.DataColumn("IncludeInApptNotebookSs", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeInApptNotebookSs)
            Me.columnIncludeInApptNotebookSa = New Global.System.Data.DataColumn("IncludeInApptNotebookSa", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeInApptNotebookSa)
            Me.columnUpload = New Global.System.Data.DataColumn("Upload", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpload)
            Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnIncludeInApptNotebookSc = New Global.System.Data.DataColumn("IncludeInApptNotebookSc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeInApptNotebookSc)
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
            Me.columnID.AutoIncrement = true
            Me.columnFirstName.MaxLength = 50
            Me.columnMiddleInitial.MaxLength = 50
            Me.columnLastName.MaxLength = 50
            Me.columnFullName.MaxLength = 100
            Me.columnAddress.MaxLength = 100
            Me.columnCity.MaxLength = 50
            Me.columnState.MaxLength = 50
            Me.columnPostalCode.MaxLength = 50
            Me.columnFullAddress.MaxLength = 536870910
            Me.columnHomePhone.MaxLength = 50
            Me.columnCellPhone.MaxLength = 50
            Me.columnEmail.MaxLength = 50
            Me.columnImageName.MaxLength = 536870910
            Me.columnPassword.MaxLength = 50
            Me.columnLoginID.MaxLength = 50
            Me.columnSocialSecurityNumber.MaxLength = 50
            Me.columnAppID.MaxLength = 50
            Me.columnPIN.MaxLength = 50
            Me.columnPayPeriod.MaxLength = 50
            Me.columnPayType.MaxLength = 50
            Me.columnStatus.MaxLength = 50
            Me.columnDepartment.MaxLength = 50
            Me.columnSundayStartTime.MaxLength = 20
            Me.columnSundayEndTime.MaxLength = 20
            Me.columnMondayStartTime.MaxLength = 20
            Me.columnMondayEndTime.MaxLength = 20
            Me.columnTuesdayStartTime.MaxLength = 20
            Me.columnTuesdayEndTime.MaxLength = 20
            Me.columnWednesdayStartTime.MaxLength = 20
            Me.columnWednesdayEndTime.MaxLength = 20
            Me.columnThursdayStartTime.MaxLength = 20
            Me.columnThursdayEndTime.MaxLength = 20
            Me.columnFridayStartTime.MaxLength = 20
            Me.columnFridayEndTime.MaxLength = 20
            Me.columnSaturdayStartTime.MaxLength = 20
            Me.columnSaturdayEndTime.MaxLength = 20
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
            Dim ds As CalvaTorDataSet = New CalvaTorDataSet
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
            attribute2.FixedValue = "EmployeesMainDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class rptEmployeeCommissionsmelraVioDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnTransactionDate As Global.System.Data.DataColumn
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnItemType As Global.System.Data.DataColumn
        
        Private columnItemName As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnSalePrice As Global.System.Data.DataColumn
        
        Private columnTotalSale As Global.System.Data.DataColumn
        
        Private columnCommissionRate As Global.System.Data.DataColumn
        
        Private columnCommissionAmt As Global.System.Data.DataColumn
        
        Private columnReportName As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rptEmployeeCommissionsmelraVio"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event rptEmployeeCommissionsmelraVioRowChanging As rptEmployeeCommissionsmelraVioRowChangeEventHandler
        
        Public Event rptEmployeeCommissionsmelraVioRowChanged As rptEmployeeCommissionsmelraVioRowChangeEventHandler
        
        Public Event rptEmployeeCommissionsmelraVioRowDeleting As rptEmployeeCommissionsmelraVioRowChangeEventHandler
        
        Public Event rptEmployeeCommissionsmelraVioRowDeleted As rptEmployeeCommissionsmelraVioRowChangeEventHandler
        
    End Class
    
End Class
