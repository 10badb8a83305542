Partial Public Class CalvaTorDataSetSQL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesMainRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuesdayOnlineWorkNull()
            Me(Me.tableEmployeesMain.TuesdayOnlineWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuesdayOnlineStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.TuesdayOnlineStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuesdayOnlineStartTimeNull()
            Me(Me.tableEmployeesMain.TuesdayOnlineStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuesdayOnlineEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.TuesdayOnlineEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuesdayOnlineEndTimeNull()
            Me(Me.tableEmployeesMain.TuesdayOnlineEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWednesdayOnlineWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.WednesdayOnlineWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWednesdayOnlineWorkNull()
            Me(Me.tableEmployeesMain.WednesdayOnlineWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWednesdayOnlineStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.WednesdayOnlineStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWednesdayOnlineStartTimeNull()
            Me(Me.tableEmployeesMain.WednesdayOnlineStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWednesdayOnlineEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.WednesdayOnlineEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWednesdayOnlineEndTimeNull()
            Me(Me.tableEmployeesMain.WednesdayOnlineEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThursdayOnlineWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.ThursdayOnlineWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThursdayOnlineWorkNull()
            Me(Me.tableEmployeesMain.ThursdayOnlineWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThursdayOnlineStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.ThursdayOnlineStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThursdayOnlineStartTimeNull()
            Me(Me.tableEmployeesMain.ThursdayOnlineStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThursdayOnlineEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.ThursdayOnlineEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThursdayOnlineEndTimeNull()
            Me(Me.tableEmployeesMain.ThursdayOnlineEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFridayOnlineWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.FridayOnlineWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFridayOnlineWorkNull()
            Me(Me.tableEmployeesMain.FridayOnlineWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFridayOnlineStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.FridayOnlineStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFridayOnlineStartTimeNull()
            Me(Me.tableEmployeesMain.FridayOnlineStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFridayOnlineEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.FridayOnlineEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFridayOnlineEndTimeNull()
            Me(Me.tableEmployeesMain.FridayOnlineEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaturdayOnlineWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SaturdayOnlineWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaturdayOnlineWorkNull()
            Me(Me.tableEmployeesMain.SaturdayOnlineWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaturdayOnlineStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SaturdayOnlineStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaturdayOnlineStartTimeNull()
            Me(Me.tableEmployeesMain.SaturdayOnlineStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaturdayOnlineEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SaturdayOnlineEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaturdayOnlineEndTimeNull()
            Me(Me.tableEmployeesMain.SaturdayOnlineEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.LocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationNull()
            Me(Me.tableEmployeesMain.LocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobTitleNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.JobTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobTitleNull()
            Me(Me.tableEmployeesMain.JobTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVehicleOperatorNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.VehicleOperatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVehicleOperatorNull()
            Me(Me.tableEmployeesMain.VehicleOperatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLicenseNumberNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.LicenseNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLicenseNumberNull()
            Me(Me.tableEmployeesMain.LicenseNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOperatorClassNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.OperatorClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOperatorClassNull()
            Me(Me.tableEmployeesMain.OperatorClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLicenseRenewalDateNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.LicenseRenewalDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLicenseRenewalDateNull()
            Me(Me.tableEmployeesMain.LicenseRenewalDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmergencyContact1NameNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.EmergencyContact1NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmergencyContact1NameNull()
            Me(Me.tableEmployeesMain.EmergencyContact1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmergencyContact1PhoneNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.EmergencyContact1PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmergencyContact1PhoneNull()
            Me(Me.tableEmployeesMain.EmergencyContact1PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmergencyContact2NameNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.EmergencyContact2NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmergencyContact2NameNull()
            Me(Me.tableEmployeesMain.EmergencyContact2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmergencyContact2PhoneNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.EmergencyContact2PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmergencyContact2PhoneNull()
            Me(Me.tableEmployeesMain.EmergencyContact2PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTerminationDateNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.TerminationDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTerminationDateNull()
            Me(Me.tableEmployeesMain.TerminationDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastReviewDateNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.LastReviewDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastReviewDateNull()
            Me(Me.tableEmployeesMain.LastReviewDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class rptEmployeeCommissionsmelraVioRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptEmployeeCommissionsmelraVio As rptEmployeeCommissionsmelraVioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptEmployeeCommissionsmelraVio = CType(Me.Table,rptEmployeeCommissionsmelraVioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransactionDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.TransactionDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransactionDate' in table 'rptEmployeeCommissionsmelraVio' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.TransactionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'rptEmployeeCommissionsmelraVio' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmployeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.EmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeName' in table 'rptEmployeeCommissionsmelraVio' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.EmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemType() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.ItemTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemType' in table 'rptEmployeeCommissionsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.ItemTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.ItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemName' in table 'rptEmployeeCommissionsmelraVio' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.ItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.QuantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'rptEmployeeCommissionsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalePrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.SalePriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalePrice' in table 'rptEmployeeCommissionsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.SalePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalSale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.TotalSaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSale' in table 'rptEmployeeCommissionsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.TotalSaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommissionRate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.CommissionRateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommissionRate' in table 'rptEmployeeCommissionsmelraVio' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.CommissionRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommissionAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.CommissionAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommissionAmt' in table 'rptEmployeeCommissionsmelraVio' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.CommissionAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReportName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.ReportNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportName' in table 'rptEmployeeCommissionsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.ReportNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'rptEmployeeCommissionsmelraVio' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransactionDateNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.TransactionDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransactionDateNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.TransactionDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.EmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmployeeNameNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.EmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemTypeNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.ItemTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemTypeNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.ItemTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNameNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.ItemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNameNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.ItemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalePriceNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.SalePriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalePriceNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.SalePriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalSaleNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.TotalSaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalSaleNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.TotalSaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommissionRateNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.CommissionRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommissionRateNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.CommissionRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommissionAmtNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.CommissionAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommissionAmtNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.CommissionAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReportNameNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.ReportNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReportNameNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.ReportNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SalesItemsRow
        Inherits Global.System.Data.DataRow
        
        Private tableSalesItems As SalesItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSalesItems = CType(Me.Table,SalesItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSalesItems.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSalesItems.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesItems.SalesIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesID' in table 'SalesItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesItems.SalesIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
