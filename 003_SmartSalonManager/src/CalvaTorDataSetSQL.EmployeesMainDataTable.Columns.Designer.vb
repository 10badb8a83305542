Option Strict Off
Option Explicit On

Partial Public Class CalvaTorDataSetSQL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HomePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomePhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CellPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableOnlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableOnline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ServiceCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceCommission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductCommission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoginIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoginID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SocialSecurityNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AppIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property XChargeMerchantIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXChargeMerchantID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInactive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BirthDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HireDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHireDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegularPayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegularPay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OvertimePayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOvertimePay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotebookSortOrderSsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotebookSortOrderSs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotebookSortOrderSaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotebookSortOrderSa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotebookSortOrderBaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotebookSortOrderBa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotebookSortOrderFoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotebookSortOrderFo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncludeInApptNotebookSsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeInApptNotebookSs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncludeInApptNotebookSaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeInApptNotebookSa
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
        Public ReadOnly Property IncludeInApptNotebookScColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeInApptNotebookSc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncludeInApptNotebookBaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeInApptNotebookBa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncludeInApptNotebookFoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeInApptNotebookFo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotebookSortOrderScColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotebookSortOrderSc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SundayWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSundayWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SundayStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSundayStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SundayEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSundayEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MondayWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMondayWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MondayStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMondayStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MondayEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMondayEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuesdayWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuesdayWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuesdayStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuesdayStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuesdayEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuesdayEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WednesdayWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWednesdayWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WednesdayStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWednesdayStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WednesdayEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWednesdayEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThursdayWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThursdayWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThursdayStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThursdayStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThursdayEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThursdayEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FridayWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFridayWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FridayStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFridayStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FridayEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFridayEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaturdayWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturdayWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaturdayStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturdayStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaturdayEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturdayEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SundayOnlineWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSundayOnlineWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SundayOnlineStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSundayOnlineStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SundayOnlineEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSundayOnlineEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MondayOnlineWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMondayOnlineWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MondayOnlineStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMondayOnlineStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MondayOnlineEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMondayOnlineEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuesdayOnlineWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuesdayOnlineWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuesdayOnlineStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuesdayOnlineStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuesdayOnlineEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuesdayOnlineEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WednesdayOnlineWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWednesdayOnlineWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WednesdayOnlineStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWednesdayOnlineStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WednesdayOnlineEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWednesdayOnlineEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThursdayOnlineWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThursdayOnlineWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThursdayOnlineStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThursdayOnlineStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThursdayOnlineEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThursdayOnlineEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FridayOnlineWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFridayOnlineWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FridayOnlineStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFridayOnlineStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FridayOnlineEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFridayOnlineEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaturdayOnlineWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturdayOnlineWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaturdayOnlineStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturdayOnlineStartTime
            End Get
        End Property
        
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
        
        Public Event EmployeesMainRowChanging As EmployeesMainRowChangeEventHandler
        
        Public Event EmployeesMainRowChanged As EmployeesMainRowChangeEventHandler
        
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
                    ByVal Category As String,  _
                    ByVal FullAddress As String,  _
                    ByVal HomePhone As String,  _
                    ByVal CellPhone As String,  _
                    ByVal Email As String,  _
                    ByVal EnableOnline As Boolean,  _
                    ByVal ServiceCommission As Decimal,  _
                    ByVal ProductCommission As Decimal,  _
                    ByVal ImageName As String,  _
                    ByVal Password As String,  _
                    ByVal LoginID As String,  _
                    ByVal SocialSecurityNumber As String,  _
                    ByVal AppID As String,  _
                    ByVal PIN As String,  _
                    ByVal XChargeMerchantID As String,  _
                    ByVal Inactive As Boolean,  _
                    ByVal BirthDate As Date,  _
                    ByVal HireDate As Date,  _
                    ByVal RegularPay As Integer,  _
                    ByVal OvertimePay As Integer,  _
                    ByVal Salary As Integer,  _
                    ByVal PayPeriod As String,  _
                    ByVal PayType As String,  _
                    ByVal Status As String,  _
                    ByVal Department As String,  _
                    ByVal NotebookSortOrderSs As Integer,  _
                    ByVal NotebookSortOrderSa As Integer,  _
                    ByVal NotebookSortOrderBa As Integer,  _
                    ByVal NotebookSortOrderFo As Integer,  _
                    ByVal IncludeInApptNotebookSs As Boolean,  _
                    ByVal IncludeInApptNotebookSa As Boolean,  _
                    ByVal Upload As Boolean,  _
                    ByVal Uploaded As Boolean,  _
                    ByVal IncludeInApptNotebookSc As Boolean,  _
                    ByVal IncludeInApptNotebookBa As Boolean,  _
                    ByVal IncludeInApptNotebookFo As Boolean,  _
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
            Dim columnValuesArray() As Object = New Object() {Nothing, OnlineCustID, FirstName, MiddleInitial, LastName, FullName, Address, City, State, PostalCode, Category, FullAddress, HomePhone, CellPhone, Email, EnableOnline, ServiceCommission, ProductCommission, ImageName, Password, LoginID, SocialSecurityNumber, AppID, PIN, XChargeMerchantID, Inactive, BirthDate, HireDate, RegularPay, OvertimePay, Salary, PayPeriod, PayType, Status, Department, NotebookSortOrderSs, NotebookSortOrderSa, NotebookSortOrderBa, NotebookSortOrderFo, IncludeInApptNotebookSs, IncludeInApptNotebookSa, Upload, Uploaded, IncludeInApptNotebookSc, IncludeInApptNotebookBa, IncludeInApptNotebookFo, NotebookSortOrderSc, SundayWork, SundayStartTime, SundayEndTime, MondayWork, MondayStartTime, MondayEndTime, TuesdayWork, TuesdayStartTime, TuesdayEndTime, WednesdayWork, WednesdayStartTime, WednesdayEndTime, ThursdayWork, ThursdayStartTime, ThursdayEndTime, FridayWork, FridayStartTime, FridayEndTime, SaturdayWork, SaturdayStartTime, SaturdayEndTime, SundayOnlineWork, SundayOnlineStartTime, SundayOnlineEndTime, MondayOnlineWork, MondayOnlineStartTime, MondayOnlineEndTime, TuesdayOnlineWork, TuesdayOnlineStartTime, TuesdayOnlineEndTime, WednesdayOnlineWork, WednesdayOnlineStartTime, WednesdayOnlineEndTime, ThursdayOnlineWork, ThursdayOnlineStartTime, ThursdayOnlineEndTime, FridayOnlineWork, FridayOnlineStartTime, FridayOnlineEndTime, SaturdayOnlineWork, SaturdayOnlineStartTime, SaturdayOnlineEndTime, Location, JobTitle, VehicleOperator, LicenseNumber, OperatorClass, LicenseRenewalDate, EmergencyContact1Name, EmergencyContact1Phone, EmergencyContact2Name, EmergencyContact2Phone, TerminationDate, LastReviewDate}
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
        
    End Class
    
End Class
