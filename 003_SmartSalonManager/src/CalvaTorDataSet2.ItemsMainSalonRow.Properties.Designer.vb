Option Strict Off
Option Explicit On

Partial Public Class CalvaTorDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesMainRow
        Inherits Global.System.Data.DataRow
        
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
    Partial Public Class ItemsMainSalonRow
        Inherits Global.System.Data.DataRow
        
        Private tableItemsMainSalon As ItemsMainSalonDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableItemsMainSalon = CType(Me.Table,ItemsMainSalonDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableItemsMainSalon.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableItemsMainSalon.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.ItemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemCode' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.ItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.ItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemName' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.ItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemType() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.ItemTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemType' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.ItemTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CategoryID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.CategoryIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CategoryID' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.CategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brand() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.BrandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brand' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.BrandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.ItemSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemSize' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.ItemSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NormalPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.NormalPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NormalPrice' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.NormalPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalePrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.SalePriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalePrice' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.SalePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaleStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.SaleStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaleStartDate' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.SaleStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaleEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.SaleEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaleEndDate' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.SaleEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayOnline() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.DisplayOnlineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayOnline' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.DisplayOnlineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.MinQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinQty' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.MinQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.QuantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockLevel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.StockLevelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockLevel' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.StockLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReorderQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.ReorderQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReorderQty' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.ReorderQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SupplierID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.SupplierIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierID' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.SupplierIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImageName() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.ImageNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageName' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.ImageNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.Tax1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.Tax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.Tax2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax2' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.Tax2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.CostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cost' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppointmentsSsColor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.AppointmentsSsColorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppointmentsSsColor' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.AppointmentsSsColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppointmentsBaColor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.AppointmentsBaColorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppointmentsBaColor' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.AppointmentsBaColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppointmentsFoColor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.AppointmentsFoColorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppointmentsFoColor' in table 'ItemsMainSalon' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.AppointmentsFoColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppID() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.AppIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppID' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.AppIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
