Option Strict Off
Option Explicit On

Partial Public Class CalvaTorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rptEmployeeCommissionsmelraVioRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.CompanyNameColumn) = Global.System.Convert.DBNull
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
        Public Property ID As Integer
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
        Public Property ItemCode As String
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
        Public Property ItemName As String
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
        Public Property ItemType As String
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
        Public Property Category As String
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
        Public Property Brand As String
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
        Public Property ItemSize As String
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
        Public Property Notes As String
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
        Public Property Price As Decimal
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
        Public Property NormalPrice As Decimal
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
        Public Property SalePrice As Decimal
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
        Public Property SaleStartDate As Date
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
        Public Property SaleEndDate As Date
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
        Public Property DisplayOnline As Short
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.DisplayOnlineColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayOnline' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.DisplayOnlineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinQty As Integer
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
        Public Property Quantity As Integer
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
        Public Property StockLevel As Integer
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
        Public Property ReorderQty As Integer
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
        Public Property SupplierID As Integer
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
        Public Property ImageName As String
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
        Public Property Tax1 As Boolean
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
        Public Property Tax2 As Boolean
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
        Public Property Cost As Decimal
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
        Public Property AppointmentsSsColor As Integer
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
        Public Property AppID As String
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
        Public Property OnlineDuration As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.OnlineDurationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnlineDuration' in table 'ItemsMainSalon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.OnlineDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrentPricingType As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMainSalon.CurrentPricingTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentPricingType' in table 'ItemsMainSalon' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMainSalon.CurrentPricingTypeColumn) = value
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryNull()
            Me(Me.tableItemsMainSalon.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrandNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.BrandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrandNull()
            Me(Me.tableItemsMainSalon.BrandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemSizeNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.ItemSizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemSizeNull()
            Me(Me.tableItemsMainSalon.ItemSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableItemsMainSalon.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceNull()
            Me(Me.tableItemsMainSalon.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNormalPriceNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.NormalPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNormalPriceNull()
            Me(Me.tableItemsMainSalon.NormalPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalePriceNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.SalePriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalePriceNull()
            Me(Me.tableItemsMainSalon.SalePriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaleStartDateNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.SaleStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaleStartDateNull()
            Me(Me.tableItemsMainSalon.SaleStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaleEndDateNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.SaleEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaleEndDateNull()
            Me(Me.tableItemsMainSalon.SaleEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayOnlineNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.DisplayOnlineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayOnlineNull()
            Me(Me.tableItemsMainSalon.DisplayOnlineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinQtyNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.MinQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinQtyNull()
            Me(Me.tableItemsMainSalon.MinQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tableItemsMainSalon.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockLevelNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.StockLevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockLevelNull()
            Me(Me.tableItemsMainSalon.StockLevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReorderQtyNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.ReorderQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReorderQtyNull()
            Me(Me.tableItemsMainSalon.ReorderQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSupplierIDNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.SupplierIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSupplierIDNull()
            Me(Me.tableItemsMainSalon.SupplierIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageNameNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.ImageNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageNameNull()
            Me(Me.tableItemsMainSalon.ImageNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax1Null() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.Tax1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax1Null()
            Me(Me.tableItemsMainSalon.Tax1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax2Null() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.Tax2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax2Null()
            Me(Me.tableItemsMainSalon.Tax2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.CostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostNull()
            Me(Me.tableItemsMainSalon.CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppointmentsSsColorNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.AppointmentsSsColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppointmentsSsColorNull()
            Me(Me.tableItemsMainSalon.AppointmentsSsColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppIDNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.AppIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppIDNull()
            Me(Me.tableItemsMainSalon.AppIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnlineDurationNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.OnlineDurationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnlineDurationNull()
            Me(Me.tableItemsMainSalon.OnlineDurationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrentPricingTypeNull() As Boolean
            Return Me.IsNull(Me.tableItemsMainSalon.CurrentPricingTypeColumn)
        End Function
        
    End Class
    
End Class
