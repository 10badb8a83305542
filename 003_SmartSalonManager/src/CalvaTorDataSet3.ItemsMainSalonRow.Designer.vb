Option Strict Off
Option Explicit On

Partial Public Class CalvaTorDataSet3
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesMainRow
        Inherits Global.System.Data.DataRow
        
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
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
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
        Public Property CategoryID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.CategoryIDColumn),Decimal)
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
        Public Property MinQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.MinQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinQty' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.MinQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.QuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockLevel() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.StockLevelColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockLevel' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.StockLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReorderQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.ReorderQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReorderQty' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.ReorderQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SupplierID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.SupplierIDColumn),Decimal)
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
        Public Property AppointmentsSsColor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.AppointmentsSsColorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppointmentsSsColor' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.AppointmentsSsColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppointmentsBaColor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.AppointmentsBaColorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppointmentsBaColor' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.AppointmentsBaColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppointmentsFoColor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.AppointmentsFoColorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppointmentsFoColor' in table 'ItemsMainSalon' is DBNull.", e)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnlineDuration() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.OnlineDurationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnlineDuration' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.OnlineDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrentPricingType() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.CurrentPricingTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentPricingType' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.CurrentPricingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableOnline() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.EnableOnlineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableOnline' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.EnableOnlineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableItemsMainSalon.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemCodeNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.ItemCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemCodeNull()
            Me(Me.tableItemsMainSalon.ItemCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNameNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.ItemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNameNull()
            Me(Me.tableItemsMainSalon.ItemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemTypeNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.ItemTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemTypeNull()
            Me(Me.tableItemsMainSalon.ItemTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
